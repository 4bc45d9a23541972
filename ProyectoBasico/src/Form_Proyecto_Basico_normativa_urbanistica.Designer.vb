<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_Proyecto_Basico_normativa_urbanistica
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
    Friend WithEvents progressCaracteristicas As controles.BarraProgreso
    Friend WithEvents LinkLabel_siguiente As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel_anterior As System.Windows.Forms.LinkLabel
    Friend WithEvents WinRoundPanel1 As controles.PanelRedondeado
    Friend WithEvents btn_grabar_datos As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents btn_visualizar As System.Windows.Forms.Button
    Friend WithEvents lb_cierra_form As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents tbClasificacionUrb As System.Windows.Forms.TextBox
    Friend WithEvents lbClasificacionUrb As System.Windows.Forms.Label
    Friend WithEvents lbPlaneamiento As System.Windows.Forms.Label
    Friend WithEvents tbPlaneamiento As System.Windows.Forms.TextBox
    Friend WithEvents Btn_rematar As System.Windows.Forms.Button
    Friend WithEvents Control_lista_normativa_urbanistica As controles.Control_lista_normativa_urbanistica
    Friend WithEvents Tbx_Volumen As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Control_informacion As controles.Control_informacion
    Friend WithEvents Pnl_01 As System.Windows.Forms.Panel
    Friend WithEvents Gbx_tipo_justificacion As controles.Groupb
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Radio_01_asistencia As controles.control_radio_flat
    Friend WithEvents Radio_01_texto As controles.control_radio_flat
    Friend WithEvents TPanel_P01_01_01 As controles.TransPanel
    Friend WithEvents TextControl_011 As controles.TextControl_01
    Friend WithEvents Pnl_invisible As System.Windows.Forms.Panel
    Friend WithEvents TextControl_08_invisible As controles.TextControl_01
    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_Proyecto_Basico_normativa_urbanistica))
        Me.progressCaracteristicas = New controles.BarraProgreso
        Me.LinkLabel_siguiente = New System.Windows.Forms.LinkLabel
        Me.LinkLabel_anterior = New System.Windows.Forms.LinkLabel
        Me.WinRoundPanel1 = New controles.PanelRedondeado
        Me.btn_visualizar = New System.Windows.Forms.Button
        Me.Btn_rematar = New System.Windows.Forms.Button
        Me.btn_grabar_datos = New System.Windows.Forms.Button
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Control_lista_normativa_urbanistica = New controles.Control_lista_normativa_urbanistica
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Tbx_Volumen = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.tbClasificacionUrb = New System.Windows.Forms.TextBox
        Me.tbPlaneamiento = New System.Windows.Forms.TextBox
        Me.lbClasificacionUrb = New System.Windows.Forms.Label
        Me.lbPlaneamiento = New System.Windows.Forms.Label
        Me.lb_cierra_form = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Control_informacion = New controles.Control_informacion
        Me.Pnl_01 = New System.Windows.Forms.Panel
        Me.Gbx_tipo_justificacion = New controles.Groupb
        Me.Label14 = New System.Windows.Forms.Label
        Me.Radio_01_asistencia = New controles.control_radio_flat
        Me.Radio_01_texto = New controles.control_radio_flat
        Me.TPanel_P01_01_01 = New controles.TransPanel(Me.components)
        Me.TextControl_011 = New controles.TextControl_01
        Me.Pnl_invisible = New System.Windows.Forms.Panel
        Me.TextControl_08_invisible = New controles.TextControl_01
        Me.WinRoundPanel1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Pnl_01.SuspendLayout()
        Me.Gbx_tipo_justificacion.SuspendLayout()
        Me.TPanel_P01_01_01.SuspendLayout()
        Me.Pnl_invisible.SuspendLayout()
        Me.SuspendLayout()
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
        Me.progressCaracteristicas.TabIndex = 58
        '
        'LinkLabel_siguiente
        '
        Me.LinkLabel_siguiente.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.LinkLabel_siguiente.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel_siguiente.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LinkLabel_siguiente.Location = New System.Drawing.Point(150, 596)
        Me.LinkLabel_siguiente.Name = "LinkLabel_siguiente"
        Me.LinkLabel_siguiente.Size = New System.Drawing.Size(112, 16)
        Me.LinkLabel_siguiente.TabIndex = 60
        Me.LinkLabel_siguiente.TabStop = True
        Me.LinkLabel_siguiente.Text = "Siguiente"
        Me.LinkLabel_siguiente.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LinkLabel_anterior
        '
        Me.LinkLabel_anterior.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.LinkLabel_anterior.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel_anterior.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LinkLabel_anterior.Location = New System.Drawing.Point(14, 596)
        Me.LinkLabel_anterior.Name = "LinkLabel_anterior"
        Me.LinkLabel_anterior.Size = New System.Drawing.Size(112, 16)
        Me.LinkLabel_anterior.TabIndex = 59
        Me.LinkLabel_anterior.TabStop = True
        Me.LinkLabel_anterior.Text = "Anterior"
        Me.LinkLabel_anterior.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'WinRoundPanel1
        '
        Me.WinRoundPanel1.AnchoBorde = 1
        Me.WinRoundPanel1.BackColor = System.Drawing.Color.Transparent
        Me.WinRoundPanel1.Controls.Add(Me.btn_visualizar)
        Me.WinRoundPanel1.Controls.Add(Me.Btn_rematar)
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
        Me.WinRoundPanel1.TabIndex = 57
        '
        'btn_visualizar
        '
        Me.btn_visualizar.BackColor = System.Drawing.Color.White
        Me.btn_visualizar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_visualizar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_visualizar.Location = New System.Drawing.Point(130, 6)
        Me.btn_visualizar.Name = "btn_visualizar"
        Me.btn_visualizar.Size = New System.Drawing.Size(120, 24)
        Me.btn_visualizar.TabIndex = 47
        Me.btn_visualizar.Text = "Visualizar"
        '
        'Btn_rematar
        '
        Me.Btn_rematar.BackColor = System.Drawing.Color.White
        Me.Btn_rematar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_rematar.Location = New System.Drawing.Point(6, 6)
        Me.Btn_rematar.Name = "Btn_rematar"
        Me.Btn_rematar.Size = New System.Drawing.Size(120, 24)
        Me.Btn_rematar.TabIndex = 46
        Me.Btn_rematar.Text = "Finalizar"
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
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.Controls.Add(Me.Control_lista_normativa_urbanistica)
        Me.Panel1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel1.Location = New System.Drawing.Point(8, 68)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(817, 488)
        Me.Panel1.TabIndex = 61
        '
        'Control_lista_normativa_urbanistica
        '
        Me.Control_lista_normativa_urbanistica.Elementos = Nothing
        Me.Control_lista_normativa_urbanistica.Idioma = Idiomas.IdiomasUtilidades.Idiomas.galego
        Me.Control_lista_normativa_urbanistica.Location = New System.Drawing.Point(10, 8)
        Me.Control_lista_normativa_urbanistica.Modificado = False
        Me.Control_lista_normativa_urbanistica.Name = "Control_lista_normativa_urbanistica"
        Me.Control_lista_normativa_urbanistica.Size = New System.Drawing.Size(800, 456)
        Me.Control_lista_normativa_urbanistica.TabIndex = 0
        '
        'Panel2
        '
        Me.Panel2.AutoScroll = True
        Me.Panel2.Controls.Add(Me.Tbx_Volumen)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.tbClasificacionUrb)
        Me.Panel2.Controls.Add(Me.tbPlaneamiento)
        Me.Panel2.Controls.Add(Me.lbClasificacionUrb)
        Me.Panel2.Controls.Add(Me.lbPlaneamiento)
        Me.Panel2.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel2.Location = New System.Drawing.Point(8, 68)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(817, 488)
        Me.Panel2.TabIndex = 62
        '
        'Tbx_Volumen
        '
        Me.Tbx_Volumen.AcceptsReturn = True
        Me.Tbx_Volumen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tbx_Volumen.Location = New System.Drawing.Point(40, 336)
        Me.Tbx_Volumen.Multiline = True
        Me.Tbx_Volumen.Name = "Tbx_Volumen"
        Me.Tbx_Volumen.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Tbx_Volumen.Size = New System.Drawing.Size(728, 104)
        Me.Tbx_Volumen.TabIndex = 34
        Me.Tbx_Volumen.Text = ""
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(40, 312)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(336, 23)
        Me.Label2.TabIndex = 33
        Me.Label2.Text = "Volumen edificado sobre rasante"
        '
        'tbClasificacionUrb
        '
        Me.tbClasificacionUrb.AcceptsReturn = True
        Me.tbClasificacionUrb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbClasificacionUrb.Location = New System.Drawing.Point(40, 192)
        Me.tbClasificacionUrb.Multiline = True
        Me.tbClasificacionUrb.Name = "tbClasificacionUrb"
        Me.tbClasificacionUrb.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.tbClasificacionUrb.Size = New System.Drawing.Size(728, 104)
        Me.tbClasificacionUrb.TabIndex = 32
        Me.tbClasificacionUrb.Text = ""
        '
        'tbPlaneamiento
        '
        Me.tbPlaneamiento.AcceptsReturn = True
        Me.tbPlaneamiento.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbPlaneamiento.Location = New System.Drawing.Point(40, 48)
        Me.tbPlaneamiento.Multiline = True
        Me.tbPlaneamiento.Name = "tbPlaneamiento"
        Me.tbPlaneamiento.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.tbPlaneamiento.Size = New System.Drawing.Size(728, 104)
        Me.tbPlaneamiento.TabIndex = 31
        Me.tbPlaneamiento.Text = ""
        '
        'lbClasificacionUrb
        '
        Me.lbClasificacionUrb.Location = New System.Drawing.Point(40, 168)
        Me.lbClasificacionUrb.Name = "lbClasificacionUrb"
        Me.lbClasificacionUrb.Size = New System.Drawing.Size(224, 23)
        Me.lbClasificacionUrb.TabIndex = 30
        Me.lbClasificacionUrb.Text = "Clasificación urbanística"
        '
        'lbPlaneamiento
        '
        Me.lbPlaneamiento.Location = New System.Drawing.Point(40, 24)
        Me.lbPlaneamiento.Name = "lbPlaneamiento"
        Me.lbPlaneamiento.Size = New System.Drawing.Size(224, 23)
        Me.lbPlaneamiento.TabIndex = 29
        Me.lbPlaneamiento.Text = "Planeamiento vigente"
        '
        'lb_cierra_form
        '
        Me.lb_cierra_form.Image = CType(resources.GetObject("lb_cierra_form.Image"), System.Drawing.Image)
        Me.lb_cierra_form.Location = New System.Drawing.Point(705, 12)
        Me.lb_cierra_form.Name = "lb_cierra_form"
        Me.lb_cierra_form.Size = New System.Drawing.Size(120, 16)
        Me.lb_cierra_form.TabIndex = 350
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(4, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(825, 24)
        Me.Label1.TabIndex = 349
        Me.Label1.Text = "Normativa urbanística"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Control_informacion
        '
        Me.Control_informacion.BackColor = System.Drawing.Color.White
        Me.Control_informacion.CorDeFondo = System.Drawing.Color.White
        Me.Control_informacion.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion.Location = New System.Drawing.Point(388, 36)
        Me.Control_informacion.Name = "Control_informacion"
        Me.Control_informacion.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion.TabIndex = 351
        '
        'Pnl_01
        '
        Me.Pnl_01.Controls.Add(Me.Gbx_tipo_justificacion)
        Me.Pnl_01.Controls.Add(Me.TPanel_P01_01_01)
        Me.Pnl_01.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Pnl_01.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Pnl_01.Location = New System.Drawing.Point(8, 68)
        Me.Pnl_01.Name = "Pnl_01"
        Me.Pnl_01.Size = New System.Drawing.Size(817, 488)
        Me.Pnl_01.TabIndex = 509
        '
        'Gbx_tipo_justificacion
        '
        Me.Gbx_tipo_justificacion.BorderColor = System.Drawing.Color.Black
        Me.Gbx_tipo_justificacion.Controls.Add(Me.Label14)
        Me.Gbx_tipo_justificacion.Controls.Add(Me.Radio_01_asistencia)
        Me.Gbx_tipo_justificacion.Controls.Add(Me.Radio_01_texto)
        Me.Gbx_tipo_justificacion.Location = New System.Drawing.Point(44, 20)
        Me.Gbx_tipo_justificacion.Name = "Gbx_tipo_justificacion"
        Me.Gbx_tipo_justificacion.Size = New System.Drawing.Size(724, 79)
        Me.Gbx_tipo_justificacion.TabIndex = 318
        Me.Gbx_tipo_justificacion.TabStop = False
        Me.Gbx_tipo_justificacion.Text = Nothing
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.White
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(8, 12)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(676, 16)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "¿De que manera desea describir y justificar la Ficha urbanística?"
        '
        'Radio_01_asistencia
        '
        Me.Radio_01_asistencia.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_01_asistencia.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_01_asistencia.Checked = True
        Me.Radio_01_asistencia.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_01_asistencia.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_01_asistencia.ForeColor = System.Drawing.Color.Black
        Me.Radio_01_asistencia.Location = New System.Drawing.Point(16, 32)
        Me.Radio_01_asistencia.Name = "Radio_01_asistencia"
        Me.Radio_01_asistencia.Size = New System.Drawing.Size(680, 20)
        Me.Radio_01_asistencia.TabIndex = 3
        Me.Radio_01_asistencia.TabStop = True
        Me.Radio_01_asistencia.Tag = "1"
        Me.Radio_01_asistencia.Text = "Mediante asistencia del programa"
        '
        'Radio_01_texto
        '
        Me.Radio_01_texto.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_01_texto.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_01_texto.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_01_texto.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_01_texto.Location = New System.Drawing.Point(16, 52)
        Me.Radio_01_texto.Name = "Radio_01_texto"
        Me.Radio_01_texto.Size = New System.Drawing.Size(680, 20)
        Me.Radio_01_texto.TabIndex = 2
        Me.Radio_01_texto.Tag = "2"
        Me.Radio_01_texto.Text = "Mediante texto personalizado"
        '
        'TPanel_P01_01_01
        '
        Me.TPanel_P01_01_01.Alto_fijo = 374
        Me.TPanel_P01_01_01.Ancho_fijo = 725
        Me.TPanel_P01_01_01.Controls.Add(Me.TextControl_011)
        Me.TPanel_P01_01_01.DATO10 = Nothing
        Me.TPanel_P01_01_01.DATO11 = Nothing
        Me.TPanel_P01_01_01.DATO11a = Nothing
        Me.TPanel_P01_01_01.DATO12 = Nothing
        Me.TPanel_P01_01_01.DATO3 = Nothing
        Me.TPanel_P01_01_01.DATO8 = Nothing
        Me.TPanel_P01_01_01.DATO9 = Nothing
        Me.TPanel_P01_01_01.Location = New System.Drawing.Point(45, 104)
        Me.TPanel_P01_01_01.Name = "TPanel_P01_01_01"
        Me.TPanel_P01_01_01.Size = New System.Drawing.Size(725, 374)
        Me.TPanel_P01_01_01.TabIndex = 319
        Me.TPanel_P01_01_01.Visible = False
        '
        'TextControl_011
        '
        Me.TextControl_011.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextControl_011.Location = New System.Drawing.Point(0, 0)
        Me.TextControl_011.Name = "TextControl_011"
        Me.TextControl_011.Size = New System.Drawing.Size(725, 374)
        Me.TextControl_011.TabIndex = 0
        '
        'Pnl_invisible
        '
        Me.Pnl_invisible.Controls.Add(Me.TextControl_08_invisible)
        Me.Pnl_invisible.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Pnl_invisible.Location = New System.Drawing.Point(8, 68)
        Me.Pnl_invisible.Name = "Pnl_invisible"
        Me.Pnl_invisible.Size = New System.Drawing.Size(817, 488)
        Me.Pnl_invisible.TabIndex = 510
        '
        'TextControl_08_invisible
        '
        Me.TextControl_08_invisible.Location = New System.Drawing.Point(45, 52)
        Me.TextControl_08_invisible.Name = "TextControl_08_invisible"
        Me.TextControl_08_invisible.Size = New System.Drawing.Size(725, 400)
        Me.TextControl_08_invisible.TabIndex = 0
        '
        'Form_Proyecto_Basico_normativa_urbanistica
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(833, 632)
        Me.Controls.Add(Me.Control_informacion)
        Me.Controls.Add(Me.lb_cierra_form)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.progressCaracteristicas)
        Me.Controls.Add(Me.LinkLabel_siguiente)
        Me.Controls.Add(Me.LinkLabel_anterior)
        Me.Controls.Add(Me.WinRoundPanel1)
        Me.Controls.Add(Me.Pnl_invisible)
        Me.Controls.Add(Me.Pnl_01)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Id_Form = 23
        Me.Location = New System.Drawing.Point(100, 186)
        Me.Name = "Form_Proyecto_Basico_normativa_urbanistica"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Form_Proyecto_Basico_normativa_urbanistica"
        Me.WinRoundPanel1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Pnl_01.ResumeLayout(False)
        Me.Gbx_tipo_justificacion.ResumeLayout(False)
        Me.TPanel_P01_01_01.ResumeLayout(False)
        Me.Pnl_invisible.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
