Partial Class FCodigo_Tecnico_DB_HS
    Inherits formulario_resx.form_resx

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FCodigo_Tecnico_DB_HS))
        Me.Lbl_pecha_DB_SU = New System.Windows.Forms.Label
        Me.lb_titulo = New System.Windows.Forms.Label
        Me.WinRoundPanel1 = New controles.PanelRedondeado
        Me.btn_Rematar = New System.Windows.Forms.Button
        Me.btn_Visualizar = New System.Windows.Forms.Button
        Me.btn_Grabar = New System.Windows.Forms.Button
        Me.Lkl_seguinte = New System.Windows.Forms.LinkLabel
        Me.Lkl_anterior = New System.Windows.Forms.LinkLabel
        Me.progressCaracteristicas = New controles.BarraProgreso
        Me.Groupb158 = New controles.Groupb
        Me.Label34 = New System.Windows.Forms.Label
        Me.Control_radio_flat1 = New controles.control_radio_flat
        Me.Control_radio_flat2 = New controles.control_radio_flat
        Me.Control_advertencia1 = New controles.control_advertencia
        Me.Panel_DB_HS_00 = New System.Windows.Forms.Panel
        Me.Groupb162 = New controles.Groupb
        Me.Rtb_P00_01 = New System.Windows.Forms.RichTextBox
        Me.Panel_DB_HS_01 = New System.Windows.Forms.Panel
        Me.Groupb164 = New controles.Groupb
        Me.Groupb165 = New controles.Groupb
        Me.Control_informacion_P01 = New controles.Control_informacion
        Me.Label337 = New System.Windows.Forms.Label
        Me.Radio_P01_No = New controles.control_radio_flat
        Me.Radio_P01_Si = New controles.control_radio_flat
        Me.TransPanel1 = New controles.TransPanel(Me.components)
        Me.TransPanel2 = New controles.TransPanel(Me.components)
        Me.Panel_DB_HS_03 = New System.Windows.Forms.Panel
        Me.Lbl_P77_05 = New System.Windows.Forms.Label
        Me.Lbl_P77_04 = New System.Windows.Forms.Label
        Me.Lbl_P77_03 = New System.Windows.Forms.Label
        Me.Lbl_P77_02 = New System.Windows.Forms.Label
        Me.Lbl_P77_01 = New System.Windows.Forms.Label
        Me.Panel_indice_P77 = New System.Windows.Forms.Panel
        Me.Lbl_HS5 = New System.Windows.Forms.Label
        Me.Lbl_HS4 = New System.Windows.Forms.Label
        Me.Lbl_HS3 = New System.Windows.Forms.Label
        Me.Lbl_HS2 = New System.Windows.Forms.Label
        Me.Lbl_HS1 = New System.Windows.Forms.Label
        Me.Panel_DB_HS_01_01 = New System.Windows.Forms.Panel
        Me.TPanel = New controles.TransPanel(Me.components)
        Me.TextControl_011 = New controles.TextControl_01
        Me.Gbx_tipo_justificacion = New controles.Groupb
        Me.Label12 = New System.Windows.Forms.Label
        Me.Radio_01_asistencia = New controles.control_radio_flat
        Me.Radio_01_texto = New controles.control_radio_flat
        Me.Pnl_08_invisible = New System.Windows.Forms.Panel
        Me.TextControl_08_invisible = New controles.TextControl_01
        Me.Lbl_info_sig_ant = New System.Windows.Forms.Label
        Me.WinRoundPanel1.SuspendLayout()
        Me.Groupb158.SuspendLayout()
        Me.Panel_DB_HS_00.SuspendLayout()
        Me.Groupb162.SuspendLayout()
        Me.Panel_DB_HS_01.SuspendLayout()
        Me.Groupb164.SuspendLayout()
        Me.Groupb165.SuspendLayout()
        Me.Panel_DB_HS_03.SuspendLayout()
        Me.Panel_indice_P77.SuspendLayout()
        Me.Panel_DB_HS_01_01.SuspendLayout()
        Me.TPanel.SuspendLayout()
        Me.Gbx_tipo_justificacion.SuspendLayout()
        Me.Pnl_08_invisible.SuspendLayout()
        Me.SuspendLayout()
        '
        'Lbl_pecha_DB_SU
        '
        Me.Lbl_pecha_DB_SU.Image = CType(resources.GetObject("Lbl_pecha_DB_SU.Image"), System.Drawing.Image)
        Me.Lbl_pecha_DB_SU.Location = New System.Drawing.Point(705, 12)
        Me.Lbl_pecha_DB_SU.Name = "Lbl_pecha_DB_SU"
        Me.Lbl_pecha_DB_SU.Size = New System.Drawing.Size(120, 16)
        Me.Lbl_pecha_DB_SU.TabIndex = 340
        '
        'lb_titulo
        '
        Me.lb_titulo.BackColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.lb_titulo.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_titulo.ForeColor = System.Drawing.Color.White
        Me.lb_titulo.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lb_titulo.Location = New System.Drawing.Point(4, 8)
        Me.lb_titulo.Name = "lb_titulo"
        Me.lb_titulo.Size = New System.Drawing.Size(825, 24)
        Me.lb_titulo.TabIndex = 339
        Me.lb_titulo.Text = "Memoria justificativa del cumplimiento del DB-HS (Protección frente a la humedad)" & _
            ""
        Me.lb_titulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'WinRoundPanel1
        '
        Me.WinRoundPanel1.AnchoBorde = 1
        Me.WinRoundPanel1.BackColor = System.Drawing.Color.Transparent
        Me.WinRoundPanel1.Controls.Add(Me.btn_Rematar)
        Me.WinRoundPanel1.Controls.Add(Me.btn_Visualizar)
        Me.WinRoundPanel1.Controls.Add(Me.btn_Grabar)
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
        Me.WinRoundPanel1.TabIndex = 344
        '
        'btn_Rematar
        '
        Me.btn_Rematar.BackColor = System.Drawing.Color.White
        Me.btn_Rematar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_Rematar.Location = New System.Drawing.Point(6, 6)
        Me.btn_Rematar.Name = "btn_Rematar"
        Me.btn_Rematar.Size = New System.Drawing.Size(120, 24)
        Me.btn_Rematar.TabIndex = 44
        Me.btn_Rematar.Text = "&Finalizar"
        '
        'btn_Visualizar
        '
        Me.btn_Visualizar.BackColor = System.Drawing.Color.White
        Me.btn_Visualizar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_Visualizar.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Visualizar.Location = New System.Drawing.Point(130, 6)
        Me.btn_Visualizar.Name = "btn_Visualizar"
        Me.btn_Visualizar.Size = New System.Drawing.Size(120, 24)
        Me.btn_Visualizar.TabIndex = 41
        Me.btn_Visualizar.Text = "&Visualizar"
        '
        'btn_Grabar
        '
        Me.btn_Grabar.BackColor = System.Drawing.Color.White
        Me.btn_Grabar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_Grabar.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Grabar.Location = New System.Drawing.Point(254, 6)
        Me.btn_Grabar.Name = "btn_Grabar"
        Me.btn_Grabar.Size = New System.Drawing.Size(120, 24)
        Me.btn_Grabar.TabIndex = 43
        Me.btn_Grabar.Text = "&Grabar"
        '
        'Lkl_seguinte
        '
        Me.Lkl_seguinte.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_seguinte.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Lkl_seguinte.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Lkl_seguinte.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Lkl_seguinte.Location = New System.Drawing.Point(150, 592)
        Me.Lkl_seguinte.Name = "Lkl_seguinte"
        Me.Lkl_seguinte.Size = New System.Drawing.Size(112, 16)
        Me.Lkl_seguinte.TabIndex = 343
        Me.Lkl_seguinte.TabStop = True
        Me.Lkl_seguinte.Text = "&Siguiente"
        Me.Lkl_seguinte.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lkl_anterior
        '
        Me.Lkl_anterior.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_anterior.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Lkl_anterior.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Lkl_anterior.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Lkl_anterior.Location = New System.Drawing.Point(14, 592)
        Me.Lkl_anterior.Name = "Lkl_anterior"
        Me.Lkl_anterior.Size = New System.Drawing.Size(112, 16)
        Me.Lkl_anterior.TabIndex = 342
        Me.Lkl_anterior.TabStop = True
        Me.Lkl_anterior.Text = "&Anterior"
        Me.Lkl_anterior.Visible = False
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
        Me.progressCaracteristicas.PasosTotales = 2
        Me.progressCaracteristicas.PosicionActual = 1
        Me.progressCaracteristicas.RadioDeLaEsquina = CType(4, Byte)
        Me.progressCaracteristicas.Size = New System.Drawing.Size(809, 20)
        Me.progressCaracteristicas.TabIndex = 341
        '
        'Groupb158
        '
        Me.Groupb158.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb158.Controls.Add(Me.Label34)
        Me.Groupb158.Controls.Add(Me.Control_radio_flat1)
        Me.Groupb158.Controls.Add(Me.Control_radio_flat2)
        Me.Groupb158.Controls.Add(Me.Control_advertencia1)
        Me.Groupb158.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb158.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb158.Name = "Groupb158"
        Me.Groupb158.Size = New System.Drawing.Size(380, 118)
        Me.Groupb158.TabIndex = 130
        Me.Groupb158.TabStop = False
        Me.Groupb158.Text = Nothing
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label34.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(8, 12)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(360, 60)
        Me.Label34.TabIndex = 0
        Me.Label34.Text = "¿Existirá algún sistema de desbloqueo de las puertas desde el exterior del recinto" & _
            " y excepto en el caso de los baños o los aseos de viviendas, dichos recintos tend" & _
            "rán iluminación controlada desde su interior?"
        '
        'Control_radio_flat1
        '
        Me.Control_radio_flat1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Control_radio_flat1.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_radio_flat1.Checked = True
        Me.Control_radio_flat1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Control_radio_flat1.Location = New System.Drawing.Point(16, 76)
        Me.Control_radio_flat1.Name = "Control_radio_flat1"
        Me.Control_radio_flat1.Size = New System.Drawing.Size(328, 17)
        Me.Control_radio_flat1.TabIndex = 3
        Me.Control_radio_flat1.TabStop = True
        Me.Control_radio_flat1.Tag = "1"
        Me.Control_radio_flat1.Text = "Si"
        '
        'Control_radio_flat2
        '
        Me.Control_radio_flat2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Control_radio_flat2.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_radio_flat2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Control_radio_flat2.Location = New System.Drawing.Point(16, 93)
        Me.Control_radio_flat2.Name = "Control_radio_flat2"
        Me.Control_radio_flat2.Size = New System.Drawing.Size(328, 17)
        Me.Control_radio_flat2.TabIndex = 2
        Me.Control_radio_flat2.Tag = "2"
        Me.Control_radio_flat2.Text = "No"
        '
        'Control_advertencia1
        '
        Me.Control_advertencia1.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia1.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia1.Location = New System.Drawing.Point(350, 100)
        Me.Control_advertencia1.mensaxe = "ADVERTENCIA: ""Se deben cumplir las condiciones""."
        Me.Control_advertencia1.Name = "Control_advertencia1"
        Me.Control_advertencia1.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia1.TabIndex = 4
        Me.Control_advertencia1.Visible = False
        '
        'Panel_DB_HS_00
        '
        Me.Panel_DB_HS_00.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS_00.Controls.Add(Me.Groupb162)
        Me.Panel_DB_HS_00.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS_00.ForeColor = System.Drawing.Color.Black
        Me.Panel_DB_HS_00.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS_00.Name = "Panel_DB_HS_00"
        Me.Panel_DB_HS_00.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS_00.TabIndex = 393
        '
        'Groupb162
        '
        Me.Groupb162.BackColor = System.Drawing.Color.White
        Me.Groupb162.BorderColor = System.Drawing.Color.Black
        Me.Groupb162.Controls.Add(Me.Rtb_P00_01)
        Me.Groupb162.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb162.Location = New System.Drawing.Point(4, 142)
        Me.Groupb162.Name = "Groupb162"
        Me.Groupb162.Size = New System.Drawing.Size(809, 228)
        Me.Groupb162.TabIndex = 155
        Me.Groupb162.TabStop = False
        Me.Groupb162.Text = Nothing
        '
        'Rtb_P00_01
        '
        Me.Rtb_P00_01.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Rtb_P00_01.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rtb_P00_01.Location = New System.Drawing.Point(26, 22)
        Me.Rtb_P00_01.Name = "Rtb_P00_01"
        Me.Rtb_P00_01.ReadOnly = True
        Me.Rtb_P00_01.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Rtb_P00_01.Size = New System.Drawing.Size(756, 190)
        Me.Rtb_P00_01.TabIndex = 2
        Me.Rtb_P00_01.Text = "El presente documento está pendiente de calificación por parte del Consejo Superi" & _
            "or de Arquitectos de España." & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "En breve pondremos a disposición de" & _
            "l colegiado la primera de las actualizaciones. Recuerde actualizarse periódicamen" & _
            "te en la opción ""herramientas>actualización en línea""." & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "Cualquier con" & _
            "sulta, consideración, mejora o corrección que desee proponer la podrá enviar a l" & _
            "a dirección soporte@editorial.example"
        '
        'Panel_DB_HS_01
        '
        Me.Panel_DB_HS_01.Controls.Add(Me.Groupb164)
        Me.Panel_DB_HS_01.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS_01.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS_01.Name = "Panel_DB_HS_01"
        Me.Panel_DB_HS_01.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS_01.TabIndex = 394
        '
        'Groupb164
        '
        Me.Groupb164.BackColor = System.Drawing.Color.White
        Me.Groupb164.BorderColor = System.Drawing.Color.Black
        Me.Groupb164.Controls.Add(Me.Groupb165)
        Me.Groupb164.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb164.Location = New System.Drawing.Point(4, 60)
        Me.Groupb164.Name = "Groupb164"
        Me.Groupb164.Size = New System.Drawing.Size(809, 456)
        Me.Groupb164.TabIndex = 154
        Me.Groupb164.TabStop = False
        Me.Groupb164.Text = Nothing
        '
        'Groupb165
        '
        Me.Groupb165.BackColor = System.Drawing.Color.White
        Me.Groupb165.BorderColor = System.Drawing.Color.Black
        Me.Groupb165.Controls.Add(Me.Control_informacion_P01)
        Me.Groupb165.Controls.Add(Me.Label337)
        Me.Groupb165.Controls.Add(Me.Radio_P01_No)
        Me.Groupb165.Controls.Add(Me.Radio_P01_Si)
        Me.Groupb165.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb165.ForeColor = System.Drawing.Color.Black
        Me.Groupb165.Location = New System.Drawing.Point(4, 20)
        Me.Groupb165.Name = "Groupb165"
        Me.Groupb165.Size = New System.Drawing.Size(380, 79)
        Me.Groupb165.TabIndex = 143
        Me.Groupb165.TabStop = False
        Me.Groupb165.Text = Nothing
        '
        'Control_informacion_P01
        '
        Me.Control_informacion_P01.BackColor = System.Drawing.Color.White
        Me.Control_informacion_P01.CorDeFondo = System.Drawing.Color.White
        Me.Control_informacion_P01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P01.Location = New System.Drawing.Point(350, 14)
        Me.Control_informacion_P01.Name = "Control_informacion_P01"
        Me.Control_informacion_P01.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P01.TabIndex = 47
        '
        'Label337
        '
        Me.Label337.BackColor = System.Drawing.Color.White
        Me.Label337.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label337.ForeColor = System.Drawing.Color.Black
        Me.Label337.Location = New System.Drawing.Point(8, 12)
        Me.Label337.Name = "Label337"
        Me.Label337.Size = New System.Drawing.Size(312, 20)
        Me.Label337.TabIndex = 46
        Me.Label337.Text = "¿Es de aplicación el DB-HS? (Ver información)"
        '
        'Radio_P01_No
        '
        Me.Radio_P01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P01_No.Checked = True
        Me.Radio_P01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P01_No.Location = New System.Drawing.Point(8, 58)
        Me.Radio_P01_No.Name = "Radio_P01_No"
        Me.Radio_P01_No.Size = New System.Drawing.Size(281, 17)
        Me.Radio_P01_No.TabIndex = 1
        Me.Radio_P01_No.TabStop = True
        Me.Radio_P01_No.Tag = "2"
        Me.Radio_P01_No.Text = "No"
        '
        'Radio_P01_Si
        '
        Me.Radio_P01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P01_Si.Location = New System.Drawing.Point(8, 40)
        Me.Radio_P01_Si.Name = "Radio_P01_Si"
        Me.Radio_P01_Si.Size = New System.Drawing.Size(288, 17)
        Me.Radio_P01_Si.TabIndex = 0
        Me.Radio_P01_Si.Tag = "1"
        Me.Radio_P01_Si.Text = "Si"
        '
        'TransPanel1
        '
        Me.TransPanel1.Alto_fijo = 187
        Me.TransPanel1.Ancho_fijo = 780
        Me.TransPanel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TransPanel1.DATO10 = Nothing
        Me.TransPanel1.DATO11 = Nothing
        Me.TransPanel1.DATO11a = Nothing
        Me.TransPanel1.DATO12 = Nothing
        Me.TransPanel1.DATO3 = Nothing
        Me.TransPanel1.DATO8 = Nothing
        Me.TransPanel1.DATO9 = Nothing
        Me.TransPanel1.Location = New System.Drawing.Point(0, 236)
        Me.TransPanel1.Name = "TransPanel1"
        Me.TransPanel1.Size = New System.Drawing.Size(780, 187)
        Me.TransPanel1.TabIndex = 103
        '
        'TransPanel2
        '
        Me.TransPanel2.Alto_fijo = 231
        Me.TransPanel2.Ancho_fijo = 454
        Me.TransPanel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TransPanel2.DATO10 = Nothing
        Me.TransPanel2.DATO11 = Nothing
        Me.TransPanel2.DATO11a = Nothing
        Me.TransPanel2.DATO12 = Nothing
        Me.TransPanel2.DATO3 = Nothing
        Me.TransPanel2.DATO8 = Nothing
        Me.TransPanel2.DATO9 = Nothing
        Me.TransPanel2.Location = New System.Drawing.Point(328, -4)
        Me.TransPanel2.Name = "TransPanel2"
        Me.TransPanel2.Size = New System.Drawing.Size(454, 231)
        Me.TransPanel2.TabIndex = 100
        '
        'Panel_DB_HS_03
        '
        Me.Panel_DB_HS_03.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS_03.Controls.Add(Me.Lbl_P77_05)
        Me.Panel_DB_HS_03.Controls.Add(Me.Lbl_P77_04)
        Me.Panel_DB_HS_03.Controls.Add(Me.Lbl_P77_03)
        Me.Panel_DB_HS_03.Controls.Add(Me.Lbl_P77_02)
        Me.Panel_DB_HS_03.Controls.Add(Me.Lbl_P77_01)
        Me.Panel_DB_HS_03.Controls.Add(Me.Panel_indice_P77)
        Me.Panel_DB_HS_03.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS_03.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS_03.Name = "Panel_DB_HS_03"
        Me.Panel_DB_HS_03.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS_03.TabIndex = 501
        '
        'Lbl_P77_05
        '
        Me.Lbl_P77_05.BackColor = System.Drawing.Color.White
        Me.Lbl_P77_05.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Lbl_P77_05.Location = New System.Drawing.Point(676, 116)
        Me.Lbl_P77_05.Name = "Lbl_P77_05"
        Me.Lbl_P77_05.Size = New System.Drawing.Size(20, 32)
        Me.Lbl_P77_05.TabIndex = 131
        '
        'Lbl_P77_04
        '
        Me.Lbl_P77_04.BackColor = System.Drawing.Color.White
        Me.Lbl_P77_04.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Lbl_P77_04.Location = New System.Drawing.Point(110, 112)
        Me.Lbl_P77_04.Name = "Lbl_P77_04"
        Me.Lbl_P77_04.Size = New System.Drawing.Size(20, 40)
        Me.Lbl_P77_04.TabIndex = 130
        '
        'Lbl_P77_03
        '
        Me.Lbl_P77_03.BackColor = System.Drawing.Color.White
        Me.Lbl_P77_03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_P77_03.Cursor = System.Windows.Forms.Cursors.Default
        Me.Lbl_P77_03.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P77_03.Location = New System.Drawing.Point(128, 116)
        Me.Lbl_P77_03.Name = "Lbl_P77_03"
        Me.Lbl_P77_03.Size = New System.Drawing.Size(552, 32)
        Me.Lbl_P77_03.TabIndex = 126
        Me.Lbl_P77_03.Text = "Salubridad"
        '
        'Lbl_P77_02
        '
        Me.Lbl_P77_02.BackColor = System.Drawing.Color.White
        Me.Lbl_P77_02.Cursor = System.Windows.Forms.Cursors.Default
        Me.Lbl_P77_02.Font = New System.Drawing.Font("Tahoma", 50.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P77_02.Location = New System.Drawing.Point(524, 60)
        Me.Lbl_P77_02.Name = "Lbl_P77_02"
        Me.Lbl_P77_02.Size = New System.Drawing.Size(168, 56)
        Me.Lbl_P77_02.TabIndex = 129
        Me.Lbl_P77_02.Text = "HS"
        Me.Lbl_P77_02.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl_P77_01
        '
        Me.Lbl_P77_01.BackColor = System.Drawing.Color.White
        Me.Lbl_P77_01.Cursor = System.Windows.Forms.Cursors.Default
        Me.Lbl_P77_01.Font = New System.Drawing.Font("Tahoma", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P77_01.Location = New System.Drawing.Point(120, 64)
        Me.Lbl_P77_01.Name = "Lbl_P77_01"
        Me.Lbl_P77_01.Size = New System.Drawing.Size(428, 56)
        Me.Lbl_P77_01.TabIndex = 128
        Me.Lbl_P77_01.Text = "Documento Básico "
        Me.Lbl_P77_01.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_indice_P77
        '
        Me.Panel_indice_P77.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel_indice_P77.Controls.Add(Me.Lbl_HS5)
        Me.Panel_indice_P77.Controls.Add(Me.Lbl_HS4)
        Me.Panel_indice_P77.Controls.Add(Me.Lbl_HS3)
        Me.Panel_indice_P77.Controls.Add(Me.Lbl_HS2)
        Me.Panel_indice_P77.Controls.Add(Me.Lbl_HS1)
        Me.Panel_indice_P77.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_indice_P77.Location = New System.Drawing.Point(128, 144)
        Me.Panel_indice_P77.Name = "Panel_indice_P77"
        Me.Panel_indice_P77.Size = New System.Drawing.Size(552, 345)
        Me.Panel_indice_P77.TabIndex = 127
        '
        'Lbl_HS5
        '
        Me.Lbl_HS5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lbl_HS5.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_HS5.ForeColor = System.Drawing.Color.Gray
        Me.Lbl_HS5.Location = New System.Drawing.Point(4, 136)
        Me.Lbl_HS5.Name = "Lbl_HS5"
        Me.Lbl_HS5.Size = New System.Drawing.Size(540, 30)
        Me.Lbl_HS5.TabIndex = 4
        Me.Lbl_HS5.Text = "HS 5 Evacuación de aguas"
        '
        'Lbl_HS4
        '
        Me.Lbl_HS4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lbl_HS4.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_HS4.ForeColor = System.Drawing.Color.Gray
        Me.Lbl_HS4.Location = New System.Drawing.Point(4, 106)
        Me.Lbl_HS4.Name = "Lbl_HS4"
        Me.Lbl_HS4.Size = New System.Drawing.Size(540, 30)
        Me.Lbl_HS4.TabIndex = 3
        Me.Lbl_HS4.Text = "HS 4 Suministro de agua"
        '
        'Lbl_HS3
        '
        Me.Lbl_HS3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lbl_HS3.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_HS3.ForeColor = System.Drawing.Color.Gray
        Me.Lbl_HS3.Location = New System.Drawing.Point(4, 76)
        Me.Lbl_HS3.Name = "Lbl_HS3"
        Me.Lbl_HS3.Size = New System.Drawing.Size(540, 30)
        Me.Lbl_HS3.TabIndex = 2
        Me.Lbl_HS3.Text = "HS 3 Calidad del aire interior"
        '
        'Lbl_HS2
        '
        Me.Lbl_HS2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lbl_HS2.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_HS2.ForeColor = System.Drawing.Color.Gray
        Me.Lbl_HS2.Location = New System.Drawing.Point(4, 46)
        Me.Lbl_HS2.Name = "Lbl_HS2"
        Me.Lbl_HS2.Size = New System.Drawing.Size(540, 30)
        Me.Lbl_HS2.TabIndex = 1
        Me.Lbl_HS2.Text = "HS 2 Recogida y evacuación de residuos"
        '
        'Lbl_HS1
        '
        Me.Lbl_HS1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lbl_HS1.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_HS1.ForeColor = System.Drawing.Color.Gray
        Me.Lbl_HS1.Location = New System.Drawing.Point(4, 16)
        Me.Lbl_HS1.Name = "Lbl_HS1"
        Me.Lbl_HS1.Size = New System.Drawing.Size(540, 30)
        Me.Lbl_HS1.TabIndex = 0
        Me.Lbl_HS1.Text = "HS 1 Protección frente a la humedad"
        '
        'Panel_DB_HS_01_01
        '
        Me.Panel_DB_HS_01_01.Controls.Add(Me.TPanel)
        Me.Panel_DB_HS_01_01.Controls.Add(Me.Gbx_tipo_justificacion)
        Me.Panel_DB_HS_01_01.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS_01_01.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Panel_DB_HS_01_01.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS_01_01.Name = "Panel_DB_HS_01_01"
        Me.Panel_DB_HS_01_01.Size = New System.Drawing.Size(816, 520)
        Me.Panel_DB_HS_01_01.TabIndex = 502
        '
        'TPanel
        '
        Me.TPanel.Alto_fijo = 384
        Me.TPanel.Ancho_fijo = 725
        Me.TPanel.Controls.Add(Me.TextControl_011)
        Me.TPanel.DATO10 = Nothing
        Me.TPanel.DATO11 = Nothing
        Me.TPanel.DATO11a = Nothing
        Me.TPanel.DATO12 = Nothing
        Me.TPanel.DATO3 = Nothing
        Me.TPanel.DATO8 = Nothing
        Me.TPanel.DATO9 = Nothing
        Me.TPanel.Location = New System.Drawing.Point(45, 120)
        Me.TPanel.Name = "TPanel"
        Me.TPanel.Size = New System.Drawing.Size(725, 384)
        Me.TPanel.TabIndex = 319
        Me.TPanel.Visible = False
        '
        'TextControl_011
        '
        Me.TextControl_011.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextControl_011.Location = New System.Drawing.Point(0, 0)
        Me.TextControl_011.Name = "TextControl_011"
        Me.TextControl_011.Size = New System.Drawing.Size(725, 384)
        Me.TextControl_011.TabIndex = 0
        '
        'Gbx_tipo_justificacion
        '
        Me.Gbx_tipo_justificacion.BorderColor = System.Drawing.Color.Black
        Me.Gbx_tipo_justificacion.Controls.Add(Me.Label12)
        Me.Gbx_tipo_justificacion.Controls.Add(Me.Radio_01_asistencia)
        Me.Gbx_tipo_justificacion.Controls.Add(Me.Radio_01_texto)
        Me.Gbx_tipo_justificacion.Location = New System.Drawing.Point(44, 24)
        Me.Gbx_tipo_justificacion.Name = "Gbx_tipo_justificacion"
        Me.Gbx_tipo_justificacion.Size = New System.Drawing.Size(724, 79)
        Me.Gbx_tipo_justificacion.TabIndex = 318
        Me.Gbx_tipo_justificacion.TabStop = False
        Me.Gbx_tipo_justificacion.Text = Nothing
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.White
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(8, 12)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(560, 16)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "¿De que manera desea describir y justificar esta instalación?"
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
        Me.Radio_01_asistencia.TabIndex = 3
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
        Me.Radio_01_texto.Size = New System.Drawing.Size(680, 20)
        Me.Radio_01_texto.TabIndex = 2
        Me.Radio_01_texto.Tag = "2"
        Me.Radio_01_texto.Text = "Mediante texto personalizado"
        '
        'Pnl_08_invisible
        '
        Me.Pnl_08_invisible.Controls.Add(Me.TextControl_08_invisible)
        Me.Pnl_08_invisible.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Pnl_08_invisible.Location = New System.Drawing.Point(8, 188)
        Me.Pnl_08_invisible.Name = "Pnl_08_invisible"
        Me.Pnl_08_invisible.Size = New System.Drawing.Size(817, 256)
        Me.Pnl_08_invisible.TabIndex = 503
        '
        'TextControl_08_invisible
        '
        Me.TextControl_08_invisible.Location = New System.Drawing.Point(40, 16)
        Me.TextControl_08_invisible.Name = "TextControl_08_invisible"
        Me.TextControl_08_invisible.Size = New System.Drawing.Size(725, 224)
        Me.TextControl_08_invisible.TabIndex = 0
        '
        'Lbl_info_sig_ant
        '
        Me.Lbl_info_sig_ant.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_info_sig_ant.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lbl_info_sig_ant.Location = New System.Drawing.Point(14, 614)
        Me.Lbl_info_sig_ant.Name = "Lbl_info_sig_ant"
        Me.Lbl_info_sig_ant.Size = New System.Drawing.Size(368, 16)
        Me.Lbl_info_sig_ant.TabIndex = 504
        Me.Lbl_info_sig_ant.Text = "Pulse ""Siguiente"" para pasar a la sección 2 del DB-HS"
        Me.Lbl_info_sig_ant.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbl_info_sig_ant.Visible = False
        '
        'FCodigo_Tecnico_DB_HS
        '
        Me.AutoScale = False
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(833, 632)
        Me.Controls.Add(Me.Lbl_info_sig_ant)
        Me.Controls.Add(Me.Panel_DB_HS_01)
        Me.Controls.Add(Me.WinRoundPanel1)
        Me.Controls.Add(Me.Lkl_seguinte)
        Me.Controls.Add(Me.Lkl_anterior)
        Me.Controls.Add(Me.Lbl_pecha_DB_SU)
        Me.Controls.Add(Me.lb_titulo)
        Me.Controls.Add(Me.progressCaracteristicas)
        Me.Controls.Add(Me.Panel_DB_HS_00)
        Me.Controls.Add(Me.Pnl_08_invisible)
        Me.Controls.Add(Me.Panel_DB_HS_01_01)
        Me.Controls.Add(Me.Panel_DB_HS_03)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Id_Form = 88
        Me.Location = New System.Drawing.Point(100, 186)
        Me.MaximizeBox = False
        Me.Name = "FCodigo_Tecnico_DB_HS"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Tag = "1"
        Me.WinRoundPanel1.ResumeLayout(False)
        Me.Groupb158.ResumeLayout(False)
        Me.Panel_DB_HS_00.ResumeLayout(False)
        Me.Groupb162.ResumeLayout(False)
        Me.Panel_DB_HS_01.ResumeLayout(False)
        Me.Groupb164.ResumeLayout(False)
        Me.Groupb165.ResumeLayout(False)
        Me.Panel_DB_HS_03.ResumeLayout(False)
        Me.Panel_indice_P77.ResumeLayout(False)
        Me.Panel_DB_HS_01_01.ResumeLayout(False)
        Me.TPanel.ResumeLayout(False)
        Me.Gbx_tipo_justificacion.ResumeLayout(False)
        Me.Pnl_08_invisible.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#Region "Declaracion de variables y propiedades"

    Public WithEvents lb_titulo As System.Windows.Forms.Label
    Friend WithEvents WinRoundPanel1 As controles.PanelRedondeado
    Friend WithEvents progressCaracteristicas As controles.BarraProgreso
    Friend WithEvents btn_Rematar As System.Windows.Forms.Button
    Friend WithEvents btn_Visualizar As System.Windows.Forms.Button
    Friend WithEvents btn_Grabar As System.Windows.Forms.Button
    Friend WithEvents Lkl_seguinte As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_anterior As System.Windows.Forms.LinkLabel
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Lbl_pecha_DB_SU As System.Windows.Forms.Label
    Friend WithEvents Groupb158 As controles.Groupb
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Control_radio_flat1 As controles.control_radio_flat
    Friend WithEvents Control_radio_flat2 As controles.control_radio_flat
    Friend WithEvents Control_advertencia1 As controles.control_advertencia
    Friend WithEvents Groupb162 As controles.Groupb
    Friend WithEvents Rtb_P00_01 As System.Windows.Forms.RichTextBox
    Friend WithEvents Control_informacion_P01 As controles.Control_informacion
    Friend WithEvents Label337 As System.Windows.Forms.Label
    Friend WithEvents Panel_DB_HS_00 As System.Windows.Forms.Panel
    Friend WithEvents TransPanel1 As controles.TransPanel
    Friend WithEvents TransPanel2 As controles.TransPanel
    Friend WithEvents Lbl_P77_05 As System.Windows.Forms.Label
    Friend WithEvents Lbl_P77_04 As System.Windows.Forms.Label
    Friend WithEvents Panel_indice_P77 As System.Windows.Forms.Panel
    Friend WithEvents Lbl_HS5 As System.Windows.Forms.Label
    Friend WithEvents Lbl_HS4 As System.Windows.Forms.Label
    Friend WithEvents Lbl_HS3 As System.Windows.Forms.Label
    Friend WithEvents Lbl_HS2 As System.Windows.Forms.Label
    Friend WithEvents Lbl_HS1 As System.Windows.Forms.Label
    Friend WithEvents Lbl_P77_03 As System.Windows.Forms.Label
    Friend WithEvents Lbl_P77_02 As System.Windows.Forms.Label
    Friend WithEvents Lbl_P77_01 As System.Windows.Forms.Label
    Friend WithEvents TPanel As controles.TransPanel
    Friend WithEvents Gbx_tipo_justificacion As controles.Groupb
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Radio_01_asistencia As controles.control_radio_flat
    Friend WithEvents Radio_01_texto As controles.control_radio_flat
    Friend WithEvents TextControl_011 As controles.TextControl_01
    Friend WithEvents Pnl_08_invisible As System.Windows.Forms.Panel
    Friend WithEvents TextControl_08_invisible As controles.TextControl_01
    Friend WithEvents Panel_DB_HS_01 As System.Windows.Forms.Panel
    Friend WithEvents Groupb164 As controles.Groupb
    Friend WithEvents Groupb165 As controles.Groupb
    Friend WithEvents Radio_P01_No As controles.control_radio_flat
    Friend WithEvents Radio_P01_Si As controles.control_radio_flat
    Friend WithEvents Panel_DB_HS_01_01 As System.Windows.Forms.Panel
    Friend WithEvents Panel_DB_HS_03 As System.Windows.Forms.Panel
    Friend WithEvents Lbl_info_sig_ant As System.Windows.Forms.Label
#End Region
End Class
