' Builds one page of a questionnaire as a white panel and loads localized RTF help text into its
' information icon. The page has a title label and a main Si/No question inside nested group
' boxes. A follow-up question sits in a tinted panel next to the main question, with a help icon
' and a warning icon. Cargar_idioma_Panel_DB_HS_54 opens one embedded RTF resource chosen by
' language and hands it to the information controls of this page and its neighbours. It writes to
' Control_informacion_P55_01, which Inicio_Panel_DB_HS_55 creates, so the builder has to run
' before the loader.
Imports Idiomas.IdiomasUtilidades

Partial Public Class Form_Codigo_Tecnico_DB_HS
    Inherits formulario_resx.form_resx

    ''' <summary>
    ''' Base name of the embedded RTF resource. Cargar_idioma_Panel_DB_HS_54 appends the extension
    ''' that get_extenxion_rtf_del_idioma returns for the chosen language, so each language needs
    ''' its own resource under this base name.
    ''' </summary>
    Private Const RTF_P54_01 As String = "DB_HS_4_1_1_Info_01"

    'Requerido por el Diseñador de Windows Forms

#Region "Inicialización Controles"
    ''' <summary>
    ''' Opens one resource stream and passes that same stream object to three information controls
    ''' in turn: P54_01, P55_01 and P56_01. The loader does not rewind the stream or open a new one
    ''' between calls, so each control reads from wherever the previous control left it.
    ''' </summary>
    Private Sub Cargar_idioma_Panel_DB_HS_54(ByVal idioma As Idiomas.IdiomasUtilidades.Idiomas)

        Dim source As IO.Stream
        ' The resource name is the constant joined to the language extension. Only this
        ' concatenation picks the language; the RTF base name is the same for every language.
        source = Get_Stream_Recurso_Incrustado(RTF_P54_01 & get_extenxion_rtf_del_idioma(idioma))

        ' Each call names RichText as the stream format, so the resource is read as RTF markup and
        ' not as plain text.
        Control_informacion_P54_01.Cargar_RTF(source, RichTextBoxStreamType.RichText)

        Control_informacion_P55_01.Cargar_RTF(source, RichTextBoxStreamType.RichText)

        Control_informacion_P56_01.Cargar_RTF(source, RichTextBoxStreamType.RichText)

    End Sub
    ''' <summary>
    ''' Creates and lays out the page. Panel_DB_HS_55 holds the title and Groupb_P55_01.
    ''' Groupb_P55_01 holds Groupb_P55_02 and the information icon. Groupb_P55_02 holds the main
    ''' question box Groupb_P55_01_02 and the follow-up panel TPanel_P55_02. The follow-up panel
    ''' holds Groupb_P55_01_04 with its label, Si/No pair, help icon and warning icon.
    ''' </summary>
    Private Sub Inicio_Panel_DB_HS_55()
        Me.Panel_DB_HS_55 = New System.Windows.Forms.Panel
        Me.Lbl_P55_01 = New System.Windows.Forms.Label
        Me.Groupb_P55_01 = New controles.Groupb
        Me.Groupb_P55_02 = New controles.Groupb
        Me.TPanel_P55_02 = New controles.TransPanel(components)
        Me.Groupb_P55_01_04 = New controles.Groupb
        Me.Control_interrogacion_P55_02 = New controles.Control_interrogacion
        Me.Radio_P55_02_Si_01_Si = New controles.control_radio_flat
        Me.Radio_P55_02_Si_01_No = New controles.control_radio_flat
        Me.Label_P55_11 = New System.Windows.Forms.Label
        Me.Control_advertencia_P55_02 = New controles.control_advertencia
        Me.Control_informacion_P55_01 = New controles.Control_informacion
        Me.Groupb_P55_01_02 = New controles.Groupb
        Me.Radio_P55_02_Si = New controles.control_radio_flat
        Me.Radio_P55_02_No = New controles.control_radio_flat
        Me.Label_P55_03 = New System.Windows.Forms.Label
        ' Layout is suspended on every container before children are added and sized, so each
        ' property change does not set off its own layout pass on the parent.
        Me.Panel_DB_HS_55.SuspendLayout()
        Me.Groupb_P55_01.SuspendLayout()
        Me.Groupb_P55_02.SuspendLayout()
        Me.TPanel_P55_02.SuspendLayout()
        Me.Groupb_P55_01_04.SuspendLayout()
        Me.Groupb_P55_01_02.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel_DB_HS_55
        '
        Me.Panel_DB_HS_55.BackColor = System.Drawing.Color.White
        ' The title label and the outer group box are the panel's only direct children. Everything
        ' else reaches the panel through the nested group boxes.
        Me.Panel_DB_HS_55.Controls.Add(Me.Lbl_P55_01)
        Me.Panel_DB_HS_55.Controls.Add(Me.Groupb_P55_01)
        Me.Panel_DB_HS_55.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS_55.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS_55.Name = "Panel_DB_HS_55"
        Me.Panel_DB_HS_55.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS_55.TabIndex = 464
        '
        'Lbl_P55_01
        '
        Me.Lbl_P55_01.BackColor = System.Drawing.Color.White
        Me.Lbl_P55_01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_P55_01.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P55_01.ForeColor = System.Drawing.Color.Black
        Me.Lbl_P55_01.Location = New System.Drawing.Point(5, 8)
        Me.Lbl_P55_01.Name = "Lbl_P55_01"
        Me.Lbl_P55_01.Size = New System.Drawing.Size(807, 40)
        Me.Lbl_P55_01.TabIndex = 128
        Me.Lbl_P55_01.Text = "Productos de construción (artículo 4). Sección HS 1 Protección frente a la humed" & _
            "ad"
        Me.Lbl_P55_01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb_P55_01
        '
        Me.Groupb_P55_01.BackColor = System.Drawing.Color.White
        Me.Groupb_P55_01.BorderColor = System.Drawing.Color.Black
        Me.Groupb_P55_01.Controls.Add(Me.Groupb_P55_02)
        Me.Groupb_P55_01.Controls.Add(Me.Control_informacion_P55_01)
        Me.Groupb_P55_01.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The title spans y 8 to 48 (8 + 40), so this box starts 12 pixels below it at y 60. Its
        ' bottom edge is at 60 + 456 = 516, inside the panel's height of 520.
        Me.Groupb_P55_01.Location = New System.Drawing.Point(4, 60)
        Me.Groupb_P55_01.Name = "Groupb_P55_01"
        Me.Groupb_P55_01.Size = New System.Drawing.Size(809, 456)
        Me.Groupb_P55_01.TabIndex = 139
        Me.Groupb_P55_01.TabStop = False
        Me.Groupb_P55_01.Text = "Características exigibles a los productos  (artículo 4.1)"
        '
        'Groupb_P55_02
        '
        Me.Groupb_P55_02.BackColor = System.Drawing.Color.White
        Me.Groupb_P55_02.BorderColor = System.Drawing.Color.Black
        ' Both question areas share this box and sit side by side. Groupb_P55_01_02 runs from x 4
        ' to 384, and TPanel_P55_02 starts at x 418 and ends at 797, inside this box's width of
        ' 801.
        Me.Groupb_P55_02.Controls.Add(Me.TPanel_P55_02)
        Me.Groupb_P55_02.Controls.Add(Me.Groupb_P55_01_02)
        Me.Groupb_P55_02.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P55_02.Location = New System.Drawing.Point(4, 22)
        Me.Groupb_P55_02.Name = "Groupb_P55_02"
        Me.Groupb_P55_02.Size = New System.Drawing.Size(801, 430)
        Me.Groupb_P55_02.TabIndex = 167
        Me.Groupb_P55_02.TabStop = False
        Me.Groupb_P55_02.Text = "Componentes de la hoja principal de fachadas (artículo 4.1.2)"
        '
        'TPanel_P55_02
        '
        Me.TPanel_P55_02.Alto_fijo = 119
        ' Alto_fijo and Ancho_fijo carry the same numbers as Size below (119 high, 379 wide). Keep
        ' all three equal when resizing the follow-up panel.
        Me.TPanel_P55_02.Ancho_fijo = 379
        ' The RGB shade 226, 236, 242 is repeated on the follow-up panel, its group box and both
        ' icons, both as BackColor and as CorDeFondo. This makes the whole follow-up area render
        ' as one tinted block.
        Me.TPanel_P55_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P55_02.Controls.Add(Me.Groupb_P55_01_04)
        Me.TPanel_P55_02.DATO10 = Nothing
        Me.TPanel_P55_02.DATO11 = Nothing
        Me.TPanel_P55_02.DATO11a = Nothing
        Me.TPanel_P55_02.DATO12 = Nothing
        Me.TPanel_P55_02.DATO3 = Nothing
        Me.TPanel_P55_02.DATO8 = Nothing
        Me.TPanel_P55_02.DATO9 = Nothing
        Me.TPanel_P55_02.Location = New System.Drawing.Point(418, 28)
        Me.TPanel_P55_02.Name = "TPanel_P55_02"
        Me.TPanel_P55_02.Size = New System.Drawing.Size(379, 119)
        Me.TPanel_P55_02.TabIndex = 177
        ' The follow-up question starts hidden to match the default answer, because Radio_P55_02_No
        ' is the checked option. Radio_P55_02_Si names this panel through the string in its sPanel
        ' property, so renaming one without the other breaks that link.
        Me.TPanel_P55_02.Visible = False
        '
        'Groupb_P55_01_04
        '
        Me.Groupb_P55_01_04.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb_P55_01_04.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb_P55_01_04.Controls.Add(Me.Control_interrogacion_P55_02)
        Me.Groupb_P55_01_04.Controls.Add(Me.Radio_P55_02_Si_01_Si)
        Me.Groupb_P55_01_04.Controls.Add(Me.Radio_P55_02_Si_01_No)
        Me.Groupb_P55_01_04.Controls.Add(Me.Label_P55_11)
        Me.Groupb_P55_01_04.Controls.Add(Me.Control_advertencia_P55_02)
        Me.Groupb_P55_01_04.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The box is offset to (-1, -8) and is larger than its 379 by 119 parent. Its left border
        ' column and its top 8 pixels, where a caption would sit, fall outside the panel and are
        ' clipped. The box spans y -8 to 120, so only rows 8 to 126 of the box show, and the empty
        ' caption leaves no heading visible.
        Me.Groupb_P55_01_04.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb_P55_01_04.Name = "Groupb_P55_01_04"
        Me.Groupb_P55_01_04.Size = New System.Drawing.Size(380, 128)
        Me.Groupb_P55_01_04.TabIndex = 166
        Me.Groupb_P55_01_04.TabStop = False
        Me.Groupb_P55_01_04.Text = Nothing
        '
        'Control_interrogacion_P55_02
        '
        Me.Control_interrogacion_P55_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        ' CorDeFondo uses the same shade as BackColor here and on the warning icon. Changing one
        ' without the other makes the icon's background differ from its container.
        Me.Control_interrogacion_P55_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion_P55_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_interrogacion_P55_02.Location = New System.Drawing.Point(350, 12)
        Me.Control_interrogacion_P55_02.mensaxe = "Absorción: retención de un gas o vapor por un líquido o de un líquido por un sólid" & _
            "o."
        Me.Control_interrogacion_P55_02.Name = "Control_interrogacion_P55_02"
        Me.Control_interrogacion_P55_02.Size = New System.Drawing.Size(26, 26)
        Me.Control_interrogacion_P55_02.TabIndex = 100
        '
        'Radio_P55_02_Si_01_Si
        '
        Me.Radio_P55_02_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P55_02_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P55_02_Si_01_Si.Checked = True
        Me.Radio_P55_02_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P55_02_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P55_02_Si_01_Si.Location = New System.Drawing.Point(16, 88)
        Me.Radio_P55_02_Si_01_Si.Name = "Radio_P55_02_Si_01_Si"
        Me.Radio_P55_02_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P55_02_Si_01_Si.TabIndex = 0
        Me.Radio_P55_02_Si_01_Si.TabStop = True
        ' Within each Si/No pair, Tag holds "1" for Si and "2" for No. The main pair uses the same
        ' scheme, so code that reads Tag gets the same value for the same answer in either pair.
        Me.Radio_P55_02_Si_01_Si.Tag = "1"
        Me.Radio_P55_02_Si_01_Si.Text = "Si"
        '
        'Radio_P55_02_Si_01_No
        '
        Me.Radio_P55_02_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P55_02_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P55_02_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P55_02_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P55_02_Si_01_No.Location = New System.Drawing.Point(16, 104)
        Me.Radio_P55_02_Si_01_No.Name = "Radio_P55_02_Si_01_No"
        Me.Radio_P55_02_Si_01_No.sAdvertencia = "Control_advertencia_P55_02"
        Me.Radio_P55_02_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P55_02_Si_01_No.TabIndex = 1
        Me.Radio_P55_02_Si_01_No.Tag = "2"
        Me.Radio_P55_02_Si_01_No.Text = "No"
        '
        'Label_P55_11
        '
        Me.Label_P55_11.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P55_11.Location = New System.Drawing.Point(8, 12)
        Me.Label_P55_11.Name = "Label_P55_11"
        Me.Label_P55_11.Size = New System.Drawing.Size(338, 72)
        Me.Label_P55_11.TabIndex = 73
        Me.Label_P55_11.Text = "¿Cuando la hoja principal es de bloque de hormigón, salvo de bloque de hormigón c" & _
            "urado en autoclave, el valor de absorción de los bloques medido según el ensayo " & _
            "de UNE 41 170:1989 debe ser como máximo 0,32 g/cm³? (apartado 4.1.2.2)"
        '
        'Control_advertencia_P55_02
        '
        Me.Control_advertencia_P55_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P55_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P55_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P55_02.Location = New System.Drawing.Point(352, 100)
        ' ChrW(34) is the double-quote character, so the message shows the condition wrapped in
        ' quotation marks after the prefix.
        Me.Control_advertencia_P55_02.mensaxe = "Advertencia:  " & Global.Microsoft.VisualBasic.ChrW(34) & "Deben cumplirse las condiciones" & Global.Microsoft.VisualBasic.ChrW(34) & "."
        Me.Control_advertencia_P55_02.Name = "Control_advertencia_P55_02"
        Me.Control_advertencia_P55_02.Size = New System.Drawing.Size(24, 22)
        Me.Control_advertencia_P55_02.TabIndex = 97
        ' Starts hidden because Radio_P55_02_Si_01_Si is checked by default. Radio_P55_02_Si_01_No
        ' names this icon through the string in sAdvertencia, so both names must stay equal.
        Me.Control_advertencia_P55_02.Visible = False
        '
        'Control_informacion_P55_01
        '
        Me.Control_informacion_P55_01.BackColor = System.Drawing.Color.White
        Me.Control_informacion_P55_01.CorDeFondo = System.Drawing.Color.White
        Me.Control_informacion_P55_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P55_01.Location = New System.Drawing.Point(430, 18)
        Me.Control_informacion_P55_01.Name = "Control_informacion_P55_01"
        Me.Control_informacion_P55_01.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P55_01.TabIndex = 170
        ' Groupb_P55_02 spans x 4 to 805 and y 22 to 452 in the same parent, which covers the
        ' icon's lower part (y 22 to 44 of its 18 to 44). Controls added later sit further back in
        ' a WinForms z-order, so without BringToFront the icon would be drawn behind the group
        ' box. This icon also receives the RTF loaded by Cargar_idioma_Panel_DB_HS_54.
        Me.Control_informacion_P55_01.BringToFront()
        '
        'Groupb_P55_01_02
        '
        Me.Groupb_P55_01_02.BackColor = System.Drawing.Color.White
        Me.Groupb_P55_01_02.BorderColor = System.Drawing.Color.Black
        ' Locations and tab indices are relative to each container. The main pair here reuses (16,
        ' 88), (16, 104) and tab indices 0 and 1 from the follow-up pair without clashing, because
        ' the two pairs sit in different group boxes.
        Me.Groupb_P55_01_02.Controls.Add(Me.Radio_P55_02_Si)
        Me.Groupb_P55_01_02.Controls.Add(Me.Radio_P55_02_No)
        Me.Groupb_P55_01_02.Controls.Add(Me.Label_P55_03)
        Me.Groupb_P55_01_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P55_01_02.Location = New System.Drawing.Point(4, 20)
        Me.Groupb_P55_01_02.Name = "Groupb_P55_01_02"
        Me.Groupb_P55_01_02.Size = New System.Drawing.Size(380, 128)
        Me.Groupb_P55_01_02.TabIndex = 167
        Me.Groupb_P55_01_02.TabStop = False
        Me.Groupb_P55_01_02.Text = Nothing
        '
        'Radio_P55_02_Si
        '
        Me.Radio_P55_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P55_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P55_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P55_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P55_02_Si.Location = New System.Drawing.Point(16, 88)
        Me.Radio_P55_02_Si.Name = "Radio_P55_02_Si"
        Me.Radio_P55_02_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P55_02_Si.sPanel = "TPanel_P55_02"
        Me.Radio_P55_02_Si.TabIndex = 0
        Me.Radio_P55_02_Si.Tag = "1"
        Me.Radio_P55_02_Si.Text = "Si"
        '
        'Radio_P55_02_No
        '
        Me.Radio_P55_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P55_02_No.ButtonColor = System.Drawing.SystemColors.Control
        ' The main question defaults to No. This default is why TPanel_P55_02 is created hidden,
        ' and if this default changes, that panel's starting visibility has to change with it.
        Me.Radio_P55_02_No.Checked = True
        Me.Radio_P55_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P55_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P55_02_No.Location = New System.Drawing.Point(16, 104)
        Me.Radio_P55_02_No.Name = "Radio_P55_02_No"
        Me.Radio_P55_02_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P55_02_No.TabIndex = 1
        Me.Radio_P55_02_No.TabStop = True
        Me.Radio_P55_02_No.Tag = "2"
        Me.Radio_P55_02_No.Text = "No"
        '
        'Label_P55_03
        '
        Me.Label_P55_03.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P55_03.Location = New System.Drawing.Point(8, 12)
        Me.Label_P55_03.Name = "Label_P55_03"
        Me.Label_P55_03.Size = New System.Drawing.Size(342, 56)
        Me.Label_P55_03.TabIndex = 73
        Me.Label_P55_03.Text = "¿Existen hojas principales de bloque de hormigón que no sean de hormigón curado en" & _
            " autoclave?"
        '
        'Form_Codigo_Tecnico_DB_HS
        '
        Me.Controls.Add(Me.Panel_DB_HS_55)

    End Sub

#End Region

End Class
