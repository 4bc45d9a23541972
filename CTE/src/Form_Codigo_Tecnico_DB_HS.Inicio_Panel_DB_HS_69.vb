' Builds one page of the form: a white panel with a title label and three nested group boxes,
' which hold a yes/no question about whether the facade has a main leaf, plus a second panel that
' starts hidden and lists execution conditions under its own yes/no question.
' Inicio_Panel_DB_HS_69 first creates every control, then suspends layout on each container, sets
' properties parent by parent, attaches the finished tree to the form and resumes layout in the
' same container order. The first question's Si button and the second question's No button refer
' to the hidden panel and the hidden warning icon only by Name strings. The first question
' defaults to No and the second to Si.
Partial Public Class Form_Codigo_Tecnico_DB_HS
    Inherits formulario_resx.form_resx

#Region " Windows Form Designer generated code "
    ''' <summary>
    ''' Runs as a single pass with no branching. Every control field is assigned here before any
    ''' property is set, so each Controls.Add further down always receives an existing instance
    ''' rather than Nothing.
    ''' </summary>
    Private Sub Inicio_Panel_DB_HS_69()
        ' Creation order puts containers before their contents, but only the Controls.Add calls
        ' below decide nesting. Changing the order of these constructors does not change which
        ' control sits inside which.
        Me.Panel_DB_HS_69 = New System.Windows.Forms.Panel()
        Me.Lbl_P69_01 = New System.Windows.Forms.Label()
        Me.Groupb_P69_01 = New controles.Groupb()
        Me.Groupb_P69_02 = New controles.Groupb()
        Me.Groupb_P69_03 = New controles.Groupb()
        ' The two TransPanel instances are the only controls built with the form's components
        ' container as an argument. Any new TransPanel should be constructed the same way to
        ' match.
        Me.TPanel_P69_01 = New controles.TransPanel(Me.components)
        Me.Groupb_P69_01_01 = New controles.Groupb()
        Me.Radio_P69_01_Si = New controles.control_radio_flat()
        Me.Radio_P69_01_No = New controles.control_radio_flat()
        Me.Label_P69_02 = New System.Windows.Forms.Label()
        Me.TPanel_P69_01_01 = New controles.TransPanel(Me.components)
        Me.Groupb_P69_01_02 = New controles.Groupb()
        Me.Label_P69_11 = New System.Windows.Forms.Label()
        Me.Label_P69_10 = New System.Windows.Forms.Label()
        Me.Label_P69_09 = New System.Windows.Forms.Label()
        Me.Label_P69_08 = New System.Windows.Forms.Label()
        Me.Label_P69_07 = New System.Windows.Forms.Label()
        Me.Label_P69_06 = New System.Windows.Forms.Label()
        Me.Label_P69_05 = New System.Windows.Forms.Label()
        Me.Label_P69_04 = New System.Windows.Forms.Label()
        Me.Radio_P69_01_Si_01_Si = New controles.control_radio_flat()
        Me.Radio_P69_01_Si_01_No = New controles.control_radio_flat()
        Me.Control_advertencia_P69_01 = New controles.control_advertencia()
        Me.Label_P69_03 = New System.Windows.Forms.Label()
        Me.Control_interrogacion_P69_01 = New controles.Control_interrogacion()
        ' Layout is suspended on the page panel, on every group box and TransPanel that takes
        ' children, and on the form itself. Without this, each Location, Size and Controls.Add
        ' below could trigger its own layout pass. Each container suspended here has a matching
        ' ResumeLayout at the end of the method.
        Me.Panel_DB_HS_69.SuspendLayout()
        Me.Groupb_P69_01.SuspendLayout()
        Me.Groupb_P69_02.SuspendLayout()
        Me.Groupb_P69_03.SuspendLayout()
        Me.TPanel_P69_01.SuspendLayout()
        Me.Groupb_P69_01_01.SuspendLayout()
        Me.TPanel_P69_01_01.SuspendLayout()
        Me.Groupb_P69_01_02.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel_DB_HS_69
        '
        Me.Panel_DB_HS_69.BackColor = System.Drawing.Color.White
        ' The first control added to a container is frontmost in z-order. Here the title label
        ' sits above Groupb_P69_01, but the two do not overlap: the label covers y 8 to 48 and the
        ' group box starts at y 60.
        Me.Panel_DB_HS_69.Controls.Add(Me.Lbl_P69_01)
        Me.Panel_DB_HS_69.Controls.Add(Me.Groupb_P69_01)
        Me.Panel_DB_HS_69.Font = New System.Drawing.Font("Tahoma", 10.0!)
        ' Coordinates are relative to the form because the panel is added straight to Me.Controls.
        ' The panel's 817x520 size bounds every nested control below.
        Me.Panel_DB_HS_69.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS_69.Name = "Panel_DB_HS_69"
        Me.Panel_DB_HS_69.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS_69.TabIndex = 472
        '
        'Lbl_P69_01
        '
        Me.Lbl_P69_01.BackColor = System.Drawing.Color.White
        Me.Lbl_P69_01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_P69_01.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P69_01.ForeColor = System.Drawing.Color.Black
        ' The title label starts at x 5 and is 807 wide, so it ends at x 812 and leaves 5 px of
        ' margin inside the 817-wide panel.
        Me.Lbl_P69_01.Location = New System.Drawing.Point(5, 8)
        Me.Lbl_P69_01.Name = "Lbl_P69_01"
        Me.Lbl_P69_01.Size = New System.Drawing.Size(807, 40)
        Me.Lbl_P69_01.TabIndex = 128
        Me.Lbl_P69_01.Text = "Construción (artículo 5). Sección HS 1 Protección frente a la humedad"
        Me.Lbl_P69_01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb_P69_01
        '
        Me.Groupb_P69_01.BackColor = System.Drawing.Color.White
        Me.Groupb_P69_01.BorderColor = System.Drawing.Color.Black
        Me.Groupb_P69_01.Controls.Add(Me.Groupb_P69_02)
        Me.Groupb_P69_01.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' Each nested group box sits inside its parent with a small inset. Here the bottom edge is
        ' at 60 + 456 = 516, which is within the panel's 520. Enlarging any inner box means
        ' enlarging each outer one first.
        Me.Groupb_P69_01.Location = New System.Drawing.Point(4, 60)
        Me.Groupb_P69_01.Name = "Groupb_P69_01"
        Me.Groupb_P69_01.Size = New System.Drawing.Size(809, 456)
        Me.Groupb_P69_01.TabIndex = 139
        Me.Groupb_P69_01.TabStop = False
        Me.Groupb_P69_01.Text = "Ejecución  (artículo 5.1)"
        '
        'Groupb_P69_02
        '
        Me.Groupb_P69_02.BackColor = System.Drawing.Color.White
        Me.Groupb_P69_02.BorderColor = System.Drawing.Color.Black
        Me.Groupb_P69_02.Controls.Add(Me.Groupb_P69_03)
        Me.Groupb_P69_02.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The second-level box starts at (4, 22) to clear the parent's caption. Its bottom edge is
        ' at 22 + 430 = 452, inside the parent's 456.
        Me.Groupb_P69_02.Location = New System.Drawing.Point(4, 22)
        Me.Groupb_P69_02.Name = "Groupb_P69_02"
        Me.Groupb_P69_02.Size = New System.Drawing.Size(801, 430)
        Me.Groupb_P69_02.TabIndex = 167
        Me.Groupb_P69_02.TabStop = False
        Me.Groupb_P69_02.Text = "Fachadas (artículo 5.1.3)"
        '
        'Groupb_P69_03
        '
        Me.Groupb_P69_03.BorderColor = System.Drawing.Color.Black
        Me.Groupb_P69_03.Controls.Add(Me.TPanel_P69_01)
        Me.Groupb_P69_03.Controls.Add(Me.TPanel_P69_01_01)
        Me.Groupb_P69_03.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The third-level box uses the same (4, 22) inset. It reaches 22 + 404 = 426, inside the
        ' 430 of Groupb_P69_02, and holds both TransPanels side by side.
        Me.Groupb_P69_03.Location = New System.Drawing.Point(4, 22)
        Me.Groupb_P69_03.Name = "Groupb_P69_03"
        Me.Groupb_P69_03.Size = New System.Drawing.Size(792, 404)
        Me.Groupb_P69_03.TabIndex = 144
        Me.Groupb_P69_03.TabStop = False
        Me.Groupb_P69_03.Text = "Condiciones de la hoja principal (artículo 5.1.3.1)"
        '
        'TPanel_P69_01
        '
        Me.TPanel_P69_01.Alto_fijo = 77
        Me.TPanel_P69_01.Ancho_fijo = 379
        ' The RGB value 226, 236, 242 is repeated on both TransPanels, both inner group boxes and
        ' both icon controls. Changing the page's tint means editing every one of these
        ' assignments.
        Me.TPanel_P69_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P69_01.Controls.Add(Me.Groupb_P69_01_01)
        ' These DATO properties are set explicitly to Nothing on both TransPanels. The same seven
        ' lines appear for TPanel_P69_01_01.
        Me.TPanel_P69_01.DATO10 = Nothing
        Me.TPanel_P69_01.DATO11 = Nothing
        Me.TPanel_P69_01.DATO11a = Nothing
        Me.TPanel_P69_01.DATO12 = Nothing
        Me.TPanel_P69_01.DATO3 = Nothing
        Me.TPanel_P69_01.DATO8 = Nothing
        Me.TPanel_P69_01.DATO9 = Nothing
        ' The question panel sits at x 5 and is 379 wide. The conditions panel starts at x 409,
        ' which leaves a 25 px gap between the two columns.
        Me.TPanel_P69_01.Location = New System.Drawing.Point(5, 28)
        Me.TPanel_P69_01.Name = "TPanel_P69_01"
        Me.TPanel_P69_01.Size = New System.Drawing.Size(379, 77)
        Me.TPanel_P69_01.TabIndex = 178
        '
        'Groupb_P69_01_01
        '
        Me.Groupb_P69_01_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb_P69_01_01.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb_P69_01_01.Controls.Add(Me.Control_interrogacion_P69_01)
        Me.Groupb_P69_01_01.Controls.Add(Me.Radio_P69_01_Si)
        Me.Groupb_P69_01_01.Controls.Add(Me.Radio_P69_01_No)
        Me.Groupb_P69_01_01.Controls.Add(Me.Label_P69_02)
        Me.Groupb_P69_01_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The negative offset combined with the 380x86 size pushes the group box 1 px past the
        ' panel's left edge and 8 px above its top. The panel clips those parts, so the empty
        ' caption strip of the group box does not show.
        Me.Groupb_P69_01_01.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb_P69_01_01.Name = "Groupb_P69_01_01"
        Me.Groupb_P69_01_01.Size = New System.Drawing.Size(380, 86)
        Me.Groupb_P69_01_01.TabIndex = 166
        Me.Groupb_P69_01_01.TabStop = False
        ' The caption is cleared, so the question text is carried by Label_P69_02 instead of the
        ' group box title.
        Me.Groupb_P69_01_01.Text = Nothing
        '
        'Radio_P69_01_Si
        '
        Me.Radio_P69_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P69_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P69_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P69_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The Si button is 19 px tall at y 46, so it reaches y 65 and overlaps the No button at y
        ' 62 by 3 px. Because Si is added to the container first, it is drawn in front of No.
        Me.Radio_P69_01_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P69_01_Si.Name = "Radio_P69_01_Si"
        Me.Radio_P69_01_Si.Size = New System.Drawing.Size(305, 19)
        ' Only this button carries sPanel, and its value matches exactly the Name of the
        ' conditions panel, which starts with Visible = False. Renaming that panel requires
        ' updating this string too.
        Me.Radio_P69_01_Si.sPanel = "TPanel_P69_01_01"
        Me.Radio_P69_01_Si.TabIndex = 0
        ' Tag strings follow one pattern in both questions: "1" on the Si button and "2" on the No
        ' button. Any code that reads Tag will see these strings, not integers.
        Me.Radio_P69_01_Si.Tag = "1"
        Me.Radio_P69_01_Si.Text = "Si"
        '
        'Radio_P69_01_No
        '
        Me.Radio_P69_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P69_01_No.ButtonColor = System.Drawing.SystemColors.Control
        ' The first question opens with No checked, which leaves the linked conditions panel in
        ' its hidden initial state.
        Me.Radio_P69_01_No.Checked = True
        Me.Radio_P69_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P69_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P69_01_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P69_01_No.Name = "Radio_P69_01_No"
        Me.Radio_P69_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P69_01_No.TabIndex = 1
        Me.Radio_P69_01_No.TabStop = True
        Me.Radio_P69_01_No.Tag = "2"
        Me.Radio_P69_01_No.Text = "No"
        '
        'Label_P69_02
        '
        Me.Label_P69_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The question label spans x 8 to 350. The help icon starts exactly at x 350, so the two
        ' touch without overlapping.
        Me.Label_P69_02.Location = New System.Drawing.Point(8, 12)
        Me.Label_P69_02.Name = "Label_P69_02"
        Me.Label_P69_02.Size = New System.Drawing.Size(342, 30)
        Me.Label_P69_02.TabIndex = 73
        Me.Label_P69_02.Text = "¿Existe hoja principal? "
        '
        'TPanel_P69_01_01
        '
        Me.TPanel_P69_01_01.Alto_fijo = 327
        Me.TPanel_P69_01_01.Ancho_fijo = 379
        Me.TPanel_P69_01_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P69_01_01.Controls.Add(Me.Groupb_P69_01_02)
        Me.TPanel_P69_01_01.DATO10 = Nothing
        Me.TPanel_P69_01_01.DATO11 = Nothing
        Me.TPanel_P69_01_01.DATO11a = Nothing
        Me.TPanel_P69_01_01.DATO12 = Nothing
        Me.TPanel_P69_01_01.DATO3 = Nothing
        Me.TPanel_P69_01_01.DATO8 = Nothing
        Me.TPanel_P69_01_01.DATO9 = Nothing
        ' The conditions panel's right edge is 409 + 379 = 788, inside Groupb_P69_03's 792. Its
        ' bottom edge is 28 + 327 = 355, inside 404.
        Me.TPanel_P69_01_01.Location = New System.Drawing.Point(409, 28)
        Me.TPanel_P69_01_01.Name = "TPanel_P69_01_01"
        Me.TPanel_P69_01_01.Size = New System.Drawing.Size(379, 327)
        Me.TPanel_P69_01_01.TabIndex = 177
        ' Both this panel and everything inside it start hidden at design time. No line in this
        ' method makes them visible.
        Me.TPanel_P69_01_01.Visible = False
        '
        'Groupb_P69_01_02
        '
        Me.Groupb_P69_01_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb_P69_01_02.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        ' The text labels are added before their dash labels, so each text label sits in front of
        ' its dash. The dash spans x 22 to 34 and the text starts at x 30, so the 4 px overlap is
        ' covered by the text label.
        Me.Groupb_P69_01_02.Controls.Add(Me.Label_P69_11)
        Me.Groupb_P69_01_02.Controls.Add(Me.Label_P69_10)
        Me.Groupb_P69_01_02.Controls.Add(Me.Label_P69_09)
        Me.Groupb_P69_01_02.Controls.Add(Me.Label_P69_08)
        Me.Groupb_P69_01_02.Controls.Add(Me.Label_P69_07)
        Me.Groupb_P69_01_02.Controls.Add(Me.Label_P69_06)
        Me.Groupb_P69_01_02.Controls.Add(Me.Label_P69_05)
        Me.Groupb_P69_01_02.Controls.Add(Me.Label_P69_04)
        Me.Groupb_P69_01_02.Controls.Add(Me.Radio_P69_01_Si_01_Si)
        Me.Groupb_P69_01_02.Controls.Add(Me.Radio_P69_01_Si_01_No)
        Me.Groupb_P69_01_02.Controls.Add(Me.Control_advertencia_P69_01)
        Me.Groupb_P69_01_02.Controls.Add(Me.Label_P69_03)
        Me.Groupb_P69_01_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The same -1 and -8 offset is used as for the first inner group box. Its bottom edge is
        ' at -8 + 336 = 328, 1 px past the panel's 327 height, so that row is clipped too.
        Me.Groupb_P69_01_02.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb_P69_01_02.Name = "Groupb_P69_01_02"
        Me.Groupb_P69_01_02.Size = New System.Drawing.Size(380, 336)
        Me.Groupb_P69_01_02.TabIndex = 166
        Me.Groupb_P69_01_02.TabStop = False
        Me.Groupb_P69_01_02.Text = Nothing
        '
        'Label_P69_11
        '
        Me.Label_P69_11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The four paragraphs are stacked by hand at y 44, 140, 168 and 224. Their heights of 94,
        ' 26, 54 and 68 end at 138, 166, 222 and 292. Lengthening any text means moving every
        ' label below it and the two answer buttons.
        Me.Label_P69_11.Location = New System.Drawing.Point(30, 224)
        Me.Label_P69_11.Name = "Label_P69_11"
        Me.Label_P69_11.Size = New System.Drawing.Size(348, 68)
        Me.Label_P69_11.TabIndex = 101
        Me.Label_P69_11.Text = "Cuando la hoja principal no esté interrumpida por los forjados el anclaje de dich" & _
            "a hoja a los forjados, debe realizarse de tal forma que no se produzcan agrietamie" & _
            "ntos en la misma. Cuando se ejecute la hoja principal debe evitarse la adherenci" & _
            "a de ésta con los forjados."
        '
        'Label_P69_10
        '
        Me.Label_P69_10.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' Each dash label shares the Y of its paragraph and serves as a bullet. It uses a 9-point
        ' font, while the paragraph text uses 8.25 points.
        Me.Label_P69_10.Location = New System.Drawing.Point(22, 224)
        Me.Label_P69_10.Name = "Label_P69_10"
        Me.Label_P69_10.Size = New System.Drawing.Size(12, 16)
        Me.Label_P69_10.TabIndex = 100
        Me.Label_P69_10.Text = "-"
        '
        'Label_P69_09
        '
        Me.Label_P69_09.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P69_09.Location = New System.Drawing.Point(30, 168)
        Me.Label_P69_09.Name = "Label_P69_09"
        Me.Label_P69_09.Size = New System.Drawing.Size(348, 54)
        Me.Label_P69_09.TabIndex = 99
        Me.Label_P69_09.Text = "Cuando la hoja principal no esté interrumpida por los pilares, el anclaje de dicha" & _
            " hoja a los pilares debe realizarse de tal forma que no se produzcan agrietamien" & _
            "tos en la misma. Cuando se ejecute la hoja principal debe evitarse la adherencia" & _
            " de ésta con los pilares."
        '
        'Label_P69_08
        '
        Me.Label_P69_08.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P69_08.Location = New System.Drawing.Point(22, 168)
        Me.Label_P69_08.Name = "Label_P69_08"
        Me.Label_P69_08.Size = New System.Drawing.Size(12, 16)
        Me.Label_P69_08.TabIndex = 98
        Me.Label_P69_08.Text = "-"
        '
        'Label_P69_07
        '
        Me.Label_P69_07.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P69_07.Location = New System.Drawing.Point(30, 140)
        Me.Label_P69_07.Name = "Label_P69_07"
        Me.Label_P69_07.Size = New System.Drawing.Size(348, 26)
        Me.Label_P69_07.TabIndex = 97
        Me.Label_P69_07.Text = "Deben dejarse enjarjes en todas las hiladas de los encuentros y las esquinas para" & _
            " trabar la fábrica."
        '
        'Label_P69_06
        '
        Me.Label_P69_06.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P69_06.Location = New System.Drawing.Point(22, 140)
        Me.Label_P69_06.Name = "Label_P69_06"
        Me.Label_P69_06.Size = New System.Drawing.Size(12, 16)
        Me.Label_P69_06.TabIndex = 96
        Me.Label_P69_06.Text = "-"
        '
        'Label_P69_05
        '
        Me.Label_P69_05.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' This is the tallest paragraph at 94 px. It starts at y 44, just below the 30 px question
        ' label at y 12, which ends at y 42.
        Me.Label_P69_05.Location = New System.Drawing.Point(30, 44)
        Me.Label_P69_05.Name = "Label_P69_05"
        Me.Label_P69_05.Size = New System.Drawing.Size(348, 94)
        Me.Label_P69_05.TabIndex = 95
        Me.Label_P69_05.Text = "Cuando la hoja principal sea de ladrillo, deben sumergirse en agua brevemente ant" & _
            "es de su colocación, excepto los ladrillos hidrofugados y aquellos cuya succión " & _
            "sea inferior a 1 Kg/(m²•min) según el ensayo descrito en UNE EN 772-11:2001 y UN" & _
            "E EN 772-11:2001/A1:2006. Cuando se utilicen juntas con resistencia a la filtraci" & _
            "ón alta o media, el material constituyente de la hoja debe humedecerse antes de " & _
            "colocarse."
        '
        'Label_P69_04
        '
        Me.Label_P69_04.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P69_04.Location = New System.Drawing.Point(22, 44)
        Me.Label_P69_04.Name = "Label_P69_04"
        Me.Label_P69_04.Size = New System.Drawing.Size(12, 16)
        Me.Label_P69_04.TabIndex = 94
        Me.Label_P69_04.Text = "-"
        '
        'Radio_P69_01_Si_01_Si
        '
        Me.Radio_P69_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P69_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        ' The second question defaults to Si. It sits at y 296, below the last paragraph, which
        ' ends at y 292.
        Me.Radio_P69_01_Si_01_Si.Checked = True
        Me.Radio_P69_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P69_01_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P69_01_Si_01_Si.Location = New System.Drawing.Point(16, 296)
        Me.Radio_P69_01_Si_01_Si.Name = "Radio_P69_01_Si_01_Si"
        Me.Radio_P69_01_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P69_01_Si_01_Si.TabIndex = 0
        Me.Radio_P69_01_Si_01_Si.TabStop = True
        ' These two buttons share their container with the paragraph labels and no other radio
        ' buttons, so within this pair the Tag values "1" and "2" are the only answers.
        Me.Radio_P69_01_Si_01_Si.Tag = "1"
        Me.Radio_P69_01_Si_01_Si.Text = "Si"
        '
        'Radio_P69_01_Si_01_No
        '
        Me.Radio_P69_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P69_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P69_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P69_01_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P69_01_Si_01_No.Location = New System.Drawing.Point(16, 312)
        Me.Radio_P69_01_Si_01_No.Name = "Radio_P69_01_Si_01_No"
        ' Only this button carries sAdvertencia, and its value matches the Name of the warning
        ' icon below, which starts hidden. Renaming the icon requires updating this string.
        Me.Radio_P69_01_Si_01_No.sAdvertencia = "Control_advertencia_P69_01"
        Me.Radio_P69_01_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P69_01_Si_01_No.TabIndex = 1
        Me.Radio_P69_01_Si_01_No.Tag = "2"
        Me.Radio_P69_01_Si_01_No.Text = "No"
        '
        'Control_advertencia_P69_01
        '
        Me.Control_advertencia_P69_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        ' CorDeFondo is given the same RGB as BackColor on both icon controls. The two should be
        ' changed together.
        Me.Control_advertencia_P69_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P69_01.Cursor = System.Windows.Forms.Cursors.Hand
        ' The icon is placed at x 352 and is 24 wide, so it reaches x 376, inside the 380-wide
        ' group box. At y 308 it lines up beside the two answer buttons (y 296 and 312).
        Me.Control_advertencia_P69_01.Location = New System.Drawing.Point(352, 308)
        ' The doubled quotes inside the literal produce literal quote characters around the inner
        ' sentence of the message.
        Me.Control_advertencia_P69_01.mensaxe = "ADVERTENCIA: ""Se deben cumplir las condiciones""."
        Me.Control_advertencia_P69_01.Name = "Control_advertencia_P69_01"
        Me.Control_advertencia_P69_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P69_01.TabIndex = 74
        ' The warning icon starts hidden, like the conditions panel. The No answer at the top of
        ' the page is the default, so neither control is visible when the page opens.
        Me.Control_advertencia_P69_01.Visible = False
        '
        'Label_P69_03
        '
        Me.Label_P69_03.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P69_03.Location = New System.Drawing.Point(8, 12)
        Me.Label_P69_03.Name = "Label_P69_03"
        Me.Label_P69_03.Size = New System.Drawing.Size(342, 30)
        Me.Label_P69_03.TabIndex = 73
        Me.Label_P69_03.Text = "¿En la ejecución de la hoja principal de las fachadas se cumplirán estas condicio" & _
            "nes? (apartado 5.1.3.1)"
        '
        'Control_interrogacion_P69_01
        '
        Me.Control_interrogacion_P69_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion_P69_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion_P69_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_interrogacion_P69_01.Location = New System.Drawing.Point(350, 12)
        ' Each CR LF CR LF pair, written as ChrW(13) and ChrW(10) twice, leaves a blank line
        ' between the three definitions in the help message.
        Me.Control_interrogacion_P69_01.mensaxe = "Hoja principal: hoja de una fachada cuya función es la de soportar el resto de la" & _
            "s hojas y componentes de la fachada, así como, en su caso desempeñar la función " & _
            "estructural." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Componente: cada" & _
            " una de las partes de las que consta un elemento constructivo." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Element" & _
            "o constructivo: parte del edificio con una función independiente. Se entienden " & _
            "como tales los suelos, los muros, las fachadas y las cubiertas."
        Me.Control_interrogacion_P69_01.Name = "Control_interrogacion_P69_01"
        Me.Control_interrogacion_P69_01.Size = New System.Drawing.Size(26, 26)
        Me.Control_interrogacion_P69_01.TabIndex = 101
        ' Alineacion is set after Size and Name. It has no dependency on the earlier properties
        ' here, so its position in the sequence is free.
        Me.Control_interrogacion_P69_01.Alineacion = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Form_Codigo_Tecnico_DB_HS
        '
        Me.Controls.Add(Me.Panel_DB_HS_69)
        ' ResumeLayout(False) re-enables layout without forcing an immediate pass. The calls run
        ' outer to inner, mirroring the suspend order, and the form's own call comes last.
        Me.Panel_DB_HS_69.ResumeLayout(False)
        Me.Groupb_P69_01.ResumeLayout(False)
        Me.Groupb_P69_02.ResumeLayout(False)
        Me.Groupb_P69_03.ResumeLayout(False)
        Me.TPanel_P69_01.ResumeLayout(False)
        Me.Groupb_P69_01_01.ResumeLayout(False)
        Me.TPanel_P69_01_01.ResumeLayout(False)
        Me.Groupb_P69_01_02.ResumeLayout(False)
        ' This call closes the SuspendLayout made on the form at the start of the method. Removing
        ' it would leave the form's layout suspended after this page is built.
        Me.ResumeLayout(False)

    End Sub
#End Region

End Class
