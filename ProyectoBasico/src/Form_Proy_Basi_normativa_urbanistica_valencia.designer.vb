Partial Class Form_Proy_Basi_normativa_urbanistica_valencia
    Inherits formulario_resx.form_resx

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

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_Proy_Basi_normativa_urbanistica_valencia))
        Me.progressCaracteristicas = New controles.BarraProgreso
        Me.LinkLabel_siguiente = New System.Windows.Forms.LinkLabel
        Me.LinkLabel_anterior = New System.Windows.Forms.LinkLabel
        Me.WinRoundPanel1 = New controles.PanelRedondeado
        Me.btn_visualizar = New System.Windows.Forms.Button
        Me.Btn_rematar = New System.Windows.Forms.Button
        Me.Btn_grabar_datos = New System.Windows.Forms.Button
        Me.Pnl_04 = New System.Windows.Forms.Panel
        Me.Control_lista_normativa_urbanistica1 = New controles.Control_lista_normativa_urbanistica
        Me.lb_cierra_form = New System.Windows.Forms.Label
        Me.Lbl_titulo = New System.Windows.Forms.Label
        Me.Pnl_02 = New System.Windows.Forms.Panel
        Me.Control_lista_axentesArquitectos = New Agentes.Control_lista_axentes
        Me.Control_lista_axentes_Promotor = New Agentes.Control_lista_axentes
        Me.Control_ir_a_03 = New controles.Control_ir_a
        Me.Control_ir_a_02 = New controles.Control_ir_a
        Me.Control_ir_a_01 = New controles.Control_ir_a
        Me.Txt_presupuesto = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Txt_municipio = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Txt_numero = New System.Windows.Forms.TextBox
        Me.Txt_emplazamento = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Txt_referencia = New System.Windows.Forms.TextBox
        Me.Txt_proyecto = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Pnl_03 = New System.Windows.Forms.Panel
        Me.Label13 = New System.Windows.Forms.Label
        Me.Lbl_fecha_plan_comp = New System.Windows.Forms.Label
        Me.Txt_fecha_plan_comp = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Lbl_fecha_plan_muni = New System.Windows.Forms.Label
        Me.Txt_fecha_plan_muni = New System.Windows.Forms.TextBox
        Me.Txt_zona_ordenacion = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Txt_uso_del_suelo = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Txt_plan_complementario = New System.Windows.Forms.TextBox
        Me.txt_plan_municipal = New System.Windows.Forms.TextBox
        Me.lbClasificacionUrb = New System.Windows.Forms.Label
        Me.lbPlaneamiento = New System.Windows.Forms.Label
        Me.Control_fecha = New controles.controlData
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
        Me.Pnl_04.SuspendLayout()
        Me.Pnl_02.SuspendLayout()
        Me.Pnl_03.SuspendLayout()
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
        Me.progressCaracteristicas.PasosTotales = 1
        Me.progressCaracteristicas.PosicionActual = 1
        Me.progressCaracteristicas.RadioDeLaEsquina = CType(4, Byte)
        Me.progressCaracteristicas.Size = New System.Drawing.Size(809, 20)
        Me.progressCaracteristicas.TabIndex = 58
        Me.progressCaracteristicas.Visible = False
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
        Me.LinkLabel_siguiente.Visible = False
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
        Me.LinkLabel_anterior.Visible = False
        '
        'WinRoundPanel1
        '
        Me.WinRoundPanel1.AnchoBorde = 1
        Me.WinRoundPanel1.BackColor = System.Drawing.Color.Transparent
        Me.WinRoundPanel1.Controls.Add(Me.btn_visualizar)
        Me.WinRoundPanel1.Controls.Add(Me.Btn_rematar)
        Me.WinRoundPanel1.Controls.Add(Me.Btn_grabar_datos)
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
        'Btn_grabar_datos
        '
        Me.Btn_grabar_datos.BackColor = System.Drawing.Color.White
        Me.Btn_grabar_datos.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_grabar_datos.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_grabar_datos.Location = New System.Drawing.Point(254, 6)
        Me.Btn_grabar_datos.Name = "Btn_grabar_datos"
        Me.Btn_grabar_datos.Size = New System.Drawing.Size(120, 24)
        Me.Btn_grabar_datos.TabIndex = 42
        Me.Btn_grabar_datos.Text = "Grabar datos"
        '
        'Pnl_04
        '
        Me.Pnl_04.AutoScroll = True
        Me.Pnl_04.Controls.Add(Me.Control_lista_normativa_urbanistica1)
        Me.Pnl_04.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Pnl_04.Location = New System.Drawing.Point(8, 32)
        Me.Pnl_04.Name = "Pnl_04"
        Me.Pnl_04.Size = New System.Drawing.Size(816, 520)
        Me.Pnl_04.TabIndex = 61
        '
        'Control_lista_normativa_urbanistica1
        '
        Me.Control_lista_normativa_urbanistica1.Elementos = Nothing
        Me.Control_lista_normativa_urbanistica1.Idioma = Idiomas.IdiomasUtilidades.Idiomas.Galego
        Me.Control_lista_normativa_urbanistica1.Location = New System.Drawing.Point(12, 32)
        Me.Control_lista_normativa_urbanistica1.Modificado = False
        Me.Control_lista_normativa_urbanistica1.Name = "Control_lista_normativa_urbanistica1"
        Me.Control_lista_normativa_urbanistica1.Size = New System.Drawing.Size(790, 456)
        Me.Control_lista_normativa_urbanistica1.TabIndex = 0
        '
        'lb_cierra_form
        '
        Me.lb_cierra_form.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_cierra_form.Image = CType(resources.GetObject("lb_cierra_form.Image"), System.Drawing.Image)
        Me.lb_cierra_form.Location = New System.Drawing.Point(705, 12)
        Me.lb_cierra_form.Name = "lb_cierra_form"
        Me.lb_cierra_form.Size = New System.Drawing.Size(120, 16)
        Me.lb_cierra_form.TabIndex = 350
        '
        'Lbl_titulo
        '
        Me.Lbl_titulo.BackColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lbl_titulo.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_titulo.ForeColor = System.Drawing.Color.White
        Me.Lbl_titulo.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Lbl_titulo.Location = New System.Drawing.Point(4, 8)
        Me.Lbl_titulo.Name = "Lbl_titulo"
        Me.Lbl_titulo.Size = New System.Drawing.Size(825, 24)
        Me.Lbl_titulo.TabIndex = 349
        Me.Lbl_titulo.Text = "Ficha urbanística del Colegio oficial de arquitectos de la Comunidad Valenciana"
        Me.Lbl_titulo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Pnl_02
        '
        Me.Pnl_02.AutoScroll = True
        Me.Pnl_02.Controls.Add(Me.Control_lista_axentesArquitectos)
        Me.Pnl_02.Controls.Add(Me.Control_lista_axentes_Promotor)
        Me.Pnl_02.Controls.Add(Me.Control_ir_a_03)
        Me.Pnl_02.Controls.Add(Me.Control_ir_a_02)
        Me.Pnl_02.Controls.Add(Me.Control_ir_a_01)
        Me.Pnl_02.Controls.Add(Me.Txt_presupuesto)
        Me.Pnl_02.Controls.Add(Me.Label9)
        Me.Pnl_02.Controls.Add(Me.Label10)
        Me.Pnl_02.Controls.Add(Me.Txt_municipio)
        Me.Pnl_02.Controls.Add(Me.Label7)
        Me.Pnl_02.Controls.Add(Me.Label8)
        Me.Pnl_02.Controls.Add(Me.Txt_numero)
        Me.Pnl_02.Controls.Add(Me.Txt_emplazamento)
        Me.Pnl_02.Controls.Add(Me.Label3)
        Me.Pnl_02.Controls.Add(Me.Label4)
        Me.Pnl_02.Controls.Add(Me.Txt_referencia)
        Me.Pnl_02.Controls.Add(Me.Txt_proyecto)
        Me.Pnl_02.Controls.Add(Me.Label6)
        Me.Pnl_02.Controls.Add(Me.Label5)
        Me.Pnl_02.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Pnl_02.Location = New System.Drawing.Point(8, 32)
        Me.Pnl_02.Name = "Pnl_02"
        Me.Pnl_02.Size = New System.Drawing.Size(816, 520)
        Me.Pnl_02.TabIndex = 351
        '
        'Control_lista_axentesArquitectos
        '
        Me.Control_lista_axentesArquitectos.BackColor = System.Drawing.Color.White
        Me.Control_lista_axentesArquitectos.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_lista_axentesArquitectos.Idioma = Idiomas.IdiomasUtilidades.Idiomas.Galego
        Me.Control_lista_axentesArquitectos.Localizacion_Lkl_eliminar = New System.Drawing.Point(410, 52)
        Me.Control_lista_axentesArquitectos.Localizacion_Lkl_engadir = New System.Drawing.Point(320, 52)
        Me.Control_lista_axentesArquitectos.Location = New System.Drawing.Point(274, 264)
        Me.Control_lista_axentesArquitectos.Modificado = False
        Me.Control_lista_axentesArquitectos.Name = "Control_lista_axentesArquitectos"
        Me.Control_lista_axentesArquitectos.Size = New System.Drawing.Size(502, 72)
        Me.Control_lista_axentesArquitectos.Size_panel = New System.Drawing.Size(502, 50)
        Me.Control_lista_axentesArquitectos.TabIndex = 53
        '
        'Control_lista_axentes_Promotor
        '
        Me.Control_lista_axentes_Promotor.BackColor = System.Drawing.Color.White
        Me.Control_lista_axentes_Promotor.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_lista_axentes_Promotor.Idioma = Idiomas.IdiomasUtilidades.Idiomas.Galego
        Me.Control_lista_axentes_Promotor.Localizacion_Lkl_eliminar = New System.Drawing.Point(410, 52)
        Me.Control_lista_axentes_Promotor.Localizacion_Lkl_engadir = New System.Drawing.Point(320, 52)
        Me.Control_lista_axentes_Promotor.Location = New System.Drawing.Point(274, 182)
        Me.Control_lista_axentes_Promotor.Modificado = False
        Me.Control_lista_axentes_Promotor.Name = "Control_lista_axentes_Promotor"
        Me.Control_lista_axentes_Promotor.Size = New System.Drawing.Size(502, 72)
        Me.Control_lista_axentes_Promotor.Size_panel = New System.Drawing.Size(502, 50)
        Me.Control_lista_axentes_Promotor.TabIndex = 52
        '
        'Control_ir_a_03
        '
        Me.Control_ir_a_03.BackColor = System.Drawing.Color.White
        Me.Control_ir_a_03.CorDeFondo = System.Drawing.Color.White
        Me.Control_ir_a_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_ir_a_03.Location = New System.Drawing.Point(780, 146)
        Me.Control_ir_a_03.Name = "Control_ir_a_03"
        Me.Control_ir_a_03.Size = New System.Drawing.Size(26, 26)
        Me.Control_ir_a_03.TabIndex = 51
        '
        'Control_ir_a_02
        '
        Me.Control_ir_a_02.BackColor = System.Drawing.Color.White
        Me.Control_ir_a_02.CorDeFondo = System.Drawing.Color.White
        Me.Control_ir_a_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_ir_a_02.Location = New System.Drawing.Point(780, 116)
        Me.Control_ir_a_02.Name = "Control_ir_a_02"
        Me.Control_ir_a_02.Size = New System.Drawing.Size(26, 26)
        Me.Control_ir_a_02.TabIndex = 50
        '
        'Control_ir_a_01
        '
        Me.Control_ir_a_01.BackColor = System.Drawing.Color.White
        Me.Control_ir_a_01.CorDeFondo = System.Drawing.Color.White
        Me.Control_ir_a_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_ir_a_01.Location = New System.Drawing.Point(780, 20)
        Me.Control_ir_a_01.Name = "Control_ir_a_01"
        Me.Control_ir_a_01.Size = New System.Drawing.Size(26, 26)
        Me.Control_ir_a_01.TabIndex = 49
        '
        'Txt_presupuesto
        '
        Me.Txt_presupuesto.AutoSize = False
        Me.Txt_presupuesto.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_presupuesto.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_presupuesto.Location = New System.Drawing.Point(274, 345)
        Me.Txt_presupuesto.Name = "Txt_presupuesto"
        Me.Txt_presupuesto.Size = New System.Drawing.Size(502, 22)
        Me.Txt_presupuesto.TabIndex = 48
        Me.Txt_presupuesto.Tag = "1"
        Me.Txt_presupuesto.Text = ""
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(40, 345)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(226, 22)
        Me.Label9.TabIndex = 46
        Me.Label9.Text = "Presupuesto EJECUCIÓN MATERIAL:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(40, 264)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(228, 22)
        Me.Label10.TabIndex = 45
        Me.Label10.Text = "Arquitecto/a Autor/a:"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Txt_municipio
        '
        Me.Txt_municipio.AutoSize = False
        Me.Txt_municipio.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Txt_municipio.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_municipio.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_municipio.Location = New System.Drawing.Point(274, 150)
        Me.Txt_municipio.Name = "Txt_municipio"
        Me.Txt_municipio.ReadOnly = True
        Me.Txt_municipio.Size = New System.Drawing.Size(502, 22)
        Me.Txt_municipio.TabIndex = 43
        Me.Txt_municipio.Tag = "1"
        Me.Txt_municipio.Text = ""
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(40, 182)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(228, 22)
        Me.Label7.TabIndex = 42
        Me.Label7.Text = "Promotor/a:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(40, 150)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(228, 22)
        Me.Label8.TabIndex = 41
        Me.Label8.Text = "Municipio:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Txt_numero
        '
        Me.Txt_numero.AutoSize = False
        Me.Txt_numero.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Txt_numero.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_numero.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_numero.Location = New System.Drawing.Point(274, 118)
        Me.Txt_numero.Name = "Txt_numero"
        Me.Txt_numero.ReadOnly = True
        Me.Txt_numero.Size = New System.Drawing.Size(502, 22)
        Me.Txt_numero.TabIndex = 40
        Me.Txt_numero.Tag = "1"
        Me.Txt_numero.Text = ""
        '
        'Txt_emplazamento
        '
        Me.Txt_emplazamento.AutoSize = False
        Me.Txt_emplazamento.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_emplazamento.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_emplazamento.Location = New System.Drawing.Point(274, 86)
        Me.Txt_emplazamento.Name = "Txt_emplazamento"
        Me.Txt_emplazamento.Size = New System.Drawing.Size(502, 22)
        Me.Txt_emplazamento.TabIndex = 39
        Me.Txt_emplazamento.Tag = "1"
        Me.Txt_emplazamento.Text = ""
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(40, 120)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(228, 22)
        Me.Label3.TabIndex = 38
        Me.Label3.Text = "Nº:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(40, 88)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(228, 22)
        Me.Label4.TabIndex = 37
        Me.Label4.Text = "Emplazamiento:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Txt_referencia
        '
        Me.Txt_referencia.AutoSize = False
        Me.Txt_referencia.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_referencia.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_referencia.Location = New System.Drawing.Point(274, 54)
        Me.Txt_referencia.Name = "Txt_referencia"
        Me.Txt_referencia.Size = New System.Drawing.Size(502, 22)
        Me.Txt_referencia.TabIndex = 36
        Me.Txt_referencia.Tag = "1"
        Me.Txt_referencia.Text = ""
        '
        'Txt_proyecto
        '
        Me.Txt_proyecto.AutoSize = False
        Me.Txt_proyecto.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Txt_proyecto.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_proyecto.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_proyecto.Location = New System.Drawing.Point(274, 22)
        Me.Txt_proyecto.Name = "Txt_proyecto"
        Me.Txt_proyecto.ReadOnly = True
        Me.Txt_proyecto.Size = New System.Drawing.Size(502, 22)
        Me.Txt_proyecto.TabIndex = 35
        Me.Txt_proyecto.Tag = "1"
        Me.Txt_proyecto.Text = ""
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(40, 55)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(228, 22)
        Me.Label6.TabIndex = 34
        Me.Label6.Text = "Nº referencia catastral:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(40, 24)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(228, 22)
        Me.Label5.TabIndex = 29
        Me.Label5.Text = "Proyecto:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Pnl_03
        '
        Me.Pnl_03.AutoScroll = True
        Me.Pnl_03.Controls.Add(Me.Label13)
        Me.Pnl_03.Controls.Add(Me.Lbl_fecha_plan_comp)
        Me.Pnl_03.Controls.Add(Me.Txt_fecha_plan_comp)
        Me.Pnl_03.Controls.Add(Me.Label12)
        Me.Pnl_03.Controls.Add(Me.Lbl_fecha_plan_muni)
        Me.Pnl_03.Controls.Add(Me.Txt_fecha_plan_muni)
        Me.Pnl_03.Controls.Add(Me.Txt_zona_ordenacion)
        Me.Pnl_03.Controls.Add(Me.Label11)
        Me.Pnl_03.Controls.Add(Me.Txt_uso_del_suelo)
        Me.Pnl_03.Controls.Add(Me.Label2)
        Me.Pnl_03.Controls.Add(Me.Txt_plan_complementario)
        Me.Pnl_03.Controls.Add(Me.txt_plan_municipal)
        Me.Pnl_03.Controls.Add(Me.lbClasificacionUrb)
        Me.Pnl_03.Controls.Add(Me.lbPlaneamiento)
        Me.Pnl_03.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Pnl_03.Location = New System.Drawing.Point(8, 32)
        Me.Pnl_03.Name = "Pnl_03"
        Me.Pnl_03.Size = New System.Drawing.Size(816, 520)
        Me.Pnl_03.TabIndex = 352
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(452, 146)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(92, 20)
        Me.Label13.TabIndex = 372
        Me.Label13.Text = "Fecha: "
        '
        'Lbl_fecha_plan_comp
        '
        Me.Lbl_fecha_plan_comp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lbl_fecha_plan_comp.Image = CType(resources.GetObject("Lbl_fecha_plan_comp.Image"), System.Drawing.Image)
        Me.Lbl_fecha_plan_comp.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbl_fecha_plan_comp.Location = New System.Drawing.Point(732, 144)
        Me.Lbl_fecha_plan_comp.Name = "Lbl_fecha_plan_comp"
        Me.Lbl_fecha_plan_comp.Size = New System.Drawing.Size(28, 23)
        Me.Lbl_fecha_plan_comp.TabIndex = 371
        Me.Lbl_fecha_plan_comp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Txt_fecha_plan_comp
        '
        Me.Txt_fecha_plan_comp.AutoSize = False
        Me.Txt_fecha_plan_comp.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Txt_fecha_plan_comp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_fecha_plan_comp.Location = New System.Drawing.Point(548, 144)
        Me.Txt_fecha_plan_comp.Name = "Txt_fecha_plan_comp"
        Me.Txt_fecha_plan_comp.ReadOnly = True
        Me.Txt_fecha_plan_comp.Size = New System.Drawing.Size(180, 22)
        Me.Txt_fecha_plan_comp.TabIndex = 370
        Me.Txt_fecha_plan_comp.Tag = "8"
        Me.Txt_fecha_plan_comp.Text = "DD/MM/AAAA"
        Me.Txt_fecha_plan_comp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(452, 24)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(92, 20)
        Me.Label12.TabIndex = 369
        Me.Label12.Text = "Fecha: "
        '
        'Lbl_fecha_plan_muni
        '
        Me.Lbl_fecha_plan_muni.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lbl_fecha_plan_muni.Image = CType(resources.GetObject("Lbl_fecha_plan_muni.Image"), System.Drawing.Image)
        Me.Lbl_fecha_plan_muni.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbl_fecha_plan_muni.Location = New System.Drawing.Point(732, 22)
        Me.Lbl_fecha_plan_muni.Name = "Lbl_fecha_plan_muni"
        Me.Lbl_fecha_plan_muni.Size = New System.Drawing.Size(28, 23)
        Me.Lbl_fecha_plan_muni.TabIndex = 368
        Me.Lbl_fecha_plan_muni.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Txt_fecha_plan_muni
        '
        Me.Txt_fecha_plan_muni.AutoSize = False
        Me.Txt_fecha_plan_muni.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Txt_fecha_plan_muni.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_fecha_plan_muni.Location = New System.Drawing.Point(548, 23)
        Me.Txt_fecha_plan_muni.Name = "Txt_fecha_plan_muni"
        Me.Txt_fecha_plan_muni.ReadOnly = True
        Me.Txt_fecha_plan_muni.Size = New System.Drawing.Size(180, 22)
        Me.Txt_fecha_plan_muni.TabIndex = 367
        Me.Txt_fecha_plan_muni.Tag = "8"
        Me.Txt_fecha_plan_muni.Text = "DD/MM/AAAA"
        Me.Txt_fecha_plan_muni.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_zona_ordenacion
        '
        Me.Txt_zona_ordenacion.AcceptsReturn = True
        Me.Txt_zona_ordenacion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_zona_ordenacion.Location = New System.Drawing.Point(42, 416)
        Me.Txt_zona_ordenacion.Multiline = True
        Me.Txt_zona_ordenacion.Name = "Txt_zona_ordenacion"
        Me.Txt_zona_ordenacion.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Txt_zona_ordenacion.Size = New System.Drawing.Size(728, 70)
        Me.Txt_zona_ordenacion.TabIndex = 36
        Me.Txt_zona_ordenacion.Tag = "1"
        Me.Txt_zona_ordenacion.Text = ""
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(42, 392)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(400, 20)
        Me.Label11.TabIndex = 35
        Me.Label11.Text = "zona de ordenación"
        '
        'Txt_uso_del_suelo
        '
        Me.Txt_uso_del_suelo.AcceptsReturn = True
        Me.Txt_uso_del_suelo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_uso_del_suelo.Location = New System.Drawing.Point(40, 294)
        Me.Txt_uso_del_suelo.Multiline = True
        Me.Txt_uso_del_suelo.Name = "Txt_uso_del_suelo"
        Me.Txt_uso_del_suelo.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Txt_uso_del_suelo.Size = New System.Drawing.Size(728, 70)
        Me.Txt_uso_del_suelo.TabIndex = 34
        Me.Txt_uso_del_suelo.Tag = "1"
        Me.Txt_uso_del_suelo.Text = ""
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(40, 270)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(400, 20)
        Me.Label2.TabIndex = 33
        Me.Label2.Text = "Clasificación y uso del suelo"
        '
        'Txt_plan_complementario
        '
        Me.Txt_plan_complementario.AcceptsReturn = True
        Me.Txt_plan_complementario.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_plan_complementario.Location = New System.Drawing.Point(40, 170)
        Me.Txt_plan_complementario.Multiline = True
        Me.Txt_plan_complementario.Name = "Txt_plan_complementario"
        Me.Txt_plan_complementario.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Txt_plan_complementario.Size = New System.Drawing.Size(728, 70)
        Me.Txt_plan_complementario.TabIndex = 32
        Me.Txt_plan_complementario.Tag = "11"
        Me.Txt_plan_complementario.Text = ""
        '
        'txt_plan_municipal
        '
        Me.txt_plan_municipal.AcceptsReturn = True
        Me.txt_plan_municipal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_plan_municipal.Location = New System.Drawing.Point(40, 48)
        Me.txt_plan_municipal.Multiline = True
        Me.txt_plan_municipal.Name = "txt_plan_municipal"
        Me.txt_plan_municipal.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txt_plan_municipal.Size = New System.Drawing.Size(728, 70)
        Me.txt_plan_municipal.TabIndex = 31
        Me.txt_plan_municipal.Tag = "1"
        Me.txt_plan_municipal.Text = ""
        '
        'lbClasificacionUrb
        '
        Me.lbClasificacionUrb.Location = New System.Drawing.Point(40, 146)
        Me.lbClasificacionUrb.Name = "lbClasificacionUrb"
        Me.lbClasificacionUrb.Size = New System.Drawing.Size(400, 20)
        Me.lbClasificacionUrb.TabIndex = 30
        Me.lbClasificacionUrb.Text = "Planeamiento complementario"
        '
        'lbPlaneamiento
        '
        Me.lbPlaneamiento.Location = New System.Drawing.Point(40, 24)
        Me.lbPlaneamiento.Name = "lbPlaneamiento"
        Me.lbPlaneamiento.Size = New System.Drawing.Size(400, 20)
        Me.lbPlaneamiento.TabIndex = 29
        Me.lbPlaneamiento.Text = "Planeamiento municipal"
        '
        'Control_fecha
        '
        Me.Control_fecha.BackColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Control_fecha.Location = New System.Drawing.Point(0, 0)
        Me.Control_fecha.Name = "Control_fecha"
        Me.Control_fecha.Size = New System.Drawing.Size(170, 172)
        Me.Control_fecha.TabIndex = 373
        Me.Control_fecha.Visible = False
        '
        'Pnl_01
        '
        Me.Pnl_01.Controls.Add(Me.Gbx_tipo_justificacion)
        Me.Pnl_01.Controls.Add(Me.TPanel_P01_01_01)
        Me.Pnl_01.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Pnl_01.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Pnl_01.Location = New System.Drawing.Point(8, 32)
        Me.Pnl_01.Name = "Pnl_01"
        Me.Pnl_01.Size = New System.Drawing.Size(817, 520)
        Me.Pnl_01.TabIndex = 508
        '
        'Gbx_tipo_justificacion
        '
        Me.Gbx_tipo_justificacion.BorderColor = System.Drawing.Color.Black
        Me.Gbx_tipo_justificacion.Controls.Add(Me.Label14)
        Me.Gbx_tipo_justificacion.Controls.Add(Me.Radio_01_asistencia)
        Me.Gbx_tipo_justificacion.Controls.Add(Me.Radio_01_texto)
        Me.Gbx_tipo_justificacion.Location = New System.Drawing.Point(45, 64)
        Me.Gbx_tipo_justificacion.Name = "Gbx_tipo_justificacion"
        Me.Gbx_tipo_justificacion.Size = New System.Drawing.Size(725, 79)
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
        Me.Radio_01_asistencia.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_01_asistencia.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_01_asistencia.ForeColor = System.Drawing.Color.Black
        Me.Radio_01_asistencia.Location = New System.Drawing.Point(16, 32)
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
        Me.Radio_01_texto.Location = New System.Drawing.Point(16, 52)
        Me.Radio_01_texto.Name = "Radio_01_texto"
        Me.Radio_01_texto.Size = New System.Drawing.Size(680, 20)
        Me.Radio_01_texto.TabIndex = 2
        Me.Radio_01_texto.Tag = "2"
        Me.Radio_01_texto.Text = "Mediante texto personalizado"
        '
        'TPanel_P01_01_01
        '
        Me.TPanel_P01_01_01.Alto_fijo = 350
        Me.TPanel_P01_01_01.Ancho_fijo = 725
        Me.TPanel_P01_01_01.Controls.Add(Me.TextControl_011)
        Me.TPanel_P01_01_01.DATO10 = Nothing
        Me.TPanel_P01_01_01.DATO11 = Nothing
        Me.TPanel_P01_01_01.DATO11a = Nothing
        Me.TPanel_P01_01_01.DATO12 = Nothing
        Me.TPanel_P01_01_01.DATO3 = Nothing
        Me.TPanel_P01_01_01.DATO8 = Nothing
        Me.TPanel_P01_01_01.DATO9 = Nothing
        Me.TPanel_P01_01_01.Location = New System.Drawing.Point(45, 160)
        Me.TPanel_P01_01_01.Name = "TPanel_P01_01_01"
        Me.TPanel_P01_01_01.Size = New System.Drawing.Size(725, 350)
        Me.TPanel_P01_01_01.TabIndex = 319
        Me.TPanel_P01_01_01.Visible = False
        '
        'TextControl_011
        '
        Me.TextControl_011.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextControl_011.Location = New System.Drawing.Point(0, 0)
        Me.TextControl_011.Name = "TextControl_011"
        Me.TextControl_011.Size = New System.Drawing.Size(725, 350)
        Me.TextControl_011.TabIndex = 0
        '
        'Pnl_invisible
        '
        Me.Pnl_invisible.Controls.Add(Me.TextControl_08_invisible)
        Me.Pnl_invisible.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Pnl_invisible.Location = New System.Drawing.Point(8, 32)
        Me.Pnl_invisible.Name = "Pnl_invisible"
        Me.Pnl_invisible.Size = New System.Drawing.Size(817, 520)
        Me.Pnl_invisible.TabIndex = 509
        '
        'TextControl_08_invisible
        '
        Me.TextControl_08_invisible.Location = New System.Drawing.Point(26, 96)
        Me.TextControl_08_invisible.Name = "TextControl_08_invisible"
        Me.TextControl_08_invisible.Size = New System.Drawing.Size(766, 380)
        Me.TextControl_08_invisible.TabIndex = 129
        '
        'Form_Proy_Basi_normativa_urbanistica_valencia
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(833, 632)
        Me.Controls.Add(Me.Pnl_01)
        Me.Controls.Add(Me.lb_cierra_form)
        Me.Controls.Add(Me.Lbl_titulo)
        Me.Controls.Add(Me.progressCaracteristicas)
        Me.Controls.Add(Me.LinkLabel_siguiente)
        Me.Controls.Add(Me.LinkLabel_anterior)
        Me.Controls.Add(Me.WinRoundPanel1)
        Me.Controls.Add(Me.Control_fecha)
        Me.Controls.Add(Me.Pnl_03)
        Me.Controls.Add(Me.Pnl_invisible)
        Me.Controls.Add(Me.Pnl_02)
        Me.Controls.Add(Me.Pnl_04)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Id_Form = 23
        Me.Location = New System.Drawing.Point(100, 186)
        Me.Name = "Form_Proy_Basi_normativa_urbanistica_valencia"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Form_Proy_Basi_normativa_urbanistica_valencia"
        Me.WinRoundPanel1.ResumeLayout(False)
        Me.Pnl_04.ResumeLayout(False)
        Me.Pnl_02.ResumeLayout(False)
        Me.Pnl_03.ResumeLayout(False)
        Me.Pnl_01.ResumeLayout(False)
        Me.Gbx_tipo_justificacion.ResumeLayout(False)
        Me.TPanel_P01_01_01.ResumeLayout(False)
        Me.Pnl_invisible.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents progressCaracteristicas As controles.BarraProgreso
    Friend WithEvents LinkLabel_siguiente As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel_anterior As System.Windows.Forms.LinkLabel
    Friend WithEvents WinRoundPanel1 As controles.PanelRedondeado
    Friend WithEvents btn_visualizar As System.Windows.Forms.Button
    Friend WithEvents Btn_rematar As System.Windows.Forms.Button
    Friend WithEvents Btn_grabar_datos As System.Windows.Forms.Button
    Friend WithEvents Pnl_04 As System.Windows.Forms.Panel
    Friend WithEvents Control_lista_normativa_urbanistica1 As controles.Control_lista_normativa_urbanistica
    Friend WithEvents lb_cierra_form As System.Windows.Forms.Label
    Public WithEvents Lbl_titulo As System.Windows.Forms.Label
    Friend WithEvents Pnl_02 As System.Windows.Forms.Panel
    Friend WithEvents Control_lista_axentesArquitectos As Agentes.Control_lista_axentes
    Friend WithEvents Control_lista_axentes_Promotor As Agentes.Control_lista_axentes
    Friend WithEvents Control_ir_a_03 As controles.Control_ir_a
    Friend WithEvents Control_ir_a_02 As controles.Control_ir_a
    Friend WithEvents Control_ir_a_01 As controles.Control_ir_a
    Friend WithEvents Txt_presupuesto As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Txt_municipio As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Txt_numero As System.Windows.Forms.TextBox
    Friend WithEvents Txt_emplazamento As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Txt_referencia As System.Windows.Forms.TextBox
    Friend WithEvents Txt_proyecto As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Pnl_03 As System.Windows.Forms.Panel
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Lbl_fecha_plan_comp As System.Windows.Forms.Label
    Friend WithEvents Txt_fecha_plan_comp As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Lbl_fecha_plan_muni As System.Windows.Forms.Label
    Friend WithEvents Txt_fecha_plan_muni As System.Windows.Forms.TextBox
    Friend WithEvents Txt_zona_ordenacion As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Txt_uso_del_suelo As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Txt_plan_complementario As System.Windows.Forms.TextBox
    Friend WithEvents txt_plan_municipal As System.Windows.Forms.TextBox
    Friend WithEvents lbClasificacionUrb As System.Windows.Forms.Label
    Friend WithEvents lbPlaneamiento As System.Windows.Forms.Label
    Friend WithEvents Control_fecha As controles.controlData
    Friend WithEvents Pnl_01 As System.Windows.Forms.Panel
    Friend WithEvents Gbx_tipo_justificacion As controles.Groupb
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Radio_01_asistencia As controles.control_radio_flat
    Friend WithEvents Radio_01_texto As controles.control_radio_flat
    Friend WithEvents TPanel_P01_01_01 As controles.TransPanel
    Friend WithEvents TextControl_011 As controles.TextControl_01
    Friend WithEvents Pnl_invisible As System.Windows.Forms.Panel
    Friend WithEvents TextControl_08_invisible As controles.TextControl_01
End Class
