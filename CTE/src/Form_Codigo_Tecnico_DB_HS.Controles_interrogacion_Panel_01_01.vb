' Builds, in two setup routines, the controls for the first DB-HS panel of this partial form
' class. One routine creates nine question-mark help controls, each holding a Spanish definition
' or rule text in mensaxe, and places each inside an existing Groupb box. The other builds
' Panel_DB_HS_01_01, which holds a choice box with two flat radio options and a hidden TransPanel
' wrapping a full-size text control, plus a separate white panel with two stacked text controls.
' Each routine creates all of its objects first, then configures them, and finally attaches them
' to their parents. Inicio_Controles_interrogacion depends on the Groupb boxes it names already
' existing.
Partial Public Class Form_Codigo_Tecnico_DB_HS
    Inherits formulario_resx.form_resx

    ''' <summary>
    ''' Every Groupb box named below must already be created before this runs, since calling
    ''' Controls.Add on a field that is still Nothing raises a NullReferenceException.
    ''' </summary>
    Private Sub Inicio_Controles_interrogacion()
        ' All nine controls are created before any is configured, so each block below can refer to
        ' its control without creating it.
        Me.Control_interrogacion_P18_01 = New controles.Control_interrogacion
        Me.Control_interrogacion_P18_02 = New controles.Control_interrogacion
        Me.Control_interrogacion_P19_01 = New controles.Control_interrogacion
        Me.Control_interrogacion_P22_01 = New controles.Control_interrogacion
        Me.Control_interrogacion_P25_01 = New controles.Control_interrogacion
        Me.Control_interrogacion_P26_01 = New controles.Control_interrogacion
        Me.Control_interrogacion_P26_02 = New controles.Control_interrogacion
        Me.Control_interrogacion_P26_03 = New controles.Control_interrogacion
        Me.Control_interrogacion_P44_01 = New controles.Control_interrogacion
        '
        'Control_interrogacion_P18_01
        '
        Me.Groupb242.Controls.Add(Me.Control_interrogacion_P18_01)
        ' Each control has already been added to its Groupb box, so its Location below is measured
        ' from that box's corner. The inner CType to Byte followed by widening back to Integer
        ' keeps each channel in 0 to 255, giving RGB 226, 236, 242.
        Me.Control_interrogacion_P18_01.BackColor = Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        ' CorDeFondo receives the same RGB as BackColor, here and in every block below; changing
        ' the tint means editing both lines in all nine blocks.
        Me.Control_interrogacion_P18_01.CorDeFondo = Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion_P18_01.Cursor = System.Windows.Forms.Cursors.Hand
        ' Seven of the nine controls sit at 350, 12 inside their own box; only P22_01 differs, at
        ' 328, 52.
        Me.Control_interrogacion_P18_01.Location = New System.Drawing.Point(350, 12)
        ' The text shown for this help control is whatever is assigned to mensaxe; each control
        ' keeps its own copy of the string.
        Me.Control_interrogacion_P18_01.mensaxe = "Cámara de aire ventilada: espacio de separación en la sección constructiva de una fachada o de una cubierta que permite la difusión del vapor de agua a través de aberturas al exterior dispuestas de forma que se garantiza la ventilación cruzada."
        Me.Control_interrogacion_P18_01.Name = "Control_interrogacion_P18_01"
        Me.Control_interrogacion_P18_01.Size = New System.Drawing.Size(26, 26)
        ' TabIndex orders controls only among siblings in the same parent, so 74 here is compared
        ' with the other controls inside Groupb242, not with the other help controls.
        Me.Control_interrogacion_P18_01.TabIndex = 74
        '
        'Control_interrogacion_P18_02
        '
        Me.Groupb243.Controls.Add(Me.Control_interrogacion_P18_02)
        Me.Control_interrogacion_P18_02.BackColor = Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion_P18_02.CorDeFondo = Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion_P18_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_interrogacion_P18_02.Location = New System.Drawing.Point(350, 12)
        ' The two literals join with no added space, so "W/(" & "m•K)" gives "W/(m•K)". The same
        ' definition is assigned again to P22_01, so an edit must be made in both places.
        Me.Control_interrogacion_P18_02.mensaxe = "Aislante térmico: elemento que tiene una conductividad térmica menor que 0,060 W/(" &
    "m•K) y una resistencia térmica mayor que 0,25 m²•K/W."
        Me.Control_interrogacion_P18_02.Name = "Control_interrogacion_P18_02"
        Me.Control_interrogacion_P18_02.Size = New System.Drawing.Size(26, 26)
        Me.Control_interrogacion_P18_02.TabIndex = 89
        '
        'Control_interrogacion_P19_01
        '
        Me.Groupb247.Controls.Add(Me.Control_interrogacion_P19_01)
        Me.Control_interrogacion_P19_01.BackColor = Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion_P19_01.CorDeFondo = Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion_P19_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_interrogacion_P19_01.Location = New System.Drawing.Point(350, 12)
        ' The breaks fall inside words: "pa" & "ra" gives "para", so when editing, keep the pieces
        ' adjacent and add no spaces at the joins. P26_03 repeats this exact text.
        Me.Control_interrogacion_P19_01.mensaxe = "Capa de protección: producto que se dispone sobre la capa de impermeabilización pa" &
    "ra protegerla de las radiaciones ultravioletas y del impacto térmico directo del " &
    "sol y además favorece la escorrentía y la evacuación del agua hacia los sumideros" &
    "."
        Me.Control_interrogacion_P19_01.Name = "Control_interrogacion_P19_01"
        Me.Control_interrogacion_P19_01.Size = New System.Drawing.Size(26, 26)
        Me.Control_interrogacion_P19_01.TabIndex = 90
        '
        'Control_interrogacion_P22_01
        '
        Me.Groupb283.Controls.Add(Me.Control_interrogacion_P22_01)
        Me.Control_interrogacion_P22_01.BackColor = Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion_P22_01.CorDeFondo = Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion_P22_01.Cursor = System.Windows.Forms.Cursors.Hand
        ' This is the only help control placed at 328, 52 rather than 350, 12 within its box.
        Me.Control_interrogacion_P22_01.Location = New System.Drawing.Point(328, 52)
        Me.Control_interrogacion_P22_01.mensaxe = "Aislante térmico: elemento que tiene una conductividad térmica menor que 0,060 W/(" &
    "m•K) y una resistencia térmica mayor que 0,25 m²•K/W."
        Me.Control_interrogacion_P22_01.Name = "Control_interrogacion_P22_01"
        Me.Control_interrogacion_P22_01.Size = New System.Drawing.Size(26, 26)
        Me.Control_interrogacion_P22_01.TabIndex = 183
        '
        'Control_interrogacion_P25_01
        '
        Me.Groupb321.Controls.Add(Me.Control_interrogacion_P25_01)
        Me.Control_interrogacion_P25_01.BackColor = Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion_P25_01.CorDeFondo = Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion_P25_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_interrogacion_P25_01.Location = New System.Drawing.Point(350, 12)
        ' The joins rebuild the section reference: "2.4." & "4.1.1)" gives "2.4.4.1.1)".
        Me.Control_interrogacion_P25_01.mensaxe = "En las cubiertas planas se dispondrán juntas de dilatación de la cubierta y la dis" &
    "tancia entre juntas de dilatación contiguas será como máximo 15 m. (apartado 2.4." &
    "4.1.1)"
        Me.Control_interrogacion_P25_01.Name = "Control_interrogacion_P25_01"
        Me.Control_interrogacion_P25_01.Size = New System.Drawing.Size(26, 26)
        Me.Control_interrogacion_P25_01.TabIndex = 184
        '
        'Control_interrogacion_P26_01
        '
        Me.Groupb333.Controls.Add(Me.Control_interrogacion_P26_01)
        Me.Control_interrogacion_P26_01.BackColor = Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion_P26_01.CorDeFondo = Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion_P26_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_interrogacion_P26_01.Location = New System.Drawing.Point(350, 12)
        ' This text is assigned as a single literal, with its internal spacing kept exactly as
        ' written.
        Me.Control_interrogacion_P26_01.mensaxe = "romo, ma.    (Del m. or. que el port. rombo).  adj. Obtuso y sin punta."
        Me.Control_interrogacion_P26_01.Name = "Control_interrogacion_P26_01"
        Me.Control_interrogacion_P26_01.Size = New System.Drawing.Size(26, 26)
        Me.Control_interrogacion_P26_01.TabIndex = 185
        '
        'Control_interrogacion_P26_02
        '
        Me.Groupb323.Controls.Add(Me.Control_interrogacion_P26_02)
        Me.Control_interrogacion_P26_02.BackColor = Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion_P26_02.CorDeFondo = Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion_P26_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_interrogacion_P26_02.Location = New System.Drawing.Point(350, 12)
        ' The box this control sits in comes from the Controls.Add call above, Groupb323, not from
        ' the P26 in its name; P26_01 went into Groupb333 and P26_03 into Groupb332.
        Me.Control_interrogacion_P26_02.mensaxe = "Elemento pasante: elemento que atraviesa un elemento constructivo. Se entienden co" &
    "mo tales las bajantes y las chimeneas que atraviesan las cubiertas."
        Me.Control_interrogacion_P26_02.Name = "Control_interrogacion_P26_02"
        Me.Control_interrogacion_P26_02.Size = New System.Drawing.Size(26, 26)
        Me.Control_interrogacion_P26_02.TabIndex = 186
        '
        'Control_interrogacion_P26_03
        '
        Me.Groupb332.Controls.Add(Me.Control_interrogacion_P26_03)
        Me.Control_interrogacion_P26_03.BackColor = Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion_P26_03.CorDeFondo = Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion_P26_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_interrogacion_P26_03.Location = New System.Drawing.Point(350, 12)
        ' Same definition text as P19_01; the two strings are separate literals, so editing one
        ' does not change the other.
        Me.Control_interrogacion_P26_03.mensaxe = "Capa de protección: producto que se dispone sobre la capa de impermeabilización pa" &
    "ra protegerla de las radiaciones ultravioletas y del impacto térmico directo del " &
    "sol y además favorece la escorrentía y la evacuación del agua hacia los sumideros" &
    "."
        Me.Control_interrogacion_P26_03.Name = "Control_interrogacion_P26_03"
        Me.Control_interrogacion_P26_03.Size = New System.Drawing.Size(26, 26)
        Me.Control_interrogacion_P26_03.TabIndex = 187
        '
        'Control_interrogacion_P44_01
        '
        Me.Groupb450.Controls.Add(Me.Control_interrogacion_P44_01)
        Me.Control_interrogacion_P44_01.BackColor = Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion_P44_01.CorDeFondo = Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion_P44_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_interrogacion_P44_01.Location = New System.Drawing.Point(350, 12)
        ' Same text as P26_02, again held as a separate copy.
        Me.Control_interrogacion_P44_01.mensaxe = "Elemento pasante: elemento que atraviesa un elemento constructivo. Se entienden co" &
    "mo tales las bajantes y las chimeneas que atraviesan las cubiertas."
        Me.Control_interrogacion_P44_01.Name = "Control_interrogacion_P44_01"
        Me.Control_interrogacion_P44_01.Size = New System.Drawing.Size(26, 26)
        ' TabIndex 18 orders this control only among the children of Groupb450.
        Me.Control_interrogacion_P44_01.TabIndex = 18
    End Sub

    ''' <summary>
    ''' All objects are created first, then configured, and only in the last two statements is
    ''' anything attached to the form itself, so nothing appears on the form until both top-level
    ''' panels are fully set up.
    ''' </summary>
    Private Sub Inicio_Panel_DB_HS_01_01()
        Me.Panel_DB_HS_01_01 = New System.Windows.Forms.Panel
        ' TransPanel is the only control here built with an argument, the form's components
        ' container.
        Me.TPanel_P01_01_01 = New controles.TransPanel(Me.components)
        Me.Gbx_tipo_justificacion = New controles.Groupb
        Me.Label_P01_01_01 = New System.Windows.Forms.Label
        Me.Radio_01_asistencia = New controles.control_radio_flat
        Me.Radio_01_texto = New controles.control_radio_flat
        Me.TextControl_011 = New controles.TextControl_01
        Me.Pnl_08_invisible = New System.Windows.Forms.Panel
        Me.TextControl_08_invisible = New controles.TextControl_01
        Me.TextControl_09_invisible = New controles.TextControl_01
        '
        'Panel_DB_HS_01_01
        '
        Me.Panel_DB_HS_01_01.Controls.Add(Me.TPanel_P01_01_01)
        ' The panel holds the TPanel and the choice box. They do not overlap: the box spans y 24
        ' to 103 and the TPanel y 120 to 504.
        Me.Panel_DB_HS_01_01.Controls.Add(Me.Gbx_tipo_justificacion)
        ' Child controls that set no Font of their own take this Tahoma 10 from the panel; the
        ' label and radios override it with Tahoma 9.75.
        Me.Panel_DB_HS_01_01.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS_01_01.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Panel_DB_HS_01_01.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS_01_01.Name = "Panel_DB_HS_01_01"
        ' At 8, 32 with size 817 by 520, the panel covers form coordinates x 8 to 825 and y 32 to
        ' 552.
        Me.Panel_DB_HS_01_01.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS_01_01.TabIndex = 11
        '
        'TPanel_P01_01_01
        '
        Me.TPanel_P01_01_01.Alto_fijo = 384
        ' Alto_fijo 384 and Ancho_fijo 725 equal the Size set below, 725 by 384; change them
        ' together so the three values stay consistent.
        Me.TPanel_P01_01_01.Ancho_fijo = 725
        ' TextControl_011 is docked Fill inside this panel, so it occupies the whole 725 by 384
        ' area.
        Me.TPanel_P01_01_01.Controls.Add(Me.TextControl_011)
        ' The DATO properties are all explicitly set to Nothing at creation.
        Me.TPanel_P01_01_01.DATO10 = Nothing
        Me.TPanel_P01_01_01.DATO11 = Nothing
        Me.TPanel_P01_01_01.DATO11a = Nothing
        Me.TPanel_P01_01_01.DATO12 = Nothing
        Me.TPanel_P01_01_01.DATO3 = Nothing
        Me.TPanel_P01_01_01.DATO8 = Nothing
        Me.TPanel_P01_01_01.DATO9 = Nothing
        Me.TPanel_P01_01_01.Location = New System.Drawing.Point(45, 120)
        Me.TPanel_P01_01_01.Name = "TPanel_P01_01_01"
        Me.TPanel_P01_01_01.Size = New System.Drawing.Size(725, 384)
        Me.TPanel_P01_01_01.TabIndex = 319
        ' The TPanel and the text control inside it start hidden; only the choice box is visible
        ' when the panel first appears.
        Me.TPanel_P01_01_01.Visible = False
        '
        'Gbx_tipo_justificacion
        '
        Me.Gbx_tipo_justificacion.BorderColor = System.Drawing.Color.Black
        ' The label sits at y 12 with height 16, ending at y 28, just above the first radio at y
        ' 30.
        Me.Gbx_tipo_justificacion.Controls.Add(Me.Label_P01_01_01)
        Me.Gbx_tipo_justificacion.Controls.Add(Me.Radio_01_asistencia)
        Me.Gbx_tipo_justificacion.Controls.Add(Me.Radio_01_texto)
        Me.Gbx_tipo_justificacion.Location = New System.Drawing.Point(44, 24)
        Me.Gbx_tipo_justificacion.Name = "Gbx_tipo_justificacion"
        Me.Gbx_tipo_justificacion.Size = New System.Drawing.Size(724, 79)
        Me.Gbx_tipo_justificacion.TabIndex = 318
        ' With TabStop False, Tab moves straight to the radio options inside the box instead of
        ' stopping on the box itself.
        Me.Gbx_tipo_justificacion.TabStop = False
        Me.Gbx_tipo_justificacion.Text = vbNullString
        '
        'Label_P01_01_01
        '
        Me.Label_P01_01_01.BackColor = System.Drawing.Color.White
        Me.Label_P01_01_01.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P01_01_01.Location = New System.Drawing.Point(8, 12)
        Me.Label_P01_01_01.Name = "Label_P01_01_01"
        Me.Label_P01_01_01.Size = New System.Drawing.Size(560, 16)
        Me.Label_P01_01_01.TabIndex = 0
        ' The question is a fixed Spanish string assigned directly to Text.
        Me.Label_P01_01_01.Text = "¿De que manera desea describir y justificar el DB - HS?"
        '
        'Radio_01_asistencia
        '
        Me.Radio_01_asistencia.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_01_asistencia.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_01_asistencia.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_01_asistencia.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The two radios are 20 pixels tall at y 30 and y 47, so the upper one, ending at y 50,
        ' overlaps the lower one by 3 pixels.
        Me.Radio_01_asistencia.Location = New System.Drawing.Point(16, 30)
        Me.Radio_01_asistencia.Name = "Radio_01_asistencia"
        Me.Radio_01_asistencia.Size = New System.Drawing.Size(680, 20)
        Me.Radio_01_asistencia.TabIndex = 3
        ' The Tag values "1" and "2" are strings that tell the two options apart; code that reads
        ' them must compare them as text.
        Me.Radio_01_asistencia.Tag = "1"
        Me.Radio_01_asistencia.Text = "Mediante asistencia del programa"
        '
        'Radio_01_texto
        '
        Me.Radio_01_texto.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_01_texto.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_01_texto.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_01_texto.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' This option is 656 wide against 680 for the assisted option, so the two right edges do
        ' not line up.
        Me.Radio_01_texto.Location = New System.Drawing.Point(16, 47)
        Me.Radio_01_texto.Name = "Radio_01_texto"
        Me.Radio_01_texto.Size = New System.Drawing.Size(656, 20)
        ' TabIndex 2 here and 3 on Radio_01_asistencia make Tab reach the lower "texto" option
        ' before the upper one.
        Me.Radio_01_texto.TabIndex = 2
        ' Tag "2" identifies the custom-text option, matching the "1" on the assisted option.
        Me.Radio_01_texto.Tag = "2"
        Me.Radio_01_texto.Text = "Mediante texto personalizado"
        '
        'TextControl_011
        '
        Me.TextControl_011.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextControl_011.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.TextControl_011.Location = New System.Drawing.Point(0, 0)
        Me.TextControl_011.Name = "TextControl_011"
        Me.TextControl_011.Size = New System.Drawing.Size(725, 384)
        Me.TextControl_011.TabIndex = 0
        '
        'Pnl_08_invisible
        '
        Me.Pnl_08_invisible.BackColor = System.Drawing.Color.White
        ' Both text controls are placed at 40, 64 with size 725 by 156, so they cover exactly the
        ' same rectangle. TextControl_08_invisible is added first, so in WinForms z-order it is
        ' drawn in front of TextControl_09_invisible.
        Me.Pnl_08_invisible.Controls.Add(Me.TextControl_08_invisible)
        Me.Pnl_08_invisible.Controls.Add(Me.TextControl_09_invisible)
        Me.Pnl_08_invisible.Font = New System.Drawing.Font("Tahoma", 10.0!)
        ' This panel covers x 8 to 825 and y 188 to 444, which lies wholly inside the area of
        ' Panel_DB_HS_01_01. It is a child of the form, not of that panel.
        Me.Pnl_08_invisible.Location = New System.Drawing.Point(8, 188)
        Me.Pnl_08_invisible.Name = "Pnl_08_invisible"
        Me.Pnl_08_invisible.Size = New System.Drawing.Size(817, 256)
        Me.Pnl_08_invisible.TabIndex = 369
        '
        'TextControl_08_invisible
        '
        Me.TextControl_08_invisible.Font = New System.Drawing.Font("Arial", 10.0!)
        ' Measured from Pnl_08_invisible, this places the control at form coordinates 48, 252.
        Me.TextControl_08_invisible.Location = New System.Drawing.Point(40, 64)
        Me.TextControl_08_invisible.Name = "TextControl_08_invisible"
        Me.TextControl_08_invisible.Size = New System.Drawing.Size(725, 156)
        Me.TextControl_08_invisible.TabIndex = 0
        '
        'TextControl_09_invisible
        '
        Me.TextControl_09_invisible.Font = New System.Drawing.Font("Arial", 10.0!)
        ' Same position and size as TextControl_08_invisible; moving either one without the other
        ' separates them.
        Me.TextControl_09_invisible.Location = New System.Drawing.Point(40, 64)
        Me.TextControl_09_invisible.Name = "TextControl_09_invisible"
        Me.TextControl_09_invisible.Size = New System.Drawing.Size(725, 156)
        ' Both text controls have TabIndex 0 within Pnl_08_invisible, so their Tab order is
        ' decided by their order in the Controls collection.
        Me.TextControl_09_invisible.TabIndex = 0
        '
        'Form_Codigo_Tecnico_DB_HS
        '
        Me.Controls.Add(Me.Pnl_08_invisible)
        Me.Controls.Add(Me.Panel_DB_HS_01_01)
    End Sub

End Class
