Partial Class Form_Proyecto_Ejecucion_pliego_CTE
    Inherits formulario_resx.form_resx

#Region " Windows Form Designer generated code "

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents gb_incorporadas As controles.Groupb
    Friend WithEvents Panel1_generales As System.Windows.Forms.Panel
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents progressCaracteristicas As controles.BarraProgreso
    Friend WithEvents tb_NumeroLicencia As System.Windows.Forms.TextBox
    Friend WithEvents TextControl_08_invisible As controles.TextControl_01
    Friend WithEvents Lkl_anterior As System.Windows.Forms.LinkLabel
    Friend WithEvents Radio_01_texto As controles.control_radio_flat
    Friend WithEvents Lkl_seguinte As System.Windows.Forms.LinkLabel
    Friend WithEvents Radio_01_asistencia As controles.control_radio_flat
    Friend WithEvents gb_licencia As controles.Groupb
    Friend WithEvents Panel0 As System.Windows.Forms.Panel
    Friend WithEvents Gbx_tipo_justificacion As controles.Groupb
    Friend WithEvents WinRoundPanel1 As controles.PanelRedondeado
    Friend WithEvents Groupb_PC_generales As controles.Groupb
    Friend WithEvents Panel2_particulares As System.Windows.Forms.Panel
    Friend WithEvents btn_grabar_datos As System.Windows.Forms.Button
    Friend WithEvents Groupb_PC_particulares As controles.Groupb
    Friend WithEvents ck_edificacion As System.Windows.Forms.CheckBox
    Friend WithEvents lb_NumeroLicencia As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ck_urbanizacion As System.Windows.Forms.CheckBox
    Friend WithEvents Data_licencia As System.Windows.Forms.DateTimePicker
    Friend WithEvents lb_dataFirmaDocumento As System.Windows.Forms.Label
    Friend WithEvents lb_DataLicencia As System.Windows.Forms.Label
    Friend WithEvents btn_finalizar As System.Windows.Forms.Button
    Friend WithEvents Data_firma_documento_particulares As System.Windows.Forms.DateTimePicker
    Friend WithEvents lb_dataFirmaDocumento_particulares As System.Windows.Forms.Label
    Friend WithEvents gb_incorporadas_particulares As controles.Groupb
    Friend WithEvents ck_urbanizacion_particulares As System.Windows.Forms.CheckBox
    Friend WithEvents ck_edificacion_particulares As System.Windows.Forms.CheckBox
    Friend WithEvents btn_visualizar As System.Windows.Forms.Button
    Friend WithEvents gb_licencia_particulares As controles.Groupb
    Friend WithEvents TextControl_011 As controles.TextControl_01
    Friend WithEvents TPanel As controles.TransPanel
    Friend WithEvents lb_cierra_form As System.Windows.Forms.Label
    Friend WithEvents Data_firma_documento As System.Windows.Forms.DateTimePicker
    Friend WithEvents lb_NumeroLicencia_particulares As System.Windows.Forms.Label
    Friend WithEvents tb_NumeroLicencia_particulares As System.Windows.Forms.TextBox
    Friend WithEvents Data_licencia_particulares As System.Windows.Forms.DateTimePicker
    Friend WithEvents lb_DataLicencia_particulares As System.Windows.Forms.Label
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_Proyecto_Ejecucion_pliego_CTE))
        Me.ck_urbanizacion = New System.Windows.Forms.CheckBox
        Me.ck_edificacion = New System.Windows.Forms.CheckBox
        Me.btn_visualizar = New System.Windows.Forms.Button
        Me.btn_finalizar = New System.Windows.Forms.Button
        Me.btn_grabar_datos = New System.Windows.Forms.Button
        Me.lb_cierra_form = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Data_licencia = New System.Windows.Forms.DateTimePicker
        Me.Data_firma_documento = New System.Windows.Forms.DateTimePicker
        Me.lb_dataFirmaDocumento = New System.Windows.Forms.Label
        Me.TextControl_08_invisible = New controles.TextControl_01
        Me.lb_DataLicencia = New System.Windows.Forms.Label
        Me.lb_NumeroLicencia = New System.Windows.Forms.Label
        Me.gb_incorporadas = New controles.Groupb
        Me.gb_licencia = New controles.Groupb
        Me.tb_NumeroLicencia = New System.Windows.Forms.TextBox
        Me.progressCaracteristicas = New controles.BarraProgreso
        Me.Lkl_seguinte = New System.Windows.Forms.LinkLabel
        Me.Lkl_anterior = New System.Windows.Forms.LinkLabel
        Me.Panel0 = New System.Windows.Forms.Panel
        Me.TPanel = New controles.TransPanel(Me.components)
        Me.TextControl_011 = New controles.TextControl_01
        Me.Gbx_tipo_justificacion = New controles.Groupb
        Me.Label62 = New System.Windows.Forms.Label
        Me.Radio_01_asistencia = New controles.control_radio_flat
        Me.Radio_01_texto = New controles.control_radio_flat
        Me.Panel1_generales = New System.Windows.Forms.Panel
        Me.Groupb_PC_generales = New controles.Groupb
        Me.Panel2_particulares = New System.Windows.Forms.Panel
        Me.Groupb_PC_particulares = New controles.Groupb
        Me.Data_firma_documento_particulares = New System.Windows.Forms.DateTimePicker
        Me.lb_dataFirmaDocumento_particulares = New System.Windows.Forms.Label
        Me.gb_incorporadas_particulares = New controles.Groupb
        Me.ck_urbanizacion_particulares = New System.Windows.Forms.CheckBox
        Me.ck_edificacion_particulares = New System.Windows.Forms.CheckBox
        Me.gb_licencia_particulares = New controles.Groupb
        Me.tb_NumeroLicencia_particulares = New System.Windows.Forms.TextBox
        Me.Data_licencia_particulares = New System.Windows.Forms.DateTimePicker
        Me.lb_DataLicencia_particulares = New System.Windows.Forms.Label
        Me.lb_NumeroLicencia_particulares = New System.Windows.Forms.Label
        Me.WinRoundPanel1 = New controles.PanelRedondeado
        Me.gb_incorporadas.SuspendLayout()
        Me.gb_licencia.SuspendLayout()
        Me.Panel0.SuspendLayout()
        Me.TPanel.SuspendLayout()
        Me.Gbx_tipo_justificacion.SuspendLayout()
        Me.Panel1_generales.SuspendLayout()
        Me.Groupb_PC_generales.SuspendLayout()
        Me.Panel2_particulares.SuspendLayout()
        Me.Groupb_PC_particulares.SuspendLayout()
        Me.gb_incorporadas_particulares.SuspendLayout()
        Me.gb_licencia_particulares.SuspendLayout()
        Me.WinRoundPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ck_urbanizacion
        '
        Me.ck_urbanizacion.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ck_urbanizacion.Location = New System.Drawing.Point(24, 72)
        Me.ck_urbanizacion.Name = "ck_urbanizacion"
        Me.ck_urbanizacion.Size = New System.Drawing.Size(160, 24)
        Me.ck_urbanizacion.TabIndex = 301
        Me.ck_urbanizacion.Text = "Urbanización"
        '
        'ck_edificacion
        '
        Me.ck_edificacion.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ck_edificacion.Location = New System.Drawing.Point(24, 40)
        Me.ck_edificacion.Name = "ck_edificacion"
        Me.ck_edificacion.Size = New System.Drawing.Size(160, 16)
        Me.ck_edificacion.TabIndex = 302
        Me.ck_edificacion.Text = "Edificación"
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
        Me.Label1.Text = "Pliego de Condiciones Técnicas"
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
        Me.Data_firma_documento.Location = New System.Drawing.Point(448, 358)
        Me.Data_firma_documento.Name = "Data_firma_documento"
        Me.Data_firma_documento.Size = New System.Drawing.Size(248, 22)
        Me.Data_firma_documento.TabIndex = 355
        '
        'lb_dataFirmaDocumento
        '
        Me.lb_dataFirmaDocumento.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_dataFirmaDocumento.Location = New System.Drawing.Point(46, 356)
        Me.lb_dataFirmaDocumento.Name = "lb_dataFirmaDocumento"
        Me.lb_dataFirmaDocumento.Size = New System.Drawing.Size(400, 20)
        Me.lb_dataFirmaDocumento.TabIndex = 356
        Me.lb_dataFirmaDocumento.Text = "Data da fima do documento:"
        '
        'TextControl_08_invisible
        '
        Me.TextControl_08_invisible.Location = New System.Drawing.Point(408, 208)
        Me.TextControl_08_invisible.Name = "TextControl_08_invisible"
        Me.TextControl_08_invisible.Size = New System.Drawing.Size(176, 144)
        Me.TextControl_08_invisible.TabIndex = 317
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
        Me.gb_incorporadas.Location = New System.Drawing.Point(22, 36)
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
        Me.gb_licencia.Location = New System.Drawing.Point(22, 204)
        Me.gb_licencia.Name = "gb_licencia"
        Me.gb_licencia.Size = New System.Drawing.Size(696, 100)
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
        'progressCaracteristicas
        '
        Me.progressCaracteristicas.AccessibleDescription = ""
        Me.progressCaracteristicas.AnchoDelBorde = CType(1, Byte)
        Me.progressCaracteristicas.BackColor = System.Drawing.Color.White
        Me.progressCaracteristicas.ColorDeFondo = System.Drawing.Color.White
        Me.progressCaracteristicas.ColorDelBorde = System.Drawing.Color.FromArgb(CType(CType(121, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.progressCaracteristicas.ColorPrimerPaso = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.progressCaracteristicas.ColorUltimoPaso = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.progressCaracteristicas.Cursor = System.Windows.Forms.Cursors.Default
        Me.progressCaracteristicas.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.progressCaracteristicas.Location = New System.Drawing.Point(12, 568)
        Me.progressCaracteristicas.Name = "progressCaracteristicas"
        Me.progressCaracteristicas.PasosTotales = 3
        Me.progressCaracteristicas.PosicionActual = 1
        Me.progressCaracteristicas.RadioDeLaEsquina = CType(4, Byte)
        Me.progressCaracteristicas.Size = New System.Drawing.Size(809, 20)
        Me.progressCaracteristicas.TabIndex = 363
        Me.progressCaracteristicas.Visible = False
        '
        'Lkl_seguinte
        '
        Me.Lkl_seguinte.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Lkl_seguinte.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Lkl_seguinte.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Lkl_seguinte.Location = New System.Drawing.Point(150, 596)
        Me.Lkl_seguinte.Name = "Lkl_seguinte"
        Me.Lkl_seguinte.Size = New System.Drawing.Size(112, 16)
        Me.Lkl_seguinte.TabIndex = 365
        Me.Lkl_seguinte.TabStop = True
        Me.Lkl_seguinte.Text = "Siguiente"
        Me.Lkl_seguinte.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lkl_seguinte.Visible = False
        '
        'Lkl_anterior
        '
        Me.Lkl_anterior.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Lkl_anterior.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Lkl_anterior.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Lkl_anterior.Location = New System.Drawing.Point(14, 596)
        Me.Lkl_anterior.Name = "Lkl_anterior"
        Me.Lkl_anterior.Size = New System.Drawing.Size(112, 16)
        Me.Lkl_anterior.TabIndex = 364
        Me.Lkl_anterior.TabStop = True
        Me.Lkl_anterior.Text = "Anterior"
        Me.Lkl_anterior.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lkl_anterior.Visible = False
        '
        'Panel0
        '
        Me.Panel0.Controls.Add(Me.TPanel)
        Me.Panel0.Controls.Add(Me.Gbx_tipo_justificacion)
        Me.Panel0.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Panel0.Location = New System.Drawing.Point(8, 32)
        Me.Panel0.Name = "Panel0"
        Me.Panel0.Size = New System.Drawing.Size(818, 520)
        Me.Panel0.TabIndex = 7
        Me.Panel0.Tag = "11"
        '
        'TPanel
        '
        Me.TPanel.Alto_fijo = 384
        Me.TPanel.Ancho_fijo = 725
        Me.TPanel.Controls.Add(Me.TextControl_011)
        Me.TPanel.Controls.Add(Me.TextControl_08_invisible)
        Me.TPanel.DATO10 = Nothing
        Me.TPanel.DATO11 = Nothing
        Me.TPanel.DATO11a = Nothing
        Me.TPanel.DATO12 = Nothing
        Me.TPanel.DATO3 = Nothing
        Me.TPanel.DATO8 = Nothing
        Me.TPanel.DATO9 = Nothing
        Me.TPanel.Location = New System.Drawing.Point(45, 112)
        Me.TPanel.Name = "TPanel"
        Me.TPanel.Size = New System.Drawing.Size(725, 384)
        Me.TPanel.TabIndex = 3
        Me.TPanel.Visible = False
        '
        'TextControl_011
        '
        Me.TextControl_011.Location = New System.Drawing.Point(0, 0)
        Me.TextControl_011.Name = "TextControl_011"
        Me.TextControl_011.Size = New System.Drawing.Size(724, 384)
        Me.TextControl_011.TabIndex = 1
        '
        'Gbx_tipo_justificacion
        '
        Me.Gbx_tipo_justificacion.BorderColor = System.Drawing.Color.Black
        Me.Gbx_tipo_justificacion.Controls.Add(Me.Label62)
        Me.Gbx_tipo_justificacion.Controls.Add(Me.Radio_01_asistencia)
        Me.Gbx_tipo_justificacion.Controls.Add(Me.Radio_01_texto)
        Me.Gbx_tipo_justificacion.Location = New System.Drawing.Point(44, 24)
        Me.Gbx_tipo_justificacion.Name = "Gbx_tipo_justificacion"
        Me.Gbx_tipo_justificacion.Size = New System.Drawing.Size(724, 79)
        Me.Gbx_tipo_justificacion.TabIndex = 6
        Me.Gbx_tipo_justificacion.TabStop = False
        Me.Gbx_tipo_justificacion.Text = Nothing
        '
        'Label62
        '
        Me.Label62.BackColor = System.Drawing.Color.White
        Me.Label62.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.Location = New System.Drawing.Point(8, 12)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(560, 16)
        Me.Label62.TabIndex = 8
        Me.Label62.Text = "¿De que manera desea describir el Pliego de Condiciones?"
        '
        'Radio_01_asistencia
        '
        Me.Radio_01_asistencia.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_01_asistencia.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_01_asistencia.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_01_asistencia.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_01_asistencia.Location = New System.Drawing.Point(16, 30)
        Me.Radio_01_asistencia.Name = "Radio_01_asistencia"
        Me.Radio_01_asistencia.Size = New System.Drawing.Size(680, 20)
        Me.Radio_01_asistencia.TabIndex = 5
        Me.Radio_01_asistencia.Tag = "1"
        Me.Radio_01_asistencia.Text = "Mediante asistencia del programa"
        '
        'Radio_01_texto
        '
        Me.Radio_01_texto.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_01_texto.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_01_texto.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_01_texto.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_01_texto.Location = New System.Drawing.Point(16, 47)
        Me.Radio_01_texto.Name = "Radio_01_texto"
        Me.Radio_01_texto.Size = New System.Drawing.Size(656, 20)
        Me.Radio_01_texto.TabIndex = 4
        Me.Radio_01_texto.Tag = "2"
        Me.Radio_01_texto.Text = "Mediante texto personalizado"
        '
        'Panel1_generales
        '
        Me.Panel1_generales.Controls.Add(Me.Groupb_PC_generales)
        Me.Panel1_generales.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel1_generales.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Panel1_generales.Location = New System.Drawing.Point(8, 32)
        Me.Panel1_generales.Name = "Panel1_generales"
        Me.Panel1_generales.Size = New System.Drawing.Size(818, 520)
        Me.Panel1_generales.TabIndex = 366
        Me.Panel1_generales.Tag = "11"
        '
        'Groupb_PC_generales
        '
        Me.Groupb_PC_generales.BackColor = System.Drawing.Color.White
        Me.Groupb_PC_generales.BorderColor = System.Drawing.Color.Black
        Me.Groupb_PC_generales.Controls.Add(Me.Data_firma_documento)
        Me.Groupb_PC_generales.Controls.Add(Me.lb_dataFirmaDocumento)
        Me.Groupb_PC_generales.Controls.Add(Me.gb_incorporadas)
        Me.Groupb_PC_generales.Controls.Add(Me.gb_licencia)
        Me.Groupb_PC_generales.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_PC_generales.Location = New System.Drawing.Point(16, 32)
        Me.Groupb_PC_generales.Name = "Groupb_PC_generales"
        Me.Groupb_PC_generales.Size = New System.Drawing.Size(752, 448)
        Me.Groupb_PC_generales.TabIndex = 379
        Me.Groupb_PC_generales.TabStop = False
        Me.Groupb_PC_generales.Tag = "1"
        Me.Groupb_PC_generales.Text = "Pliego de Condiciones Técnicas generales"
        '
        'Panel2_particulares
        '
        Me.Panel2_particulares.Controls.Add(Me.Groupb_PC_particulares)
        Me.Panel2_particulares.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel2_particulares.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Panel2_particulares.Location = New System.Drawing.Point(8, 32)
        Me.Panel2_particulares.Name = "Panel2_particulares"
        Me.Panel2_particulares.Size = New System.Drawing.Size(818, 520)
        Me.Panel2_particulares.TabIndex = 367
        Me.Panel2_particulares.Tag = "11"
        '
        'Groupb_PC_particulares
        '
        Me.Groupb_PC_particulares.BackColor = System.Drawing.Color.White
        Me.Groupb_PC_particulares.BorderColor = System.Drawing.Color.Black
        Me.Groupb_PC_particulares.Controls.Add(Me.Data_firma_documento_particulares)
        Me.Groupb_PC_particulares.Controls.Add(Me.lb_dataFirmaDocumento_particulares)
        Me.Groupb_PC_particulares.Controls.Add(Me.gb_incorporadas_particulares)
        Me.Groupb_PC_particulares.Controls.Add(Me.gb_licencia_particulares)
        Me.Groupb_PC_particulares.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_PC_particulares.Location = New System.Drawing.Point(16, 32)
        Me.Groupb_PC_particulares.Name = "Groupb_PC_particulares"
        Me.Groupb_PC_particulares.Size = New System.Drawing.Size(752, 448)
        Me.Groupb_PC_particulares.TabIndex = 379
        Me.Groupb_PC_particulares.TabStop = False
        Me.Groupb_PC_particulares.Tag = "1"
        Me.Groupb_PC_particulares.Text = "Pliego de Condiciones Técnicas particulares"
        '
        'Data_firma_documento_particulares
        '
        Me.Data_firma_documento_particulares.CalendarMonthBackground = System.Drawing.Color.LightSteelBlue
        Me.Data_firma_documento_particulares.CalendarTitleBackColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Data_firma_documento_particulares.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Data_firma_documento_particulares.Location = New System.Drawing.Point(448, 358)
        Me.Data_firma_documento_particulares.Name = "Data_firma_documento_particulares"
        Me.Data_firma_documento_particulares.Size = New System.Drawing.Size(248, 22)
        Me.Data_firma_documento_particulares.TabIndex = 355
        '
        'lb_dataFirmaDocumento_particulares
        '
        Me.lb_dataFirmaDocumento_particulares.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_dataFirmaDocumento_particulares.Location = New System.Drawing.Point(46, 356)
        Me.lb_dataFirmaDocumento_particulares.Name = "lb_dataFirmaDocumento_particulares"
        Me.lb_dataFirmaDocumento_particulares.Size = New System.Drawing.Size(400, 20)
        Me.lb_dataFirmaDocumento_particulares.TabIndex = 356
        Me.lb_dataFirmaDocumento_particulares.Text = "Data da fima do documento:"
        '
        'gb_incorporadas_particulares
        '
        Me.gb_incorporadas_particulares.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.gb_incorporadas_particulares.Controls.Add(Me.ck_urbanizacion_particulares)
        Me.gb_incorporadas_particulares.Controls.Add(Me.ck_edificacion_particulares)
        Me.gb_incorporadas_particulares.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gb_incorporadas_particulares.Location = New System.Drawing.Point(22, 36)
        Me.gb_incorporadas_particulares.Name = "gb_incorporadas_particulares"
        Me.gb_incorporadas_particulares.Size = New System.Drawing.Size(700, 140)
        Me.gb_incorporadas_particulares.TabIndex = 360
        Me.gb_incorporadas_particulares.TabStop = False
        Me.gb_incorporadas_particulares.Text = "¿Cuales serán incorporadas?"
        '
        'ck_urbanizacion_particulares
        '
        Me.ck_urbanizacion_particulares.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ck_urbanizacion_particulares.Location = New System.Drawing.Point(24, 72)
        Me.ck_urbanizacion_particulares.Name = "ck_urbanizacion_particulares"
        Me.ck_urbanizacion_particulares.Size = New System.Drawing.Size(160, 24)
        Me.ck_urbanizacion_particulares.TabIndex = 300
        Me.ck_urbanizacion_particulares.Text = "Urbanización"
        '
        'ck_edificacion_particulares
        '
        Me.ck_edificacion_particulares.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ck_edificacion_particulares.Location = New System.Drawing.Point(24, 40)
        Me.ck_edificacion_particulares.Name = "ck_edificacion_particulares"
        Me.ck_edificacion_particulares.Size = New System.Drawing.Size(160, 16)
        Me.ck_edificacion_particulares.TabIndex = 299
        Me.ck_edificacion_particulares.Text = "Edificación"
        '
        'gb_licencia_particulares
        '
        Me.gb_licencia_particulares.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.gb_licencia_particulares.Controls.Add(Me.tb_NumeroLicencia_particulares)
        Me.gb_licencia_particulares.Controls.Add(Me.Data_licencia_particulares)
        Me.gb_licencia_particulares.Controls.Add(Me.lb_DataLicencia_particulares)
        Me.gb_licencia_particulares.Controls.Add(Me.lb_NumeroLicencia_particulares)
        Me.gb_licencia_particulares.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.gb_licencia_particulares.Location = New System.Drawing.Point(22, 204)
        Me.gb_licencia_particulares.Name = "gb_licencia_particulares"
        Me.gb_licencia_particulares.Size = New System.Drawing.Size(696, 100)
        Me.gb_licencia_particulares.TabIndex = 361
        Me.gb_licencia_particulares.TabStop = False
        Me.gb_licencia_particulares.Text = "Licencia"
        '
        'tb_NumeroLicencia_particulares
        '
        Me.tb_NumeroLicencia_particulares.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_NumeroLicencia_particulares.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_NumeroLicencia_particulares.Location = New System.Drawing.Point(424, 22)
        Me.tb_NumeroLicencia_particulares.Name = "tb_NumeroLicencia_particulares"
        Me.tb_NumeroLicencia_particulares.Size = New System.Drawing.Size(248, 23)
        Me.tb_NumeroLicencia_particulares.TabIndex = 360
        Me.tb_NumeroLicencia_particulares.Text = ""
        '
        'Data_licencia_particulares
        '
        Me.Data_licencia_particulares.CalendarMonthBackground = System.Drawing.Color.LightSteelBlue
        Me.Data_licencia_particulares.CalendarTitleBackColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Data_licencia_particulares.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Data_licencia_particulares.Location = New System.Drawing.Point(424, 60)
        Me.Data_licencia_particulares.Name = "Data_licencia_particulares"
        Me.Data_licencia_particulares.Size = New System.Drawing.Size(248, 22)
        Me.Data_licencia_particulares.TabIndex = 353
        '
        'lb_DataLicencia_particulares
        '
        Me.lb_DataLicencia_particulares.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_DataLicencia_particulares.Location = New System.Drawing.Point(20, 60)
        Me.lb_DataLicencia_particulares.Name = "lb_DataLicencia_particulares"
        Me.lb_DataLicencia_particulares.Size = New System.Drawing.Size(400, 20)
        Me.lb_DataLicencia_particulares.TabIndex = 357
        Me.lb_DataLicencia_particulares.Text = "Data da licencia"
        '
        'lb_NumeroLicencia_particulares
        '
        Me.lb_NumeroLicencia_particulares.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_NumeroLicencia_particulares.Location = New System.Drawing.Point(20, 28)
        Me.lb_NumeroLicencia_particulares.Name = "lb_NumeroLicencia_particulares"
        Me.lb_NumeroLicencia_particulares.Size = New System.Drawing.Size(400, 20)
        Me.lb_NumeroLicencia_particulares.TabIndex = 359
        Me.lb_NumeroLicencia_particulares.Text = "Número da licencia"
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
        Me.WinRoundPanel1.TabIndex = 369
        '
        'Form_Proyecto_Ejecucion_pliego_CTE
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(833, 632)
        Me.Controls.Add(Me.WinRoundPanel1)
        Me.Controls.Add(Me.progressCaracteristicas)
        Me.Controls.Add(Me.Lkl_seguinte)
        Me.Controls.Add(Me.Lkl_anterior)
        Me.Controls.Add(Me.lb_cierra_form)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Panel0)
        Me.Controls.Add(Me.Panel1_generales)
        Me.Controls.Add(Me.Panel2_particulares)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Id_Form = 93
        Me.Location = New System.Drawing.Point(100, 186)
        Me.Name = "Form_Proyecto_Ejecucion_pliego_CTE"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.gb_incorporadas.ResumeLayout(False)
        Me.gb_licencia.ResumeLayout(False)
        Me.Panel0.ResumeLayout(False)
        Me.TPanel.ResumeLayout(False)
        Me.Gbx_tipo_justificacion.ResumeLayout(False)
        Me.Panel1_generales.ResumeLayout(False)
        Me.Groupb_PC_generales.ResumeLayout(False)
        Me.Panel2_particulares.ResumeLayout(False)
        Me.Groupb_PC_particulares.ResumeLayout(False)
        Me.gb_incorporadas_particulares.ResumeLayout(False)
        Me.gb_licencia_particulares.ResumeLayout(False)
        Me.WinRoundPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
