' Builds one page of the form in code: a white panel with a title label above a bordered group.
' The group holds two tinted sub-panels, one with a yes/no question about the orifice area of the
' drain tube and one with a picture of table 3.2. Inicio_Panel_DB_HS_51 creates every control,
' suspends layout on each container, sets properties and nesting, attaches the finished panel to
' the form, and then resumes layout from the innermost container outwards. The eleven fields are
' assigned here, so this method has to run before any other code reads them. The "No" option
' points by name to a warning icon that starts out hidden.
Imports System.ComponentModel

Partial Public Class Form_Codigo_Tecnico_DB_HS

    Inherits formulario_resx.form_resx

#Region "Apartado 3.1. Dimensionado de los tubos de drenaje"
    ''' <summary>
    ''' Builds and nests the controls of this page. Every new control is created before any of them
    ''' is configured, so the Controls.Add calls further down always receive objects that already
    ''' exist.
    ''' </summary>
    Private Sub Inicio_Panel_DB_HS_51()

        Me.Panel_DB_HS_51 = New System.Windows.Forms.Panel
        Me.Lbl_P51_01 = New System.Windows.Forms.Label
        Me.Groupb_P51_01 = New controles.Groupb
        ' Both TransPanel instances are built with the form's components container, unlike the
        ' plain WinForms controls around them.
        Me.TPanel_P51_02 = New controles.TransPanel(components)
        Me.Pctb_P51_01 = New System.Windows.Forms.PictureBox
        Me.TPanel_P51_01 = New controles.TransPanel(components)
        Me.Groupb_P51_01_02 = New controles.Groupb
        Me.Control_advertencia_P51_01 = New controles.control_advertencia
        Me.Radio_P51_01_Si_01_Si = New controles.control_radio_flat
        Me.Radio_P51_01_Si_01_No = New controles.control_radio_flat
        Me.Label_P51_03 = New System.Windows.Forms.Label
        ' Each container that gets children is suspended here and resumed at the end, so the
        ' property changes in between do not trigger a layout pass each time. Every SuspendLayout
        ' needs its matching ResumeLayout call below.
        Me.Panel_DB_HS_51.SuspendLayout()
        Me.Groupb_P51_01.SuspendLayout()
        Me.TPanel_P51_02.SuspendLayout()
        Me.TPanel_P51_01.SuspendLayout()
        Me.Groupb_P51_01_02.SuspendLayout()
        Me.SuspendLayout()

        'Panel_DB_HS_51
        '
        Me.Panel_DB_HS_51.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS_51.Controls.Add(Me.Lbl_P51_01)
        Me.Panel_DB_HS_51.Controls.Add(Me.Groupb_P51_01)
        Me.Panel_DB_HS_51.Font = New System.Drawing.Font("Tahoma", 10.0!)
        ' Sits at (8, 32) on the form with a size of 817 by 520. The title label and the outer
        ' group are laid out inside these bounds.
        Me.Panel_DB_HS_51.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS_51.Name = "Panel_DB_HS_51"
        Me.Panel_DB_HS_51.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS_51.TabIndex = 463
       
        'Lbl_P51_01
        '
        Me.Lbl_P51_01.BackColor = System.Drawing.Color.White
        Me.Lbl_P51_01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        ' CType(0, Byte) is the GDI character set argument of the Font constructor. The same
        ' pattern appears in every font set with an explicit style in this method.
        Me.Lbl_P51_01.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P51_01.ForeColor = System.Drawing.Color.Black
        Me.Lbl_P51_01.Location = New System.Drawing.Point(5, 8)
        Me.Lbl_P51_01.Name = "Lbl_P51_01"
        Me.Lbl_P51_01.Size = New System.Drawing.Size(807, 40)
        Me.Lbl_P51_01.TabIndex = 128
        Me.Lbl_P51_01.Text = "Dimensionado (artículo 3). Sección HS 1 Protección frente a la humedad"
        Me.Lbl_P51_01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
       
        'Groupb_P51_01
        '
        Me.Groupb_P51_01.BackColor = System.Drawing.Color.White
        Me.Groupb_P51_01.BorderColor = System.Drawing.Color.Black
        ' The drawing panel goes in first and the question panel second. They do not overlap: the
        ' question panel spans y 28 to 119 and the drawing panel starts at y 125.
        Me.Groupb_P51_01.Controls.Add(Me.TPanel_P51_02)
        Me.Groupb_P51_01.Controls.Add(Me.TPanel_P51_01)
        Me.Groupb_P51_01.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P51_01.Location = New System.Drawing.Point(4, 60)
        Me.Groupb_P51_01.Name = "Groupb_P51_01"
        Me.Groupb_P51_01.Size = New System.Drawing.Size(809, 456)
        Me.Groupb_P51_01.TabIndex = 139
        Me.Groupb_P51_01.TabStop = False
        Me.Groupb_P51_01.Text = "Tubos de drenaje (artículo 3.1)"
        '
        'TPanel_P51_02
        '
        Me.TPanel_P51_02.Alto_fijo = 327
        Me.TPanel_P51_02.Ancho_fijo = 800
        ' The colour 226, 236, 242 is repeated on both panels, the inner group and the warning
        ' control, and the warning control also uses it as CorDeFondo. If the tint changes, each
        ' of these literals has to change with it.
        Me.TPanel_P51_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P51_02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TPanel_P51_02.Controls.Add(Me.Pctb_P51_01)
        Me.TPanel_P51_02.DATO10 = Nothing
        Me.TPanel_P51_02.DATO11 = Nothing
        Me.TPanel_P51_02.DATO11a = Nothing
        Me.TPanel_P51_02.DATO12 = Nothing
        Me.TPanel_P51_02.DATO3 = Nothing
        Me.TPanel_P51_02.DATO8 = Nothing
        Me.TPanel_P51_02.DATO9 = Nothing
        Me.TPanel_P51_02.Location = New System.Drawing.Point(4, 125)
        Me.TPanel_P51_02.Name = "TPanel_P51_02"
        Me.TPanel_P51_02.Size = New System.Drawing.Size(800, 149)
        Me.TPanel_P51_02.TabIndex = 177
        '
        'Pctb_P51_01
        '
        Me.Pctb_P51_01.Image = Funciones_Instalaciones.Cargar_Imaxe_Dun_Recurso_Incrustado("DB_HS_Tubos_de_drenaxe_taboa_3_2_rgb.png")
        Me.Pctb_P51_01.Location = New System.Drawing.Point(75, 0)
        Me.Pctb_P51_01.Name = "Pctb_P51_01"
        Me.Pctb_P51_01.Size = New System.Drawing.Size(650, 146)
        Me.Pctb_P51_01.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pctb_P51_01.TabIndex = 0
        Me.Pctb_P51_01.TabStop = False
       
        'TPanel_P51_01
        '
        Me.TPanel_P51_01.Alto_fijo = 91
        Me.TPanel_P51_01.Ancho_fijo = 379
        Me.TPanel_P51_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        ' Only the inner group is added here. The question label, the two options and the warning
        ' icon are all children of that group.
        Me.TPanel_P51_01.Controls.Add(Me.Groupb_P51_01_02)
        Me.TPanel_P51_01.DATO10 = Nothing
        Me.TPanel_P51_01.DATO11 = Nothing
        Me.TPanel_P51_01.DATO11a = Nothing
        Me.TPanel_P51_01.DATO12 = Nothing
        Me.TPanel_P51_01.DATO3 = Nothing
        Me.TPanel_P51_01.DATO8 = Nothing
        Me.TPanel_P51_01.DATO9 = Nothing
        Me.TPanel_P51_01.Location = New System.Drawing.Point(5, 28)
        Me.TPanel_P51_01.Name = "TPanel_P51_01"
        Me.TPanel_P51_01.Size = New System.Drawing.Size(379, 91)
        Me.TPanel_P51_01.TabIndex = 176
        '
        'Groupb_P51_01_02
        '
        Me.Groupb_P51_01_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb_P51_01_02.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb_P51_01_02.Controls.Add(Me.Control_advertencia_P51_01)
        Me.Groupb_P51_01_02.Controls.Add(Me.Radio_P51_01_Si_01_Si)
        Me.Groupb_P51_01_02.Controls.Add(Me.Radio_P51_01_Si_01_No)
        Me.Groupb_P51_01_02.Controls.Add(Me.Label_P51_03)
        Me.Groupb_P51_01_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The group is offset to (−1, −8) and sized 380 by 100 inside a panel of 379 by 91. This
        ' puts its top edge above the panel, so the top border is hidden. The group spans x −1 to
        ' 379 and y −8 to 92, so about one pixel is clipped on the left and at the bottom. Its
        ' Text is Nothing, so no caption is drawn.
        Me.Groupb_P51_01_02.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb_P51_01_02.Name = "Groupb_P51_01_02"
        Me.Groupb_P51_01_02.Size = New System.Drawing.Size(380, 100)
        Me.Groupb_P51_01_02.TabIndex = 166
        Me.Groupb_P51_01_02.TabStop = False
        Me.Groupb_P51_01_02.Text = Nothing
        '
        'Control_advertencia_P51_01
        '
        Me.Control_advertencia_P51_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P51_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P51_01.Cursor = System.Windows.Forms.Cursors.Hand
        ' The 24-pixel icon sits at x 352, just past the 342-pixel-wide question label, near the
        ' bottom of the group. It starts out hidden.
        Me.Control_advertencia_P51_01.Location = New System.Drawing.Point(352, 72)
        Me.Control_advertencia_P51_01.mensaxe = "ADVERTENCIA: ""Deben respetarse las condiciones""."
        Me.Control_advertencia_P51_01.Name = "Control_advertencia_P51_01"
        Me.Control_advertencia_P51_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P51_01.TabIndex = 74
        Me.Control_advertencia_P51_01.Visible = False
        '
        'Radio_P51_01_Si_01_Si
        '
        Me.Radio_P51_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P51_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        ' "Si" is the preselected answer when the page is first built. Both options share the same
        ' parent group.
        Me.Radio_P51_01_Si_01_Si.Checked = True
        Me.Radio_P51_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P51_01_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P51_01_Si_01_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P51_01_Si_01_Si.Name = "Radio_P51_01_Si_01_Si"
        Me.Radio_P51_01_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P51_01_Si_01_Si.TabIndex = 0
        Me.Radio_P51_01_Si_01_Si.TabStop = True
        ' The two options carry the Tags "1" and "2", which are the only values here that tell
        ' them apart apart from their names and texts.
        Me.Radio_P51_01_Si_01_Si.Tag = "1"
        Me.Radio_P51_01_Si_01_Si.Text = "Si"
        '
        'Radio_P51_01_Si_01_No
        '
        Me.Radio_P51_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P51_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P51_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P51_01_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P51_01_Si_01_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P51_01_Si_01_No.Name = "Radio_P51_01_Si_01_No"
        ' The link to the warning icon is a string holding its Name, not a reference. Renaming
        ' Control_advertencia_P51_01 without changing this string breaks the link.
        Me.Radio_P51_01_Si_01_No.sAdvertencia = "Control_advertencia_P51_01"
        Me.Radio_P51_01_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P51_01_Si_01_No.TabIndex = 1
        Me.Radio_P51_01_Si_01_No.Tag = "2"
        Me.Radio_P51_01_Si_01_No.Text = "No"
        '
        'Label_P51_03
        '
        Me.Label_P51_03.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P51_03.Location = New System.Drawing.Point(8, 12)
        Me.Label_P51_03.Name = "Label_P51_03"
        Me.Label_P51_03.Size = New System.Drawing.Size(342, 44)
        Me.Label_P51_03.TabIndex = 73
        ' The label is limited to a width of 342 and a height of 44, so the long question wraps
        ' over two lines above the options at y 60 and 76.
        Me.Label_P51_03.Text = "¿La superficie de orificios del tubo drenante por metro lineal es como mínimo la " & _
            "que se indica en la tabla 3.2? (apartado 3.1.2)"
       
        'Form_Codigo_Tecnico_DB_HS
        '
        Me.Controls.Add(Me.Panel_DB_HS_51)
        ' Layout is resumed from the innermost container outwards, matching the suspend calls in
        ' reverse. Passing False skips the immediate layout pass; the pending layout then happens
        ' when the form next lays itself out.
        Me.Groupb_P51_01_02.ResumeLayout(False)
        Me.TPanel_P51_01.ResumeLayout(False)
        Me.TPanel_P51_02.ResumeLayout(False)
        Me.Groupb_P51_01.ResumeLayout(False)
        Me.Panel_DB_HS_51.ResumeLayout(False)
        Me.ResumeLayout(False)
       
    End Sub
#End Region
End Class
