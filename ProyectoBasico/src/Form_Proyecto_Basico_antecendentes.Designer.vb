<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_Proyecto_Basico_antecendentes
    Inherits formulario_resx.form_resx

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Public WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lb_parcelacion_previa As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents WinRoundPanel1 As controles.PanelRedondeado
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents btn_grabar_datos As System.Windows.Forms.Button
    Friend WithEvents tb_parcelacion As System.Windows.Forms.TextBox
    Friend WithEvents tb_arq_reforma As System.Windows.Forms.TextBox
    Friend WithEvents Date_aprobacion As System.Windows.Forms.DateTimePicker
    Friend WithEvents Date_licencia As System.Windows.Forms.DateTimePicker
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents lb_cierra_form As System.Windows.Forms.Label
    Friend WithEvents Groupb40 As controles.Groupb
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents Groupb36 As controles.Groupb
    Friend WithEvents TPanel_01 As controles.TransPanel
    Friend WithEvents TPanel_02 As controles.TransPanel
    Friend WithEvents Groupb1 As controles.Groupb
    Friend WithEvents Radio_01_Si As controles.control_radio_flat
    Friend WithEvents Button_visualizar As System.Windows.Forms.Button
    Friend WithEvents Control_informacion As controles.Control_informacion
    Friend WithEvents Groupb3 As controles.Groupb
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Radio_02_Si As controles.control_radio_flat
    Friend WithEvents Radio_01_No As controles.control_radio_flat
    Friend WithEvents Radio_02_No As controles.control_radio_flat
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TextControl_011 As controles.TextControl_01
    Friend WithEvents TextControl_invisible As controles.TextControl_01
    Friend WithEvents Control_informacion_02 As controles.Control_informacion

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_Proyecto_Basico_antecendentes))
        Me.Label1 = New System.Windows.Forms.Label
        Me.lb_parcelacion_previa = New System.Windows.Forms.Label
        Me.tb_parcelacion = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Control_informacion_02 = New controles.Control_informacion
        Me.Label6 = New System.Windows.Forms.Label
        Me.Groupb3 = New controles.Groupb
        Me.Label5 = New System.Windows.Forms.Label
        Me.Radio_02_Si = New controles.control_radio_flat
        Me.Radio_02_No = New controles.control_radio_flat
        Me.TPanel_02 = New controles.TransPanel(Me.components)
        Me.Groupb1 = New controles.Groupb
        Me.tb_arq_reforma = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Date_licencia = New System.Windows.Forms.DateTimePicker
        Me.Label4 = New System.Windows.Forms.Label
        Me.Groupb40 = New controles.Groupb
        Me.Label86 = New System.Windows.Forms.Label
        Me.Radio_01_Si = New controles.control_radio_flat
        Me.Radio_01_No = New controles.control_radio_flat
        Me.TPanel_01 = New controles.TransPanel(Me.components)
        Me.Groupb36 = New controles.Groupb
        Me.Label2 = New System.Windows.Forms.Label
        Me.Date_aprobacion = New System.Windows.Forms.DateTimePicker
        Me.TextControl_011 = New controles.TextControl_01
        Me.TextControl_invisible = New controles.TextControl_01
        Me.WinRoundPanel1 = New controles.PanelRedondeado
        Me.Button2 = New System.Windows.Forms.Button
        Me.btn_grabar_datos = New System.Windows.Forms.Button
        Me.Button_visualizar = New System.Windows.Forms.Button
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Control_informacion = New controles.Control_informacion
        Me.lb_cierra_form = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        Me.Groupb3.SuspendLayout()
        Me.TPanel_02.SuspendLayout()
        Me.Groupb1.SuspendLayout()
        Me.Groupb40.SuspendLayout()
        Me.TPanel_01.SuspendLayout()
        Me.Groupb36.SuspendLayout()
        Me.WinRoundPanel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(92, 120, 143)
        Me.Label1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(4, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(825, 24)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Antecedentes y condicionantes de partida"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb_parcelacion_previa
        '
        Me.lb_parcelacion_previa.Location = New System.Drawing.Point(8, 22)
        Me.lb_parcelacion_previa.Name = "lb_parcelacion_previa"
        Me.lb_parcelacion_previa.Size = New System.Drawing.Size(224, 20)
        Me.lb_parcelacion_previa.TabIndex = 3
        Me.lb_parcelacion_previa.Text = "Parcelación previa con licencia nº:"
        Me.lb_parcelacion_previa.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tb_parcelacion
        '
        Me.tb_parcelacion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_parcelacion.Location = New System.Drawing.Point(252, 21)
        Me.tb_parcelacion.Name = "tb_parcelacion"
        Me.tb_parcelacion.Size = New System.Drawing.Size(216, 22)
        Me.tb_parcelacion.TabIndex = 4
        Me.tb_parcelacion.Text = ""
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Control_informacion_02)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Groupb3)
        Me.GroupBox1.Controls.Add(Me.TPanel_02)
        Me.GroupBox1.Controls.Add(Me.Groupb40)
        Me.GroupBox1.Controls.Add(Me.TPanel_01)
        Me.GroupBox1.Controls.Add(Me.TextControl_011)
        Me.GroupBox1.Controls.Add(Me.TextControl_invisible)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Black
        Me.GroupBox1.Location = New System.Drawing.Point(6, 16)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(798, 504)
        Me.GroupBox1.TabIndex = 10
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Antecedentes"
        '
        'Control_informacion_02
        '
        Me.Control_informacion_02.BackColor = System.Drawing.Color.White
        Me.Control_informacion_02.CorDeFondo = System.Drawing.Color.White
        Me.Control_informacion_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_02.Location = New System.Drawing.Point(346, 222)
        Me.Control_informacion_02.Name = "Control_informacion_02"
        Me.Control_informacion_02.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_02.TabIndex = 320
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(9, 224)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(327, 24)
        Me.Label6.TabIndex = 317
        Me.Label6.Text = "Otros antecedentes y condiciones de partida:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Groupb3
        '
        Me.Groupb3.BorderColor = System.Drawing.Color.Black
        Me.Groupb3.Controls.Add(Me.Label5)
        Me.Groupb3.Controls.Add(Me.Radio_02_Si)
        Me.Groupb3.Controls.Add(Me.Radio_02_No)
        Me.Groupb3.Location = New System.Drawing.Point(8, 120)
        Me.Groupb3.Name = "Groupb3"
        Me.Groupb3.Size = New System.Drawing.Size(272, 79)
        Me.Groupb3.TabIndex = 136
        Me.Groupb3.TabStop = False
        Me.Groupb3.Text = Nothing
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.White
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(8, 12)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(256, 16)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "¿Es una obra de ampliación o reforma?"
        '
        'Radio_02_Si
        '
        Me.Radio_02_Si.BorderColor = System.Drawing.Color.FromArgb(46, 94, 124)
        Me.Radio_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_02_Si.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_02_Si.Location = New System.Drawing.Point(16, 30)
        Me.Radio_02_Si.Name = "Radio_02_Si"
        Me.Radio_02_Si.Size = New System.Drawing.Size(240, 20)
        Me.Radio_02_Si.TabIndex = 3
        Me.Radio_02_Si.Tag = "1"
        Me.Radio_02_Si.Text = "Si"
        '
        'Radio_02_No
        '
        Me.Radio_02_No.BorderColor = System.Drawing.Color.FromArgb(46, 94, 124)
        Me.Radio_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_02_No.Checked = True
        Me.Radio_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_02_No.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_02_No.Location = New System.Drawing.Point(16, 47)
        Me.Radio_02_No.Name = "Radio_02_No"
        Me.Radio_02_No.Size = New System.Drawing.Size(232, 20)
        Me.Radio_02_No.TabIndex = 2
        Me.Radio_02_No.TabStop = True
        Me.Radio_02_No.Tag = "2"
        Me.Radio_02_No.Text = "No"
        '
        'TPanel_02
        '
        Me.TPanel_02.Alto_fijo = 71
        Me.TPanel_02.Ancho_fijo = 484
        Me.TPanel_02.BackColor = System.Drawing.Color.FromArgb(226, 236, 242)
        Me.TPanel_02.Controls.Add(Me.Groupb1)
        Me.TPanel_02.DATO10 = Nothing
        Me.TPanel_02.DATO11 = Nothing
        Me.TPanel_02.DATO11a = Nothing
        Me.TPanel_02.DATO12 = Nothing
        Me.TPanel_02.DATO3 = Nothing
        Me.TPanel_02.DATO8 = Nothing
        Me.TPanel_02.DATO9 = Nothing
        Me.TPanel_02.Location = New System.Drawing.Point(300, 128)
        Me.TPanel_02.Name = "TPanel_02"
        Me.TPanel_02.Size = New System.Drawing.Size(484, 71)
        Me.TPanel_02.TabIndex = 134
        Me.TPanel_02.Visible = False
        '
        'Groupb1
        '
        Me.Groupb1.BackColor = System.Drawing.Color.FromArgb(226, 236, 242)
        Me.Groupb1.BorderColor = System.Drawing.Color.FromArgb(92, 120, 143)
        Me.Groupb1.Controls.Add(Me.tb_arq_reforma)
        Me.Groupb1.Controls.Add(Me.Label3)
        Me.Groupb1.Controls.Add(Me.Date_licencia)
        Me.Groupb1.Controls.Add(Me.Label4)
        Me.Groupb1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb1.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb1.Name = "Groupb1"
        Me.Groupb1.Size = New System.Drawing.Size(485, 80)
        Me.Groupb1.TabIndex = 133
        Me.Groupb1.TabStop = False
        Me.Groupb1.Text = Nothing
        '
        'tb_arq_reforma
        '
        Me.tb_arq_reforma.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_arq_reforma.Location = New System.Drawing.Point(252, 21)
        Me.tb_arq_reforma.Name = "tb_arq_reforma"
        Me.tb_arq_reforma.Size = New System.Drawing.Size(216, 22)
        Me.tb_arq_reforma.TabIndex = 6
        Me.tb_arq_reforma.Text = ""
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(8, 22)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(224, 20)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Arquitecto de la obra inicial:"
        '
        'Date_licencia
        '
        Me.Date_licencia.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.Date_licencia.Location = New System.Drawing.Point(250, 49)
        Me.Date_licencia.Name = "Date_licencia"
        Me.Date_licencia.Size = New System.Drawing.Size(216, 22)
        Me.Date_licencia.TabIndex = 8
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(8, 50)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(224, 20)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Fecha de la licencia:"
        '
        'Groupb40
        '
        Me.Groupb40.BorderColor = System.Drawing.Color.Black
        Me.Groupb40.Controls.Add(Me.Label86)
        Me.Groupb40.Controls.Add(Me.Radio_01_Si)
        Me.Groupb40.Controls.Add(Me.Radio_01_No)
        Me.Groupb40.Location = New System.Drawing.Point(8, 25)
        Me.Groupb40.Name = "Groupb40"
        Me.Groupb40.Size = New System.Drawing.Size(272, 79)
        Me.Groupb40.TabIndex = 131
        Me.Groupb40.TabStop = False
        Me.Groupb40.Text = Nothing
        '
        'Label86
        '
        Me.Label86.BackColor = System.Drawing.Color.White
        Me.Label86.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.Location = New System.Drawing.Point(8, 12)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(256, 16)
        Me.Label86.TabIndex = 0
        Me.Label86.Text = "¿Existe parcelación previa?"
        '
        'Radio_01_Si
        '
        Me.Radio_01_Si.BorderColor = System.Drawing.Color.FromArgb(46, 94, 124)
        Me.Radio_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_01_Si.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_01_Si.Location = New System.Drawing.Point(16, 30)
        Me.Radio_01_Si.Name = "Radio_01_Si"
        Me.Radio_01_Si.Size = New System.Drawing.Size(240, 20)
        Me.Radio_01_Si.TabIndex = 3
        Me.Radio_01_Si.Tag = "1"
        Me.Radio_01_Si.Text = "Si"
        '
        'Radio_01_No
        '
        Me.Radio_01_No.BorderColor = System.Drawing.Color.FromArgb(46, 94, 124)
        Me.Radio_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_01_No.Checked = True
        Me.Radio_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_01_No.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_01_No.Location = New System.Drawing.Point(16, 47)
        Me.Radio_01_No.Name = "Radio_01_No"
        Me.Radio_01_No.Size = New System.Drawing.Size(232, 20)
        Me.Radio_01_No.TabIndex = 2
        Me.Radio_01_No.TabStop = True
        Me.Radio_01_No.Tag = "2"
        Me.Radio_01_No.Text = "No"
        '
        'TPanel_01
        '
        Me.TPanel_01.Alto_fijo = 71
        Me.TPanel_01.Ancho_fijo = 484
        Me.TPanel_01.BackColor = System.Drawing.Color.FromArgb(226, 236, 242)
        Me.TPanel_01.Controls.Add(Me.Groupb36)
        Me.TPanel_01.DATO10 = Nothing
        Me.TPanel_01.DATO11 = Nothing
        Me.TPanel_01.DATO11a = Nothing
        Me.TPanel_01.DATO12 = Nothing
        Me.TPanel_01.DATO3 = Nothing
        Me.TPanel_01.DATO8 = Nothing
        Me.TPanel_01.DATO9 = Nothing
        Me.TPanel_01.Location = New System.Drawing.Point(300, 32)
        Me.TPanel_01.Name = "TPanel_01"
        Me.TPanel_01.Size = New System.Drawing.Size(484, 71)
        Me.TPanel_01.TabIndex = 133
        Me.TPanel_01.Visible = False
        '
        'Groupb36
        '
        Me.Groupb36.BackColor = System.Drawing.Color.FromArgb(226, 236, 242)
        Me.Groupb36.BorderColor = System.Drawing.Color.FromArgb(92, 120, 143)
        Me.Groupb36.Controls.Add(Me.lb_parcelacion_previa)
        Me.Groupb36.Controls.Add(Me.Label2)
        Me.Groupb36.Controls.Add(Me.tb_parcelacion)
        Me.Groupb36.Controls.Add(Me.Date_aprobacion)
        Me.Groupb36.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb36.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb36.Name = "Groupb36"
        Me.Groupb36.Size = New System.Drawing.Size(485, 80)
        Me.Groupb36.TabIndex = 132
        Me.Groupb36.TabStop = False
        Me.Groupb36.Text = Nothing
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(8, 50)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(224, 20)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Plan parcial aprobado con fecha:"
        '
        'Date_aprobacion
        '
        Me.Date_aprobacion.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.Date_aprobacion.Location = New System.Drawing.Point(252, 49)
        Me.Date_aprobacion.Name = "Date_aprobacion"
        Me.Date_aprobacion.Size = New System.Drawing.Size(216, 22)
        Me.Date_aprobacion.TabIndex = 9
        '
        'TextControl_011
        '
        Me.TextControl_011.Location = New System.Drawing.Point(9, 256)
        Me.TextControl_011.Name = "TextControl_011"
        Me.TextControl_011.Size = New System.Drawing.Size(775, 240)
        Me.TextControl_011.TabIndex = 11
        '
        'TextControl_invisible
        '
        Me.TextControl_invisible.Location = New System.Drawing.Point(64, 304)
        Me.TextControl_invisible.Name = "TextControl_invisible"
        Me.TextControl_invisible.Size = New System.Drawing.Size(696, 160)
        Me.TextControl_invisible.TabIndex = 319
        '
        'WinRoundPanel1
        '
        Me.WinRoundPanel1.AnchoBorde = 1
        Me.WinRoundPanel1.BackColor = System.Drawing.Color.Transparent
        Me.WinRoundPanel1.Controls.Add(Me.Button2)
        Me.WinRoundPanel1.Controls.Add(Me.btn_grabar_datos)
        Me.WinRoundPanel1.Controls.Add(Me.Button_visualizar)
        Me.WinRoundPanel1.CorBorde = System.Drawing.Color.FromArgb(128, 128, 255)
        Me.WinRoundPanel1.CorFondo = System.Drawing.Color.FromArgb(162, 183, 201)
        Me.WinRoundPanel1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinRoundPanel1.Location = New System.Drawing.Point(440, 592)
        Me.WinRoundPanel1.Name = "WinRoundPanel1"
        Me.WinRoundPanel1.RadioOO = 4
        Me.WinRoundPanel1.RadioOY = 4
        Me.WinRoundPanel1.RadioXO = 4
        Me.WinRoundPanel1.RadioXY = 4
        Me.WinRoundPanel1.Size = New System.Drawing.Size(380, 36)
        Me.WinRoundPanel1.TabIndex = 50
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.White
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Location = New System.Drawing.Point(6, 6)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(120, 24)
        Me.Button2.TabIndex = 45
        Me.Button2.Text = "Finalizar"
        '
        'btn_grabar_datos
        '
        Me.btn_grabar_datos.BackColor = System.Drawing.Color.White
        Me.btn_grabar_datos.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_grabar_datos.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_grabar_datos.Location = New System.Drawing.Point(254, 6)
        Me.btn_grabar_datos.Name = "btn_grabar_datos"
        Me.btn_grabar_datos.Size = New System.Drawing.Size(120, 24)
        Me.btn_grabar_datos.TabIndex = 42
        Me.btn_grabar_datos.Text = "Grabar datos"
        '
        'Button_visualizar
        '
        Me.Button_visualizar.BackColor = System.Drawing.Color.White
        Me.Button_visualizar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_visualizar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_visualizar.Location = New System.Drawing.Point(130, 6)
        Me.Button_visualizar.Name = "Button_visualizar"
        Me.Button_visualizar.Size = New System.Drawing.Size(120, 24)
        Me.Button_visualizar.TabIndex = 44
        Me.Button_visualizar.Text = "Visualizar"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Control_informacion)
        Me.Panel2.Controls.Add(Me.GroupBox1)
        Me.Panel2.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel2.Location = New System.Drawing.Point(8, 32)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(818, 524)
        Me.Panel2.TabIndex = 312
        '
        'Control_informacion
        '
        Me.Control_informacion.BackColor = System.Drawing.Color.White
        Me.Control_informacion.CorDeFondo = System.Drawing.Color.White
        Me.Control_informacion.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion.Location = New System.Drawing.Point(352, 10)
        Me.Control_informacion.Name = "Control_informacion"
        Me.Control_informacion.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion.TabIndex = 6
        '
        'lb_cierra_form
        '
        Me.lb_cierra_form.Image = CType(resources.GetObject("lb_cierra_form.Image"), System.Drawing.Image)
        Me.lb_cierra_form.Location = New System.Drawing.Point(705, 12)
        Me.lb_cierra_form.Name = "lb_cierra_form"
        Me.lb_cierra_form.Size = New System.Drawing.Size(120, 16)
        Me.lb_cierra_form.TabIndex = 352
        '
        'Form_Proyecto_Basico_antecendentes
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(833, 632)
        Me.Controls.Add(Me.lb_cierra_form)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.WinRoundPanel1)
        Me.Controls.Add(Me.Panel2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Id_Form = 67
        Me.Location = New System.Drawing.Point(100, 186)
        Me.Name = "Form_Proyecto_Basico_antecendentes"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Form_Estudio_Previo_def_trabajo"
        Me.GroupBox1.ResumeLayout(False)
        Me.Groupb3.ResumeLayout(False)
        Me.TPanel_02.ResumeLayout(False)
        Me.Groupb1.ResumeLayout(False)
        Me.Groupb40.ResumeLayout(False)
        Me.TPanel_01.ResumeLayout(False)
        Me.Groupb36.ResumeLayout(False)
        Me.WinRoundPanel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
