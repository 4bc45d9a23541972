' Builds one page of the form as a white panel: a title label over three nested group boxes, the
' innermost holding two tinted panels side by side. Inicio_Panel_DB_HS_66 creates every control
' first and suspends layout on each container. It then sets properties and nests the controls,
' adds the panel to the form, and resumes layout on the same containers in the same order. The
' left panel asks whether drainage exists. The right panel starts hidden and lists the drainage
' conditions with a second Si/No answer and a hidden warning icon. Radio buttons refer to that
' panel and that icon through name strings (sPanel, sAdvertencia).
Partial Public Class Form_Codigo_Tecnico_DB_HS
    Inherits formulario_resx.form_resx

    'Requerido por el Diseñador de Windows Forms

#Region "Secciones DB-HS"

    ''' <summary>
    ''' Creates, configures and attaches the whole page in one pass. Every control it assigns to a
    ''' form field is also placed in a parent's Controls collection here, so nothing is left
    ''' unparented.
    ''' </summary>
    Private Sub Inicio_Panel_DB_HS_66()
        ' All controls are instantiated before any property is set, because the property blocks
        ' below add children to parents that must already exist.
        Me.Panel_DB_HS_66 = New System.Windows.Forms.Panel
        Me.Lbl_P66_01 = New System.Windows.Forms.Label
        Me.Groupb_P66_01 = New controles.Groupb
        Me.Groupb_P66_02 = New controles.Groupb
        Me.Groupb_P66_03 = New controles.Groupb
        ' Only the TransPanel instances receive Me.components, the form's component container;
        ' every other control here is built with a parameterless constructor.
        Me.TPanel_P66_01_01 = New controles.TransPanel(Me.components)
        Me.Groupb_P66_01_02 = New controles.Groupb
        Me.Label_P66_07 = New System.Windows.Forms.Label
        Me.Label_P66_08 = New System.Windows.Forms.Label
        Me.Label_P66_09 = New System.Windows.Forms.Label
        Me.Label_P66_10 = New System.Windows.Forms.Label
        Me.Radio_P66_01_Si_01_Si = New controles.control_radio_flat
        Me.Radio_P66_01_Si_01_No = New controles.control_radio_flat
        Me.Label_P66_03 = New System.Windows.Forms.Label
        Me.Label_P66_05 = New System.Windows.Forms.Label
        Me.Label_P66_06 = New System.Windows.Forms.Label
        Me.Control_advertencia_P66_01 = New controles.control_advertencia
        Me.TPanel_P66_01 = New controles.TransPanel(Me.components)
        Me.Groupb_P66_01_01 = New controles.Groupb
        Me.Radio_P66_01_Si = New controles.control_radio_flat
        Me.Radio_P66_01_No = New controles.control_radio_flat
        Me.Label_P66_02 = New System.Windows.Forms.Label
        ' Layout is suspended on each container before children are added and sized, so no layout
        ' pass runs on a half-built tree; the matching ResumeLayout calls come at the end in the
        ' same order.
        Me.Panel_DB_HS_66.SuspendLayout()
        Me.Groupb_P66_01.SuspendLayout()
        Me.Groupb_P66_02.SuspendLayout()
        Me.Groupb_P66_03.SuspendLayout()
        Me.TPanel_P66_01_01.SuspendLayout()
        Me.Groupb_P66_01_02.SuspendLayout()
        Me.TPanel_P66_01.SuspendLayout()
        Me.Groupb_P66_01_01.SuspendLayout()
        ' The form itself is also suspended, since the finished panel is added to Me.Controls near
        ' the end.
        Me.SuspendLayout()
        '
        'Panel_DB_HS_66
        '
        Me.Panel_DB_HS_66.BackColor = System.Drawing.Color.White
        ' The panel has two direct children: the title label and the outer group box. Every other
        ' control hangs below Groupb_P66_01.
        Me.Panel_DB_HS_66.Controls.Add(Me.Lbl_P66_01)
        Me.Panel_DB_HS_66.Controls.Add(Me.Groupb_P66_01)
        ' This Tahoma 10 font is the ambient default for descendants that set no Font of their
        ' own, such as the TransPanels and the warning control; most controls below set an
        ' explicit Font.
        Me.Panel_DB_HS_66.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS_66.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS_66.Name = "Panel_DB_HS_66"
        Me.Panel_DB_HS_66.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS_66.TabIndex = 477
        '
        'Lbl_P66_01
        '
        Me.Lbl_P66_01.BackColor = System.Drawing.Color.White
        Me.Lbl_P66_01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        ' The final CType(0, Byte) argument is the GDI character set passed to the Font
        ' constructor; the same pattern repeats in every Font below.
        Me.Lbl_P66_01.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P66_01.ForeColor = System.Drawing.Color.Black
        ' The title spans y 8 to 48 (8 + 40), which leaves a 12 px gap above Groupb_P66_01 at y
        ' 60.
        Me.Lbl_P66_01.Location = New System.Drawing.Point(5, 8)
        Me.Lbl_P66_01.Name = "Lbl_P66_01"
        Me.Lbl_P66_01.Size = New System.Drawing.Size(807, 40)
        Me.Lbl_P66_01.TabIndex = 128
        Me.Lbl_P66_01.Text = "Construción (artículo 5). Sección HS 1 Protección frente a la humedad"
        Me.Lbl_P66_01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb_P66_01
        '
        Me.Groupb_P66_01.BackColor = System.Drawing.Color.White
        Me.Groupb_P66_01.BorderColor = System.Drawing.Color.Black
        ' Nesting runs Groupb_P66_01 > Groupb_P66_02 > Groupb_P66_03. Each level holds one child,
        ' and the caption font shrinks at each step: 11.25, 9.75, then 9.0 points.
        Me.Groupb_P66_01.Controls.Add(Me.Groupb_P66_02)
        Me.Groupb_P66_01.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P66_01.Location = New System.Drawing.Point(4, 60)
        Me.Groupb_P66_01.Name = "Groupb_P66_01"
        Me.Groupb_P66_01.Size = New System.Drawing.Size(809, 456)
        Me.Groupb_P66_01.TabIndex = 139
        Me.Groupb_P66_01.TabStop = False
        Me.Groupb_P66_01.Text = "Ejecución  (artículo 5.1)"
        '
        'Groupb_P66_02
        '
        Me.Groupb_P66_02.BackColor = System.Drawing.Color.White
        Me.Groupb_P66_02.BorderColor = System.Drawing.Color.Black
        Me.Groupb_P66_02.Controls.Add(Me.Groupb_P66_03)
        Me.Groupb_P66_02.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' At (4, 22) with size 801x430 inside an 809x456 parent, this box ends at x 805 and y 452,
        ' which keeps a 4 px margin on the right and bottom. Groupb_P66_03 uses the same offsets
        ' inside this one.
        Me.Groupb_P66_02.Location = New System.Drawing.Point(4, 22)
        Me.Groupb_P66_02.Name = "Groupb_P66_02"
        Me.Groupb_P66_02.Size = New System.Drawing.Size(801, 430)
        Me.Groupb_P66_02.TabIndex = 167
        Me.Groupb_P66_02.TabStop = False
        Me.Groupb_P66_02.Text = "Muros (artículo 5.1.1)"
        '
        'Groupb_P66_03
        '
        Me.Groupb_P66_03.BorderColor = System.Drawing.Color.Black
        ' The two tinted panels sit side by side at the same y 28: TPanel_P66_01 covers x 5 to
        ' 384, and TPanel_P66_01_01 covers x 409 to 788 inside the 792 px wide box.
        Me.Groupb_P66_03.Controls.Add(Me.TPanel_P66_01_01)
        Me.Groupb_P66_03.Controls.Add(Me.TPanel_P66_01)
        Me.Groupb_P66_03.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P66_03.Location = New System.Drawing.Point(4, 22)
        Me.Groupb_P66_03.Name = "Groupb_P66_03"
        Me.Groupb_P66_03.Size = New System.Drawing.Size(792, 404)
        Me.Groupb_P66_03.TabIndex = 144
        Me.Groupb_P66_03.TabStop = False
        Me.Groupb_P66_03.Text = "Condiciones de los sistemas de drenaje (artículo 5.1.1.6)"
        '
        'TPanel_P66_01_01
        '
        Me.TPanel_P66_01_01.Alto_fijo = 205
        Me.TPanel_P66_01_01.Ancho_fijo = 379
        Me.TPanel_P66_01_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P66_01_01.Controls.Add(Me.Groupb_P66_01_02)
        ' The DATO properties are all set to Nothing here, and TPanel_P66_01 gets the same
        ' assignments.
        Me.TPanel_P66_01_01.DATO10 = Nothing
        Me.TPanel_P66_01_01.DATO11 = Nothing
        Me.TPanel_P66_01_01.DATO11a = Nothing
        Me.TPanel_P66_01_01.DATO12 = Nothing
        Me.TPanel_P66_01_01.DATO3 = Nothing
        Me.TPanel_P66_01_01.DATO8 = Nothing
        Me.TPanel_P66_01_01.DATO9 = Nothing
        ' 409 + 379 = 788, which leaves 4 px before the right edge of Groupb_P66_03 (792).
        Me.TPanel_P66_01_01.Location = New System.Drawing.Point(409, 28)
        Me.TPanel_P66_01_01.Name = "TPanel_P66_01_01"
        Me.TPanel_P66_01_01.Size = New System.Drawing.Size(379, 205)
        Me.TPanel_P66_01_01.TabIndex = 179
        ' Starts hidden. It is the panel named in Radio_P66_01_Si.sPanel, and Radio_P66_01_No is the
        ' checked default, so a fresh page shows only the drainage question.
        Me.TPanel_P66_01_01.Visible = False
        '
        'Groupb_P66_01_02
        '
        Me.Groupb_P66_01_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        ' The tinted controls share the fill 226,236,242, and both inner group boxes use the
        ' border 92,120,143. The radio buttons use a darker border of 46,94,124.
        Me.Groupb_P66_01_02.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        ' The condition block is laid out as one question line, three bullet rows, each made of a
        ' "-" label and a text label, the Si/No pair and the warning icon.
        Me.Groupb_P66_01_02.Controls.Add(Me.Label_P66_07)
        Me.Groupb_P66_01_02.Controls.Add(Me.Label_P66_08)
        Me.Groupb_P66_01_02.Controls.Add(Me.Label_P66_09)
        Me.Groupb_P66_01_02.Controls.Add(Me.Label_P66_10)
        Me.Groupb_P66_01_02.Controls.Add(Me.Radio_P66_01_Si_01_Si)
        Me.Groupb_P66_01_02.Controls.Add(Me.Radio_P66_01_Si_01_No)
        Me.Groupb_P66_01_02.Controls.Add(Me.Label_P66_03)
        Me.Groupb_P66_01_02.Controls.Add(Me.Label_P66_05)
        Me.Groupb_P66_01_02.Controls.Add(Me.Label_P66_06)
        Me.Groupb_P66_01_02.Controls.Add(Me.Control_advertencia_P66_01)
        Me.Groupb_P66_01_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The box sits at (-1, -8) with height 214, so it spans y -8 to 206 against the panel's
        ' 205 px height. With Text set to Nothing, it shows no caption.
        Me.Groupb_P66_01_02.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb_P66_01_02.Name = "Groupb_P66_01_02"
        Me.Groupb_P66_01_02.Size = New System.Drawing.Size(380, 214)
        Me.Groupb_P66_01_02.TabIndex = 166
        Me.Groupb_P66_01_02.TabStop = False
        Me.Groupb_P66_01_02.Text = Nothing
        '
        'Label_P66_07
        '
        Me.Label_P66_07.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' Label_P66_07 pairs with the "-" label Label_P66_08; both start at y 74.
        Me.Label_P66_07.Location = New System.Drawing.Point(33, 74)
        Me.Label_P66_07.Name = "Label_P66_07"
        Me.Label_P66_07.Size = New System.Drawing.Size(326, 40)
        Me.Label_P66_07.TabIndex = 96
        ' The string is one literal split across continued lines with & _, and the breaks fall
        ' mid-word. Keep the pieces joined when editing the text.
        Me.Label_P66_07.Text = "Si el árido es de aluvión el espesor mínimo del recubrimiento de la capa de árido " & _
            "que envuelve el tubo drenante debe ser, en cualquier punto, como mínimo 1,5 vece" & _
            "s el diámetro del dren."
        '
        'Label_P66_08
        '
        Me.Label_P66_08.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The dash runs from x 25 to 37 (25 + 12) and overlaps the start of its text label at x
        ' 33. The other two dashes keep a similar 4 px overlap.
        Me.Label_P66_08.Location = New System.Drawing.Point(25, 74)
        Me.Label_P66_08.Name = "Label_P66_08"
        Me.Label_P66_08.Size = New System.Drawing.Size(12, 16)
        Me.Label_P66_08.TabIndex = 95
        Me.Label_P66_08.Text = "-"
        '
        'Label_P66_09
        '
        Me.Label_P66_09.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' Label_P66_07 ends at y 114 (74 + 40), so this second condition row starts 2 px below it.
        ' At 54 px tall it reaches y 170.
        Me.Label_P66_09.Location = New System.Drawing.Point(31, 116)
        Me.Label_P66_09.Name = "Label_P66_09"
        Me.Label_P66_09.Size = New System.Drawing.Size(326, 54)
        Me.Label_P66_09.TabIndex = 94
        Me.Label_P66_09.Text = "Si el árido es de machaqueo el espesor mínimo del recubrimiento de la capa de ári" & _
            "do que envuelve el tubo drenante debe ser, en cualquier punto, como mínimo 3 vec" & _
            "es el diámetro del dren."
        '
        'Label_P66_10
        '
        Me.Label_P66_10.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P66_10.Location = New System.Drawing.Point(23, 116)
        Me.Label_P66_10.Name = "Label_P66_10"
        Me.Label_P66_10.Size = New System.Drawing.Size(12, 16)
        Me.Label_P66_10.TabIndex = 93
        Me.Label_P66_10.Text = "-"
        '
        'Radio_P66_01_Si_01_Si
        '
        Me.Radio_P66_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P66_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        ' Si is the checked default for the conditions answer, the opposite of the outer question,
        ' where No starts checked.
        Me.Radio_P66_01_Si_01_Si.Checked = True
        Me.Radio_P66_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P66_01_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The two answers sit 16 px apart (y 174 and 190) while each is 19 px tall.
        Me.Radio_P66_01_Si_01_Si.Location = New System.Drawing.Point(16, 174)
        Me.Radio_P66_01_Si_01_Si.Name = "Radio_P66_01_Si_01_Si"
        Me.Radio_P66_01_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P66_01_Si_01_Si.TabIndex = 0
        Me.Radio_P66_01_Si_01_Si.TabStop = True
        ' Both Si/No pairs on this page use the same Tag values: "1" for Si and "2" for No.
        Me.Radio_P66_01_Si_01_Si.Tag = "1"
        Me.Radio_P66_01_Si_01_Si.Text = "Si"
        '
        'Radio_P66_01_Si_01_No
        '
        Me.Radio_P66_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P66_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P66_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P66_01_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P66_01_Si_01_No.Location = New System.Drawing.Point(16, 190)
        Me.Radio_P66_01_Si_01_No.Name = "Radio_P66_01_Si_01_No"
        ' Links the No answer to the warning control by its Name string. Renaming
        ' Control_advertencia_P66_01 means changing this string too, because nothing ties them at
        ' compile time.
        Me.Radio_P66_01_Si_01_No.sAdvertencia = "Control_advertencia_P66_01"
        Me.Radio_P66_01_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P66_01_Si_01_No.TabIndex = 1
        Me.Radio_P66_01_Si_01_No.Tag = "2"
        Me.Radio_P66_01_Si_01_No.Text = "No"
        '
        'Label_P66_03
        '
        Me.Label_P66_03.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P66_03.Location = New System.Drawing.Point(8, 12)
        Me.Label_P66_03.Name = "Label_P66_03"
        Me.Label_P66_03.Size = New System.Drawing.Size(342, 30)
        Me.Label_P66_03.TabIndex = 73
        Me.Label_P66_03.Text = "¿En la ejecución de los sistemas de drenaje se cumplirán estas condiciones?"
        '
        'Label_P66_05
        '
        Me.Label_P66_05.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' First condition row, at y 44, with its dash label Label_P66_06 at the same height.
        Me.Label_P66_05.Location = New System.Drawing.Point(30, 44)
        Me.Label_P66_05.Name = "Label_P66_05"
        Me.Label_P66_05.Size = New System.Drawing.Size(326, 28)
        Me.Label_P66_05.TabIndex = 89
        Me.Label_P66_05.Text = "El tubo drenante debe rodearse de una capa de árido y ésta, a su vez, envolverse " & _
            "totalmente con una lámina filtrante."
        '
        'Label_P66_06
        '
        Me.Label_P66_06.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P66_06.Location = New System.Drawing.Point(22, 44)
        Me.Label_P66_06.Name = "Label_P66_06"
        Me.Label_P66_06.Size = New System.Drawing.Size(12, 16)
        Me.Label_P66_06.TabIndex = 88
        Me.Label_P66_06.Text = "-"
        '
        'Control_advertencia_P66_01
        '
        Me.Control_advertencia_P66_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P66_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P66_01.Cursor = System.Windows.Forms.Cursors.Hand
        ' The 24 px icon spans x 352 to 376 inside the 380 px box. That places it right of the No
        ' answer, which ends at x 321, and level with it from y 186.
        Me.Control_advertencia_P66_01.Location = New System.Drawing.Point(352, 186)
        ' The doubled quotes inside the literal become literal quote characters, so the message
        ' shows the quoted sentence.
        Me.Control_advertencia_P66_01.mensaxe = "ADVERTENCIA: ""Se deben cumplir las condiciones""."
        Me.Control_advertencia_P66_01.Name = "Control_advertencia_P66_01"
        Me.Control_advertencia_P66_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P66_01.TabIndex = 92
        ' Hidden at start. Combined with Si being the checked default above, a fresh page shows no
        ' warning.
        Me.Control_advertencia_P66_01.Visible = False
        '
        'TPanel_P66_01
        '
        Me.TPanel_P66_01.Alto_fijo = 63
        Me.TPanel_P66_01.Ancho_fijo = 379
        Me.TPanel_P66_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P66_01.Controls.Add(Me.Groupb_P66_01_01)
        Me.TPanel_P66_01.DATO10 = Nothing
        Me.TPanel_P66_01.DATO11 = Nothing
        Me.TPanel_P66_01.DATO11a = Nothing
        Me.TPanel_P66_01.DATO12 = Nothing
        Me.TPanel_P66_01.DATO3 = Nothing
        Me.TPanel_P66_01.DATO8 = Nothing
        Me.TPanel_P66_01.DATO9 = Nothing
        Me.TPanel_P66_01.Location = New System.Drawing.Point(5, 28)
        Me.TPanel_P66_01.Name = "TPanel_P66_01"
        Me.TPanel_P66_01.Size = New System.Drawing.Size(379, 63)
        Me.TPanel_P66_01.TabIndex = 178
        '
        'Groupb_P66_01_01
        '
        Me.Groupb_P66_01_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb_P66_01_01.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb_P66_01_01.Controls.Add(Me.Radio_P66_01_Si)
        Me.Groupb_P66_01_01.Controls.Add(Me.Radio_P66_01_No)
        Me.Groupb_P66_01_01.Controls.Add(Me.Label_P66_02)
        Me.Groupb_P66_01_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' Same (-1, -8) offset as Groupb_P66_01_02. Here the box spans y -8 to 64 against the
        ' panel's 63 px height.
        Me.Groupb_P66_01_01.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb_P66_01_01.Name = "Groupb_P66_01_01"
        Me.Groupb_P66_01_01.Size = New System.Drawing.Size(380, 72)
        Me.Groupb_P66_01_01.TabIndex = 166
        Me.Groupb_P66_01_01.TabStop = False
        Me.Groupb_P66_01_01.Text = Nothing
        '
        'Radio_P66_01_Si
        '
        Me.Radio_P66_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P66_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P66_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P66_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P66_01_Si.Location = New System.Drawing.Point(16, 32)
        Me.Radio_P66_01_Si.Name = "Radio_P66_01_Si"
        Me.Radio_P66_01_Si.Size = New System.Drawing.Size(305, 19)
        ' Names the right-hand panel by its Name string, so TPanel_P66_01_01 cannot be renamed
        ' without updating this value.
        Me.Radio_P66_01_Si.sPanel = "TPanel_P66_01_01"
        Me.Radio_P66_01_Si.TabIndex = 0
        Me.Radio_P66_01_Si.Tag = "1"
        Me.Radio_P66_01_Si.Text = "Si"
        '
        'Radio_P66_01_No
        '
        Me.Radio_P66_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P66_01_No.ButtonColor = System.Drawing.SystemColors.Control
        ' No starts checked, which matches TPanel_P66_01_01 starting hidden.
        Me.Radio_P66_01_No.Checked = True
        Me.Radio_P66_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P66_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' Same 16 px row spacing with 19 px height as the inner Si/No pair.
        Me.Radio_P66_01_No.Location = New System.Drawing.Point(16, 48)
        Me.Radio_P66_01_No.Name = "Radio_P66_01_No"
        Me.Radio_P66_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P66_01_No.TabIndex = 1
        Me.Radio_P66_01_No.TabStop = True
        Me.Radio_P66_01_No.Tag = "2"
        Me.Radio_P66_01_No.Text = "No"
        '
        'Label_P66_02
        '
        Me.Label_P66_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' Label_P66_02 shares TabIndex 73 with Label_P66_03. Tab order is per parent, and the two
        ' labels sit in different group boxes.
        Me.Label_P66_02.Location = New System.Drawing.Point(8, 12)
        Me.Label_P66_02.Name = "Label_P66_02"
        Me.Label_P66_02.Size = New System.Drawing.Size(342, 16)
        Me.Label_P66_02.TabIndex = 73
        Me.Label_P66_02.Text = "¿Existe drenaje?"
        '
        'Form_Codigo_Tecnico_DB_HS
        '
        Me.Controls.Add(Me.Panel_DB_HS_66)
        ' Resumes layout in the same order it was suspended. Passing False defers the pending
        ' layout rather than forcing it immediately.
        Me.Panel_DB_HS_66.ResumeLayout(False)
        Me.Groupb_P66_01.ResumeLayout(False)
        Me.Groupb_P66_02.ResumeLayout(False)
        Me.Groupb_P66_03.ResumeLayout(False)
        Me.TPanel_P66_01_01.ResumeLayout(False)
        Me.Groupb_P66_01_02.ResumeLayout(False)
        Me.TPanel_P66_01.ResumeLayout(False)
        Me.Groupb_P66_01_01.ResumeLayout(False)
        ' The form's own layout resumes last, after all of its descendants.
        Me.ResumeLayout(False)

    End Sub
#End Region

End Class
