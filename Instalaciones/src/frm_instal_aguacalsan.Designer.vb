<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_instal_aguacalsan
    Inherits formulario_resx.form_resx

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents progressCaracteristicas As controles.BarraProgreso
    Friend WithEvents LabelTubería As System.Windows.Forms.Label
    Friend WithEvents WinLabel4 As System.Windows.Forms.Label
    Friend WithEvents LabelPrograma_previsto As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Buttonvisualizar As System.Windows.Forms.Button
    Friend WithEvents Label_caudal As System.Windows.Forms.Label
    Friend WithEvents Label_ubicacion As System.Windows.Forms.Label
    Friend WithEvents Label_Aparato_san As System.Windows.Forms.Label
    Friend WithEvents Label_Normativa As System.Windows.Forms.Label
    Friend WithEvents Panel_Normativa As System.Windows.Forms.Panel
    Friend WithEvents Label_descrip_instal As System.Windows.Forms.Label
    Friend WithEvents Panel_Descripcion As System.Windows.Forms.Panel
    Friend WithEvents Panel_partes_tuberia As System.Windows.Forms.Panel
    Friend WithEvents Panel_partes_tuberia_retorno As System.Windows.Forms.Panel
    Friend WithEvents Panel_partes_distribucion_interior As System.Windows.Forms.Panel
    Friend WithEvents Label_distrib_inferio As System.Windows.Forms.Label
    Friend WithEvents Panel_partes_tuberia_soporte As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents WinButton1 As System.Windows.Forms.Button
    Friend WithEvents Panel_Equipo_productor_calor As System.Windows.Forms.Panel
    Friend WithEvents TextBoxCaudal_aparato As System.Windows.Forms.TextBox
    Friend WithEvents LabelJustif_calculo As System.Windows.Forms.Label
    Friend WithEvents WinLabel6 As System.Windows.Forms.Label
    Friend WithEvents Label_equip_product_calor As System.Windows.Forms.Label
    Friend WithEvents Panel_tuberia_retorno As System.Windows.Forms.Panel
    Friend WithEvents WinRoundPanel1 As controles.PanelRedondeado
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Public WithEvents lb_titulo As System.Windows.Forms.Label
    Friend WithEvents lb_cierra_form As System.Windows.Forms.Label

    Friend WithEvents LinkLabel_Eliminar_aparato As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel_Anhadir_Aparato As System.Windows.Forms.LinkLabel
    Friend WithEvents Panel_aparatos As System.Windows.Forms.Panel
    Friend WithEvents Lbl_axuda As System.Windows.Forms.Label
    Friend WithEvents Panel0 As System.Windows.Forms.Panel
    Friend WithEvents Lbl_P06_01 As System.Windows.Forms.Label
    Friend WithEvents TPanel As controles.TransPanel
    Friend WithEvents Gbx_tipo_justificacion As controles.Groupb
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Radio_01_asistencia As controles.control_radio_flat
    Friend WithEvents Radio_01_texto As controles.control_radio_flat
    Friend WithEvents TextControl_011 As controles.TextControl_01
    Friend WithEvents Pnl_08_invisible As System.Windows.Forms.Panel
    Friend WithEvents TextControl_08_invisible As controles.TextControl_01
    Friend WithEvents Lkl_Anterior As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_Seguinte As System.Windows.Forms.LinkLabel

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frm_instal_aguacalsan))
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Panel_Descripcion = New System.Windows.Forms.Panel
        Me.Label_descrip_instal = New System.Windows.Forms.Label
        Me.progressCaracteristicas = New controles.BarraProgreso
        Me.Lkl_Anterior = New System.Windows.Forms.LinkLabel
        Me.Lkl_Seguinte = New System.Windows.Forms.LinkLabel
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Panel_partes_tuberia_soporte = New System.Windows.Forms.Panel
        Me.Label_distrib_inferio = New System.Windows.Forms.Label
        Me.Panel_partes_distribucion_interior = New System.Windows.Forms.Panel
        Me.Panel_partes_tuberia_retorno = New System.Windows.Forms.Panel
        Me.Panel_partes_tuberia = New System.Windows.Forms.Panel
        Me.WinLabel4 = New System.Windows.Forms.Label
        Me.LabelTubería = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Lbl_axuda = New System.Windows.Forms.Label
        Me.Panel_aparatos = New System.Windows.Forms.Panel
        Me.LinkLabel_Eliminar_aparato = New System.Windows.Forms.LinkLabel
        Me.LinkLabel_Anhadir_Aparato = New System.Windows.Forms.LinkLabel
        Me.Panel_Normativa = New System.Windows.Forms.Panel
        Me.Label_Normativa = New System.Windows.Forms.Label
        Me.Label_caudal = New System.Windows.Forms.Label
        Me.Label_ubicacion = New System.Windows.Forms.Label
        Me.Label_Aparato_san = New System.Windows.Forms.Label
        Me.LabelPrograma_previsto = New System.Windows.Forms.Label
        Me.Buttonvisualizar = New System.Windows.Forms.Button
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Panel_tuberia_retorno = New System.Windows.Forms.Panel
        Me.TextBoxCaudal_aparato = New System.Windows.Forms.TextBox
        Me.Panel_Equipo_productor_calor = New System.Windows.Forms.Panel
        Me.Label_equip_product_calor = New System.Windows.Forms.Label
        Me.LabelJustif_calculo = New System.Windows.Forms.Label
        Me.WinLabel6 = New System.Windows.Forms.Label
        Me.WinButton1 = New System.Windows.Forms.Button
        Me.WinRoundPanel1 = New controles.PanelRedondeado
        Me.Button1 = New System.Windows.Forms.Button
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
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.WinRoundPanel1.SuspendLayout()
        Me.Panel0.SuspendLayout()
        Me.TPanel.SuspendLayout()
        Me.Gbx_tipo_justificacion.SuspendLayout()
        Me.Pnl_08_invisible.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Panel_Descripcion)
        Me.Panel2.Controls.Add(Me.Label_descrip_instal)
        Me.Panel2.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel2.Location = New System.Drawing.Point(8, 32)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(816, 520)
        Me.Panel2.TabIndex = 17
        '
        'Panel_Descripcion
        '
        Me.Panel_Descripcion.AutoScroll = True
        Me.Panel_Descripcion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_Descripcion.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_Descripcion.Location = New System.Drawing.Point(0, 32)
        Me.Panel_Descripcion.Name = "Panel_Descripcion"
        Me.Panel_Descripcion.Size = New System.Drawing.Size(376, 424)
        Me.Panel_Descripcion.TabIndex = 50
        '
        'Label_descrip_instal
        '
        Me.Label_descrip_instal.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_descrip_instal.Location = New System.Drawing.Point(8, 8)
        Me.Label_descrip_instal.Name = "Label_descrip_instal"
        Me.Label_descrip_instal.Size = New System.Drawing.Size(232, 24)
        Me.Label_descrip_instal.TabIndex = 17
        Me.Label_descrip_instal.Text = "Descripción de la instalación"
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
        'Lkl_Anterior
        '
        Me.Lkl_Anterior.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Lkl_Anterior.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Lkl_Anterior.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Lkl_Anterior.Location = New System.Drawing.Point(14, 596)
        Me.Lkl_Anterior.Name = "Lkl_Anterior"
        Me.Lkl_Anterior.Size = New System.Drawing.Size(112, 16)
        Me.Lkl_Anterior.TabIndex = 36
        Me.Lkl_Anterior.TabStop = True
        Me.Lkl_Anterior.Text = "Anterior"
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
        Me.Lkl_Seguinte.TabIndex = 37
        Me.Lkl_Seguinte.TabStop = True
        Me.Lkl_Seguinte.Text = "Siguiente"
        Me.Lkl_Seguinte.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.Panel_partes_tuberia_soporte)
        Me.Panel3.Controls.Add(Me.Label_distrib_inferio)
        Me.Panel3.Controls.Add(Me.Panel_partes_distribucion_interior)
        Me.Panel3.Controls.Add(Me.Panel_partes_tuberia_retorno)
        Me.Panel3.Controls.Add(Me.Panel_partes_tuberia)
        Me.Panel3.Controls.Add(Me.WinLabel4)
        Me.Panel3.Controls.Add(Me.LabelTubería)
        Me.Panel3.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel3.Location = New System.Drawing.Point(8, 32)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(816, 520)
        Me.Panel3.TabIndex = 38
        '
        'Panel_partes_tuberia_soporte
        '
        Me.Panel_partes_tuberia_soporte.AutoScroll = True
        Me.Panel_partes_tuberia_soporte.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_partes_tuberia_soporte.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_partes_tuberia_soporte.Location = New System.Drawing.Point(8, 440)
        Me.Panel_partes_tuberia_soporte.Name = "Panel_partes_tuberia_soporte"
        Me.Panel_partes_tuberia_soporte.Size = New System.Drawing.Size(376, 72)
        Me.Panel_partes_tuberia_soporte.TabIndex = 25
        '
        'Label_distrib_inferio
        '
        Me.Label_distrib_inferio.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_distrib_inferio.Location = New System.Drawing.Point(8, 264)
        Me.Label_distrib_inferio.Name = "Label_distrib_inferio"
        Me.Label_distrib_inferio.Size = New System.Drawing.Size(374, 18)
        Me.Label_distrib_inferio.TabIndex = 24
        Me.Label_distrib_inferio.Text = "Distribución inferior"
        '
        'Panel_partes_distribucion_interior
        '
        Me.Panel_partes_distribucion_interior.AutoScroll = True
        Me.Panel_partes_distribucion_interior.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_partes_distribucion_interior.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_partes_distribucion_interior.Location = New System.Drawing.Point(8, 284)
        Me.Panel_partes_distribucion_interior.Name = "Panel_partes_distribucion_interior"
        Me.Panel_partes_distribucion_interior.Size = New System.Drawing.Size(376, 128)
        Me.Panel_partes_distribucion_interior.TabIndex = 22
        '
        'Panel_partes_tuberia_retorno
        '
        Me.Panel_partes_tuberia_retorno.AutoScroll = True
        Me.Panel_partes_tuberia_retorno.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_partes_tuberia_retorno.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_partes_tuberia_retorno.Location = New System.Drawing.Point(8, 200)
        Me.Panel_partes_tuberia_retorno.Name = "Panel_partes_tuberia_retorno"
        Me.Panel_partes_tuberia_retorno.Size = New System.Drawing.Size(376, 64)
        Me.Panel_partes_tuberia_retorno.TabIndex = 20
        '
        'Panel_partes_tuberia
        '
        Me.Panel_partes_tuberia.AutoScroll = True
        Me.Panel_partes_tuberia.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_partes_tuberia.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_partes_tuberia.Location = New System.Drawing.Point(8, 24)
        Me.Panel_partes_tuberia.Name = "Panel_partes_tuberia"
        Me.Panel_partes_tuberia.Size = New System.Drawing.Size(376, 172)
        Me.Panel_partes_tuberia.TabIndex = 18
        '
        'WinLabel4
        '
        Me.WinLabel4.BackColor = System.Drawing.Color.White
        Me.WinLabel4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinLabel4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.WinLabel4.Location = New System.Drawing.Point(16, 416)
        Me.WinLabel4.Name = "WinLabel4"
        Me.WinLabel4.Size = New System.Drawing.Size(770, 24)
        Me.WinLabel4.TabIndex = 5
        Me.WinLabel4.Text = "Distancias entre soportes de tuberías y dilataciones de las mismas  se ajustarán " & _
            "a lo indicado en"
        '
        'LabelTubería
        '
        Me.LabelTubería.BackColor = System.Drawing.Color.White
        Me.LabelTubería.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTubería.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelTubería.Location = New System.Drawing.Point(8, 8)
        Me.LabelTubería.Name = "LabelTubería"
        Me.LabelTubería.Size = New System.Drawing.Size(374, 16)
        Me.LabelTubería.TabIndex = 1
        Me.LabelTubería.Text = "Tubería"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Lbl_axuda)
        Me.Panel1.Controls.Add(Me.Panel_aparatos)
        Me.Panel1.Controls.Add(Me.LinkLabel_Eliminar_aparato)
        Me.Panel1.Controls.Add(Me.LinkLabel_Anhadir_Aparato)
        Me.Panel1.Controls.Add(Me.Panel_Normativa)
        Me.Panel1.Controls.Add(Me.Label_Normativa)
        Me.Panel1.Controls.Add(Me.Label_caudal)
        Me.Panel1.Controls.Add(Me.Label_ubicacion)
        Me.Panel1.Controls.Add(Me.Label_Aparato_san)
        Me.Panel1.Controls.Add(Me.LabelPrograma_previsto)
        Me.Panel1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel1.Location = New System.Drawing.Point(8, 32)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(816, 520)
        Me.Panel1.TabIndex = 40
        '
        'Lbl_axuda
        '
        Me.Lbl_axuda.BackColor = System.Drawing.Color.Transparent
        Me.Lbl_axuda.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lbl_axuda.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_axuda.ForeColor = System.Drawing.Color.White
        Me.Lbl_axuda.Image = CType(resources.GetObject("Lbl_axuda.Image"), System.Drawing.Image)
        Me.Lbl_axuda.Location = New System.Drawing.Point(524, 152)
        Me.Lbl_axuda.Name = "Lbl_axuda"
        Me.Lbl_axuda.Size = New System.Drawing.Size(26, 26)
        Me.Lbl_axuda.TabIndex = 348
        Me.Lbl_axuda.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel_aparatos
        '
        Me.Panel_aparatos.AutoScroll = True
        Me.Panel_aparatos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_aparatos.Location = New System.Drawing.Point(8, 48)
        Me.Panel_aparatos.Name = "Panel_aparatos"
        Me.Panel_aparatos.Size = New System.Drawing.Size(788, 100)
        Me.Panel_aparatos.TabIndex = 81
        '
        'LinkLabel_Eliminar_aparato
        '
        Me.LinkLabel_Eliminar_aparato.Enabled = False
        Me.LinkLabel_Eliminar_aparato.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LinkLabel_Eliminar_aparato.LinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.LinkLabel_Eliminar_aparato.Location = New System.Drawing.Point(680, 156)
        Me.LinkLabel_Eliminar_aparato.Name = "LinkLabel_Eliminar_aparato"
        Me.LinkLabel_Eliminar_aparato.Size = New System.Drawing.Size(88, 16)
        Me.LinkLabel_Eliminar_aparato.TabIndex = 80
        Me.LinkLabel_Eliminar_aparato.TabStop = True
        Me.LinkLabel_Eliminar_aparato.Text = "Eliminar"
        Me.LinkLabel_Eliminar_aparato.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LinkLabel_Anhadir_Aparato
        '
        Me.LinkLabel_Anhadir_Aparato.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LinkLabel_Anhadir_Aparato.LinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.LinkLabel_Anhadir_Aparato.Location = New System.Drawing.Point(576, 156)
        Me.LinkLabel_Anhadir_Aparato.Name = "LinkLabel_Anhadir_Aparato"
        Me.LinkLabel_Anhadir_Aparato.Size = New System.Drawing.Size(72, 16)
        Me.LinkLabel_Anhadir_Aparato.TabIndex = 79
        Me.LinkLabel_Anhadir_Aparato.TabStop = True
        Me.LinkLabel_Anhadir_Aparato.Text = "Añadir "
        Me.LinkLabel_Anhadir_Aparato.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_Normativa
        '
        Me.Panel_Normativa.AutoScroll = True
        Me.Panel_Normativa.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_Normativa.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_Normativa.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Panel_Normativa.Location = New System.Drawing.Point(8, 188)
        Me.Panel_Normativa.Name = "Panel_Normativa"
        Me.Panel_Normativa.Size = New System.Drawing.Size(376, 316)
        Me.Panel_Normativa.TabIndex = 48
        '
        'Label_Normativa
        '
        Me.Label_Normativa.BackColor = System.Drawing.Color.White
        Me.Label_Normativa.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Normativa.Location = New System.Drawing.Point(16, 188)
        Me.Label_Normativa.Name = "Label_Normativa"
        Me.Label_Normativa.Size = New System.Drawing.Size(160, 16)
        Me.Label_Normativa.TabIndex = 46
        Me.Label_Normativa.Text = "Normativa"
        '
        'Label_caudal
        '
        Me.Label_caudal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_caudal.Location = New System.Drawing.Point(664, 22)
        Me.Label_caudal.Name = "Label_caudal"
        Me.Label_caudal.Size = New System.Drawing.Size(112, 24)
        Me.Label_caudal.TabIndex = 45
        Me.Label_caudal.Text = "Caudal(l/s)"
        Me.Label_caudal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_ubicacion
        '
        Me.Label_ubicacion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_ubicacion.Location = New System.Drawing.Point(360, 22)
        Me.Label_ubicacion.Name = "Label_ubicacion"
        Me.Label_ubicacion.Size = New System.Drawing.Size(296, 24)
        Me.Label_ubicacion.TabIndex = 44
        Me.Label_ubicacion.Text = "Ubicación"
        Me.Label_ubicacion.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Aparato_san
        '
        Me.Label_Aparato_san.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Aparato_san.Location = New System.Drawing.Point(16, 22)
        Me.Label_Aparato_san.Name = "Label_Aparato_san"
        Me.Label_Aparato_san.Size = New System.Drawing.Size(336, 24)
        Me.Label_Aparato_san.TabIndex = 43
        Me.Label_Aparato_san.Text = "Aparato sanitario o uso"
        Me.Label_Aparato_san.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelPrograma_previsto
        '
        Me.LabelPrograma_previsto.BackColor = System.Drawing.Color.White
        Me.LabelPrograma_previsto.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPrograma_previsto.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelPrograma_previsto.Location = New System.Drawing.Point(8, 0)
        Me.LabelPrograma_previsto.Name = "LabelPrograma_previsto"
        Me.LabelPrograma_previsto.Size = New System.Drawing.Size(284, 20)
        Me.LabelPrograma_previsto.TabIndex = 27
        Me.LabelPrograma_previsto.Text = "Programa previsto y necesidades"
        '
        'Buttonvisualizar
        '
        Me.Buttonvisualizar.BackColor = System.Drawing.Color.White
        Me.Buttonvisualizar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Buttonvisualizar.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Buttonvisualizar.Location = New System.Drawing.Point(130, 6)
        Me.Buttonvisualizar.Name = "Buttonvisualizar"
        Me.Buttonvisualizar.Size = New System.Drawing.Size(120, 24)
        Me.Buttonvisualizar.TabIndex = 41
        Me.Buttonvisualizar.Text = "Visualizar"
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.White
        Me.Panel4.Controls.Add(Me.Panel_tuberia_retorno)
        Me.Panel4.Controls.Add(Me.TextBoxCaudal_aparato)
        Me.Panel4.Controls.Add(Me.Panel_Equipo_productor_calor)
        Me.Panel4.Controls.Add(Me.Label_equip_product_calor)
        Me.Panel4.Controls.Add(Me.LabelJustif_calculo)
        Me.Panel4.Controls.Add(Me.WinLabel6)
        Me.Panel4.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel4.Location = New System.Drawing.Point(8, 32)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(816, 520)
        Me.Panel4.TabIndex = 42
        '
        'Panel_tuberia_retorno
        '
        Me.Panel_tuberia_retorno.AutoScroll = True
        Me.Panel_tuberia_retorno.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_tuberia_retorno.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_tuberia_retorno.Location = New System.Drawing.Point(8, 72)
        Me.Panel_tuberia_retorno.Name = "Panel_tuberia_retorno"
        Me.Panel_tuberia_retorno.Size = New System.Drawing.Size(376, 40)
        Me.Panel_tuberia_retorno.TabIndex = 58
        '
        'TextBoxCaudal_aparato
        '
        Me.TextBoxCaudal_aparato.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxCaudal_aparato.Location = New System.Drawing.Point(392, 24)
        Me.TextBoxCaudal_aparato.Name = "TextBoxCaudal_aparato"
        Me.TextBoxCaudal_aparato.Size = New System.Drawing.Size(376, 24)
        Me.TextBoxCaudal_aparato.TabIndex = 56
        Me.TextBoxCaudal_aparato.Text = ""
        '
        'Panel_Equipo_productor_calor
        '
        Me.Panel_Equipo_productor_calor.AutoScroll = True
        Me.Panel_Equipo_productor_calor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_Equipo_productor_calor.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_Equipo_productor_calor.Location = New System.Drawing.Point(8, 144)
        Me.Panel_Equipo_productor_calor.Name = "Panel_Equipo_productor_calor"
        Me.Panel_Equipo_productor_calor.Size = New System.Drawing.Size(376, 352)
        Me.Panel_Equipo_productor_calor.TabIndex = 52
        '
        'Label_equip_product_calor
        '
        Me.Label_equip_product_calor.BackColor = System.Drawing.Color.White
        Me.Label_equip_product_calor.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_equip_product_calor.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_equip_product_calor.Location = New System.Drawing.Point(16, 120)
        Me.Label_equip_product_calor.Name = "Label_equip_product_calor"
        Me.Label_equip_product_calor.Size = New System.Drawing.Size(280, 24)
        Me.Label_equip_product_calor.TabIndex = 57
        Me.Label_equip_product_calor.Text = "Equipo productor de calor"
        '
        'LabelJustif_calculo
        '
        Me.LabelJustif_calculo.BackColor = System.Drawing.Color.White
        Me.LabelJustif_calculo.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelJustif_calculo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelJustif_calculo.Location = New System.Drawing.Point(8, 8)
        Me.LabelJustif_calculo.Name = "LabelJustif_calculo"
        Me.LabelJustif_calculo.Size = New System.Drawing.Size(320, 24)
        Me.LabelJustif_calculo.TabIndex = 55
        Me.LabelJustif_calculo.Text = "Justificación del cálculo y dimensionado"
        '
        'WinLabel6
        '
        Me.WinLabel6.BackColor = System.Drawing.Color.White
        Me.WinLabel6.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinLabel6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.WinLabel6.Location = New System.Drawing.Point(16, 32)
        Me.WinLabel6.Name = "WinLabel6"
        Me.WinLabel6.Size = New System.Drawing.Size(352, 24)
        Me.WinLabel6.TabIndex = 54
        Me.WinLabel6.Text = "Caudales en aparatos no definidos (l/s)"
        '
        'WinButton1
        '
        Me.WinButton1.BackColor = System.Drawing.Color.White
        Me.WinButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WinButton1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinButton1.Location = New System.Drawing.Point(254, 6)
        Me.WinButton1.Name = "WinButton1"
        Me.WinButton1.Size = New System.Drawing.Size(120, 24)
        Me.WinButton1.TabIndex = 43
        Me.WinButton1.Text = "Grabar datos"
        '
        'WinRoundPanel1
        '
        Me.WinRoundPanel1.AnchoBorde = 1
        Me.WinRoundPanel1.BackColor = System.Drawing.Color.Transparent
        Me.WinRoundPanel1.Controls.Add(Me.Button1)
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
        Me.WinRoundPanel1.TabIndex = 45
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.White
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(6, 6)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(120, 24)
        Me.Button1.TabIndex = 44
        Me.Button1.Text = "Finalizar"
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
        Me.lb_titulo.TabIndex = 335
        Me.lb_titulo.Text = "Memoria de instalaciones de agua caliente sanitaria"
        Me.lb_titulo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb_cierra_form
        '
        Me.lb_cierra_form.Image = CType(resources.GetObject("lb_cierra_form.Image"), System.Drawing.Image)
        Me.lb_cierra_form.Location = New System.Drawing.Point(705, 12)
        Me.lb_cierra_form.Name = "lb_cierra_form"
        Me.lb_cierra_form.Size = New System.Drawing.Size(120, 16)
        Me.lb_cierra_form.TabIndex = 338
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
        Me.Panel0.Size = New System.Drawing.Size(816, 520)
        Me.Panel0.TabIndex = 341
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
        Me.Lbl_P06_01.Text = "Agua caliente sanitaria"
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
        Me.Radio_01_texto.Size = New System.Drawing.Size(656, 20)
        Me.Radio_01_texto.TabIndex = 2
        Me.Radio_01_texto.Tag = "2"
        Me.Radio_01_texto.Text = "Mediante texto personalizado"
        '
        'Pnl_08_invisible
        '
        Me.Pnl_08_invisible.Controls.Add(Me.TextControl_08_invisible)
        Me.Pnl_08_invisible.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Pnl_08_invisible.Location = New System.Drawing.Point(8, 32)
        Me.Pnl_08_invisible.Name = "Pnl_08_invisible"
        Me.Pnl_08_invisible.Size = New System.Drawing.Size(816, 520)
        Me.Pnl_08_invisible.TabIndex = 369
        '
        'TextControl_08_invisible
        '
        Me.TextControl_08_invisible.Location = New System.Drawing.Point(64, 40)
        Me.TextControl_08_invisible.Name = "TextControl_08_invisible"
        Me.TextControl_08_invisible.Size = New System.Drawing.Size(714, 398)
        Me.TextControl_08_invisible.TabIndex = 0
        '
        'frm_instal_aguacalsan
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
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Pnl_08_invisible)
        Me.Controls.Add(Me.Panel0)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Id_Form = 33
        Me.Location = New System.Drawing.Point(100, 186)
        Me.Name = "frm_instal_aguacalsan"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "frm_instal_aguacalsan"
        Me.Panel2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.WinRoundPanel1.ResumeLayout(False)
        Me.Panel0.ResumeLayout(False)
        Me.TPanel.ResumeLayout(False)
        Me.Gbx_tipo_justificacion.ResumeLayout(False)
        Me.Pnl_08_invisible.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
