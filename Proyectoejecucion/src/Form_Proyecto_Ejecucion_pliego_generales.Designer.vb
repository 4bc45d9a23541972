Partial Public Class Form_Proyecto_Ejecucion_pliego_generales
    Inherits formulario_resx.form_resx

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ck_edificacion As System.Windows.Forms.CheckBox
    Friend WithEvents ck_urbanizacion As System.Windows.Forms.CheckBox
    Friend WithEvents WinRoundPanel1 As controles.PanelRedondeado
    Friend WithEvents btn_grabar_datos As System.Windows.Forms.Button
    Friend WithEvents btn_finalizar As System.Windows.Forms.Button
    Friend WithEvents lb_cierra_form As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btn_visualizar As System.Windows.Forms.Button
    Friend WithEvents Data_licencia As System.Windows.Forms.DateTimePicker
    Friend WithEvents lb_dataFirmaDocumento As System.Windows.Forms.Label
    Friend WithEvents lb_DataLicencia As System.Windows.Forms.Label
    Friend WithEvents lb_NumeroLicencia As System.Windows.Forms.Label
    Friend WithEvents gb_incorporadas As controles.Groupb
    Friend WithEvents gb_licencia As controles.Groupb
    Friend WithEvents tb_NumeroLicencia As System.Windows.Forms.TextBox
    Friend WithEvents Data_firma_documento As System.Windows.Forms.DateTimePicker

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_Proyecto_Ejecucion_pliego_generales))
        Me.ck_urbanizacion = New System.Windows.Forms.CheckBox
        Me.ck_edificacion = New System.Windows.Forms.CheckBox
        Me.WinRoundPanel1 = New controles.PanelRedondeado
        Me.btn_visualizar = New System.Windows.Forms.Button
        Me.btn_finalizar = New System.Windows.Forms.Button
        Me.btn_grabar_datos = New System.Windows.Forms.Button
        Me.lb_cierra_form = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Data_licencia = New System.Windows.Forms.DateTimePicker
        Me.Data_firma_documento = New System.Windows.Forms.DateTimePicker
        Me.lb_dataFirmaDocumento = New System.Windows.Forms.Label
        Me.lb_DataLicencia = New System.Windows.Forms.Label
        Me.lb_NumeroLicencia = New System.Windows.Forms.Label
        Me.gb_incorporadas = New controles.Groupb
        Me.gb_licencia = New controles.Groupb
        Me.tb_NumeroLicencia = New System.Windows.Forms.TextBox
        Me.WinRoundPanel1.SuspendLayout()
        Me.gb_incorporadas.SuspendLayout()
        Me.gb_licencia.SuspendLayout()
        Me.SuspendLayout()
        '
        'ck_urbanizacion
        '
        Me.ck_urbanizacion.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ck_urbanizacion.Location = New System.Drawing.Point(24, 72)
        Me.ck_urbanizacion.Name = "ck_urbanizacion"
        Me.ck_urbanizacion.Size = New System.Drawing.Size(160, 24)
        Me.ck_urbanizacion.TabIndex = 1
        Me.ck_urbanizacion.Text = "Urbanización"
        '
        'ck_edificacion
        '
        Me.ck_edificacion.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ck_edificacion.Location = New System.Drawing.Point(24, 40)
        Me.ck_edificacion.Name = "ck_edificacion"
        Me.ck_edificacion.Size = New System.Drawing.Size(160, 16)
        Me.ck_edificacion.TabIndex = 0
        Me.ck_edificacion.Text = "Edificación"
        '
        'WinRoundPanel1
        '
        Me.WinRoundPanel1.AnchoBorde = 1
        Me.WinRoundPanel1.BackColor = System.Drawing.Color.Transparent
        Me.WinRoundPanel1.Controls.Add(Me.btn_visualizar)
        Me.WinRoundPanel1.Controls.Add(Me.btn_finalizar)
        Me.WinRoundPanel1.Controls.Add(Me.btn_grabar_datos)
        Me.WinRoundPanel1.CorBorde = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.WinRoundPanel1.CorFondo = System.Drawing.Color.FromArgb(CType(CType(162, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.WinRoundPanel1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinRoundPanel1.Location = New System.Drawing.Point(440, 592)
        Me.WinRoundPanel1.Name = "WinRoundPanel1"
        Me.WinRoundPanel1.RadioOO = 4
        Me.WinRoundPanel1.RadioOY = 4
        Me.WinRoundPanel1.RadioXO = 4
        Me.WinRoundPanel1.RadioXY = 4
        Me.WinRoundPanel1.Size = New System.Drawing.Size(380, 36)
        Me.WinRoundPanel1.TabIndex = 55
        '
        'btn_visualizar
        '
        Me.btn_visualizar.BackColor = System.Drawing.Color.White
        Me.btn_visualizar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_visualizar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_visualizar.Location = New System.Drawing.Point(130, 6)
        Me.btn_visualizar.Name = "btn_visualizar"
        Me.btn_visualizar.Size = New System.Drawing.Size(120, 24)
        Me.btn_visualizar.TabIndex = 45
        Me.btn_visualizar.Text = "Visualizar"
        '
        'btn_finalizar
        '
        Me.btn_finalizar.BackColor = System.Drawing.Color.White
        Me.btn_finalizar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_finalizar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_finalizar.Location = New System.Drawing.Point(6, 6)
        Me.btn_finalizar.Name = "btn_finalizar"
        Me.btn_finalizar.Size = New System.Drawing.Size(120, 24)
        Me.btn_finalizar.TabIndex = 43
        Me.btn_finalizar.Text = "Finalizar"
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
        Me.btn_grabar_datos.Text = "grabar datos"
        '
        'lb_cierra_form
        '
        Me.lb_cierra_form.Image = CType(resources.GetObject("lb_cierra_form.Image"), System.Drawing.Image)
        Me.lb_cierra_form.Location = New System.Drawing.Point(705, 12)
        Me.lb_cierra_form.Name = "lb_cierra_form"
        Me.lb_cierra_form.Size = New System.Drawing.Size(120, 16)
        Me.lb_cierra_form.TabIndex = 351
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(4, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(825, 24)
        Me.Label1.TabIndex = 350
        Me.Label1.Text = "Pliego de Condiciones Técnicas generales"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Data_licencia
        '
        Me.Data_licencia.CalendarMonthBackground = System.Drawing.Color.LightSteelBlue
        Me.Data_licencia.CalendarTitleBackColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Data_licencia.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Data_licencia.Location = New System.Drawing.Point(424, 60)
        Me.Data_licencia.Name = "Data_licencia"
        Me.Data_licencia.Size = New System.Drawing.Size(248, 22)
        Me.Data_licencia.TabIndex = 353
        '
        'Data_firma_documento
        '
        Me.Data_firma_documento.CalendarMonthBackground = System.Drawing.Color.LightSteelBlue
        Me.Data_firma_documento.CalendarTitleBackColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Data_firma_documento.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Data_firma_documento.Location = New System.Drawing.Point(460, 424)
        Me.Data_firma_documento.Name = "Data_firma_documento"
        Me.Data_firma_documento.Size = New System.Drawing.Size(248, 22)
        Me.Data_firma_documento.TabIndex = 355
        '
        'lb_dataFirmaDocumento
        '
        Me.lb_dataFirmaDocumento.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_dataFirmaDocumento.Location = New System.Drawing.Point(60, 424)
        Me.lb_dataFirmaDocumento.Name = "lb_dataFirmaDocumento"
        Me.lb_dataFirmaDocumento.Size = New System.Drawing.Size(400, 20)
        Me.lb_dataFirmaDocumento.TabIndex = 356
        Me.lb_dataFirmaDocumento.Text = "Data da fima do documento:"
        '
        'lb_DataLicencia
        '
        Me.lb_DataLicencia.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_DataLicencia.Location = New System.Drawing.Point(20, 60)
        Me.lb_DataLicencia.Name = "lb_DataLicencia"
        Me.lb_DataLicencia.Size = New System.Drawing.Size(400, 20)
        Me.lb_DataLicencia.TabIndex = 357
        Me.lb_DataLicencia.Text = "Data da licencia"
        '
        'lb_NumeroLicencia
        '
        Me.lb_NumeroLicencia.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_NumeroLicencia.Location = New System.Drawing.Point(20, 28)
        Me.lb_NumeroLicencia.Name = "lb_NumeroLicencia"
        Me.lb_NumeroLicencia.Size = New System.Drawing.Size(400, 20)
        Me.lb_NumeroLicencia.TabIndex = 359
        Me.lb_NumeroLicencia.Text = "Número da licencia"
        '
        'gb_incorporadas
        '
        Me.gb_incorporadas.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.gb_incorporadas.Controls.Add(Me.ck_urbanizacion)
        Me.gb_incorporadas.Controls.Add(Me.ck_edificacion)
        Me.gb_incorporadas.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gb_incorporadas.Location = New System.Drawing.Point(36, 100)
        Me.gb_incorporadas.Name = "gb_incorporadas"
        Me.gb_incorporadas.Size = New System.Drawing.Size(700, 140)
        Me.gb_incorporadas.TabIndex = 360
        Me.gb_incorporadas.TabStop = False
        Me.gb_incorporadas.Text = "¿Cuales serán incorporadas?"
        '
        'gb_licencia
        '
        Me.gb_licencia.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.gb_licencia.Controls.Add(Me.tb_NumeroLicencia)
        Me.gb_licencia.Controls.Add(Me.Data_licencia)
        Me.gb_licencia.Controls.Add(Me.lb_DataLicencia)
        Me.gb_licencia.Controls.Add(Me.lb_NumeroLicencia)
        Me.gb_licencia.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.gb_licencia.Location = New System.Drawing.Point(36, 272)
        Me.gb_licencia.Name = "gb_licencia"
        Me.gb_licencia.Size = New System.Drawing.Size(700, 100)
        Me.gb_licencia.TabIndex = 361
        Me.gb_licencia.TabStop = False
        Me.gb_licencia.Text = "Licencia"
        '
        'tb_NumeroLicencia
        '
        Me.tb_NumeroLicencia.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_NumeroLicencia.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_NumeroLicencia.Location = New System.Drawing.Point(424, 22)
        Me.tb_NumeroLicencia.Name = "tb_NumeroLicencia"
        Me.tb_NumeroLicencia.Size = New System.Drawing.Size(248, 23)
        Me.tb_NumeroLicencia.TabIndex = 360
        Me.tb_NumeroLicencia.Text = ""
        '
        'Form_Proyecto_Ejecucion_pliego_generales
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(833, 632)
        Me.Controls.Add(Me.gb_licencia)
        Me.Controls.Add(Me.gb_incorporadas)
        Me.Controls.Add(Me.lb_dataFirmaDocumento)
        Me.Controls.Add(Me.Data_firma_documento)
        Me.Controls.Add(Me.lb_cierra_form)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.WinRoundPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Id_Form = 44
        Me.Location = New System.Drawing.Point(100, 186)
        Me.Name = "Form_Proyecto_Ejecucion_pliego_generales"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.WinRoundPanel1.ResumeLayout(False)
        Me.gb_incorporadas.ResumeLayout(False)
        Me.gb_licencia.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
