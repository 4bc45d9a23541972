' Builds panel 57 of the form and keeps its follow-up questions in step with the answers given.
' The page asks whether thermal insulation exists, whether it lies outside the main leaf, and
' whether it is non-hydrophilic. Inicio_Panel_DB_HS_57 creates the controls and nests them: the
' first two questions sit in a left group and the third in a separate TransPanel to its right. It
' lays them out and adds the page panel to the form. Four CheckedChanged handlers all call
' Sub_Radio_P57_01_Si, which reads the first- and second-level Si/No buttons and shows or hides
' the two TransPanels to match. Both TransPanels start hidden and both of those levels default to
' No, so at first only the first question is visible.
Partial Public Class Form_Codigo_Tecnico_DB_HS
    Inherits formulario_resx.form_resx

    'Requerido por el Diseñador de Windows Forms

    Private Sub Inicio_Panel_DB_HS_57()
        ' Every control is created before any property is set. The Handles clauses are live as
        ' soon as the WithEvents fields are assigned, so a Checked = True further down can already
        ' run Sub_Radio_P57_01_Si. That routine touches both TPanels and four of the answer buttons,
        ' so none of them may still be Nothing.
        Panel_DB_HS_57 = New System.Windows.Forms.Panel
        Lbl_P57_01 = New System.Windows.Forms.Label
        Groupb_P57_01 = New controles.Groupb
        Groupb_P57_02 = New controles.Groupb
        TPanel_P57_01_01 = New controles.TransPanel(components)
        Groupb_P57_01_03 = New controles.Groupb
        Control_interrogacion_P57_01 = New controles.Control_interrogacion
        Radio_P57_01_Si_01_Si_01_Si = New controles.control_radio_flat
        Radio_P57_01_Si_01_Si_01_No = New controles.control_radio_flat
        Label_P57_10 = New System.Windows.Forms.Label
        Control_advertencia_P57_01 = New controles.control_advertencia
        Groupb_P57_01_01 = New controles.Groupb
        TPanel_P57_01 = New controles.TransPanel(components)
        Groupb_P57_01_02 = New controles.Groupb
        Label_P57_08 = New System.Windows.Forms.Label
        Radio_P57_01_Si_01_Si = New controles.control_radio_flat
        Radio_P57_01_Si_01_No = New controles.control_radio_flat
        Radio_P57_01_Si = New controles.control_radio_flat
        Radio_P57_01_No = New controles.control_radio_flat
        Label_P57_02 = New System.Windows.Forms.Label
        ' Layout is suspended on every container that gets children below, and on the form itself,
        ' so the many size and location changes do not each start a layout pass; the matching
        ' ResumeLayout(False) calls close the routine.
        Panel_DB_HS_57.SuspendLayout()
        Groupb_P57_01.SuspendLayout()
        Groupb_P57_02.SuspendLayout()
        TPanel_P57_01_01.SuspendLayout()
        Groupb_P57_01_03.SuspendLayout()
        Groupb_P57_01_01.SuspendLayout()
        TPanel_P57_01.SuspendLayout()
        Groupb_P57_01_02.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel_DB_HS_57
        '
        Me.Panel_DB_HS_57.BackColor = System.Drawing.Color.White
        ' The page panel has only two direct children, the title label and the outer group box;
        ' every other control is nested inside that group box.
        Me.Panel_DB_HS_57.Controls.Add(Me.Lbl_P57_01)
        Me.Panel_DB_HS_57.Controls.Add(Me.Groupb_P57_01)
        Me.Panel_DB_HS_57.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS_57.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS_57.Name = "Panel_DB_HS_57"
        Me.Panel_DB_HS_57.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS_57.TabIndex = 464
        '
        'Lbl_P57_01
        '
        Me.Lbl_P57_01.BackColor = System.Drawing.Color.White
        Me.Lbl_P57_01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_P57_01.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P57_01.ForeColor = System.Drawing.Color.Black
        ' At (5, 8) with width 807 the title spans x 5 to 812 of the 817-wide panel, and at height
        ' 40 it ends at y 48, leaving a gap above the outer group box at y 60.
        Me.Lbl_P57_01.Location = New System.Drawing.Point(5, 8)
        Me.Lbl_P57_01.Name = "Lbl_P57_01"
        Me.Lbl_P57_01.Size = New System.Drawing.Size(807, 40)
        Me.Lbl_P57_01.TabIndex = 128
        ' The & _ continuation only splits the literal across source lines; at run time it is one
        ' unbroken title.
        Me.Lbl_P57_01.Text = "Productos de construción (artículo 4). Sección HS 1 Protección frente a la humed" & _
            "ad"
        Me.Lbl_P57_01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb_P57_01
        '
        Me.Groupb_P57_01.BackColor = System.Drawing.Color.White
        Me.Groupb_P57_01.BorderColor = System.Drawing.Color.Black
        Me.Groupb_P57_01.Controls.Add(Me.Groupb_P57_02)
        Me.Groupb_P57_01.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' At y 60 with height 456 the outer group box ends at y 516, just inside the panel's
        ' height of 520.
        Me.Groupb_P57_01.Location = New System.Drawing.Point(4, 60)
        Me.Groupb_P57_01.Name = "Groupb_P57_01"
        Me.Groupb_P57_01.Size = New System.Drawing.Size(809, 456)
        Me.Groupb_P57_01.TabIndex = 139
        Me.Groupb_P57_01.TabStop = False
        Me.Groupb_P57_01.Text = "Características exigibles a los productos  (artículo 4.1)"
        '
        'Groupb_P57_02
        '
        Me.Groupb_P57_02.BackColor = System.Drawing.Color.White
        Me.Groupb_P57_02.BorderColor = System.Drawing.Color.Black
        ' This inner group holds the two side-by-side blocks: the right-hand TransPanel for the
        ' third question and the left group with the first two.
        Me.Groupb_P57_02.Controls.Add(Me.TPanel_P57_01_01)
        Me.Groupb_P57_02.Controls.Add(Me.Groupb_P57_01_01)
        Me.Groupb_P57_02.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P57_02.Location = New System.Drawing.Point(4, 22)
        Me.Groupb_P57_02.Name = "Groupb_P57_02"
        Me.Groupb_P57_02.Size = New System.Drawing.Size(801, 430)
        Me.Groupb_P57_02.TabIndex = 167
        Me.Groupb_P57_02.TabStop = False
        Me.Groupb_P57_02.Text = "Aislante térmico (artículo 4.1.3)"
        '
        'TPanel_P57_01_01
        '
        Me.TPanel_P57_01_01.Alto_fijo = 149
        Me.TPanel_P57_01_01.Ancho_fijo = 379
        Me.TPanel_P57_01_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P57_01_01.Controls.Add(Me.Groupb_P57_01_03)
        Me.TPanel_P57_01_01.DATO10 = Nothing
        Me.TPanel_P57_01_01.DATO11 = Nothing
        Me.TPanel_P57_01_01.DATO11a = Nothing
        Me.TPanel_P57_01_01.DATO12 = Nothing
        Me.TPanel_P57_01_01.DATO3 = Nothing
        Me.TPanel_P57_01_01.DATO8 = Nothing
        Me.TPanel_P57_01_01.DATO9 = Nothing
        ' Placed to the right of Groupb_P57_01_01, which spans x 4 to 384, rather than inside
        ' TPanel_P57_01. Its visibility is therefore handled separately in Sub_Radio_P57_01_Si.
        Me.TPanel_P57_01_01.Location = New System.Drawing.Point(418, 28)
        Me.TPanel_P57_01_01.Name = "TPanel_P57_01_01"
        Me.TPanel_P57_01_01.Size = New System.Drawing.Size(379, 149)
        Me.TPanel_P57_01_01.TabIndex = 176
        ' Starts hidden, which matches the default No answer to the first question.
        Me.TPanel_P57_01_01.Visible = False
        '
        'Groupb_P57_01_03
        '
        Me.Groupb_P57_01_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb_P57_01_03.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb_P57_01_03.Controls.Add(Me.Radio_P57_01_Si_01_Si_01_Si)
        Me.Groupb_P57_01_03.Controls.Add(Me.Radio_P57_01_Si_01_Si_01_No)
        Me.Groupb_P57_01_03.Controls.Add(Me.Label_P57_10)
        Me.Groupb_P57_01_03.Controls.Add(Me.Control_advertencia_P57_01)
        Me.Groupb_P57_01_03.Controls.Add(Me.Control_interrogacion_P57_01)
        Me.Groupb_P57_01_03.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The offset of (-1, -8) with size 380 by 158 pushes the group's left and top edges out of
        ' the 379 by 149 panel, so its left border and captionless top strip are clipped away; its
        ' right edge lands at x 379 and its bottom at y 150.
        Me.Groupb_P57_01_03.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb_P57_01_03.Name = "Groupb_P57_01_03"
        Me.Groupb_P57_01_03.Size = New System.Drawing.Size(380, 158)
        Me.Groupb_P57_01_03.TabIndex = 166
        Me.Groupb_P57_01_03.TabStop = False
        Me.Groupb_P57_01_03.Text = Nothing
        '
        'Control_interrogacion_P57_01
        '
        Me.Control_interrogacion_P57_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion_P57_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion_P57_01.Cursor = System.Windows.Forms.Cursors.Hand
        ' The help icon starts at x 350, exactly where Label_P57_10 ends (x 8 plus width 342), so
        ' it sits at the end of the question text.
        Me.Control_interrogacion_P57_01.Location = New System.Drawing.Point(350, 12)
        Me.Control_interrogacion_P57_01.Alineacion = System.Drawing.ContentAlignment.MiddleLeft
        ' The two ChrW(13) & ChrW(10) pairs put a blank line between the definition of a
        ' non-hydrophilic insulator and the definition of absorption.
        Me.Control_interrogacion_P57_01.mensaxe = "Aislante no hidrófilo: aislante que tiene una succión o absorción de agua a corto" & _
            " plazo por inmersión parcial menor que 1kg/m² según ensayo UNE-EN 1609:1997 o una" & _
            " absorción de agua a largo plazo por inmersión total menor que el 5% según ensayo" & _
            " UNE-EN 12087:1997." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Absorción: reten" & _
            "ción de un gas o vapor por un líquido o de un líquido por un sólido."
        Me.Control_interrogacion_P57_01.Name = "Control_interrogacion_P57_01"
        Me.Control_interrogacion_P57_01.Size = New System.Drawing.Size(26, 26)
        Me.Control_interrogacion_P57_01.TabIndex = 100
        '
        'Radio_P57_01_Si_01_Si_01_Si
        '
        Me.Radio_P57_01_Si_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P57_01_Si_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        ' The third question defaults to Si. No handler in this file watches these two buttons, so
        ' changing them never alters panel visibility here.
        Me.Radio_P57_01_Si_01_Si_01_Si.Checked = True
        Me.Radio_P57_01_Si_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P57_01_Si_01_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P57_01_Si_01_Si_01_Si.Location = New System.Drawing.Point(16, 118)
        Me.Radio_P57_01_Si_01_Si_01_Si.Name = "Radio_P57_01_Si_01_Si_01_Si"
        Me.Radio_P57_01_Si_01_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P57_01_Si_01_Si_01_Si.TabIndex = 0
        Me.Radio_P57_01_Si_01_Si_01_Si.TabStop = True
        Me.Radio_P57_01_Si_01_Si_01_Si.Tag = "1"
        Me.Radio_P57_01_Si_01_Si_01_Si.Text = "Si"
        '
        'Radio_P57_01_Si_01_Si_01_No
        '
        Me.Radio_P57_01_Si_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P57_01_Si_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P57_01_Si_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P57_01_Si_01_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P57_01_Si_01_Si_01_No.Location = New System.Drawing.Point(16, 134)
        Me.Radio_P57_01_Si_01_Si_01_No.Name = "Radio_P57_01_Si_01_Si_01_No"
        ' This string is identical to the Name given to Control_advertencia_P57_01 below, which
        ' sits beside this No button; renaming one without the other leaves them out of step.
        Me.Radio_P57_01_Si_01_Si_01_No.sAdvertencia = "Control_advertencia_P57_01"
        Me.Radio_P57_01_Si_01_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P57_01_Si_01_Si_01_No.TabIndex = 1
        ' Every Si/No pair on this page uses the same Tag scheme: "1" on the Si button and "2" on
        ' the No button.
        Me.Radio_P57_01_Si_01_Si_01_No.Tag = "2"
        Me.Radio_P57_01_Si_01_Si_01_No.Text = "No"
        '
        'Label_P57_10
        '
        Me.Label_P57_10.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P57_10.Location = New System.Drawing.Point(8, 12)
        Me.Label_P57_10.Name = "Label_P57_10"
        Me.Label_P57_10.Size = New System.Drawing.Size(342, 20)
        Me.Label_P57_10.TabIndex = 73
        Me.Label_P57_10.Text = "¿El aislante será no hidrófilo?"
        '
        'Control_advertencia_P57_01
        '
        Me.Control_advertencia_P57_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P57_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P57_01.Cursor = System.Windows.Forms.Cursors.Hand
        ' At (350, 132) the warning icon lines up with the No button at y 134. It starts hidden,
        ' unlike the help icon.
        Me.Control_advertencia_P57_01.Location = New System.Drawing.Point(350, 132)
        Me.Control_advertencia_P57_01.mensaxe = "Advertencia:  ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P57_01.Name = "Control_advertencia_P57_01"
        Me.Control_advertencia_P57_01.Size = New System.Drawing.Size(24, 22)
        Me.Control_advertencia_P57_01.TabIndex = 98
        Me.Control_advertencia_P57_01.Visible = False
        '
        'Groupb_P57_01_01
        '
        Me.Groupb_P57_01_01.BackColor = System.Drawing.Color.White
        Me.Groupb_P57_01_01.BorderColor = System.Drawing.Color.Black
        Me.Groupb_P57_01_01.Controls.Add(Me.TPanel_P57_01)
        ' Radio_P57_01_Si and Radio_P57_01_No share this group with TPanel_P57_01. Since the panel is
        ' not a group box, they remain one pair with the second-level buttons inside the panel
        ' kept apart.
        Me.Groupb_P57_01_01.Controls.Add(Me.Radio_P57_01_Si)
        Me.Groupb_P57_01_01.Controls.Add(Me.Radio_P57_01_No)
        Me.Groupb_P57_01_01.Controls.Add(Me.Label_P57_02)
        Me.Groupb_P57_01_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P57_01_01.Location = New System.Drawing.Point(4, 20)
        Me.Groupb_P57_01_01.Name = "Groupb_P57_01_01"
        Me.Groupb_P57_01_01.Size = New System.Drawing.Size(380, 158)
        Me.Groupb_P57_01_01.TabIndex = 166
        Me.Groupb_P57_01_01.TabStop = False
        Me.Groupb_P57_01_01.Text = Nothing
        '
        'TPanel_P57_01
        '
        Me.TPanel_P57_01.Alto_fijo = 77
        Me.TPanel_P57_01.Ancho_fijo = 358
        Me.TPanel_P57_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P57_01.Controls.Add(Me.Groupb_P57_01_02)
        Me.TPanel_P57_01.DATO10 = Nothing
        Me.TPanel_P57_01.DATO11 = Nothing
        Me.TPanel_P57_01.DATO11a = Nothing
        Me.TPanel_P57_01.DATO12 = Nothing
        Me.TPanel_P57_01.DATO3 = Nothing
        Me.TPanel_P57_01.DATO8 = Nothing
        Me.TPanel_P57_01.DATO9 = Nothing
        Me.TPanel_P57_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' At y 54 with height 77 this panel covers y 54 to 131, between Radio_P57_01_Si at y 32
        ' and Radio_P57_01_No at y 134. The second question therefore opens between the two
        ' answers to the first.
        Me.TPanel_P57_01.Location = New System.Drawing.Point(18, 54)
        Me.TPanel_P57_01.Name = "TPanel_P57_01"
        Me.TPanel_P57_01.Size = New System.Drawing.Size(358, 77)
        Me.TPanel_P57_01.TabIndex = 172
        ' Hidden at start, matching the default No on the first question.
        Me.TPanel_P57_01.Visible = False
        '
        'Groupb_P57_01_02
        '
        Me.Groupb_P57_01_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb_P57_01_02.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb_P57_01_02.Controls.Add(Me.Label_P57_08)
        Me.Groupb_P57_01_02.Controls.Add(Me.Radio_P57_01_Si_01_Si)
        Me.Groupb_P57_01_02.Controls.Add(Me.Radio_P57_01_Si_01_No)
        Me.Groupb_P57_01_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' Same clipping offset as the other inner group: 360 by 86 placed at (-1, -8) reaches x
        ' 359 and y 78, just past the 358 by 77 panel.
        Me.Groupb_P57_01_02.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb_P57_01_02.Name = "Groupb_P57_01_02"
        Me.Groupb_P57_01_02.Size = New System.Drawing.Size(360, 86)
        Me.Groupb_P57_01_02.TabIndex = 166
        Me.Groupb_P57_01_02.TabStop = False
        Me.Groupb_P57_01_02.Text = Nothing
        '
        'Label_P57_08
        '
        Me.Label_P57_08.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P57_08.Location = New System.Drawing.Point(8, 12)
        Me.Label_P57_08.Name = "Label_P57_08"
        ' The label is 30 high so the longer question can wrap onto two lines above the answers at
        ' y 46 and y 62.
        Me.Label_P57_08.Size = New System.Drawing.Size(332, 30)
        Me.Label_P57_08.TabIndex = 73
        Me.Label_P57_08.Text = "¿El aislante térmico se dispone por el exterior de la hoja principal?"
        '
        'Radio_P57_01_Si_01_Si
        '
        Me.Radio_P57_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P57_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P57_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P57_01_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P57_01_Si_01_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P57_01_Si_01_Si.Name = "Radio_P57_01_Si_01_Si"
        Me.Radio_P57_01_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P57_01_Si_01_Si.TabIndex = 0
        Me.Radio_P57_01_Si_01_Si.Tag = "1"
        Me.Radio_P57_01_Si_01_Si.Text = "Si"
        '
        'Radio_P57_01_Si_01_No
        '
        Me.Radio_P57_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P57_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        ' When this default raises CheckedChanged, Sub_Radio_P57_01_Si runs, but neither
        ' first-level button has been checked yet in this routine. Neither of its branches applies
        ' and nothing changes.
        Me.Radio_P57_01_Si_01_No.Checked = True
        Me.Radio_P57_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P57_01_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P57_01_Si_01_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P57_01_Si_01_No.Name = "Radio_P57_01_Si_01_No"
        Me.Radio_P57_01_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P57_01_Si_01_No.TabIndex = 1
        Me.Radio_P57_01_Si_01_No.TabStop = True
        Me.Radio_P57_01_Si_01_No.Tag = "2"
        Me.Radio_P57_01_Si_01_No.Text = "No"
        '
        'Radio_P57_01_Si
        '
        Me.Radio_P57_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P57_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P57_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P57_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P57_01_Si.Location = New System.Drawing.Point(16, 32)
        Me.Radio_P57_01_Si.Name = "Radio_P57_01_Si"
        Me.Radio_P57_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P57_01_Si.TabIndex = 0
        Me.Radio_P57_01_Si.Tag = "1"
        Me.Radio_P57_01_Si.Text = "Si"
        '
        'Radio_P57_01_No
        '
        Me.Radio_P57_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P57_01_No.ButtonColor = System.Drawing.SystemColors.Control
        ' Checking this default raises CheckedChanged and takes the No branch of
        ' Sub_Radio_P57_01_Si. That branch hides both TransPanels, which already have Visible =
        ' False.
        Me.Radio_P57_01_No.Checked = True
        Me.Radio_P57_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P57_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' At y 134 the No button sits just below the bottom of TPanel_P57_01 at y 131, so showing
        ' that panel never covers it.
        Me.Radio_P57_01_No.Location = New System.Drawing.Point(16, 134)
        Me.Radio_P57_01_No.Name = "Radio_P57_01_No"
        Me.Radio_P57_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P57_01_No.TabIndex = 1
        Me.Radio_P57_01_No.TabStop = True
        Me.Radio_P57_01_No.Tag = "2"
        Me.Radio_P57_01_No.Text = "No"
        '
        'Label_P57_02
        '
        Me.Label_P57_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P57_02.Location = New System.Drawing.Point(8, 12)
        Me.Label_P57_02.Name = "Label_P57_02"
        Me.Label_P57_02.Size = New System.Drawing.Size(342, 16)
        Me.Label_P57_02.TabIndex = 73
        Me.Label_P57_02.Text = "¿Existe aislante térmico?"
        '
        'Form_Codigo_Tecnico_DB_HS
        '
        Me.Controls.Add(Me.Panel_DB_HS_57)
        ' Layout resumes in the same order it was suspended. False skips an immediate layout pass,
        ' leaving it to the next one the form performs.
        Panel_DB_HS_57.ResumeLayout(False)
        Groupb_P57_01.ResumeLayout(False)
        Groupb_P57_02.ResumeLayout(False)
        TPanel_P57_01_01.ResumeLayout(False)
        Groupb_P57_01_03.ResumeLayout(False)
        Groupb_P57_01_01.ResumeLayout(False)
        TPanel_P57_01.ResumeLayout(False)
        Groupb_P57_01_02.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    ''' <summary>
    ''' CheckedChanged fires both when a button becomes checked and when it is unchecked by its
    ''' partner. The shared routine therefore works from the current state of all the buttons, never
    ''' from the sender.
    ''' </summary>
    Private Sub Radio_P57_01_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P57_01_Si.CheckedChanged
        Sub_Radio_P57_01_Si()
    End Sub
    ''' <summary>
    ''' Routes the first-level No button to the same recalculation as its Si partner.
    ''' </summary>
    Private Sub Radio_P57_01_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P57_01_No.CheckedChanged
        Sub_Radio_P57_01_Si()
    End Sub
    ''' <summary>
    ''' A change in the second-level answer can only affect the right-hand panel, and the shared
    ''' routine re-applies the whole state.
    ''' </summary>
    Private Sub Radio_P57_01_Si_01_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P57_01_Si_01_Si.CheckedChanged
        Sub_Radio_P57_01_Si()
    End Sub
    ''' <summary>
    ''' Same routing as the second-level Si handler, so either half of the pair triggers the update.
    ''' </summary>
    Private Sub Radio_P57_01_Si_01_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P57_01_Si_01_No.CheckedChanged
        Sub_Radio_P57_01_Si()
    End Sub


    ''' <summary>
    ''' Recomputes which of the two TransPanels are shown from the checked first- and second-level
    ''' buttons. Repeated calls with the same state give the same result, so the double firing per
    ''' click is harmless.
    ''' </summary>
    Private Sub Sub_Radio_P57_01_Si()
        ' If neither first-level button is checked, as during the transient step while one partner
        ' unchecks before the other checks, neither branch runs and visibility is left as it was.
        If Radio_P57_01_Si.Checked = True Then

            ' Each show here pairs mostrar_des with Visible = True, and each hide pairs
            ' ocultar_des with Visible = False. Any new panel handled by this routine should
            ' follow the same pairing.
            TPanel_P57_01.mostrar_des()
            TPanel_P57_01.Visible = True

            ' The second-level answer survives when the first answer is toggled. With first Si and
            ' second Si both panels show; switching to first No hides both. Switching back to Si
            ' shows both again, because Radio_P57_01_Si_01_Si is still checked.
            If Radio_P57_01_Si_01_Si.Checked = True Then
                TPanel_P57_01_01.mostrar_des()
                TPanel_P57_01_01.Visible = True
            ElseIf Radio_P57_01_Si_01_No.Checked = True Then
                ' With insulation present but not outside the main leaf, the third question is
                ' withdrawn while the second stays visible.
                TPanel_P57_01_01.ocultar_des()
                TPanel_P57_01_01.Visible = False
            End If

        ElseIf Radio_P57_01_No.Checked = True Then
            ' With no insulation the second question is hidden together with its container.
            TPanel_P57_01.ocultar_des()
            TPanel_P57_01.Visible = False

            ' The right-hand panel must be hidden here as well, since hiding TPanel_P57_01 does
            ' not hide it. Without this, Si then Si then first-level No would leave the third
            ' question showing.
            TPanel_P57_01_01.ocultar_des()
            TPanel_P57_01_01.Visible = False
        End If
    End Sub
End Class
