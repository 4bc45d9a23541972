<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_instal_cpi
    Inherits formulario_resx.form_resx

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frm_instal_cpi))
        Me.Panel_vivienda = New System.Windows.Forms.Panel
        Me.Panel_inst_termicas = New System.Windows.Forms.Panel
        Me.progressCaracteristicas = New controles.BarraProgreso
        Me.Lkl_Seguinte = New System.Windows.Forms.LinkLabel
        Me.Lkl_Anterior = New System.Windows.Forms.LinkLabel
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Control_ir_a_01 = New controles.Control_ir_a
        Me.lb_sup_info = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.WinPanel2 = New System.Windows.Forms.Panel
        Me.lb_sup_construida = New System.Windows.Forms.Label
        Me.lb_sup_util = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Panel_superficie = New System.Windows.Forms.Panel
        Me.Label_descripcion = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.Panel_descripcion_vivienda = New System.Windows.Forms.Panel
        Me.Label_inst_termicas = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Label_orig_alt_evac = New System.Windows.Forms.Label
        Me.Label_origen_evac = New System.Windows.Forms.Label
        Me.Label_estruct_portante = New System.Windows.Forms.Label
        Me.Panel_origen_evacuacion = New System.Windows.Forms.Panel
        Me.Panel_estructura_portante = New System.Windows.Forms.Panel
        Me.Label_altura_asc = New System.Windows.Forms.Label
        Me.Panel_altura_ascendente = New System.Windows.Forms.Panel
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Panel_altura_desc = New System.Windows.Forms.Panel
        Me.Label_sectores_de_incendio = New System.Windows.Forms.Label
        Me.Panel_justif_est_fuego = New System.Windows.Forms.Panel
        Me.Panel_sector_incendio = New System.Windows.Forms.Panel
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Label_justificacion_estabilidad_fuego = New System.Windows.Forms.Label
        Me.Panel_instalaciones_proteccion = New System.Windows.Forms.Panel
        Me.Panel_recorridos_evacuacion = New System.Windows.Forms.Panel
        Me.LabelRecorridos_evacuacion = New System.Windows.Forms.Label
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.LabelInst_proteccion_fuego = New System.Windows.Forms.Label
        Me.WinButton1 = New System.Windows.Forms.Button
        Me.Buttonvisualizar = New System.Windows.Forms.Button
        Me.WinButton2 = New System.Windows.Forms.Button
        Me.WinRoundPanel1 = New controles.PanelRedondeado
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.lb_titulo = New System.Windows.Forms.Label
        Me.lb_cierra_form = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Panel0 = New System.Windows.Forms.Panel
        Me.Lbl_P06_01 = New System.Windows.Forms.Label
        Me.TPanel = New controles.TransPanel(Me.components)
        Me.TextControl_011 = New controles.TextControl_01
        Me.Gbx_tipo_justificacion = New controles.Groupb
        Me.Label4 = New System.Windows.Forms.Label
        Me.Radio_01_asistencia = New controles.control_radio_flat
        Me.Radio_01_texto = New controles.control_radio_flat
        Me.Pnl_08_invisible = New System.Windows.Forms.Panel
        Me.TextControl_08_invisible = New controles.TextControl_01
        Me.Panel1.SuspendLayout()
        Me.WinPanel2.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.WinRoundPanel1.SuspendLayout()
        Me.Panel0.SuspendLayout()
        Me.TPanel.SuspendLayout()
        Me.Gbx_tipo_justificacion.SuspendLayout()
        Me.Pnl_08_invisible.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel_vivienda
        '
        Me.Panel_vivienda.AutoScroll = True
        Me.Panel_vivienda.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_vivienda.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_vivienda.Location = New System.Drawing.Point(8, 248)
        Me.Panel_vivienda.Name = "Panel_vivienda"
        Me.Panel_vivienda.Size = New System.Drawing.Size(384, 128)
        Me.Panel_vivienda.TabIndex = 41
        '
        'Panel_inst_termicas
        '
        Me.Panel_inst_termicas.AutoScroll = True
        Me.Panel_inst_termicas.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_inst_termicas.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_inst_termicas.Location = New System.Drawing.Point(8, 344)
        Me.Panel_inst_termicas.Name = "Panel_inst_termicas"
        Me.Panel_inst_termicas.Size = New System.Drawing.Size(384, 152)
        Me.Panel_inst_termicas.TabIndex = 43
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
        Me.progressCaracteristicas.TabIndex = 46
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
        Me.Lkl_Seguinte.Text = "Siguiente"
        Me.Lkl_Seguinte.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.Lkl_Anterior.Text = "Anterior"
        Me.Lkl_Anterior.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Control_ir_a_01)
        Me.Panel1.Controls.Add(Me.lb_sup_info)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.WinPanel2)
        Me.Panel1.Controls.Add(Me.Panel_superficie)
        Me.Panel1.Controls.Add(Me.Label_descripcion)
        Me.Panel1.Controls.Add(Me.Panel_vivienda)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Panel1.Location = New System.Drawing.Point(8, 38)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(818, 520)
        Me.Panel1.TabIndex = 49
        '
        'Control_ir_a_01
        '
        Me.Control_ir_a_01.BackColor = System.Drawing.Color.White
        Me.Control_ir_a_01.CorDeFondo = System.Drawing.Color.White
        Me.Control_ir_a_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_ir_a_01.Location = New System.Drawing.Point(432, 128)
        Me.Control_ir_a_01.Name = "Control_ir_a_01"
        Me.Control_ir_a_01.Size = New System.Drawing.Size(32, 28)
        Me.Control_ir_a_01.TabIndex = 368
        '
        'lb_sup_info
        '
        Me.lb_sup_info.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_sup_info.Location = New System.Drawing.Point(464, 128)
        Me.lb_sup_info.Name = "lb_sup_info"
        Me.lb_sup_info.Size = New System.Drawing.Size(332, 28)
        Me.lb_sup_info.TabIndex = 115
        Me.lb_sup_info.Text = "Estas superficies se obtienen del programa de necesidades, pulse en la imagen par" & _
            "a modificar datos"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(472, 80)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 113
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Visible = False
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(536, 80)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(248, 32)
        Me.Label6.TabIndex = 54
        Me.Label6.Text = "Estas superficies se obtienen del programa de necesidades y superficies"
        Me.Label6.Visible = False
        '
        'WinPanel2
        '
        Me.WinPanel2.AutoScroll = True
        Me.WinPanel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WinPanel2.Controls.Add(Me.lb_sup_construida)
        Me.WinPanel2.Controls.Add(Me.lb_sup_util)
        Me.WinPanel2.Controls.Add(Me.Label2)
        Me.WinPanel2.Controls.Add(Me.Label1)
        Me.WinPanel2.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinPanel2.Location = New System.Drawing.Point(8, 96)
        Me.WinPanel2.Name = "WinPanel2"
        Me.WinPanel2.Size = New System.Drawing.Size(384, 120)
        Me.WinPanel2.TabIndex = 53
        '
        'lb_sup_construida
        '
        Me.lb_sup_construida.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lb_sup_construida.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_sup_construida.Location = New System.Drawing.Point(28, 84)
        Me.lb_sup_construida.Name = "lb_sup_construida"
        Me.lb_sup_construida.Size = New System.Drawing.Size(208, 24)
        Me.lb_sup_construida.TabIndex = 4
        Me.lb_sup_construida.Text = "0"
        Me.lb_sup_construida.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb_sup_util
        '
        Me.lb_sup_util.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lb_sup_util.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_sup_util.Location = New System.Drawing.Point(28, 28)
        Me.lb_sup_util.Name = "lb_sup_util"
        Me.lb_sup_util.Size = New System.Drawing.Size(208, 24)
        Me.lb_sup_util.TabIndex = 3
        Me.lb_sup_util.Text = "0"
        Me.lb_sup_util.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(8, 64)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(208, 16)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Superficie construída (m²)"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(208, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Superficie útil (m²)"
        '
        'Panel_superficie
        '
        Me.Panel_superficie.AutoScroll = True
        Me.Panel_superficie.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_superficie.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_superficie.Location = New System.Drawing.Point(400, 32)
        Me.Panel_superficie.Name = "Panel_superficie"
        Me.Panel_superficie.Size = New System.Drawing.Size(384, 40)
        Me.Panel_superficie.TabIndex = 52
        Me.Panel_superficie.Visible = False
        '
        'Label_descripcion
        '
        Me.Label_descripcion.BackColor = System.Drawing.Color.White
        Me.Label_descripcion.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_descripcion.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_descripcion.Location = New System.Drawing.Point(8, 48)
        Me.Label_descripcion.Name = "Label_descripcion"
        Me.Label_descripcion.Size = New System.Drawing.Size(192, 16)
        Me.Label_descripcion.TabIndex = 51
        Me.Label_descripcion.Text = "Descripción del edificio"
        '
        'Button1
        '
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Location = New System.Drawing.Point(456, 184)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(152, 32)
        Me.Button1.TabIndex = 5
        Me.Button1.Text = "Modificar superficies"
        Me.Button1.Visible = False
        '
        'Panel_descripcion_vivienda
        '
        Me.Panel_descripcion_vivienda.AutoScroll = True
        Me.Panel_descripcion_vivienda.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_descripcion_vivienda.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_descripcion_vivienda.Location = New System.Drawing.Point(8, 40)
        Me.Panel_descripcion_vivienda.Name = "Panel_descripcion_vivienda"
        Me.Panel_descripcion_vivienda.Size = New System.Drawing.Size(384, 232)
        Me.Panel_descripcion_vivienda.TabIndex = 53
        '
        'Label_inst_termicas
        '
        Me.Label_inst_termicas.Location = New System.Drawing.Point(8, 320)
        Me.Label_inst_termicas.Name = "Label_inst_termicas"
        Me.Label_inst_termicas.Size = New System.Drawing.Size(144, 16)
        Me.Label_inst_termicas.TabIndex = 54
        Me.Label_inst_termicas.Text = "Instalaciones térmicas"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Label_inst_termicas)
        Me.Panel2.Controls.Add(Me.Panel_inst_termicas)
        Me.Panel2.Controls.Add(Me.Panel_descripcion_vivienda)
        Me.Panel2.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Panel2.Location = New System.Drawing.Point(8, 38)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(818, 520)
        Me.Panel2.TabIndex = 50
        '
        'Label_orig_alt_evac
        '
        Me.Label_orig_alt_evac.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_orig_alt_evac.Location = New System.Drawing.Point(8, 96)
        Me.Label_orig_alt_evac.Name = "Label_orig_alt_evac"
        Me.Label_orig_alt_evac.Size = New System.Drawing.Size(240, 24)
        Me.Label_orig_alt_evac.TabIndex = 54
        Me.Label_orig_alt_evac.Text = "Origen y altura de evacuación "
        '
        'Label_origen_evac
        '
        Me.Label_origen_evac.Location = New System.Drawing.Point(24, 120)
        Me.Label_origen_evac.Name = "Label_origen_evac"
        Me.Label_origen_evac.Size = New System.Drawing.Size(232, 16)
        Me.Label_origen_evac.TabIndex = 52
        Me.Label_origen_evac.Text = "Origen de evacuación"
        '
        'Label_estruct_portante
        '
        Me.Label_estruct_portante.Location = New System.Drawing.Point(16, 4)
        Me.Label_estruct_portante.Name = "Label_estruct_portante"
        Me.Label_estruct_portante.Size = New System.Drawing.Size(248, 16)
        Me.Label_estruct_portante.TabIndex = 51
        Me.Label_estruct_portante.Text = "La estructura portante del edificio es :"
        '
        'Panel_origen_evacuacion
        '
        Me.Panel_origen_evacuacion.AutoScroll = True
        Me.Panel_origen_evacuacion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_origen_evacuacion.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_origen_evacuacion.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Panel_origen_evacuacion.Location = New System.Drawing.Point(8, 136)
        Me.Panel_origen_evacuacion.Name = "Panel_origen_evacuacion"
        Me.Panel_origen_evacuacion.Size = New System.Drawing.Size(384, 172)
        Me.Panel_origen_evacuacion.TabIndex = 47
        '
        'Panel_estructura_portante
        '
        Me.Panel_estructura_portante.AutoScroll = True
        Me.Panel_estructura_portante.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_estructura_portante.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_estructura_portante.Location = New System.Drawing.Point(8, 20)
        Me.Panel_estructura_portante.Name = "Panel_estructura_portante"
        Me.Panel_estructura_portante.Size = New System.Drawing.Size(384, 72)
        Me.Panel_estructura_portante.TabIndex = 45
        '
        'Label_altura_asc
        '
        Me.Label_altura_asc.Location = New System.Drawing.Point(24, 376)
        Me.Label_altura_asc.Name = "Label_altura_asc"
        Me.Label_altura_asc.Size = New System.Drawing.Size(240, 16)
        Me.Label_altura_asc.TabIndex = 53
        Me.Label_altura_asc.Text = "Altura descendente"
        '
        'Panel_altura_ascendente
        '
        Me.Panel_altura_ascendente.AutoScroll = True
        Me.Panel_altura_ascendente.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_altura_ascendente.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_altura_ascendente.Location = New System.Drawing.Point(8, 396)
        Me.Panel_altura_ascendente.Name = "Panel_altura_ascendente"
        Me.Panel_altura_ascendente.Size = New System.Drawing.Size(384, 112)
        Me.Panel_altura_ascendente.TabIndex = 49
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.Panel_altura_desc)
        Me.Panel3.Controls.Add(Me.Label_altura_asc)
        Me.Panel3.Controls.Add(Me.Panel_altura_ascendente)
        Me.Panel3.Controls.Add(Me.Panel_origen_evacuacion)
        Me.Panel3.Controls.Add(Me.Label_orig_alt_evac)
        Me.Panel3.Controls.Add(Me.Label_origen_evac)
        Me.Panel3.Controls.Add(Me.Label_estruct_portante)
        Me.Panel3.Controls.Add(Me.Panel_estructura_portante)
        Me.Panel3.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Panel3.Location = New System.Drawing.Point(8, 38)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(818, 520)
        Me.Panel3.TabIndex = 51
        '
        'Panel_altura_desc
        '
        Me.Panel_altura_desc.AutoScroll = True
        Me.Panel_altura_desc.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_altura_desc.Location = New System.Drawing.Point(8, 308)
        Me.Panel_altura_desc.Name = "Panel_altura_desc"
        Me.Panel_altura_desc.Size = New System.Drawing.Size(384, 64)
        Me.Panel_altura_desc.TabIndex = 58
        '
        'Label_sectores_de_incendio
        '
        Me.Label_sectores_de_incendio.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_sectores_de_incendio.Location = New System.Drawing.Point(8, 16)
        Me.Label_sectores_de_incendio.Name = "Label_sectores_de_incendio"
        Me.Label_sectores_de_incendio.Size = New System.Drawing.Size(480, 24)
        Me.Label_sectores_de_incendio.TabIndex = 55
        Me.Label_sectores_de_incendio.Text = "Sectores de incendio  y locales de riesgo especial"
        '
        'Panel_justif_est_fuego
        '
        Me.Panel_justif_est_fuego.AutoScroll = True
        Me.Panel_justif_est_fuego.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_justif_est_fuego.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_justif_est_fuego.Location = New System.Drawing.Point(8, 368)
        Me.Panel_justif_est_fuego.Name = "Panel_justif_est_fuego"
        Me.Panel_justif_est_fuego.Size = New System.Drawing.Size(384, 136)
        Me.Panel_justif_est_fuego.TabIndex = 53
        '
        'Panel_sector_incendio
        '
        Me.Panel_sector_incendio.AutoScroll = True
        Me.Panel_sector_incendio.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_sector_incendio.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_sector_incendio.Location = New System.Drawing.Point(8, 40)
        Me.Panel_sector_incendio.Name = "Panel_sector_incendio"
        Me.Panel_sector_incendio.Size = New System.Drawing.Size(384, 296)
        Me.Panel_sector_incendio.TabIndex = 51
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.Label_justificacion_estabilidad_fuego)
        Me.Panel4.Controls.Add(Me.Panel_justif_est_fuego)
        Me.Panel4.Controls.Add(Me.Panel_sector_incendio)
        Me.Panel4.Controls.Add(Me.Label_sectores_de_incendio)
        Me.Panel4.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Panel4.Location = New System.Drawing.Point(8, 38)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(818, 520)
        Me.Panel4.TabIndex = 52
        '
        'Label_justificacion_estabilidad_fuego
        '
        Me.Label_justificacion_estabilidad_fuego.Location = New System.Drawing.Point(8, 344)
        Me.Label_justificacion_estabilidad_fuego.Name = "Label_justificacion_estabilidad_fuego"
        Me.Label_justificacion_estabilidad_fuego.Size = New System.Drawing.Size(240, 16)
        Me.Label_justificacion_estabilidad_fuego.TabIndex = 56
        Me.Label_justificacion_estabilidad_fuego.Text = "Justificación de estabilidad al fuego"
        '
        'Panel_instalaciones_proteccion
        '
        Me.Panel_instalaciones_proteccion.AutoScroll = True
        Me.Panel_instalaciones_proteccion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_instalaciones_proteccion.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_instalaciones_proteccion.Location = New System.Drawing.Point(8, 256)
        Me.Panel_instalaciones_proteccion.Name = "Panel_instalaciones_proteccion"
        Me.Panel_instalaciones_proteccion.Size = New System.Drawing.Size(384, 248)
        Me.Panel_instalaciones_proteccion.TabIndex = 58
        '
        'Panel_recorridos_evacuacion
        '
        Me.Panel_recorridos_evacuacion.AutoScroll = True
        Me.Panel_recorridos_evacuacion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_recorridos_evacuacion.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_recorridos_evacuacion.Location = New System.Drawing.Point(8, 32)
        Me.Panel_recorridos_evacuacion.Name = "Panel_recorridos_evacuacion"
        Me.Panel_recorridos_evacuacion.Size = New System.Drawing.Size(384, 184)
        Me.Panel_recorridos_evacuacion.TabIndex = 55
        '
        'LabelRecorridos_evacuacion
        '
        Me.LabelRecorridos_evacuacion.BackColor = System.Drawing.Color.White
        Me.LabelRecorridos_evacuacion.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRecorridos_evacuacion.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelRecorridos_evacuacion.Location = New System.Drawing.Point(24, 8)
        Me.LabelRecorridos_evacuacion.Name = "LabelRecorridos_evacuacion"
        Me.LabelRecorridos_evacuacion.Size = New System.Drawing.Size(216, 24)
        Me.LabelRecorridos_evacuacion.TabIndex = 36
        Me.LabelRecorridos_evacuacion.Text = "Recorridos de evacuación"
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.Panel_instalaciones_proteccion)
        Me.Panel5.Controls.Add(Me.LabelInst_proteccion_fuego)
        Me.Panel5.Controls.Add(Me.Panel_recorridos_evacuacion)
        Me.Panel5.Controls.Add(Me.LabelRecorridos_evacuacion)
        Me.Panel5.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Panel5.Location = New System.Drawing.Point(8, 38)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(818, 520)
        Me.Panel5.TabIndex = 53
        '
        'LabelInst_proteccion_fuego
        '
        Me.LabelInst_proteccion_fuego.BackColor = System.Drawing.Color.White
        Me.LabelInst_proteccion_fuego.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelInst_proteccion_fuego.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelInst_proteccion_fuego.Location = New System.Drawing.Point(24, 224)
        Me.LabelInst_proteccion_fuego.Name = "LabelInst_proteccion_fuego"
        Me.LabelInst_proteccion_fuego.Size = New System.Drawing.Size(360, 24)
        Me.LabelInst_proteccion_fuego.TabIndex = 59
        Me.LabelInst_proteccion_fuego.Text = "Instalaciones de protección contra el fuego"
        '
        'WinButton1
        '
        Me.WinButton1.BackColor = System.Drawing.Color.White
        Me.WinButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WinButton1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinButton1.ForeColor = System.Drawing.Color.Black
        Me.WinButton1.Location = New System.Drawing.Point(254, 6)
        Me.WinButton1.Name = "WinButton1"
        Me.WinButton1.Size = New System.Drawing.Size(120, 24)
        Me.WinButton1.TabIndex = 55
        Me.WinButton1.Text = "Grabar"
        '
        'Buttonvisualizar
        '
        Me.Buttonvisualizar.BackColor = System.Drawing.Color.White
        Me.Buttonvisualizar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Buttonvisualizar.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Buttonvisualizar.ForeColor = System.Drawing.Color.Black
        Me.Buttonvisualizar.Location = New System.Drawing.Point(130, 6)
        Me.Buttonvisualizar.Name = "Buttonvisualizar"
        Me.Buttonvisualizar.Size = New System.Drawing.Size(120, 24)
        Me.Buttonvisualizar.TabIndex = 54
        Me.Buttonvisualizar.Text = "Visualizar"
        '
        'WinButton2
        '
        Me.WinButton2.BackColor = System.Drawing.Color.White
        Me.WinButton2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WinButton2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinButton2.ForeColor = System.Drawing.Color.Black
        Me.WinButton2.Location = New System.Drawing.Point(6, 6)
        Me.WinButton2.Name = "WinButton2"
        Me.WinButton2.Size = New System.Drawing.Size(120, 24)
        Me.WinButton2.TabIndex = 58
        Me.WinButton2.Text = "Finalizar"
        '
        'WinRoundPanel1
        '
        Me.WinRoundPanel1.AnchoBorde = 1
        Me.WinRoundPanel1.BackColor = System.Drawing.Color.Transparent
        Me.WinRoundPanel1.Controls.Add(Me.WinButton2)
        Me.WinRoundPanel1.Controls.Add(Me.Buttonvisualizar)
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
        Me.WinRoundPanel1.TabIndex = 73
        '
        'lb_titulo
        '
        Me.lb_titulo.BackColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.lb_titulo.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_titulo.ForeColor = System.Drawing.Color.White
        Me.lb_titulo.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lb_titulo.Location = New System.Drawing.Point(4, 8)
        Me.lb_titulo.Name = "lb_titulo"
        Me.lb_titulo.Size = New System.Drawing.Size(704, 28)
        Me.lb_titulo.TabIndex = 333
        Me.lb_titulo.Text = "Mem. de justif. de cumplimiento de la norma básica Condiciones de protección cont" & _
            "ra incendios en edificios de 1996"
        Me.lb_titulo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb_cierra_form
        '
        Me.lb_cierra_form.Image = CType(resources.GetObject("lb_cierra_form.Image"), System.Drawing.Image)
        Me.lb_cierra_form.Location = New System.Drawing.Point(705, 14)
        Me.lb_cierra_form.Name = "lb_cierra_form"
        Me.lb_cierra_form.Size = New System.Drawing.Size(120, 16)
        Me.lb_cierra_form.TabIndex = 340
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label3.Location = New System.Drawing.Point(627, 8)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(202, 28)
        Me.Label3.TabIndex = 342
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel0
        '
        Me.Panel0.Controls.Add(Me.Lbl_P06_01)
        Me.Panel0.Controls.Add(Me.TPanel)
        Me.Panel0.Controls.Add(Me.Gbx_tipo_justificacion)
        Me.Panel0.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Panel0.Location = New System.Drawing.Point(8, 38)
        Me.Panel0.Name = "Panel0"
        Me.Panel0.Size = New System.Drawing.Size(818, 520)
        Me.Panel0.TabIndex = 343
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
        Me.Lbl_P06_01.Text = "Condiciones de protección contra incendios en edificios de 1996"
        Me.Lbl_P06_01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TPanel
        '
        Me.TPanel.Alto_fijo = CType(384, Short)
        Me.TPanel.Ancho_fijo = CType(725, Short)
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
        Me.TextControl_011.TabIndex = 0
        '
        'Gbx_tipo_justificacion
        '
        Me.Gbx_tipo_justificacion.BorderColor = System.Drawing.Color.Black
        Me.Gbx_tipo_justificacion.Controls.Add(Me.Label4)
        Me.Gbx_tipo_justificacion.Controls.Add(Me.Radio_01_asistencia)
        Me.Gbx_tipo_justificacion.Controls.Add(Me.Radio_01_texto)
        Me.Gbx_tipo_justificacion.Location = New System.Drawing.Point(44, 24)
        Me.Gbx_tipo_justificacion.Name = "Gbx_tipo_justificacion"
        Me.Gbx_tipo_justificacion.Size = New System.Drawing.Size(724, 79)
        Me.Gbx_tipo_justificacion.TabIndex = 318
        Me.Gbx_tipo_justificacion.TabStop = False
        Me.Gbx_tipo_justificacion.Text = Nothing
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.White
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(8, 12)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(560, 16)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "¿De que manera desea describir y justificar esta instalación?"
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
        Me.Pnl_08_invisible.TabIndex = 369
        '
        'TextControl_08_invisible
        '
        Me.TextControl_08_invisible.Location = New System.Drawing.Point(32, 56)
        Me.TextControl_08_invisible.Name = "TextControl_08_invisible"
        Me.TextControl_08_invisible.Size = New System.Drawing.Size(672, 112)
        Me.TextControl_08_invisible.TabIndex = 0
        '
        'frm_instal_cpi
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(833, 632)
        Me.Controls.Add(Me.lb_cierra_form)
        Me.Controls.Add(Me.lb_titulo)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.WinRoundPanel1)
        Me.Controls.Add(Me.Lkl_Seguinte)
        Me.Controls.Add(Me.Lkl_Anterior)
        Me.Controls.Add(Me.progressCaracteristicas)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Pnl_08_invisible)
        Me.Controls.Add(Me.Panel0)
        Me.Controls.Add(Me.Panel1)
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Id_Form = 26
        Me.Location = New System.Drawing.Point(100, 186)
        Me.Name = "frm_instal_cpi"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "frm_instal_cpi"
        Me.Panel1.ResumeLayout(False)
        Me.WinPanel2.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.WinRoundPanel1.ResumeLayout(False)
        Me.Panel0.ResumeLayout(False)
        Me.TPanel.ResumeLayout(False)
        Me.Gbx_tipo_justificacion.ResumeLayout(False)
        Me.Pnl_08_invisible.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Panel_vivienda As System.Windows.Forms.Panel
    Friend WithEvents lb_cierra_form As System.Windows.Forms.Label
    Friend WithEvents Panel_inst_termicas As System.Windows.Forms.Panel
    Friend WithEvents Panel_estructura_portante As System.Windows.Forms.Panel
    Public WithEvents lb_titulo As System.Windows.Forms.Label
    Friend WithEvents lb_sup_info As System.Windows.Forms.Label
    Friend WithEvents Panel_origen_evacuacion As System.Windows.Forms.Panel
    Friend WithEvents lb_sup_util As System.Windows.Forms.Label
    Friend WithEvents WinPanel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel_altura_ascendente As System.Windows.Forms.Panel
    Friend WithEvents Panel_sector_incendio As System.Windows.Forms.Panel
    Friend WithEvents Lkl_Anterior As System.Windows.Forms.LinkLabel
    Friend WithEvents Panel_justif_est_fuego As System.Windows.Forms.Panel
    Friend WithEvents lb_sup_construida As System.Windows.Forms.Label
    Friend WithEvents Panel_recorridos_evacuacion As System.Windows.Forms.Panel
    Friend WithEvents Panel_instalaciones_proteccion As System.Windows.Forms.Panel
    Friend WithEvents Label_descripcion As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents TextControl_011 As controles.TextControl_01
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel_superficie As System.Windows.Forms.Panel
    Friend WithEvents Label_inst_termicas As System.Windows.Forms.Label
    Friend WithEvents progressCaracteristicas As controles.BarraProgreso
    Friend WithEvents Label_estruct_portante As System.Windows.Forms.Label
    Friend WithEvents Lkl_Seguinte As System.Windows.Forms.LinkLabel
    Friend WithEvents Label_origen_evac As System.Windows.Forms.Label
    Friend WithEvents Label_orig_alt_evac As System.Windows.Forms.Label
    Friend WithEvents Label_sectores_de_incendio As System.Windows.Forms.Label
    Friend WithEvents LabelRecorridos_evacuacion As System.Windows.Forms.Label
    Friend WithEvents LabelInst_proteccion_fuego As System.Windows.Forms.Label
    Friend WithEvents Panel_descripcion_vivienda As System.Windows.Forms.Panel
    Friend WithEvents TPanel As controles.TransPanel
    Friend WithEvents Label_justificacion_estabilidad_fuego As System.Windows.Forms.Label
    Friend WithEvents Label_altura_asc As System.Windows.Forms.Label
    Friend WithEvents Panel_altura_desc As System.Windows.Forms.Panel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents WinRoundPanel1 As controles.PanelRedondeado
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Pnl_08_invisible As System.Windows.Forms.Panel
    Friend WithEvents Buttonvisualizar As System.Windows.Forms.Button
    Friend WithEvents Control_ir_a_01 As controles.Control_ir_a
    Friend WithEvents Panel0 As System.Windows.Forms.Panel
    Friend WithEvents Gbx_tipo_justificacion As controles.Groupb
    Friend WithEvents Radio_01_asistencia As controles.control_radio_flat
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Radio_01_texto As controles.control_radio_flat
    Friend WithEvents TextControl_08_invisible As controles.TextControl_01
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents WinButton2 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Lbl_P06_01 As System.Windows.Forms.Label
    Friend WithEvents WinButton1 As System.Windows.Forms.Button
End Class
