Option Strict Off
Option Explicit On
Partial Class frm_instal_saneamiento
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
    Private components As System.ComponentModel.IContainer
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Lkl_Seguinte As System.Windows.Forms.LinkLabel
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents Pnl_08_invisible As System.Windows.Forms.Panel
    Friend WithEvents progressCaracteristicas As controles.BarraProgreso
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents TPanel As controles.TransPanel
    Friend WithEvents lb_cierra_form As System.Windows.Forms.Label
    Friend WithEvents LabelSituación_alcantarillado As System.Windows.Forms.Label
    Public WithEvents lb_titulo As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label_situacion As System.Windows.Forms.Label
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents LabelDescripcion As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents WinButton2 As System.Windows.Forms.Button
    Friend WithEvents WinButton1 As System.Windows.Forms.Button
    Friend WithEvents Lkl_Anterior As System.Windows.Forms.LinkLabel
    Friend WithEvents Label_materiales As System.Windows.Forms.Label
    Friend WithEvents WinButton3 As System.Windows.Forms.Button
    Friend WithEvents Panel_situacion_red_alcantarillado As System.Windows.Forms.Panel
    Friend WithEvents Panel_situacion_edificio_red As System.Windows.Forms.Panel
    Friend WithEvents Panel_efluentes_evacuar As System.Windows.Forms.Panel
    Friend WithEvents Gbx_tipo_justificacion As controles.Groupb
    Friend WithEvents Label_efluentes As System.Windows.Forms.Label
    Friend WithEvents Radio_01_asistencia As controles.control_radio_flat
    Friend WithEvents Panel_aguas_pluviales As System.Windows.Forms.Panel
    Friend WithEvents Radio_01_texto As controles.control_radio_flat
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label_aguas_pluviales As System.Windows.Forms.Label
    Friend WithEvents Panel_descrip_instalacion As System.Windows.Forms.Panel
    Friend WithEvents TextControl_08_invisible As controles.TextControl_01
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel_Normativa As System.Windows.Forms.Panel
    Friend WithEvents Panel_desc_inst_materiales As System.Windows.Forms.Panel
    Friend WithEvents Label_juntas_tubos As System.Windows.Forms.Label
    Friend WithEvents Panel_juntas_tubos As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label_Normativa As System.Windows.Forms.Label
    Friend WithEvents Label_red_pequenha_evacuacion As System.Windows.Forms.Label
    Friend WithEvents Panel_pequena_evacuacion As System.Windows.Forms.Panel
    Friend WithEvents Label_red_bajantes_diseno As System.Windows.Forms.Label
    Friend WithEvents Label_red_colectores_diseno As System.Windows.Forms.Label
    Friend WithEvents Panel_red_colectores As System.Windows.Forms.Panel
    Friend WithEvents Panel_red_bajantes As System.Windows.Forms.Panel
    Friend WithEvents Panel_red_colectores_diseno_2 As System.Windows.Forms.Panel
    Friend WithEvents Label_dimensionado_bajantes As System.Windows.Forms.Label
    Friend WithEvents WinRoundPanel1 As controles.PanelRedondeado
    Friend WithEvents Panel_dimensionado_bajantes As System.Windows.Forms.Panel
    Friend WithEvents Label_dimensionado_colectores As System.Windows.Forms.Label
    Friend WithEvents Panel_dimensionado_colectores As System.Windows.Forms.Panel
    Friend WithEvents Panel_dimensionado_elem_especiales As System.Windows.Forms.Panel
    Friend WithEvents Label_dimensionado_elem_especiales As System.Windows.Forms.Label
    Friend WithEvents TextControl_011 As controles.TextControl_01
    Friend WithEvents Panel0 As System.Windows.Forms.Panel
    Friend WithEvents Lbl_P06_01 As System.Windows.Forms.Label
    Friend WithEvents Panel8 As System.Windows.Forms.Panel

    'NOTA: El Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frm_instal_saneamiento))
        Me.LabelSituación_alcantarillado = New System.Windows.Forms.Label
        Me.Label_situacion = New System.Windows.Forms.Label
        Me.progressCaracteristicas = New controles.BarraProgreso
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Panel_situacion_edificio_red = New System.Windows.Forms.Panel
        Me.Panel_situacion_red_alcantarillado = New System.Windows.Forms.Panel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Panel_efluentes_evacuar = New System.Windows.Forms.Panel
        Me.Panel_Normativa = New System.Windows.Forms.Panel
        Me.Label_Normativa = New System.Windows.Forms.Label
        Me.Label_aguas_pluviales = New System.Windows.Forms.Label
        Me.Panel_aguas_pluviales = New System.Windows.Forms.Panel
        Me.Label_efluentes = New System.Windows.Forms.Label
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Panel_desc_inst_materiales = New System.Windows.Forms.Panel
        Me.Panel_descrip_instalacion = New System.Windows.Forms.Panel
        Me.Label_materiales = New System.Windows.Forms.Label
        Me.LabelDescripcion = New System.Windows.Forms.Label
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Panel_juntas_tubos = New System.Windows.Forms.Panel
        Me.Label_juntas_tubos = New System.Windows.Forms.Label
        Me.Panel_pequena_evacuacion = New System.Windows.Forms.Panel
        Me.Label_red_pequenha_evacuacion = New System.Windows.Forms.Label
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.Panel_red_bajantes = New System.Windows.Forms.Panel
        Me.Label_red_bajantes_diseno = New System.Windows.Forms.Label
        Me.Panel_red_colectores = New System.Windows.Forms.Panel
        Me.Label_red_colectores_diseno = New System.Windows.Forms.Label
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.Panel_red_colectores_diseno_2 = New System.Windows.Forms.Panel
        Me.Label_dimensionado_bajantes = New System.Windows.Forms.Label
        Me.Panel_dimensionado_bajantes = New System.Windows.Forms.Panel
        Me.Panel9 = New System.Windows.Forms.Panel
        Me.Panel_dimensionado_colectores = New System.Windows.Forms.Panel
        Me.Label_dimensionado_colectores = New System.Windows.Forms.Label
        Me.Panel_dimensionado_elem_especiales = New System.Windows.Forms.Panel
        Me.Label_dimensionado_elem_especiales = New System.Windows.Forms.Label
        Me.Panel10 = New System.Windows.Forms.Panel
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.Panel11 = New System.Windows.Forms.Panel
        Me.Lkl_Anterior = New System.Windows.Forms.LinkLabel
        Me.Lkl_Seguinte = New System.Windows.Forms.LinkLabel
        Me.WinRoundPanel1 = New controles.PanelRedondeado
        Me.WinButton3 = New System.Windows.Forms.Button
        Me.WinButton2 = New System.Windows.Forms.Button
        Me.WinButton1 = New System.Windows.Forms.Button
        Me.lb_titulo = New System.Windows.Forms.Label
        Me.lb_cierra_form = New System.Windows.Forms.Label
        Me.Panel0 = New System.Windows.Forms.Panel
        Me.Lbl_P06_01 = New System.Windows.Forms.Label
        Me.TPanel = New controles.TransPanel(Me.components)
        Me.TextControl_011 = New controles.TextControl_01
        Me.Gbx_tipo_justificacion = New controles.Groupb
        Me.Label12 = New System.Windows.Forms.Label
        Me.Radio_01_asistencia = New controles.control_radio_flat
        Me.Radio_01_texto = New controles.control_radio_flat
        Me.Pnl_08_invisible = New System.Windows.Forms.Panel
        Me.TextControl_08_invisible = New controles.TextControl_01
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.WinRoundPanel1.SuspendLayout()
        Me.Panel0.SuspendLayout()
        Me.TPanel.SuspendLayout()
        Me.Gbx_tipo_justificacion.SuspendLayout()
        Me.Pnl_08_invisible.SuspendLayout()
        Me.SuspendLayout()
        '
        'LabelSituación_alcantarillado
        '
        Me.LabelSituación_alcantarillado.BackColor = System.Drawing.Color.White
        Me.LabelSituación_alcantarillado.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSituación_alcantarillado.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelSituación_alcantarillado.Location = New System.Drawing.Point(16, 8)
        Me.LabelSituación_alcantarillado.Name = "LabelSituación_alcantarillado"
        Me.LabelSituación_alcantarillado.Size = New System.Drawing.Size(352, 16)
        Me.LabelSituación_alcantarillado.TabIndex = 2
        Me.LabelSituación_alcantarillado.Text = "Situación y características de la red de alcantarillado"
        '
        'Label_situacion
        '
        Me.Label_situacion.BackColor = System.Drawing.Color.White
        Me.Label_situacion.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_situacion.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_situacion.Location = New System.Drawing.Point(16, 288)
        Me.Label_situacion.Name = "Label_situacion"
        Me.Label_situacion.Size = New System.Drawing.Size(368, 16)
        Me.Label_situacion.TabIndex = 10
        Me.Label_situacion.Text = "Situación del edificio respecto de la red de alcantarillado"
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
        Me.progressCaracteristicas.PasosTotales = 1
        Me.progressCaracteristicas.PosicionActual = 1
        Me.progressCaracteristicas.RadioDeLaEsquina = CType(4, Byte)
        Me.progressCaracteristicas.Size = New System.Drawing.Size(809, 20)
        Me.progressCaracteristicas.TabIndex = 35
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Panel_situacion_edificio_red)
        Me.Panel1.Controls.Add(Me.Panel_situacion_red_alcantarillado)
        Me.Panel1.Controls.Add(Me.LabelSituación_alcantarillado)
        Me.Panel1.Controls.Add(Me.Label_situacion)
        Me.Panel1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel1.Location = New System.Drawing.Point(8, 32)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(816, 528)
        Me.Panel1.TabIndex = 36
        '
        'Panel_situacion_edificio_red
        '
        Me.Panel_situacion_edificio_red.AutoScroll = True
        Me.Panel_situacion_edificio_red.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_situacion_edificio_red.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_situacion_edificio_red.Location = New System.Drawing.Point(8, 312)
        Me.Panel_situacion_edificio_red.Name = "Panel_situacion_edificio_red"
        Me.Panel_situacion_edificio_red.Size = New System.Drawing.Size(384, 152)
        Me.Panel_situacion_edificio_red.TabIndex = 57
        '
        'Panel_situacion_red_alcantarillado
        '
        Me.Panel_situacion_red_alcantarillado.AutoScroll = True
        Me.Panel_situacion_red_alcantarillado.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_situacion_red_alcantarillado.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_situacion_red_alcantarillado.Location = New System.Drawing.Point(8, 24)
        Me.Panel_situacion_red_alcantarillado.Name = "Panel_situacion_red_alcantarillado"
        Me.Panel_situacion_red_alcantarillado.Size = New System.Drawing.Size(384, 248)
        Me.Panel_situacion_red_alcantarillado.TabIndex = 56
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Panel_efluentes_evacuar)
        Me.Panel2.Controls.Add(Me.Panel_Normativa)
        Me.Panel2.Controls.Add(Me.Label_Normativa)
        Me.Panel2.Controls.Add(Me.Label_aguas_pluviales)
        Me.Panel2.Controls.Add(Me.Panel_aguas_pluviales)
        Me.Panel2.Controls.Add(Me.Label_efluentes)
        Me.Panel2.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel2.Location = New System.Drawing.Point(8, 32)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(816, 528)
        Me.Panel2.TabIndex = 37
        '
        'Panel_efluentes_evacuar
        '
        Me.Panel_efluentes_evacuar.AutoScroll = True
        Me.Panel_efluentes_evacuar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_efluentes_evacuar.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_efluentes_evacuar.Location = New System.Drawing.Point(8, 24)
        Me.Panel_efluentes_evacuar.Name = "Panel_efluentes_evacuar"
        Me.Panel_efluentes_evacuar.Size = New System.Drawing.Size(384, 200)
        Me.Panel_efluentes_evacuar.TabIndex = 58
        '
        'Panel_Normativa
        '
        Me.Panel_Normativa.AutoScroll = True
        Me.Panel_Normativa.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_Normativa.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_Normativa.Location = New System.Drawing.Point(8, 384)
        Me.Panel_Normativa.Name = "Panel_Normativa"
        Me.Panel_Normativa.Size = New System.Drawing.Size(384, 88)
        Me.Panel_Normativa.TabIndex = 63
        '
        'Label_Normativa
        '
        Me.Label_Normativa.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Normativa.Location = New System.Drawing.Point(16, 360)
        Me.Label_Normativa.Name = "Label_Normativa"
        Me.Label_Normativa.Size = New System.Drawing.Size(320, 16)
        Me.Label_Normativa.TabIndex = 62
        Me.Label_Normativa.Text = "Normativa"
        '
        'Label_aguas_pluviales
        '
        Me.Label_aguas_pluviales.Location = New System.Drawing.Point(16, 232)
        Me.Label_aguas_pluviales.Name = "Label_aguas_pluviales"
        Me.Label_aguas_pluviales.Size = New System.Drawing.Size(488, 16)
        Me.Label_aguas_pluviales.TabIndex = 61
        Me.Label_aguas_pluviales.Text = "Las aguas pluviales no presentan problemas de contaminación y pueden ser:"
        '
        'Panel_aguas_pluviales
        '
        Me.Panel_aguas_pluviales.AutoScroll = True
        Me.Panel_aguas_pluviales.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_aguas_pluviales.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_aguas_pluviales.Location = New System.Drawing.Point(8, 256)
        Me.Panel_aguas_pluviales.Name = "Panel_aguas_pluviales"
        Me.Panel_aguas_pluviales.Size = New System.Drawing.Size(384, 88)
        Me.Panel_aguas_pluviales.TabIndex = 60
        '
        'Label_efluentes
        '
        Me.Label_efluentes.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_efluentes.Location = New System.Drawing.Point(16, 0)
        Me.Label_efluentes.Name = "Label_efluentes"
        Me.Label_efluentes.Size = New System.Drawing.Size(320, 32)
        Me.Label_efluentes.TabIndex = 59
        Me.Label_efluentes.Text = "Efluentes a evacuar y sus características"
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.Panel_desc_inst_materiales)
        Me.Panel3.Controls.Add(Me.Panel_descrip_instalacion)
        Me.Panel3.Controls.Add(Me.Label_materiales)
        Me.Panel3.Controls.Add(Me.LabelDescripcion)
        Me.Panel3.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel3.Location = New System.Drawing.Point(8, 32)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(816, 528)
        Me.Panel3.TabIndex = 38
        '
        'Panel_desc_inst_materiales
        '
        Me.Panel_desc_inst_materiales.AutoScroll = True
        Me.Panel_desc_inst_materiales.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_desc_inst_materiales.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_desc_inst_materiales.Location = New System.Drawing.Point(8, 248)
        Me.Panel_desc_inst_materiales.Name = "Panel_desc_inst_materiales"
        Me.Panel_desc_inst_materiales.Size = New System.Drawing.Size(384, 184)
        Me.Panel_desc_inst_materiales.TabIndex = 62
        '
        'Panel_descrip_instalacion
        '
        Me.Panel_descrip_instalacion.AutoScroll = True
        Me.Panel_descrip_instalacion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_descrip_instalacion.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_descrip_instalacion.Location = New System.Drawing.Point(8, 24)
        Me.Panel_descrip_instalacion.Name = "Panel_descrip_instalacion"
        Me.Panel_descrip_instalacion.Size = New System.Drawing.Size(384, 204)
        Me.Panel_descrip_instalacion.TabIndex = 61
        '
        'Label_materiales
        '
        Me.Label_materiales.BackColor = System.Drawing.Color.White
        Me.Label_materiales.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label_materiales.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_materiales.Location = New System.Drawing.Point(16, 232)
        Me.Label_materiales.Name = "Label_materiales"
        Me.Label_materiales.Size = New System.Drawing.Size(240, 16)
        Me.Label_materiales.TabIndex = 7
        Me.Label_materiales.Text = "Materiales empleados en la instalación."
        '
        'LabelDescripcion
        '
        Me.LabelDescripcion.BackColor = System.Drawing.Color.White
        Me.LabelDescripcion.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDescripcion.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelDescripcion.Location = New System.Drawing.Point(16, 8)
        Me.LabelDescripcion.Name = "LabelDescripcion"
        Me.LabelDescripcion.Size = New System.Drawing.Size(232, 16)
        Me.LabelDescripcion.TabIndex = 0
        Me.LabelDescripcion.Text = "Descripción de la instalación"
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.Panel_juntas_tubos)
        Me.Panel4.Controls.Add(Me.Label_juntas_tubos)
        Me.Panel4.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel4.Location = New System.Drawing.Point(8, 32)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(816, 528)
        Me.Panel4.TabIndex = 39
        '
        'Panel_juntas_tubos
        '
        Me.Panel_juntas_tubos.AutoScroll = True
        Me.Panel_juntas_tubos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_juntas_tubos.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_juntas_tubos.Location = New System.Drawing.Point(8, 80)
        Me.Panel_juntas_tubos.Name = "Panel_juntas_tubos"
        Me.Panel_juntas_tubos.Size = New System.Drawing.Size(384, 304)
        Me.Panel_juntas_tubos.TabIndex = 62
        '
        'Label_juntas_tubos
        '
        Me.Label_juntas_tubos.BackColor = System.Drawing.Color.White
        Me.Label_juntas_tubos.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label_juntas_tubos.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_juntas_tubos.Location = New System.Drawing.Point(16, 40)
        Me.Label_juntas_tubos.Name = "Label_juntas_tubos"
        Me.Label_juntas_tubos.Size = New System.Drawing.Size(208, 16)
        Me.Label_juntas_tubos.TabIndex = 20
        Me.Label_juntas_tubos.Text = "Las juntas de los tubos serán  :"
        '
        'Panel_pequena_evacuacion
        '
        Me.Panel_pequena_evacuacion.AutoScroll = True
        Me.Panel_pequena_evacuacion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_pequena_evacuacion.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_pequena_evacuacion.Location = New System.Drawing.Point(8, 32)
        Me.Panel_pequena_evacuacion.Name = "Panel_pequena_evacuacion"
        Me.Panel_pequena_evacuacion.Size = New System.Drawing.Size(384, 464)
        Me.Panel_pequena_evacuacion.TabIndex = 64
        '
        'Label_red_pequenha_evacuacion
        '
        Me.Label_red_pequenha_evacuacion.BackColor = System.Drawing.Color.White
        Me.Label_red_pequenha_evacuacion.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label_red_pequenha_evacuacion.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_red_pequenha_evacuacion.Location = New System.Drawing.Point(8, 8)
        Me.Label_red_pequenha_evacuacion.Name = "Label_red_pequenha_evacuacion"
        Me.Label_red_pequenha_evacuacion.Size = New System.Drawing.Size(512, 16)
        Me.Label_red_pequenha_evacuacion.TabIndex = 63
        Me.Label_red_pequenha_evacuacion.Text = "En la red de pequeña evacuación se han seguido los siguientes criterios de diseño" & _
            ":"
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.Panel_red_bajantes)
        Me.Panel6.Controls.Add(Me.Label_red_bajantes_diseno)
        Me.Panel6.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel6.Location = New System.Drawing.Point(8, 32)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(816, 528)
        Me.Panel6.TabIndex = 40
        '
        'Panel_red_bajantes
        '
        Me.Panel_red_bajantes.AutoScroll = True
        Me.Panel_red_bajantes.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_red_bajantes.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_red_bajantes.Location = New System.Drawing.Point(8, 88)
        Me.Panel_red_bajantes.Name = "Panel_red_bajantes"
        Me.Panel_red_bajantes.Size = New System.Drawing.Size(384, 256)
        Me.Panel_red_bajantes.TabIndex = 66
        '
        'Label_red_bajantes_diseno
        '
        Me.Label_red_bajantes_diseno.Location = New System.Drawing.Point(16, 48)
        Me.Label_red_bajantes_diseno.Name = "Label_red_bajantes_diseno"
        Me.Label_red_bajantes_diseno.Size = New System.Drawing.Size(464, 24)
        Me.Label_red_bajantes_diseno.TabIndex = 67
        Me.Label_red_bajantes_diseno.Text = "En la red de bajantes se han seguido los siguientes criterios de diseño"
        '
        'Panel_red_colectores
        '
        Me.Panel_red_colectores.AutoScroll = True
        Me.Panel_red_colectores.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_red_colectores.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_red_colectores.Location = New System.Drawing.Point(8, 24)
        Me.Panel_red_colectores.Name = "Panel_red_colectores"
        Me.Panel_red_colectores.Size = New System.Drawing.Size(384, 480)
        Me.Panel_red_colectores.TabIndex = 68
        '
        'Label_red_colectores_diseno
        '
        Me.Label_red_colectores_diseno.Location = New System.Drawing.Point(16, 8)
        Me.Label_red_colectores_diseno.Name = "Label_red_colectores_diseno"
        Me.Label_red_colectores_diseno.Size = New System.Drawing.Size(464, 16)
        Me.Label_red_colectores_diseno.TabIndex = 69
        Me.Label_red_colectores_diseno.Text = "En la red de colectores se han seguido los siguientes criterios de diseño"
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.Label1)
        Me.Panel8.Controls.Add(Me.Panel_red_colectores_diseno_2)
        Me.Panel8.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel8.Location = New System.Drawing.Point(8, 32)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(816, 528)
        Me.Panel8.TabIndex = 41
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 40)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(536, 24)
        Me.Label1.TabIndex = 71
        Me.Label1.Text = "En la red de colectores se han seguido los siguientes criterios de diseño (contin" & _
            "uacion)"
        '
        'Panel_red_colectores_diseno_2
        '
        Me.Panel_red_colectores_diseno_2.AutoScroll = True
        Me.Panel_red_colectores_diseno_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_red_colectores_diseno_2.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_red_colectores_diseno_2.Location = New System.Drawing.Point(8, 72)
        Me.Panel_red_colectores_diseno_2.Name = "Panel_red_colectores_diseno_2"
        Me.Panel_red_colectores_diseno_2.Size = New System.Drawing.Size(384, 240)
        Me.Panel_red_colectores_diseno_2.TabIndex = 70
        '
        'Label_dimensionado_bajantes
        '
        Me.Label_dimensionado_bajantes.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_dimensionado_bajantes.Location = New System.Drawing.Point(16, 24)
        Me.Label_dimensionado_bajantes.Name = "Label_dimensionado_bajantes"
        Me.Label_dimensionado_bajantes.Size = New System.Drawing.Size(312, 24)
        Me.Label_dimensionado_bajantes.TabIndex = 73
        Me.Label_dimensionado_bajantes.Text = "Dimensionado de bajantes"
        '
        'Panel_dimensionado_bajantes
        '
        Me.Panel_dimensionado_bajantes.AutoScroll = True
        Me.Panel_dimensionado_bajantes.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_dimensionado_bajantes.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_dimensionado_bajantes.Location = New System.Drawing.Point(8, 48)
        Me.Panel_dimensionado_bajantes.Name = "Panel_dimensionado_bajantes"
        Me.Panel_dimensionado_bajantes.Size = New System.Drawing.Size(384, 160)
        Me.Panel_dimensionado_bajantes.TabIndex = 72
        '
        'Panel9
        '
        Me.Panel9.Controls.Add(Me.Panel_dimensionado_colectores)
        Me.Panel9.Controls.Add(Me.Label_dimensionado_colectores)
        Me.Panel9.Controls.Add(Me.Label_dimensionado_bajantes)
        Me.Panel9.Controls.Add(Me.Panel_dimensionado_bajantes)
        Me.Panel9.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel9.Location = New System.Drawing.Point(8, 32)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(816, 528)
        Me.Panel9.TabIndex = 42
        '
        'Panel_dimensionado_colectores
        '
        Me.Panel_dimensionado_colectores.AutoScroll = True
        Me.Panel_dimensionado_colectores.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_dimensionado_colectores.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_dimensionado_colectores.Location = New System.Drawing.Point(8, 240)
        Me.Panel_dimensionado_colectores.Name = "Panel_dimensionado_colectores"
        Me.Panel_dimensionado_colectores.Size = New System.Drawing.Size(384, 224)
        Me.Panel_dimensionado_colectores.TabIndex = 71
        '
        'Label_dimensionado_colectores
        '
        Me.Label_dimensionado_colectores.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_dimensionado_colectores.Location = New System.Drawing.Point(16, 216)
        Me.Label_dimensionado_colectores.Name = "Label_dimensionado_colectores"
        Me.Label_dimensionado_colectores.Size = New System.Drawing.Size(248, 24)
        Me.Label_dimensionado_colectores.TabIndex = 16
        Me.Label_dimensionado_colectores.Text = "Dimensionado de colectores"
        '
        'Panel_dimensionado_elem_especiales
        '
        Me.Panel_dimensionado_elem_especiales.AutoScroll = True
        Me.Panel_dimensionado_elem_especiales.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_dimensionado_elem_especiales.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_dimensionado_elem_especiales.Location = New System.Drawing.Point(8, 40)
        Me.Panel_dimensionado_elem_especiales.Name = "Panel_dimensionado_elem_especiales"
        Me.Panel_dimensionado_elem_especiales.Size = New System.Drawing.Size(384, 248)
        Me.Panel_dimensionado_elem_especiales.TabIndex = 73
        '
        'Label_dimensionado_elem_especiales
        '
        Me.Label_dimensionado_elem_especiales.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_dimensionado_elem_especiales.Location = New System.Drawing.Point(16, 16)
        Me.Label_dimensionado_elem_especiales.Name = "Label_dimensionado_elem_especiales"
        Me.Label_dimensionado_elem_especiales.Size = New System.Drawing.Size(336, 24)
        Me.Label_dimensionado_elem_especiales.TabIndex = 72
        Me.Label_dimensionado_elem_especiales.Text = "Dimensionado de elementos especiales"
        '
        'Panel10
        '
        Me.Panel10.Controls.Add(Me.Label_dimensionado_elem_especiales)
        Me.Panel10.Controls.Add(Me.Panel_dimensionado_elem_especiales)
        Me.Panel10.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel10.Location = New System.Drawing.Point(8, 32)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(816, 528)
        Me.Panel10.TabIndex = 43
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.Panel_red_colectores)
        Me.Panel7.Controls.Add(Me.Label_red_colectores_diseno)
        Me.Panel7.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel7.Location = New System.Drawing.Point(8, 32)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(816, 528)
        Me.Panel7.TabIndex = 44
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.Label_red_pequenha_evacuacion)
        Me.Panel5.Controls.Add(Me.Panel_pequena_evacuacion)
        Me.Panel5.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel5.Location = New System.Drawing.Point(8, 32)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(816, 528)
        Me.Panel5.TabIndex = 45
        '
        'Panel11
        '
        Me.Panel11.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel11.Location = New System.Drawing.Point(8, 32)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(816, 528)
        Me.Panel11.TabIndex = 46
        Me.Panel11.Visible = False
        '
        'Lkl_Anterior
        '
        Me.Lkl_Anterior.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Lkl_Anterior.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Lkl_Anterior.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Lkl_Anterior.Location = New System.Drawing.Point(14, 596)
        Me.Lkl_Anterior.Name = "Lkl_Anterior"
        Me.Lkl_Anterior.Size = New System.Drawing.Size(112, 16)
        Me.Lkl_Anterior.TabIndex = 47
        Me.Lkl_Anterior.TabStop = True
        Me.Lkl_Anterior.Text = "&Anterior"
        Me.Lkl_Anterior.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lkl_Seguinte
        '
        Me.Lkl_Seguinte.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Lkl_Seguinte.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Lkl_Seguinte.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Lkl_Seguinte.Location = New System.Drawing.Point(150, 596)
        Me.Lkl_Seguinte.Name = "Lkl_Seguinte"
        Me.Lkl_Seguinte.Size = New System.Drawing.Size(112, 16)
        Me.Lkl_Seguinte.TabIndex = 48
        Me.Lkl_Seguinte.TabStop = True
        Me.Lkl_Seguinte.Text = "&Siguiente"
        Me.Lkl_Seguinte.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'WinRoundPanel1
        '
        Me.WinRoundPanel1.AnchoBorde = 1
        Me.WinRoundPanel1.BackColor = System.Drawing.Color.Transparent
        Me.WinRoundPanel1.Controls.Add(Me.WinButton3)
        Me.WinRoundPanel1.Controls.Add(Me.WinButton2)
        Me.WinRoundPanel1.Controls.Add(Me.WinButton1)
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
        Me.WinRoundPanel1.TabIndex = 49
        '
        'WinButton3
        '
        Me.WinButton3.BackColor = System.Drawing.Color.White
        Me.WinButton3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WinButton3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinButton3.Location = New System.Drawing.Point(6, 6)
        Me.WinButton3.Name = "WinButton3"
        Me.WinButton3.Size = New System.Drawing.Size(120, 24)
        Me.WinButton3.TabIndex = 31
        Me.WinButton3.Text = "Finalizar"
        '
        'WinButton2
        '
        Me.WinButton2.BackColor = System.Drawing.Color.White
        Me.WinButton2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WinButton2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinButton2.Location = New System.Drawing.Point(130, 6)
        Me.WinButton2.Name = "WinButton2"
        Me.WinButton2.Size = New System.Drawing.Size(120, 24)
        Me.WinButton2.TabIndex = 30
        Me.WinButton2.Text = "Visualizar"
        '
        'WinButton1
        '
        Me.WinButton1.BackColor = System.Drawing.Color.White
        Me.WinButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WinButton1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinButton1.Location = New System.Drawing.Point(254, 6)
        Me.WinButton1.Name = "WinButton1"
        Me.WinButton1.Size = New System.Drawing.Size(120, 24)
        Me.WinButton1.TabIndex = 29
        Me.WinButton1.Text = "&Grabar"
        '
        'lb_titulo
        '
        Me.lb_titulo.BackColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.lb_titulo.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_titulo.ForeColor = System.Drawing.Color.White
        Me.lb_titulo.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lb_titulo.Location = New System.Drawing.Point(4, 8)
        Me.lb_titulo.Name = "lb_titulo"
        Me.lb_titulo.Size = New System.Drawing.Size(825, 24)
        Me.lb_titulo.TabIndex = 338
        Me.lb_titulo.Text = "Memoria de instalaciones para vivienda unifamiliar. Saneamiento"
        Me.lb_titulo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb_cierra_form
        '
        Me.lb_cierra_form.Image = CType(resources.GetObject("lb_cierra_form.Image"), System.Drawing.Image)
        Me.lb_cierra_form.Location = New System.Drawing.Point(705, 12)
        Me.lb_cierra_form.Name = "lb_cierra_form"
        Me.lb_cierra_form.Size = New System.Drawing.Size(120, 16)
        Me.lb_cierra_form.TabIndex = 340
        '
        'Panel0
        '
        Me.Panel0.Controls.Add(Me.Lbl_P06_01)
        Me.Panel0.Controls.Add(Me.TPanel)
        Me.Panel0.Controls.Add(Me.Gbx_tipo_justificacion)
        Me.Panel0.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Panel0.Location = New System.Drawing.Point(8, 32)
        Me.Panel0.Name = "Panel0"
        Me.Panel0.Size = New System.Drawing.Size(816, 528)
        Me.Panel0.TabIndex = 11
        '
        'Lbl_P06_01
        '
        Me.Lbl_P06_01.BackColor = System.Drawing.Color.White
        Me.Lbl_P06_01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_P06_01.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P06_01.ForeColor = System.Drawing.Color.Black
        Me.Lbl_P06_01.Location = New System.Drawing.Point(45, 8)
        Me.Lbl_P06_01.Name = "Lbl_P06_01"
        Me.Lbl_P06_01.Size = New System.Drawing.Size(723, 40)
        Me.Lbl_P06_01.TabIndex = 321
        Me.Lbl_P06_01.Text = "Saneamiento"
        Me.Lbl_P06_01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.TextControl_011.Location = New System.Drawing.Point(0, 0)
        Me.TextControl_011.Name = "TextControl_011"
        Me.TextControl_011.Size = New System.Drawing.Size(725, 384)
        Me.TextControl_011.TabIndex = 10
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
        Me.Radio_01_texto.Size = New System.Drawing.Size(656, 20)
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
        Me.Pnl_08_invisible.TabIndex = 370
        '
        'TextControl_08_invisible
        '
        Me.TextControl_08_invisible.Location = New System.Drawing.Point(104, 56)
        Me.TextControl_08_invisible.Name = "TextControl_08_invisible"
        Me.TextControl_08_invisible.Size = New System.Drawing.Size(648, 136)
        Me.TextControl_08_invisible.TabIndex = 0
        '
        'frm_instal_saneamiento
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(833, 632)
        Me.Controls.Add(Me.lb_cierra_form)
        Me.Controls.Add(Me.lb_titulo)
        Me.Controls.Add(Me.WinRoundPanel1)
        Me.Controls.Add(Me.Lkl_Seguinte)
        Me.Controls.Add(Me.Lkl_Anterior)
        Me.Controls.Add(Me.progressCaracteristicas)
        Me.Controls.Add(Me.Panel10)
        Me.Controls.Add(Me.Panel9)
        Me.Controls.Add(Me.Panel8)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel0)
        Me.Controls.Add(Me.Pnl_08_invisible)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.Panel11)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Id_Form = 34
        Me.Location = New System.Drawing.Point(100, 186)
        Me.Name = "frm_instal_saneamiento"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "frm_instal_saneamiento"
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.WinRoundPanel1.ResumeLayout(False)
        Me.Panel0.ResumeLayout(False)
        Me.TPanel.ResumeLayout(False)
        Me.Gbx_tipo_justificacion.ResumeLayout(False)
        Me.Pnl_08_invisible.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
