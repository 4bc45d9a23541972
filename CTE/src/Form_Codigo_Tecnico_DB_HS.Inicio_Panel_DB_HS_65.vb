' Builds, in code, the form page on joint sealing in walls. It has a boxed title, three nested
' heading frames, and two question blocks side by side: polyurethane sealants on the left and
' acrylic-resin sealants on the right. Both blocks follow one pattern. A yes/no question has a Si
' radio whose sPanel holds the Name of a hidden inner panel listing the conditions to meet, and
' the inner pair's No radio has an sAdvertencia holding the Name of a hidden warning icon. The
' method creates every control, suspends layout on each container, sets properties, nests children
' through Controls.Add, and finally puts the outer panel on the form.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports acceso_datos.DATs
Imports Idiomas.Idiomas

Partial Public Class Form_Codigo_Tecnico_DB_HS
    Inherits formulario_resx.form_resx

#Region "INICIO COMPONENTES"

    ''' <summary>
    ''' Each call makes fresh instances for every field it assigns and ends by adding Panel_DB_HS_65
    ''' to the form, so a second call would leave two such panels in the form's Controls and the
    ''' fields pointing only at the newer one.
    ''' </summary>
    Private Sub Inicio_Panel_DB_HS_65()

        '
        'Panel_DB_HS_65
        '
        Me.Panel_DB_HS_65 = New System.Windows.Forms.Panel
        ' Every control is created here, before any property is set or any parent-child link is
        ' made, so each later Controls.Add call receives an instance that already exists.
        Me.Lbl_P65_01 = New System.Windows.Forms.Label
        Me.Groupb_P65_01 = New controles.Groupb
        Me.Groupb_P65_02 = New controles.Groupb
        Me.Groupb_P65_03 = New controles.Groupb
        ' The four TransPanel instances are the only controls here built with the form's
        ' components container as an argument; the Groupb, Label, radio and warning controls use
        ' constructors with no arguments.
        Me.TPanel_P65_02 = New controles.TransPanel(Me.components)
        Me.Groupb_P65_01_06 = New controles.Groupb
        Me.TPanel_P65_02_01 = New controles.TransPanel(Me.components)
        Me.Groupb_P65_01_07 = New controles.Groupb
        Me.Label_P65_26 = New System.Windows.Forms.Label
        Me.Label_P65_27 = New System.Windows.Forms.Label
        Me.Label_P65_23 = New System.Windows.Forms.Label
        Me.Label_P65_24 = New System.Windows.Forms.Label
        Me.Label_P65_21 = New System.Windows.Forms.Label
        Me.Label_P65_22 = New System.Windows.Forms.Label
        Me.Control_advertencia_P65_02 = New controles.control_advertencia
        Me.Label_P65_14 = New System.Windows.Forms.Label
        Me.Label_P65_15 = New System.Windows.Forms.Label
        Me.Label_P65_13 = New System.Windows.Forms.Label
        Me.Radio_P65_02_Si_01_Si = New controles.control_radio_flat
        Me.Radio_P65_02_Si_01_No = New controles.control_radio_flat
        Me.Radio_P65_02_Si = New controles.control_radio_flat
        Me.Radio_P65_02_No = New controles.control_radio_flat
        Me.Label_P65_12 = New System.Windows.Forms.Label
        Me.TPanel_P65_01 = New controles.TransPanel(Me.components)
        Me.Groupb_P65_01_02 = New controles.Groupb
        Me.TPanel_P65_01_01 = New controles.TransPanel(Me.components)
        Me.Groupb_P65_01_03 = New controles.Groupb
        Me.Label_P65_19 = New System.Windows.Forms.Label
        Me.Label_P65_20 = New System.Windows.Forms.Label
        Me.Label_P65_10 = New System.Windows.Forms.Label
        Me.Label_P65_11 = New System.Windows.Forms.Label
        Me.Control_advertencia_P65_01 = New controles.control_advertencia
        Me.Label_P65_05 = New System.Windows.Forms.Label
        Me.Label_P65_06 = New System.Windows.Forms.Label
        Me.Label_P65_04 = New System.Windows.Forms.Label
        Me.Radio_P65_01_Si_01_Si = New controles.control_radio_flat
        Me.Radio_P65_01_Si_01_No = New controles.control_radio_flat
        Me.Radio_P65_01_Si = New controles.control_radio_flat
        Me.Radio_P65_01_No = New controles.control_radio_flat
        Me.Label_P65_03 = New System.Windows.Forms.Label
        ' Layout is suspended on each of the twelve containers created above, and on the form
        ' itself, so the many property changes and Controls.Add calls that follow do not each set
        ' off a layout pass.
        Me.Panel_DB_HS_65.SuspendLayout()
        Me.Groupb_P65_01.SuspendLayout()
        Me.Groupb_P65_02.SuspendLayout()
        Me.Groupb_P65_03.SuspendLayout()
        Me.TPanel_P65_02.SuspendLayout()
        Me.Groupb_P65_01_06.SuspendLayout()
        Me.TPanel_P65_02_01.SuspendLayout()
        Me.Groupb_P65_01_07.SuspendLayout()
        Me.TPanel_P65_01.SuspendLayout()
        Me.Groupb_P65_01_02.SuspendLayout()
        Me.TPanel_P65_01_01.SuspendLayout()
        Me.Groupb_P65_01_03.SuspendLayout()
        ' The form is included because the last step of this method adds Panel_DB_HS_65 to the
        ' form's own Controls.
        Me.SuspendLayout()
        '
        'Panel_DB_HS_65
        '
        Me.Panel_DB_HS_65.BackColor = System.Drawing.Color.White
        ' The outer panel has only two direct children, the title and Groupb_P65_01; every other
        ' control is reached through Groupb_P65_01 and the frames nested inside it.
        Me.Panel_DB_HS_65.Controls.Add(Me.Lbl_P65_01)
        Me.Panel_DB_HS_65.Controls.Add(Me.Groupb_P65_01)
        Me.Panel_DB_HS_65.Font = New System.Drawing.Font("Tahoma", 10.0!)
        ' Placed at (8, 32) with size 817 x 520, the panel covers x 8 to 825 and y 32 to 552 on
        ' the form.
        Me.Panel_DB_HS_65.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS_65.Name = "Panel_DB_HS_65"
        Me.Panel_DB_HS_65.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS_65.TabIndex = 473
        '
        'Lbl_P65_01
        '
        Me.Lbl_P65_01.BackColor = System.Drawing.Color.White
        Me.Lbl_P65_01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        ' The title uses a bold 11.25 pt face, while the panel default set above is Tahoma 10;
        ' labels that set no font of their own fall back to the panel's.
        Me.Lbl_P65_01.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P65_01.ForeColor = System.Drawing.Color.Black
        Me.Lbl_P65_01.Location = New System.Drawing.Point(5, 8)
        Me.Lbl_P65_01.Name = "Lbl_P65_01"
        ' The title spans x 5 to 812 inside the 817-wide panel and y 8 to 48, which leaves a
        ' 12-pixel gap above Groupb_P65_01 at y 60.
        Me.Lbl_P65_01.Size = New System.Drawing.Size(807, 40)
        Me.Lbl_P65_01.TabIndex = 128
        Me.Lbl_P65_01.Text = "Construción (artículo 5). Sección HS 1 Protección frente a la humedad"
        Me.Lbl_P65_01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb_P65_01
        '
        Me.Groupb_P65_01.BackColor = System.Drawing.Color.White
        Me.Groupb_P65_01.BorderColor = System.Drawing.Color.Black
        ' Each of the three heading frames holds just the next one: Groupb_P65_01 holds 02, and 02
        ' holds 03. Their bold font steps down from 11.25 to 9.75 to 9.0, one step per heading
        ' level.
        Me.Groupb_P65_01.Controls.Add(Me.Groupb_P65_02)
        Me.Groupb_P65_01.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P65_01.Location = New System.Drawing.Point(4, 60)
        Me.Groupb_P65_01.Name = "Groupb_P65_01"
        ' 60 + 456 = 516, so the outermost frame ends 4 pixels above the bottom of the 520-high
        ' panel.
        Me.Groupb_P65_01.Size = New System.Drawing.Size(809, 456)
        Me.Groupb_P65_01.TabIndex = 139
        Me.Groupb_P65_01.TabStop = False
        Me.Groupb_P65_01.Text = "Ejecución  (artículo 5.1)"
        '
        'Groupb_P65_02
        '
        Me.Groupb_P65_02.BackColor = System.Drawing.Color.White
        Me.Groupb_P65_02.BorderColor = System.Drawing.Color.Black
        Me.Groupb_P65_02.Controls.Add(Me.Groupb_P65_03)
        Me.Groupb_P65_02.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' Both inner heading frames sit at (4, 22) inside their parent, which leaves room for the
        ' parent's caption. Groupb_P65_02 fills x 4 to 805 of 809 and y 22 to 452 of 456;
        ' Groupb_P65_03 fills x 4 to 796 of 801 and y 22 to 426 of 430.
        Me.Groupb_P65_02.Location = New System.Drawing.Point(4, 22)
        Me.Groupb_P65_02.Name = "Groupb_P65_02"
        Me.Groupb_P65_02.Size = New System.Drawing.Size(801, 430)
        Me.Groupb_P65_02.TabIndex = 167
        Me.Groupb_P65_02.TabStop = False
        Me.Groupb_P65_02.Text = "Muros (artículo 5.1.1)"
        '
        'Groupb_P65_03
        '
        Me.Groupb_P65_03.BorderColor = System.Drawing.Color.Black
        ' The right-hand block is added before the left-hand one. The two do not overlap (x 5 to
        ' 384 and x 409 to 788), so the order of these adds changes nothing visible. Tab order
        ' comes from TabIndex, where the left block's 179 precedes the right block's 180.
        Me.Groupb_P65_03.Controls.Add(Me.TPanel_P65_02)
        Me.Groupb_P65_03.Controls.Add(Me.TPanel_P65_01)
        Me.Groupb_P65_03.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P65_03.Location = New System.Drawing.Point(4, 22)
        Me.Groupb_P65_03.Name = "Groupb_P65_03"
        Me.Groupb_P65_03.Size = New System.Drawing.Size(792, 404)
        Me.Groupb_P65_03.TabIndex = 144
        Me.Groupb_P65_03.TabStop = False
        Me.Groupb_P65_03.Text = "Condiciones del sellado de juntas (artículo 5.1.1.5)"
        '
        'TPanel_P65_02
        '
        Me.TPanel_P65_02.Alto_fijo = 259
        Me.TPanel_P65_02.Ancho_fijo = 379
        ' This light blue-grey is repeated on every TransPanel, on the Groupb frames inside them
        ' and on both warning controls, so the nested layers show as one surface. The warning
        ' controls also take the same value in CorDeFondo.
        Me.TPanel_P65_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P65_02.Controls.Add(Me.Groupb_P65_01_06)
        ' The seven DATO properties are set to Nothing in the same way on each of the four
        ' TransPanels in this method.
        Me.TPanel_P65_02.DATO10 = Nothing
        Me.TPanel_P65_02.DATO11 = Nothing
        Me.TPanel_P65_02.DATO11a = Nothing
        Me.TPanel_P65_02.DATO12 = Nothing
        Me.TPanel_P65_02.DATO3 = Nothing
        Me.TPanel_P65_02.DATO8 = Nothing
        Me.TPanel_P65_02.DATO9 = Nothing
        ' At x 409 this block's right edge is 409 + 379 = 788, which fits inside the 792-wide
        ' Groupb_P65_03 and leaves a 25-pixel gap after the left block, which ends at 384.
        Me.TPanel_P65_02.Location = New System.Drawing.Point(409, 28)
        Me.TPanel_P65_02.Name = "TPanel_P65_02"
        Me.TPanel_P65_02.Size = New System.Drawing.Size(379, 259)
        Me.TPanel_P65_02.TabIndex = 180
        '
        'Groupb_P65_01_06
        '
        Me.Groupb_P65_01_06.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb_P65_01_06.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb_P65_01_06.Controls.Add(Me.TPanel_P65_02_01)
        Me.Groupb_P65_01_06.Controls.Add(Me.Radio_P65_02_Si)
        Me.Groupb_P65_01_06.Controls.Add(Me.Radio_P65_02_No)
        Me.Groupb_P65_01_06.Controls.Add(Me.Label_P65_12)
        Me.Groupb_P65_01_06.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The frame is offset to (-1, -8) and made 380 x 268, so its top border and caption row
        ' lie above the panel's visible area. It covers x -1 to 379 and y -8 to 260 over a 379 x
        ' 259 panel, and with Text set to Nothing no caption is drawn either.
        Me.Groupb_P65_01_06.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb_P65_01_06.Name = "Groupb_P65_01_06"
        Me.Groupb_P65_01_06.Size = New System.Drawing.Size(380, 268)
        Me.Groupb_P65_01_06.TabIndex = 166
        Me.Groupb_P65_01_06.TabStop = False
        Me.Groupb_P65_01_06.Text = Nothing
        '
        'TPanel_P65_02_01
        '
        Me.TPanel_P65_02_01.Alto_fijo = 189
        Me.TPanel_P65_02_01.Ancho_fijo = 358
        Me.TPanel_P65_02_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P65_02_01.Controls.Add(Me.Groupb_P65_01_07)
        Me.TPanel_P65_02_01.DATO10 = Nothing
        Me.TPanel_P65_02_01.DATO11 = Nothing
        Me.TPanel_P65_02_01.DATO11a = Nothing
        Me.TPanel_P65_02_01.DATO12 = Nothing
        Me.TPanel_P65_02_01.DATO3 = Nothing
        Me.TPanel_P65_02_01.DATO8 = Nothing
        Me.TPanel_P65_02_01.DATO9 = Nothing
        Me.TPanel_P65_02_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' Group-local y 52 to 241 puts the hidden panel between the Si radio, which ends at 30 +
        ' 19 = 49, and the No radio at 244. Showing it therefore fills the gap between the two
        ' answers without covering either. Horizontally it runs from 18 to 376 inside the 380-wide
        ' frame.
        Me.TPanel_P65_02_01.Location = New System.Drawing.Point(18, 52)
        Me.TPanel_P65_02_01.Name = "TPanel_P65_02_01"
        Me.TPanel_P65_02_01.Size = New System.Drawing.Size(358, 189)
        Me.TPanel_P65_02_01.TabIndex = 171
        ' It starts hidden, which agrees with the default answer below, where Radio_P65_02_No is
        ' the checked one.
        Me.TPanel_P65_02_01.Visible = False
        '
        'Groupb_P65_01_07
        '
        Me.Groupb_P65_01_07.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb_P65_01_07.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb_P65_01_07.Controls.Add(Me.Label_P65_26)
        Me.Groupb_P65_01_07.Controls.Add(Me.Label_P65_27)
        Me.Groupb_P65_01_07.Controls.Add(Me.Label_P65_23)
        Me.Groupb_P65_01_07.Controls.Add(Me.Label_P65_24)
        Me.Groupb_P65_01_07.Controls.Add(Me.Label_P65_21)
        Me.Groupb_P65_01_07.Controls.Add(Me.Label_P65_22)
        Me.Groupb_P65_01_07.Controls.Add(Me.Control_advertencia_P65_02)
        Me.Groupb_P65_01_07.Controls.Add(Me.Label_P65_14)
        Me.Groupb_P65_01_07.Controls.Add(Me.Label_P65_15)
        Me.Groupb_P65_01_07.Controls.Add(Me.Label_P65_13)
        Me.Groupb_P65_01_07.Controls.Add(Me.Radio_P65_02_Si_01_Si)
        Me.Groupb_P65_01_07.Controls.Add(Me.Radio_P65_02_Si_01_No)
        Me.Groupb_P65_01_07.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The inner frame repeats the (-1, -8) offset, covering x -1 to 359 and y -8 to 190 over
        ' the 358 x 189 panel, so again no border or caption row shows at the top.
        Me.Groupb_P65_01_07.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb_P65_01_07.Name = "Groupb_P65_01_07"
        Me.Groupb_P65_01_07.Size = New System.Drawing.Size(360, 198)
        Me.Groupb_P65_01_07.TabIndex = 166
        Me.Groupb_P65_01_07.TabStop = False
        Me.Groupb_P65_01_07.Text = Nothing
        '
        'Label_P65_26
        '
        Me.Label_P65_26.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' Each condition is a pair of labels on one row: a 12-pixel dash at x 22 and the wording
        ' at x 30, 326 wide, ending at 356. The rows in this block sit at y 46, 76, 120 and 138,
        ' each placed just below the previous row's height.
        Me.Label_P65_26.Location = New System.Drawing.Point(30, 138)
        Me.Label_P65_26.Name = "Label_P65_26"
        Me.Label_P65_26.Size = New System.Drawing.Size(326, 16)
        Me.Label_P65_26.TabIndex = 98
        Me.Label_P65_26.Text = "La anchura máxima de la junta no debe ser mayor que 25 mm."
        '
        'Label_P65_27
        '
        Me.Label_P65_27.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P65_27.Location = New System.Drawing.Point(22, 138)
        Me.Label_P65_27.Name = "Label_P65_27"
        Me.Label_P65_27.Size = New System.Drawing.Size(12, 16)
        Me.Label_P65_27.TabIndex = 97
        Me.Label_P65_27.Text = "-"
        '
        'Label_P65_23
        '
        Me.Label_P65_23.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P65_23.Location = New System.Drawing.Point(30, 120)
        Me.Label_P65_23.Name = "Label_P65_23"
        Me.Label_P65_23.Size = New System.Drawing.Size(326, 16)
        Me.Label_P65_23.TabIndex = 96
        Me.Label_P65_23.Text = "La junta debe tener como mínimo una profundidad de 10 mm."
        '
        'Label_P65_24
        '
        Me.Label_P65_24.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P65_24.Location = New System.Drawing.Point(22, 120)
        Me.Label_P65_24.Name = "Label_P65_24"
        Me.Label_P65_24.Size = New System.Drawing.Size(12, 16)
        Me.Label_P65_24.TabIndex = 95
        Me.Label_P65_24.Text = "-"
        '
        'Label_P65_21
        '
        Me.Label_P65_21.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P65_21.Location = New System.Drawing.Point(30, 76)
        Me.Label_P65_21.Name = "Label_P65_21"
        ' Height 42 gives this three-line condition room at 8.25 pt; the next row starts at 120,
        ' which is 76 + 42 + 2.
        Me.Label_P65_21.Size = New System.Drawing.Size(326, 42)
        Me.Label_P65_21.TabIndex = 94
        Me.Label_P65_21.Text = "En juntas mayores de 5 mm debe colocarse un relleno de un material no adherente a " & _
        "la masilla para obtener la sección adecuada."
        '
        'Label_P65_22
        '
        Me.Label_P65_22.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P65_22.Location = New System.Drawing.Point(22, 76)
        Me.Label_P65_22.Name = "Label_P65_22"
        Me.Label_P65_22.Size = New System.Drawing.Size(12, 16)
        Me.Label_P65_22.TabIndex = 93
        Me.Label_P65_22.Text = "-"
        '
        'Control_advertencia_P65_02
        '
        Me.Control_advertencia_P65_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P65_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P65_02.Cursor = System.Windows.Forms.Cursors.Hand
        ' The 24 x 24 icon covers x 332 to 356 and y 170 to 194. That places it right of both
        ' inner radios, which end at 16 + 305 = 321, and between their rows at y 158 and 174,
        ' inside the 198-high frame.
        Me.Control_advertencia_P65_02.Location = New System.Drawing.Point(332, 170)
        ' The doubled quote marks are Visual Basic's escape for a literal quote, so the stored
        ' message shows the phrase after the colon in quotation marks.
        Me.Control_advertencia_P65_02.mensaxe = "ADVERTENCIA: ""Se deben cumplir las condiciones""."
        Me.Control_advertencia_P65_02.Name = "Control_advertencia_P65_02"
        Me.Control_advertencia_P65_02.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P65_02.TabIndex = 92
        ' The icon starts hidden, which agrees with the inner pair's default, where the Si radio
        ' is the checked one.
        Me.Control_advertencia_P65_02.Visible = False
        '
        'Label_P65_14
        '
        Me.Label_P65_14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P65_14.Location = New System.Drawing.Point(30, 46)
        Me.Label_P65_14.Name = "Label_P65_14"
        Me.Label_P65_14.Size = New System.Drawing.Size(326, 28)
        Me.Label_P65_14.TabIndex = 89
        Me.Label_P65_14.Text = "Si el soporte es poroso y está excesivamente seco deben humedecerse ligeramente l" & _
        "os bordes de la junta."
        '
        'Label_P65_15
        '
        Me.Label_P65_15.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P65_15.Location = New System.Drawing.Point(22, 46)
        Me.Label_P65_15.Name = "Label_P65_15"
        Me.Label_P65_15.Size = New System.Drawing.Size(12, 16)
        Me.Label_P65_15.TabIndex = 88
        Me.Label_P65_15.Text = "-"
        '
        'Label_P65_13
        '
        Me.Label_P65_13.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The two-line question covers y 12 to 42, so the first condition row can start at 46.
        Me.Label_P65_13.Location = New System.Drawing.Point(8, 12)
        Me.Label_P65_13.Name = "Label_P65_13"
        Me.Label_P65_13.Size = New System.Drawing.Size(332, 30)
        Me.Label_P65_13.TabIndex = 73
        Me.Label_P65_13.Text = "¿En la ejecución de las Masillas a base de resinas acrílicas se cumplirán estas c" & _
        "ondiciones? (apartado 5.1.1.5.3)"
        '
        'Radio_P65_02_Si_01_Si
        '
        Me.Radio_P65_02_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P65_02_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        ' The inner Si starts checked and is the inner pair's tab stop. When the hidden panel is
        ' first shown, the conditions therefore read as accepted and the warning stays hidden.
        Me.Radio_P65_02_Si_01_Si.Checked = True
        Me.Radio_P65_02_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P65_02_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P65_02_Si_01_Si.Location = New System.Drawing.Point(16, 158)
        Me.Radio_P65_02_Si_01_Si.Name = "Radio_P65_02_Si_01_Si"
        Me.Radio_P65_02_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P65_02_Si_01_Si.TabIndex = 0
        Me.Radio_P65_02_Si_01_Si.TabStop = True
        ' In this method every Si radio has Tag "1" and every No radio has Tag "2", across all
        ' four pairs, so one Tag value means the same answer wherever it appears.
        Me.Radio_P65_02_Si_01_Si.Tag = "1"
        Me.Radio_P65_02_Si_01_Si.Text = "Si"
        '
        'Radio_P65_02_Si_01_No
        '
        Me.Radio_P65_02_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P65_02_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P65_02_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P65_02_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P65_02_Si_01_No.Location = New System.Drawing.Point(16, 174)
        Me.Radio_P65_02_Si_01_No.Name = "Radio_P65_02_Si_01_No"
        ' This string is exactly the Name given to Control_advertencia_P65_02. Of the four radios
        ' in this block, only this inner No radio sets sAdvertencia, so renaming the warning
        ' control means changing this value too.
        Me.Radio_P65_02_Si_01_No.sAdvertencia = "Control_advertencia_P65_02"
        Me.Radio_P65_02_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P65_02_Si_01_No.TabIndex = 1
        Me.Radio_P65_02_Si_01_No.Tag = "2"
        Me.Radio_P65_02_Si_01_No.Text = "No"
        '
        'Radio_P65_02_Si
        '
        Me.Radio_P65_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P65_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P65_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P65_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P65_02_Si.Location = New System.Drawing.Point(16, 30)
        Me.Radio_P65_02_Si.Name = "Radio_P65_02_Si"
        Me.Radio_P65_02_Si.Size = New System.Drawing.Size(305, 19)
        ' This string is exactly the Name given to TPanel_P65_02_01. Only the outer Si radio of
        ' this block sets sPanel, so the two names must change together.
        Me.Radio_P65_02_Si.sPanel = "TPanel_P65_02_01"
        Me.Radio_P65_02_Si.TabIndex = 0
        Me.Radio_P65_02_Si.Tag = "1"
        Me.Radio_P65_02_Si.Text = "Si"
        '
        'Radio_P65_02_No
        '
        Me.Radio_P65_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P65_02_No.ButtonColor = System.Drawing.SystemColors.Control
        ' The outer No starts checked, matching the hidden state of TPanel_P65_02_01. The outer
        ' and inner pairs have different parent frames (Groupb_P65_01_06 and Groupb_P65_01_07), so
        ' the checked flags here and in the inner pair are set independently.
        Me.Radio_P65_02_No.Checked = True
        Me.Radio_P65_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P65_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' At y 244 with height 19 the radio ends at 263, inside the 268-high frame. Because the
        ' frame sits at y -8, that is panel y 236 to 255, within the 259-high panel.
        Me.Radio_P65_02_No.Location = New System.Drawing.Point(16, 244)
        Me.Radio_P65_02_No.Name = "Radio_P65_02_No"
        Me.Radio_P65_02_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P65_02_No.TabIndex = 1
        Me.Radio_P65_02_No.TabStop = True
        Me.Radio_P65_02_No.Tag = "2"
        Me.Radio_P65_02_No.Text = "No"
        '
        'Label_P65_12
        '
        Me.Label_P65_12.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The outer question sits at the same (8, 12) as the inner question's label, but each is
        ' placed in its own frame's coordinates, so the two never share a position on screen.
        Me.Label_P65_12.Location = New System.Drawing.Point(8, 12)
        Me.Label_P65_12.Name = "Label_P65_12"
        Me.Label_P65_12.Size = New System.Drawing.Size(342, 16)
        Me.Label_P65_12.TabIndex = 73
        Me.Label_P65_12.Text = "¿Existen Masillas a base de resinas acrílicas? "
        '
        'TPanel_P65_01
        '
        Me.TPanel_P65_01.Alto_fijo = 259
        Me.TPanel_P65_01.Ancho_fijo = 379
        Me.TPanel_P65_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P65_01.Controls.Add(Me.Groupb_P65_01_02)
        Me.TPanel_P65_01.DATO10 = Nothing
        Me.TPanel_P65_01.DATO11 = Nothing
        Me.TPanel_P65_01.DATO11a = Nothing
        Me.TPanel_P65_01.DATO12 = Nothing
        Me.TPanel_P65_01.DATO3 = Nothing
        Me.TPanel_P65_01.DATO8 = Nothing
        Me.TPanel_P65_01.DATO9 = Nothing
        ' The left block mirrors the right one in size, fixed dimensions, colours and nesting;
        ' only x differs, 5 here against 409.
        Me.TPanel_P65_01.Location = New System.Drawing.Point(5, 28)
        Me.TPanel_P65_01.Name = "TPanel_P65_01"
        Me.TPanel_P65_01.Size = New System.Drawing.Size(379, 259)
        Me.TPanel_P65_01.TabIndex = 179
        '
        'Groupb_P65_01_02
        '
        Me.Groupb_P65_01_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb_P65_01_02.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb_P65_01_02.Controls.Add(Me.TPanel_P65_01_01)
        Me.Groupb_P65_01_02.Controls.Add(Me.Radio_P65_01_Si)
        Me.Groupb_P65_01_02.Controls.Add(Me.Radio_P65_01_No)
        Me.Groupb_P65_01_02.Controls.Add(Me.Label_P65_03)
        Me.Groupb_P65_01_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The same (-1, -8) offset and 380 x 268 size as in the right block hide this frame's top
        ' border and caption row.
        Me.Groupb_P65_01_02.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb_P65_01_02.Name = "Groupb_P65_01_02"
        Me.Groupb_P65_01_02.Size = New System.Drawing.Size(380, 268)
        Me.Groupb_P65_01_02.TabIndex = 166
        Me.Groupb_P65_01_02.TabStop = False
        Me.Groupb_P65_01_02.Text = Nothing
        '
        'TPanel_P65_01_01
        '
        Me.TPanel_P65_01_01.Alto_fijo = 189
        Me.TPanel_P65_01_01.Ancho_fijo = 358
        Me.TPanel_P65_01_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        ' This inner panel repeats the right block's structure: one frame holding the question,
        ' the condition rows, the warning icon and a Si/No pair.
        Me.TPanel_P65_01_01.Controls.Add(Me.Groupb_P65_01_03)
        Me.TPanel_P65_01_01.DATO10 = Nothing
        Me.TPanel_P65_01_01.DATO11 = Nothing
        Me.TPanel_P65_01_01.DATO11a = Nothing
        Me.TPanel_P65_01_01.DATO12 = Nothing
        Me.TPanel_P65_01_01.DATO3 = Nothing
        Me.TPanel_P65_01_01.DATO8 = Nothing
        Me.TPanel_P65_01_01.DATO9 = Nothing
        Me.TPanel_P65_01_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' Same placement as 189: 52 + 189 = 241, just above Radio_P65_01_No at y=244.
        Me.TPanel_P65_01_01.Location = New System.Drawing.Point(18, 52)
        Me.TPanel_P65_01_01.Name = "TPanel_P65_01_01"
        Me.TPanel_P65_01_01.Size = New System.Drawing.Size(358, 189)
        Me.TPanel_P65_01_01.TabIndex = 171
        Me.TPanel_P65_01_01.Visible = False
        '
        'Groupb_P65_01_03
        '
        Me.Groupb_P65_01_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb_P65_01_03.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        ' This block lists three conditions against the acrylic block's four and asks for a
        ' minimum depth of 8 mm instead of 10 mm. Its condition rows therefore end higher, at y
        ' 108, and leave blank space above the radios at 158.
        Me.Groupb_P65_01_03.Controls.Add(Me.Label_P65_19)
        Me.Groupb_P65_01_03.Controls.Add(Me.Label_P65_20)
        Me.Groupb_P65_01_03.Controls.Add(Me.Label_P65_10)
        Me.Groupb_P65_01_03.Controls.Add(Me.Label_P65_11)
        Me.Groupb_P65_01_03.Controls.Add(Me.Control_advertencia_P65_01)
        Me.Groupb_P65_01_03.Controls.Add(Me.Label_P65_05)
        Me.Groupb_P65_01_03.Controls.Add(Me.Label_P65_06)
        Me.Groupb_P65_01_03.Controls.Add(Me.Label_P65_04)
        Me.Groupb_P65_01_03.Controls.Add(Me.Radio_P65_01_Si_01_Si)
        Me.Groupb_P65_01_03.Controls.Add(Me.Radio_P65_01_Si_01_No)
        Me.Groupb_P65_01_03.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P65_01_03.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb_P65_01_03.Name = "Groupb_P65_01_03"
        Me.Groupb_P65_01_03.Size = New System.Drawing.Size(360, 198)
        Me.Groupb_P65_01_03.TabIndex = 166
        Me.Groupb_P65_01_03.TabStop = False
        Me.Groupb_P65_01_03.Text = Nothing
        '
        'Label_P65_19
        '
        Me.Label_P65_19.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The rows here sit at y 44, 74 and 92. Each is placed just below the previous row's
        ' height (44 + 28 + 2 = 74 and 74 + 16 + 2 = 92).
        Me.Label_P65_19.Location = New System.Drawing.Point(30, 92)
        Me.Label_P65_19.Name = "Label_P65_19"
        Me.Label_P65_19.Size = New System.Drawing.Size(326, 16)
        Me.Label_P65_19.TabIndex = 96
        Me.Label_P65_19.Text = "La anchura máxima de la junta no debe ser mayor que 25 mm."
        '
        'Label_P65_20
        '
        Me.Label_P65_20.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P65_20.Location = New System.Drawing.Point(22, 92)
        Me.Label_P65_20.Name = "Label_P65_20"
        Me.Label_P65_20.Size = New System.Drawing.Size(12, 16)
        Me.Label_P65_20.TabIndex = 95
        Me.Label_P65_20.Text = "-"
        '
        'Label_P65_10
        '
        Me.Label_P65_10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P65_10.Location = New System.Drawing.Point(30, 74)
        Me.Label_P65_10.Name = "Label_P65_10"
        Me.Label_P65_10.Size = New System.Drawing.Size(326, 16)
        Me.Label_P65_10.TabIndex = 94
        Me.Label_P65_10.Text = "La junta debe tener como mínimo una profundidad de 8 mm."
        '
        'Label_P65_11
        '
        Me.Label_P65_11.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P65_11.Location = New System.Drawing.Point(22, 74)
        Me.Label_P65_11.Name = "Label_P65_11"
        Me.Label_P65_11.Size = New System.Drawing.Size(12, 16)
        Me.Label_P65_11.TabIndex = 93
        Me.Label_P65_11.Text = "-"
        '
        'Control_advertencia_P65_01
        '
        Me.Control_advertencia_P65_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P65_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P65_01.Cursor = System.Windows.Forms.Cursors.Hand
        ' Same spot as 279, beside Radio_P65_01_Si_01_Si and Radio_P65_01_Si_01_No at y=158 and y=174.
        Me.Control_advertencia_P65_01.Location = New System.Drawing.Point(332, 170)
        ' The message text is the same as the right block's warning, so both blocks show one
        ' shared wording.
        Me.Control_advertencia_P65_01.mensaxe = "ADVERTENCIA: ""Se deben cumplir las condiciones""."
        Me.Control_advertencia_P65_01.Name = "Control_advertencia_P65_01"
        Me.Control_advertencia_P65_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P65_01.TabIndex = 92
        Me.Control_advertencia_P65_01.Visible = False
        '
        'Label_P65_05
        '
        Me.Label_P65_05.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P65_05.Location = New System.Drawing.Point(30, 44)
        Me.Label_P65_05.Name = "Label_P65_05"
        Me.Label_P65_05.Size = New System.Drawing.Size(326, 28)
        Me.Label_P65_05.TabIndex = 89
        Me.Label_P65_05.Text = "En juntas mayores de 5 mm debe colocarse un relleno de un material no adherente a " & _
        "la masilla para limitar la profundidad."
        '
        'Label_P65_06
        '
        Me.Label_P65_06.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P65_06.Location = New System.Drawing.Point(22, 44)
        Me.Label_P65_06.Name = "Label_P65_06"
        Me.Label_P65_06.Size = New System.Drawing.Size(12, 16)
        Me.Label_P65_06.TabIndex = 88
        Me.Label_P65_06.Text = "-"
        '
        'Label_P65_04
        '
        Me.Label_P65_04.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P65_04.Location = New System.Drawing.Point(8, 12)
        Me.Label_P65_04.Name = "Label_P65_04"
        Me.Label_P65_04.Size = New System.Drawing.Size(332, 30)
        Me.Label_P65_04.TabIndex = 73
        Me.Label_P65_04.Text = "¿En la ejecución de las Masillas a base de poliuretano se cumplirán estas condici" & _
        "ones? (apartado 5.1.1.5.1)"
        '
        'Radio_P65_01_Si_01_Si
        '
        Me.Radio_P65_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P65_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        ' As in the right block, the inner Si starts checked and carries the tab stop, so the
        ' warning below begins hidden.
        Me.Radio_P65_01_Si_01_Si.Checked = True
        Me.Radio_P65_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P65_01_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P65_01_Si_01_Si.Location = New System.Drawing.Point(16, 158)
        Me.Radio_P65_01_Si_01_Si.Name = "Radio_P65_01_Si_01_Si"
        Me.Radio_P65_01_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P65_01_Si_01_Si.TabIndex = 0
        Me.Radio_P65_01_Si_01_Si.TabStop = True
        Me.Radio_P65_01_Si_01_Si.Tag = "1"
        Me.Radio_P65_01_Si_01_Si.Text = "Si"
        '
        'Radio_P65_01_Si_01_No
        '
        Me.Radio_P65_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P65_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P65_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P65_01_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P65_01_Si_01_No.Location = New System.Drawing.Point(16, 174)
        Me.Radio_P65_01_Si_01_No.Name = "Radio_P65_01_Si_01_No"
        ' Holds exactly the Name of Control_advertencia_P65_01. The two blocks each point at their
        ' own warning control, so an icon copied between blocks needs this value changed to match.
        Me.Radio_P65_01_Si_01_No.sAdvertencia = "Control_advertencia_P65_01"
        Me.Radio_P65_01_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P65_01_Si_01_No.TabIndex = 1
        Me.Radio_P65_01_Si_01_No.Tag = "2"
        Me.Radio_P65_01_Si_01_No.Text = "No"
        '
        'Radio_P65_01_Si
        '
        Me.Radio_P65_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P65_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P65_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P65_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P65_01_Si.Location = New System.Drawing.Point(16, 30)
        Me.Radio_P65_01_Si.Name = "Radio_P65_01_Si"
        Me.Radio_P65_01_Si.Size = New System.Drawing.Size(305, 19)
        ' Holds exactly the Name of TPanel_P65_01_01, the hidden panel of this block. The right
        ' block's Si radio names TPanel_P65_02_01 instead, so neither block's answer refers to the
        ' other's panel.
        Me.Radio_P65_01_Si.sPanel = "TPanel_P65_01_01"
        Me.Radio_P65_01_Si.TabIndex = 0
        Me.Radio_P65_01_Si.Tag = "1"
        Me.Radio_P65_01_Si.Text = "Si"
        '
        'Radio_P65_01_No
        '
        Me.Radio_P65_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P65_01_No.ButtonColor = System.Drawing.SystemColors.Control
        ' The outer No starts checked, so on a fresh form both question blocks show only their
        ' question and two answers, with the conditions panels hidden.
        Me.Radio_P65_01_No.Checked = True
        Me.Radio_P65_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P65_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P65_01_No.Location = New System.Drawing.Point(16, 244)
        Me.Radio_P65_01_No.Name = "Radio_P65_01_No"
        Me.Radio_P65_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P65_01_No.TabIndex = 1
        Me.Radio_P65_01_No.TabStop = True
        Me.Radio_P65_01_No.Tag = "2"
        Me.Radio_P65_01_No.Text = "No"
        '
        'Label_P65_03
        '
        Me.Label_P65_03.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The question label spans x 8 to 350 inside the 380-wide frame and y 12 to 28, above the
        ' Si radio at 30.
        Me.Label_P65_03.Location = New System.Drawing.Point(8, 12)
        Me.Label_P65_03.Name = "Label_P65_03"
        Me.Label_P65_03.Size = New System.Drawing.Size(342, 16)
        Me.Label_P65_03.TabIndex = 73
        ' After this label, the method's last step puts Panel_DB_HS_65 into the form's Controls.
        ' That is the only link from the form to the whole control tree built above.
        Me.Label_P65_03.Text = "¿Existen Masillas a base de poliuretano?"
        '
        'Form_Codigo_Tecnico_DB_HS
        '
        Me.Controls.Add(Me.Panel_DB_HS_65)

    End Sub

#End Region

End Class
