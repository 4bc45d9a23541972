' Builds the "Dimensionado" drainage-tube panel (Panel_DB_HS_50) in code, runs every panel builder
' of the form in a fixed order, and moves between the built panels. The panels sit in the paneles
' array, and panel_actual is the zero-based index of the one on top. The back and next links and
' the progress bar all change panel_actual, call BringToFront on that panel, and set
' progressCaracteristicas.PosicionActual to panel_actual + 1, because the bar counts from one. At
' either end of the array, the links raise Evento_ir_a_seccion and leave the index as it is. Each
' navigation handler finishes by calling Comprobar_lbl_siguiente_y_anterior, so the link labels
' follow every move. paneles must hold at least one panel before any navigation event fires,
' because the handlers read paneles.Length and index it directly.
Partial Public Class Form_Codigo_Tecnico_DB_HS
    Inherits formulario_resx.form_resx

    ''' <summary>
    ''' Ordered panels that the navigation handlers step through. Only the panel at index
    ''' panel_actual is brought to the front, so the order of the array is the order the user walks
    ''' through them.
    ''' </summary>
    Private paneles() As Panel
    ''' <summary>
    ''' Zero-based position in paneles. The progress bar is one-based, so it always receives this
    ''' value plus one.
    ''' </summary>
    Private panel_actual As Integer

    ''' <summary>
    ''' WithEvents lets progressCaracteristicas_MouseDown attach through its Handles clause.
    ''' PosicionActual on this bar is kept equal to panel_actual + 1.
    ''' </summary>
    Friend WithEvents progressCaracteristicas As controles.BarraProgreso

    ''' <summary>
    ''' Creates the drainage-tube panel and its nested controls by hand. The outer question group
    ''' holds four TransPanels, and all of them start with Visible = False, so only the Si/No
    ''' question is on view until other code shows them.
    ''' </summary>
    Private Sub Inicio_Panel_DB_HS_50()
        Me.Panel_DB_HS_50 = New System.Windows.Forms.Panel()
        Me.Lbl_P50_01 = New System.Windows.Forms.Label()
        Me.Groupb_P50_01 = New controles.Groupb()
        Me.Groupb_P50_01_01 = New controles.Groupb()
        Me.Radio_P50_01_Si = New controles.control_radio_flat()
        Me.Radio_P50_01_No = New controles.control_radio_flat()
        Me.Lbl_P50_02 = New System.Windows.Forms.Label()
        Me.TPanel_P50_01 = New controles.TransPanel(Me.components)
        Me.Groupb_P50_01_02 = New controles.Groupb()
        Me.Control_advertencia_P50_01 = New controles.control_advertencia()
        Me.Radio_P50_01_Si_01_Si = New controles.control_radio_flat()
        Me.Radio_P50_01_Si_01_No = New controles.control_radio_flat()
        Me.Label_P50_03 = New System.Windows.Forms.Label()
        Me.TPanel_P50_02 = New controles.TransPanel(Me.components)
        Me.TPanel_P50_03 = New controles.TransPanel(Me.components)
        Me.TPanel_P50_04 = New controles.TransPanel(Me.components)
        Me.Pctb_P50_01 = New System.Windows.Forms.PictureBox()
        Me.Control_info_muros = New CTE.Control_info_muros()
        Me.Control_info_solos = New CTE.Control_info_solos()
        ' Layout is suspended on every container before properties are set, and resumed in the
        ' matching calls at the end. This avoids a layout pass after each property assignment.
        Me.Panel_DB_HS_50.SuspendLayout()
        Me.Groupb_P50_01.SuspendLayout()
        Me.Groupb_P50_01_01.SuspendLayout()
        Me.TPanel_P50_01.SuspendLayout()
        Me.Groupb_P50_01_02.SuspendLayout()
        Me.TPanel_P50_02.SuspendLayout()
        Me.TPanel_P50_03.SuspendLayout()
        Me.TPanel_P50_04.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel_DB_HS_50
        '
        Me.Panel_DB_HS_50.BackColor = System.Drawing.Color.White
        ' Only the title label and the outer group go straight onto the panel. Every other control
        ' is nested inside Groupb_P50_01 or its children.
        Me.Panel_DB_HS_50.Controls.Add(Me.Lbl_P50_01)
        Me.Panel_DB_HS_50.Controls.Add(Me.Groupb_P50_01)
        Me.Panel_DB_HS_50.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS_50.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS_50.Name = "Panel_DB_HS_50"
        Me.Panel_DB_HS_50.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS_50.TabIndex = 463
        '
        'Lbl_P50_01
        '
        Me.Lbl_P50_01.BackColor = System.Drawing.Color.White
        Me.Lbl_P50_01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_P50_01.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P50_01.ForeColor = System.Drawing.Color.Black
        Me.Lbl_P50_01.Location = New System.Drawing.Point(5, 8)
        Me.Lbl_P50_01.Name = "Lbl_P50_01"
        Me.Lbl_P50_01.Size = New System.Drawing.Size(807, 40)
        Me.Lbl_P50_01.TabIndex = 128
        Me.Lbl_P50_01.Text = "Dimensionado (artículo 3). Sección HS 1 Protección frente a la humedad"
        Me.Lbl_P50_01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb_P50_01
        '
        Me.Groupb_P50_01.BackColor = System.Drawing.Color.White
        Me.Groupb_P50_01.BorderColor = System.Drawing.Color.Black
        ' In WinForms, controls added earlier sit higher in the z-order. TPanel_P50_04 and
        ' TPanel_P50_03 therefore draw above TPanel_P50_02 where their areas overlap.
        Me.Groupb_P50_01.Controls.Add(Me.TPanel_P50_04)
        Me.Groupb_P50_01.Controls.Add(Me.TPanel_P50_03)
        Me.Groupb_P50_01.Controls.Add(Me.TPanel_P50_02)
        Me.Groupb_P50_01.Controls.Add(Me.TPanel_P50_01)
        Me.Groupb_P50_01.Controls.Add(Me.Groupb_P50_01_01)
        Me.Groupb_P50_01.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P50_01.Location = New System.Drawing.Point(4, 60)
        Me.Groupb_P50_01.Name = "Groupb_P50_01"
        Me.Groupb_P50_01.Size = New System.Drawing.Size(809, 456)
        Me.Groupb_P50_01.TabIndex = 139
        Me.Groupb_P50_01.TabStop = False
        Me.Groupb_P50_01.Text = "Tubos de drenaje (artículo 3.1)"
        '
        'Groupb_P50_01_01
        '
        Me.Groupb_P50_01_01.BackColor = System.Drawing.Color.White
        Me.Groupb_P50_01_01.BorderColor = System.Drawing.Color.Black
        ' Both radios share this group as parent, so checking one clears the other.
        Me.Groupb_P50_01_01.Controls.Add(Me.Radio_P50_01_Si)
        Me.Groupb_P50_01_01.Controls.Add(Me.Radio_P50_01_No)
        Me.Groupb_P50_01_01.Controls.Add(Me.Lbl_P50_02)
        Me.Groupb_P50_01_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P50_01_01.Location = New System.Drawing.Point(4, 20)
        Me.Groupb_P50_01_01.Name = "Groupb_P50_01_01"
        Me.Groupb_P50_01_01.Size = New System.Drawing.Size(380, 100)
        Me.Groupb_P50_01_01.TabIndex = 166
        Me.Groupb_P50_01_01.TabStop = False
        Me.Groupb_P50_01_01.Text = Nothing
        '
        'Radio_P50_01_Si
        '
        Me.Radio_P50_01_Si.BorderColor = System.Drawing.Color.FromArgb(46, 94, 124)
        Me.Radio_P50_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P50_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P50_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P50_01_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P50_01_Si.Name = "Radio_P50_01_Si"
        Me.Radio_P50_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P50_01_Si.TabIndex = 0
        ' Tags "1" and "2" separate the Si and No answers. The nested pair in Groupb_P50_01_02
        ' uses the same convention.
        Me.Radio_P50_01_Si.Tag = "1"
        Me.Radio_P50_01_Si.Text = "Si"
        '
        'Radio_P50_01_No
        '
        Me.Radio_P50_01_No.BorderColor = System.Drawing.Color.FromArgb(46, 94, 124)
        Me.Radio_P50_01_No.ButtonColor = System.Drawing.SystemColors.Control
        ' The first question starts answered "No".
        Me.Radio_P50_01_No.Checked = True
        Me.Radio_P50_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P50_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P50_01_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P50_01_No.Name = "Radio_P50_01_No"
        Me.Radio_P50_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P50_01_No.TabIndex = 1
        Me.Radio_P50_01_No.TabStop = True
        Me.Radio_P50_01_No.Tag = "2"
        Me.Radio_P50_01_No.Text = "No"
        '
        'Lbl_P50_02
        '
        Me.Lbl_P50_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P50_02.Location = New System.Drawing.Point(8, 12)
        Me.Lbl_P50_02.Name = "Lbl_P50_02"
        Me.Lbl_P50_02.Size = New System.Drawing.Size(342, 42)
        Me.Lbl_P50_02.TabIndex = 73
        Me.Lbl_P50_02.Text = "¿Existen tubos de drenaje?"
        '
        'TPanel_P50_01
        '
        Me.TPanel_P50_01.Alto_fijo = 91
        Me.TPanel_P50_01.Ancho_fijo = 379
        Me.TPanel_P50_01.BackColor = System.Drawing.Color.FromArgb(226, 236, 242)
        Me.TPanel_P50_01.Controls.Add(Me.Groupb_P50_01_02)
        Me.TPanel_P50_01.DATO10 = Nothing
        Me.TPanel_P50_01.DATO11 = Nothing
        Me.TPanel_P50_01.DATO11a = Nothing
        Me.TPanel_P50_01.DATO12 = Nothing
        Me.TPanel_P50_01.DATO3 = Nothing
        Me.TPanel_P50_01.DATO8 = Nothing
        Me.TPanel_P50_01.DATO9 = Nothing
        ' x = 426 places this panel to the right of Groupb_P50_01_01, which ends at 4 + 380 = 384.
        Me.TPanel_P50_01.Location = New System.Drawing.Point(426, 28)
        Me.TPanel_P50_01.Name = "TPanel_P50_01"
        Me.TPanel_P50_01.Size = New System.Drawing.Size(379, 91)
        Me.TPanel_P50_01.TabIndex = 176
        Me.TPanel_P50_01.Visible = False
        '
        'Groupb_P50_01_02
        '
        Me.Groupb_P50_01_02.BackColor = System.Drawing.Color.FromArgb(226, 236, 242)
        Me.Groupb_P50_01_02.BorderColor = System.Drawing.Color.FromArgb(92, 120, 143)
        Me.Groupb_P50_01_02.Controls.Add(Me.Control_advertencia_P50_01)
        Me.Groupb_P50_01_02.Controls.Add(Me.Radio_P50_01_Si_01_Si)
        Me.Groupb_P50_01_02.Controls.Add(Me.Radio_P50_01_Si_01_No)
        Me.Groupb_P50_01_02.Controls.Add(Me.Label_P50_03)
        Me.Groupb_P50_01_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The offset (-1, -8) with a 380 x 100 size pushes the group's top edge and caption area 8
        ' px above the 91 px panel, so they are clipped. The right edge lands at -1 + 380 = 379,
        ' exactly the panel width.
        Me.Groupb_P50_01_02.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb_P50_01_02.Name = "Groupb_P50_01_02"
        Me.Groupb_P50_01_02.Size = New System.Drawing.Size(380, 100)
        Me.Groupb_P50_01_02.TabIndex = 166
        Me.Groupb_P50_01_02.TabStop = False
        Me.Groupb_P50_01_02.Text = Nothing
        '
        'Control_advertencia_P50_01
        '
        Me.Control_advertencia_P50_01.BackColor = System.Drawing.Color.FromArgb(226, 236, 242)
        Me.Control_advertencia_P50_01.CorDeFondo = System.Drawing.Color.FromArgb(226, 236, 242)
        Me.Control_advertencia_P50_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P50_01.Location = New System.Drawing.Point(352, 72)
        ' Text carried by the warning control. The control itself starts hidden.
        Me.Control_advertencia_P50_01.mensaxe = "ADVERTENCIA: ""Deben respetarse las condiciones""."
        Me.Control_advertencia_P50_01.Name = "Control_advertencia_P50_01"
        Me.Control_advertencia_P50_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P50_01.TabIndex = 74
        Me.Control_advertencia_P50_01.Visible = False
        '
        'Radio_P50_01_Si_01_Si
        '
        Me.Radio_P50_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(46, 94, 124)
        Me.Radio_P50_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        ' Inside the follow-up group, "Si" is preselected, the reverse of the outer question's
        ' default.
        Me.Radio_P50_01_Si_01_Si.Checked = True
        Me.Radio_P50_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P50_01_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P50_01_Si_01_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P50_01_Si_01_Si.Name = "Radio_P50_01_Si_01_Si"
        Me.Radio_P50_01_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P50_01_Si_01_Si.TabIndex = 0
        Me.Radio_P50_01_Si_01_Si.TabStop = True
        Me.Radio_P50_01_Si_01_Si.Tag = "1"
        Me.Radio_P50_01_Si_01_Si.Text = "Si"
        '
        'Radio_P50_01_Si_01_No
        '
        Me.Radio_P50_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(46, 94, 124)
        Me.Radio_P50_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P50_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P50_01_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P50_01_Si_01_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P50_01_Si_01_No.Name = "Radio_P50_01_Si_01_No"
        ' The string equals the Name given to the warning control in this group. Keep the two in
        ' step if either is renamed.
        Me.Radio_P50_01_Si_01_No.sAdvertencia = "Control_advertencia_P50_01"
        Me.Radio_P50_01_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P50_01_Si_01_No.TabIndex = 1
        Me.Radio_P50_01_Si_01_No.Tag = "2"
        Me.Radio_P50_01_Si_01_No.Text = "No"
        '
        'Label_P50_03
        '
        Me.Label_P50_03.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P50_03.Location = New System.Drawing.Point(8, 12)
        Me.Label_P50_03.Name = "Label_P50_03"
        Me.Label_P50_03.Size = New System.Drawing.Size(342, 44)
        Me.Label_P50_03.TabIndex = 73
        Me.Label_P50_03.Text = "¿Las pendientes mínima y máxima y el diámetro nominal mínimo de los tubos de drenaje cumplen lo que se indican en la tabla 3.1? (apartado 3.1.1)"
        '
        'TPanel_P50_02
        '
        Me.TPanel_P50_02.Alto_fijo = 146
        ' Ancho_fijo matches the width, but Alto_fijo (146) differs from the Size height (327).
        ' 146 is the height of the table picture inside this panel.
        Me.TPanel_P50_02.Ancho_fijo = 800
        Me.TPanel_P50_02.BackColor = System.Drawing.Color.FromArgb(226, 236, 242)
        Me.TPanel_P50_02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TPanel_P50_02.Controls.Add(Me.Pctb_P50_01)
        Me.TPanel_P50_02.DATO10 = Nothing
        Me.TPanel_P50_02.DATO11 = Nothing
        Me.TPanel_P50_02.DATO11a = Nothing
        Me.TPanel_P50_02.DATO12 = Nothing
        Me.TPanel_P50_02.DATO3 = Nothing
        Me.TPanel_P50_02.DATO8 = Nothing
        Me.TPanel_P50_02.DATO9 = Nothing
        ' This panel spans y = 125 to 125 + 327 = 452, within the group's 456 px height.
        ' TPanel_P50_03 and TPanel_P50_04 start at y = 278, so they lie over the lower part of it.
        Me.TPanel_P50_02.Location = New System.Drawing.Point(5, 125)
        Me.TPanel_P50_02.Name = "TPanel_P50_02"
        Me.TPanel_P50_02.Size = New System.Drawing.Size(800, 327)
        Me.TPanel_P50_02.TabIndex = 177
        Me.TPanel_P50_02.Visible = False
        '
        'TPanel_P50_03
        '
        Me.TPanel_P50_03.Alto_fijo = 174
        Me.TPanel_P50_03.Ancho_fijo = 378
        Me.TPanel_P50_03.BackColor = System.Drawing.Color.FromArgb(226, 236, 242)
        Me.TPanel_P50_03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TPanel_P50_03.Controls.Add(Me.Control_info_muros)
        Me.TPanel_P50_03.DATO10 = Nothing
        Me.TPanel_P50_03.DATO11 = Nothing
        Me.TPanel_P50_03.DATO11a = Nothing
        Me.TPanel_P50_03.DATO12 = Nothing
        Me.TPanel_P50_03.DATO3 = Nothing
        Me.TPanel_P50_03.DATO8 = Nothing
        Me.TPanel_P50_03.DATO9 = Nothing
        ' With TPanel_P50_04 at x = 426, the two info panels split the lower band into left and
        ' right halves. Both panels are 174 px high and end at 278 + 174 = 452.
        Me.TPanel_P50_03.Location = New System.Drawing.Point(5, 278)
        Me.TPanel_P50_03.Name = "TPanel_P50_03"
        Me.TPanel_P50_03.Size = New System.Drawing.Size(378, 174)
        Me.TPanel_P50_03.TabIndex = 177
        Me.TPanel_P50_03.Visible = False
        '
        'TPanel_P50_04
        '
        Me.TPanel_P50_04.Alto_fijo = 174
        Me.TPanel_P50_04.Ancho_fijo = 378
        Me.TPanel_P50_04.BackColor = System.Drawing.Color.FromArgb(226, 236, 242)
        Me.TPanel_P50_04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TPanel_P50_04.Controls.Add(Me.Control_info_solos)
        Me.TPanel_P50_04.DATO10 = Nothing
        Me.TPanel_P50_04.DATO11 = Nothing
        Me.TPanel_P50_04.DATO11a = Nothing
        Me.TPanel_P50_04.DATO12 = Nothing
        Me.TPanel_P50_04.DATO3 = Nothing
        Me.TPanel_P50_04.DATO8 = Nothing
        Me.TPanel_P50_04.DATO9 = Nothing
        Me.TPanel_P50_04.Location = New System.Drawing.Point(426, 278)
        Me.TPanel_P50_04.Name = "TPanel_P50_04"
        Me.TPanel_P50_04.Size = New System.Drawing.Size(378, 174)
        Me.TPanel_P50_04.TabIndex = 177
        Me.TPanel_P50_04.Visible = False
        '
        'Pctb_P50_01
        '
        Me.Pctb_P50_01.Image = Funciones_Instalaciones.Cargar_Imaxe_Dun_Recurso_Incrustado("DB_HS_Tubos_de_drenaxe_taboa_3_1_rgb.png")
        Me.Pctb_P50_01.Location = New System.Drawing.Point(96, 0)
        Me.Pctb_P50_01.Name = "Pctb_P50_01"
        Me.Pctb_P50_01.Size = New System.Drawing.Size(600, 146)
        Me.Pctb_P50_01.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pctb_P50_01.TabIndex = 0
        Me.Pctb_P50_01.TabStop = False
        '
        'Control_info_muros
        '
        Me.Control_info_muros.BackColor = System.Drawing.Color.FromArgb(226, 236, 242)
        Me.Control_info_muros.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' Both info controls are set to Spanish here.
        Me.Control_info_muros.Idioma = Idiomas.IdiomasUtilidades.Idiomas.espanol
        ' The location (-1, -1) overlaps the TransPanel's 1 px FixedSingle border, so the
        ' control's own edge covers it.
        Me.Control_info_muros.Location = New System.Drawing.Point(-1, -1)
        Me.Control_info_muros.Name = "Control_info_muros"
        Me.Control_info_muros.Size = New System.Drawing.Size(380, 174)
        Me.Control_info_muros.TabIndex = 178
        '
        'Control_info_solos
        '
        Me.Control_info_solos.BackColor = System.Drawing.Color.FromArgb(226, 236, 242)
        Me.Control_info_solos.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_info_solos.Idioma = Idiomas.IdiomasUtilidades.Idiomas.espanol
        Me.Control_info_solos.Location = New System.Drawing.Point(-1, -1)
        Me.Control_info_solos.Name = "Control_info_solos"
        Me.Control_info_solos.Size = New System.Drawing.Size(378, 174)
        Me.Control_info_solos.TabIndex = 179
        '
        'Form_Codigo_Tecnico_DB_HS
        '
        Me.Controls.Add(Me.Panel_DB_HS_50)
        ' ResumeLayout(False) re-enables layout without forcing an immediate pass. The matching
        ' form-level call at the end closes the SuspendLayout made at the start.
        Me.Panel_DB_HS_50.ResumeLayout(False)
        Me.Groupb_P50_01.ResumeLayout(False)
        Me.Groupb_P50_01_01.ResumeLayout(False)
        Me.TPanel_P50_01.ResumeLayout(False)
        Me.Groupb_P50_01_02.ResumeLayout(False)
        Me.TPanel_P50_02.ResumeLayout(False)
        Me.TPanel_P50_03.ResumeLayout(False)
        Me.TPanel_P50_04.ResumeLayout(False)
        Me.ResumeLayout(False)
    End Sub

    ''' <summary>
    ''' Runs every panel builder, then the initial setup for sections 4, 5 and 6. The order matters:
    ''' each builder adds its panel to Me.Controls, and later additions sit lower in the z-order.
    ''' </summary>
    Private Sub Inicio()
        Inicio_Panel_DB_HS_01_01()
        inicio_Panel_DB_HS_49()
        Inicio_Panel_DB_HS_50()
        Inicio_Panel_DB_HS_51()
        Inicio_Panel_DB_HS_52()
        Inicio_Panel_DB_HS_53()
        Inicio_Panel_DB_HS_54()
        Inicio_Panel_DB_HS_55()

        Inicio_Panel_DB_HS_56()
        Inicio_Panel_DB_HS_57()
        Inicio_Panel_DB_HS_59()
        Inicio_Panel_DB_HS_60()
        Inicio_Panel_DB_HS_61()
        Inicio_Panel_DB_HS_62()
        Inicio_Panel_DB_HS_63()
        Inicio_Panel_DB_HS_64()

        Inicio_Panel_DB_HS_65()
        Inicio_Panel_DB_HS_66()
        Inicio_Panel_DB_HS_67()
        Inicio_Panel_DB_HS_68()
        Inicio_Panel_DB_HS_69()
        Inicio_Panel_DB_HS_70()
        Inicio_Panel_DB_HS_71()
        Inicio_Panel_DB_HS_72()

        Inicio_Panel_DB_HS_73()
        Inicio_Panel_DB_HS_74()
        Inicio_Panel_DB_HS_75()
        Inicio_Panel_DB_HS_76()

        ''#######################################################################################################################
        '''4.Caracteristicas
        Inicio_Panel_DB_HS_04_inicial()
        ''#######################################################################################################################
        '''5. Dimensionado
        Inicio_Panel_DB_HS_05_inicial()
        ''#######################################################################################################################
        '''6.Constructivas
        Inicio_Panel_DB_HS_06_inicial()

        ' Runs last, after every builder above has created its controls.
        Inicio_Controles_interrogacion()

    End Sub

#Region "CODIGO DE BOTONES"
    ''' <summary>
    ''' Evento que desplaza al anterior panel
    ''' </summary>
    ''' <param name="sender"> Boton </param>
    ''' <param name="e"> Argumentos </param>
    ''' <remarks></remarks>
    Private Sub LinkLabel_anterior_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_anterior.LinkClicked
        ' Moving back from index 3 goes to index 2, brings that panel to the front, and sets the
        ' bar to 3. At index 0 nothing changes locally; instead Evento_ir_a_seccion(0) is raised
        ' for whoever listens to leave this section.
        If panel_actual > 0 Then
            panel_actual -= 1
            paneles(panel_actual).BringToFront()
            Me.progressCaracteristicas.PosicionActual = panel_actual + 1
        Else
            RaiseEvent Evento_ir_a_seccion(0)
        End If
        ' Called in both branches, so the link labels are refreshed even when only the event was
        ' raised.
        Comprobar_lbl_siguiente_y_anterior()
    End Sub

    ''' <summary>
    ''' Evento que desplaza al proximo panel
    ''' </summary>
    ''' <param name="sender"> Boton </param>
    ''' <param name="e"> Argumentos </param>
    ''' <remarks></remarks>
    Private Sub LinkLabel_siguiente_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_seguinte.LinkClicked
        ' With five panels, Length - 1 is 4. From index 3 this moves to 4. From index 4 it raises
        ' Evento_ir_a_seccion(2) and keeps panel_actual and the bar unchanged.
        If panel_actual < paneles.Length - 1 Then
            panel_actual += 1
            paneles(panel_actual).BringToFront()
            Me.progressCaracteristicas.PosicionActual = panel_actual + 1
        Else
            RaiseEvent Evento_ir_a_seccion(2)
        End If
        Comprobar_lbl_siguiente_y_anterior()
    End Sub

#Region "EVENTOS PROGRESS"

    ''' <summary>
    ''' Evento que desplaza al panel de la barra seleccionado
    ''' </summary>
    ''' <param name="sender"> Barra de progreso </param>
    ''' <param name="e"> Argumentos </param>
    ''' <remarks></remarks>
    Private Sub progressCaracteristicas_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles progressCaracteristicas.MouseDown
        ' sender is typed Object, so .size.width is resolved at run time. ancho / pasos gives the
        ' pixel width of one step. Because VB's / operator works in Double, pasos = 0 yields
        ' Infinity instead of an exception, and num_emp becomes 0.
        Dim ancho As Integer = sender.size.width
        Dim pasos As Integer = progressCaracteristicas.PasosTotales
        ' Example: with a 400 px bar and 8 steps, each step is 50 px. A click at X = 130 gives 130
        ' / 50 = 2.6, floored to 2, so panel index 2 is selected and the bar shows position 3.
        Dim num_emp As Integer = Math.Floor(e.X / (ancho / pasos))
        ' The step is checked against the bar's PasosTotales and must differ from the current
        ' panel. A click on the current segment, or one that falls outside 0 to PasosTotales - 1,
        ' leaves panel_actual unchanged.
        If num_emp < progressCaracteristicas.PasosTotales And num_emp >= 0 And num_emp <> panel_actual Then
            panel_actual = num_emp
            paneles(panel_actual).BringToFront()
        End If
        ' Set on every click, even an ignored one, so the bar is redrawn at the current panel's
        ' position rather than where the mouse went down.
        progressCaracteristicas.PosicionActual = panel_actual + 1
        Comprobar_lbl_siguiente_y_anterior()
    End Sub


#End Region

#End Region
End Class
