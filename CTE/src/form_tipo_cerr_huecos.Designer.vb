<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class form_tipo_cerr_huecos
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

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lb_titulo_suelos_contacto_terreno As System.Windows.Forms.Label

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    Friend WithEvents TransPanel2 As controles.TransPanel
    Friend WithEvents Groupb2 As controles.Groupb
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TransPanel1 As controles.TransPanel
    Friend WithEvents Groupb1 As controles.Groupb
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents WinRoundPanel1 As controles.PanelRedondeado
    Friend WithEvents btnAceptar As System.Windows.Forms.Button
    Friend WithEvents btnCancelar As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents tb_Fraccion_Marco As controles.Textbox_num
    Friend WithEvents tb_U_marco As controles.Textbox_num
    Friend WithEvents tb_U_semitransparente As controles.Textbox_num
    Friend WithEvents tb_factor_solar As controles.Textbox_num
    Friend WithEvents tb_solar_modificado As controles.Textbox_num
    Friend WithEvents tb_factor_sombra As controles.Textbox_num
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents tb_transmitancia_huecos As controles.Textbox_num
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents tb_alfa As controles.Textbox_num
    Friend WithEvents link_peche_marco As System.Windows.Forms.LinkLabel
    Friend WithEvents link_peche_semitransparente As System.Windows.Forms.LinkLabel
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Tb_nome_peche As System.Windows.Forms.TextBox
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents link_editar_peche_marco As System.Windows.Forms.LinkLabel
    Friend WithEvents link_editar_peche_semitransparente As System.Windows.Forms.LinkLabel
    Friend WithEvents Control_informacion_g As controles.Control_informacion
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(form_tipo_cerr_huecos))
        Me.lb_titulo_suelos_contacto_terreno = New System.Windows.Forms.Label
        Me.TransPanel2 = New controles.TransPanel(Me.components)
        Me.Groupb2 = New controles.Groupb
        Me.link_editar_peche_marco = New System.Windows.Forms.LinkLabel
        Me.link_editar_peche_semitransparente = New System.Windows.Forms.LinkLabel
        Me.tb_Fraccion_Marco = New controles.Textbox_num
        Me.Label6 = New System.Windows.Forms.Label
        Me.link_peche_marco = New System.Windows.Forms.LinkLabel
        Me.tb_U_marco = New controles.Textbox_num
        Me.Label5 = New System.Windows.Forms.Label
        Me.link_peche_semitransparente = New System.Windows.Forms.LinkLabel
        Me.tb_transmitancia_huecos = New controles.Textbox_num
        Me.Label9 = New System.Windows.Forms.Label
        Me.tb_U_semitransparente = New controles.Textbox_num
        Me.Label7 = New System.Windows.Forms.Label
        Me.TransPanel1 = New controles.TransPanel(Me.components)
        Me.Groupb1 = New controles.Groupb
        Me.Control_informacion_g = New controles.Control_informacion
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.tb_alfa = New controles.Textbox_num
        Me.Label3 = New System.Windows.Forms.Label
        Me.tb_factor_sombra = New controles.Textbox_num
        Me.Label2 = New System.Windows.Forms.Label
        Me.tb_factor_solar = New controles.Textbox_num
        Me.Label1 = New System.Windows.Forms.Label
        Me.tb_solar_modificado = New controles.Textbox_num
        Me.Label10 = New System.Windows.Forms.Label
        Me.WinRoundPanel1 = New controles.PanelRedondeado
        Me.btnAceptar = New System.Windows.Forms.Button
        Me.btnCancelar = New System.Windows.Forms.Button
        Me.Label8 = New System.Windows.Forms.Label
        Me.Tb_nome_peche = New System.Windows.Forms.TextBox
        Me.TransPanel2.SuspendLayout()
        Me.Groupb2.SuspendLayout()
        Me.TransPanel1.SuspendLayout()
        Me.Groupb1.SuspendLayout()
        Me.WinRoundPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lb_titulo_suelos_contacto_terreno
        '
        Me.lb_titulo_suelos_contacto_terreno.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_titulo_suelos_contacto_terreno.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_titulo_suelos_contacto_terreno.Location = New System.Drawing.Point(4, 4)
        Me.lb_titulo_suelos_contacto_terreno.Name = "lb_titulo_suelos_contacto_terreno"
        Me.lb_titulo_suelos_contacto_terreno.Size = New System.Drawing.Size(700, 32)
        Me.lb_titulo_suelos_contacto_terreno.TabIndex = 8
        Me.lb_titulo_suelos_contacto_terreno.Text = "   Huecos o Lucernarios"
        Me.lb_titulo_suelos_contacto_terreno.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TransPanel2
        '
        Me.TransPanel2.Alto_fijo = 360
        Me.TransPanel2.Ancho_fijo = 688
        Me.TransPanel2.BackColor = System.Drawing.Color.White
        Me.TransPanel2.Controls.Add(Me.Groupb2)
        Me.TransPanel2.DATO10 = Nothing
        Me.TransPanel2.DATO11 = Nothing
        Me.TransPanel2.DATO11a = Nothing
        Me.TransPanel2.DATO12 = Nothing
        Me.TransPanel2.DATO3 = Nothing
        Me.TransPanel2.DATO8 = Nothing
        Me.TransPanel2.DATO9 = Nothing
        Me.TransPanel2.Location = New System.Drawing.Point(8, 68)
        Me.TransPanel2.Name = "TransPanel2"
        Me.TransPanel2.Size = New System.Drawing.Size(688, 212)
        Me.TransPanel2.TabIndex = 10
        '
        'Groupb2
        '
        Me.Groupb2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb2.Controls.Add(Me.link_editar_peche_marco)
        Me.Groupb2.Controls.Add(Me.link_editar_peche_semitransparente)
        Me.Groupb2.Controls.Add(Me.tb_Fraccion_Marco)
        Me.Groupb2.Controls.Add(Me.Label6)
        Me.Groupb2.Controls.Add(Me.link_peche_marco)
        Me.Groupb2.Controls.Add(Me.tb_U_marco)
        Me.Groupb2.Controls.Add(Me.Label5)
        Me.Groupb2.Controls.Add(Me.link_peche_semitransparente)
        Me.Groupb2.Controls.Add(Me.tb_transmitancia_huecos)
        Me.Groupb2.Controls.Add(Me.Label9)
        Me.Groupb2.Controls.Add(Me.tb_U_semitransparente)
        Me.Groupb2.Controls.Add(Me.Label7)
        Me.Groupb2.ForeColor = System.Drawing.Color.Black
        Me.Groupb2.Location = New System.Drawing.Point(8, 8)
        Me.Groupb2.Name = "Groupb2"
        Me.Groupb2.Size = New System.Drawing.Size(672, 200)
        Me.Groupb2.TabIndex = 6
        Me.Groupb2.TabStop = False
        Me.Groupb2.Text = "Transmitancia térmica "
        '
        'link_editar_peche_marco
        '
        Me.link_editar_peche_marco.Location = New System.Drawing.Point(332, 100)
        Me.link_editar_peche_marco.Name = "link_editar_peche_marco"
        Me.link_editar_peche_marco.Size = New System.Drawing.Size(192, 16)
        Me.link_editar_peche_marco.TabIndex = 32
        Me.link_editar_peche_marco.TabStop = True
        Me.link_editar_peche_marco.Text = "Editar cerramiento escogido"
        Me.link_editar_peche_marco.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.link_editar_peche_marco.Visible = False
        '
        'link_editar_peche_semitransparente
        '
        Me.link_editar_peche_semitransparente.Location = New System.Drawing.Point(336, 52)
        Me.link_editar_peche_semitransparente.Name = "link_editar_peche_semitransparente"
        Me.link_editar_peche_semitransparente.Size = New System.Drawing.Size(192, 16)
        Me.link_editar_peche_semitransparente.TabIndex = 31
        Me.link_editar_peche_semitransparente.TabStop = True
        Me.link_editar_peche_semitransparente.Text = "Editar cerramiento escogido"
        Me.link_editar_peche_semitransparente.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.link_editar_peche_semitransparente.Visible = False
        '
        'tb_Fraccion_Marco
        '
        Me.tb_Fraccion_Marco.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_Fraccion_Marco.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_Fraccion_Marco.Location = New System.Drawing.Point(540, 124)
        Me.tb_Fraccion_Marco.Name = "tb_Fraccion_Marco"
        Me.tb_Fraccion_Marco.Size = New System.Drawing.Size(64, 23)
        Me.tb_Fraccion_Marco.TabIndex = 30
        Me.tb_Fraccion_Marco.Text = "0"
        Me.tb_Fraccion_Marco.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.White
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(28, 124)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(416, 24)
        Me.Label6.TabIndex = 29
        Me.Label6.Text = "Fracción de hueco ocupado por el marco (%)"
        '
        'link_peche_marco
        '
        Me.link_peche_marco.Location = New System.Drawing.Point(444, 80)
        Me.link_peche_marco.Name = "link_peche_marco"
        Me.link_peche_marco.Size = New System.Drawing.Size(80, 16)
        Me.link_peche_marco.TabIndex = 28
        Me.link_peche_marco.TabStop = True
        Me.link_peche_marco.Text = "Calcular"
        Me.link_peche_marco.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tb_U_marco
        '
        Me.tb_U_marco.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.tb_U_marco.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_U_marco.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_U_marco.Location = New System.Drawing.Point(540, 80)
        Me.tb_U_marco.Name = "tb_U_marco"
        Me.tb_U_marco.ReadOnly = True
        Me.tb_U_marco.Size = New System.Drawing.Size(64, 23)
        Me.tb_U_marco.TabIndex = 27
        Me.tb_U_marco.Text = "0"
        Me.tb_U_marco.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.White
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(24, 80)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(372, 36)
        Me.Label5.TabIndex = 26
        Me.Label5.Text = "Transmitancia térmica  del marco de la ventana o puerta Uhv  (W/m²K)"
        '
        'link_peche_semitransparente
        '
        Me.link_peche_semitransparente.Location = New System.Drawing.Point(448, 32)
        Me.link_peche_semitransparente.Name = "link_peche_semitransparente"
        Me.link_peche_semitransparente.Size = New System.Drawing.Size(80, 16)
        Me.link_peche_semitransparente.TabIndex = 25
        Me.link_peche_semitransparente.TabStop = True
        Me.link_peche_semitransparente.Text = "Calcular"
        Me.link_peche_semitransparente.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tb_transmitancia_huecos
        '
        Me.tb_transmitancia_huecos.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.tb_transmitancia_huecos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_transmitancia_huecos.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_transmitancia_huecos.Location = New System.Drawing.Point(540, 168)
        Me.tb_transmitancia_huecos.Name = "tb_transmitancia_huecos"
        Me.tb_transmitancia_huecos.ReadOnly = True
        Me.tb_transmitancia_huecos.Size = New System.Drawing.Size(64, 23)
        Me.tb_transmitancia_huecos.TabIndex = 24
        Me.tb_transmitancia_huecos.Text = "0"
        Me.tb_transmitancia_huecos.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.White
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(268, 172)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(264, 20)
        Me.Label9.TabIndex = 23
        Me.Label9.Text = "Transmitancia térmica U  (W/m²K)"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tb_U_semitransparente
        '
        Me.tb_U_semitransparente.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.tb_U_semitransparente.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_U_semitransparente.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_U_semitransparente.Location = New System.Drawing.Point(540, 32)
        Me.tb_U_semitransparente.Name = "tb_U_semitransparente"
        Me.tb_U_semitransparente.ReadOnly = True
        Me.tb_U_semitransparente.Size = New System.Drawing.Size(64, 23)
        Me.tb_U_semitransparente.TabIndex = 16
        Me.tb_U_semitransparente.Text = "0"
        Me.tb_U_semitransparente.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.White
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(24, 32)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(352, 40)
        Me.Label7.TabIndex = 15
        Me.Label7.Text = "Transmitancia térmica  de la parte semitransparente Uhv  (W/m²K)"
        '
        'TransPanel1
        '
        Me.TransPanel1.Alto_fijo = 360
        Me.TransPanel1.Ancho_fijo = 688
        Me.TransPanel1.BackColor = System.Drawing.Color.White
        Me.TransPanel1.Controls.Add(Me.Groupb1)
        Me.TransPanel1.DATO10 = Nothing
        Me.TransPanel1.DATO11 = Nothing
        Me.TransPanel1.DATO11a = Nothing
        Me.TransPanel1.DATO12 = Nothing
        Me.TransPanel1.DATO3 = Nothing
        Me.TransPanel1.DATO8 = Nothing
        Me.TransPanel1.DATO9 = Nothing
        Me.TransPanel1.Location = New System.Drawing.Point(8, 284)
        Me.TransPanel1.Name = "TransPanel1"
        Me.TransPanel1.Size = New System.Drawing.Size(688, 184)
        Me.TransPanel1.TabIndex = 9
        '
        'Groupb1
        '
        Me.Groupb1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb1.Controls.Add(Me.Control_informacion_g)
        Me.Groupb1.Controls.Add(Me.LinkLabel2)
        Me.Groupb1.Controls.Add(Me.LinkLabel1)
        Me.Groupb1.Controls.Add(Me.tb_alfa)
        Me.Groupb1.Controls.Add(Me.Label3)
        Me.Groupb1.Controls.Add(Me.tb_factor_sombra)
        Me.Groupb1.Controls.Add(Me.Label2)
        Me.Groupb1.Controls.Add(Me.tb_factor_solar)
        Me.Groupb1.Controls.Add(Me.Label1)
        Me.Groupb1.Controls.Add(Me.tb_solar_modificado)
        Me.Groupb1.Controls.Add(Me.Label10)
        Me.Groupb1.ForeColor = System.Drawing.Color.Black
        Me.Groupb1.Location = New System.Drawing.Point(8, 0)
        Me.Groupb1.Name = "Groupb1"
        Me.Groupb1.Size = New System.Drawing.Size(672, 176)
        Me.Groupb1.TabIndex = 5
        Me.Groupb1.TabStop = False
        Me.Groupb1.Text = "Factor solar modificado "
        '
        'Control_informacion_g
        '
        Me.Control_informacion_g.BackColor = System.Drawing.Color.White
        Me.Control_informacion_g.CorDeFondo = System.Drawing.Color.White
        Me.Control_informacion_g.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_g.Location = New System.Drawing.Point(488, 72)
        Me.Control_informacion_g.Name = "Control_informacion_g"
        Me.Control_informacion_g.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_g.TabIndex = 42
        '
        'LinkLabel2
        '
        Me.LinkLabel2.Location = New System.Drawing.Point(436, 112)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(92, 23)
        Me.LinkLabel2.TabIndex = 41
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "Escoger valor"
        Me.LinkLabel2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LinkLabel1
        '
        Me.LinkLabel1.Location = New System.Drawing.Point(436, 36)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(92, 23)
        Me.LinkLabel1.TabIndex = 40
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Escoger valor"
        Me.LinkLabel1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tb_alfa
        '
        Me.tb_alfa.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.tb_alfa.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_alfa.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_alfa.Location = New System.Drawing.Point(540, 108)
        Me.tb_alfa.Name = "tb_alfa"
        Me.tb_alfa.ReadOnly = True
        Me.tb_alfa.Size = New System.Drawing.Size(64, 23)
        Me.tb_alfa.TabIndex = 38
        Me.tb_alfa.Text = "0"
        Me.tb_alfa.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(28, 112)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(276, 36)
        Me.Label3.TabIndex = 37
        Me.Label3.Text = "Absortividad del marco en funcion de su color (Obtenidas de la tabla E.10)"
        '
        'tb_factor_sombra
        '
        Me.tb_factor_sombra.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.tb_factor_sombra.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_factor_sombra.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_factor_sombra.Location = New System.Drawing.Point(540, 36)
        Me.tb_factor_sombra.Name = "tb_factor_sombra"
        Me.tb_factor_sombra.ReadOnly = True
        Me.tb_factor_sombra.Size = New System.Drawing.Size(64, 23)
        Me.tb_factor_sombra.TabIndex = 36
        Me.tb_factor_sombra.Text = "1"
        Me.tb_factor_sombra.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(28, 36)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(432, 32)
        Me.Label2.TabIndex = 35
        Me.Label2.Text = "Factor de sombra del hueco obtenido de las tablas E.11 a E.15 ( Apendice E del DB" & _
            " HE)"
        '
        'tb_factor_solar
        '
        Me.tb_factor_solar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_factor_solar.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_factor_solar.Location = New System.Drawing.Point(540, 72)
        Me.tb_factor_solar.Name = "tb_factor_solar"
        Me.tb_factor_solar.Size = New System.Drawing.Size(64, 23)
        Me.tb_factor_solar.TabIndex = 34
        Me.tb_factor_solar.Text = "0"
        Me.tb_factor_solar.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(28, 76)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(460, 24)
        Me.Label1.TabIndex = 33
        Me.Label1.Text = "Factor solar de la parte semitransparente del hueco a incidencia normal (g)"
        '
        'tb_solar_modificado
        '
        Me.tb_solar_modificado.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.tb_solar_modificado.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_solar_modificado.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_solar_modificado.Location = New System.Drawing.Point(540, 144)
        Me.tb_solar_modificado.Name = "tb_solar_modificado"
        Me.tb_solar_modificado.ReadOnly = True
        Me.tb_solar_modificado.Size = New System.Drawing.Size(64, 23)
        Me.tb_solar_modificado.TabIndex = 26
        Me.tb_solar_modificado.Text = "0"
        Me.tb_solar_modificado.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.White
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(176, 148)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(340, 24)
        Me.Label10.TabIndex = 25
        Me.Label10.Text = "Factor solar modificado F  "
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'WinRoundPanel1
        '
        Me.WinRoundPanel1.AnchoBorde = 1
        Me.WinRoundPanel1.BackColor = System.Drawing.Color.Transparent
        Me.WinRoundPanel1.Controls.Add(Me.btnAceptar)
        Me.WinRoundPanel1.Controls.Add(Me.btnCancelar)
        Me.WinRoundPanel1.CorBorde = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.WinRoundPanel1.CorFondo = System.Drawing.Color.FromArgb(CType(CType(162, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.WinRoundPanel1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinRoundPanel1.Location = New System.Drawing.Point(440, 468)
        Me.WinRoundPanel1.Name = "WinRoundPanel1"
        Me.WinRoundPanel1.RadioOO = 4
        Me.WinRoundPanel1.RadioOY = 4
        Me.WinRoundPanel1.RadioXO = 4
        Me.WinRoundPanel1.RadioXY = 4
        Me.WinRoundPanel1.Size = New System.Drawing.Size(248, 40)
        Me.WinRoundPanel1.TabIndex = 48
        '
        'btnAceptar
        '
        Me.btnAceptar.BackColor = System.Drawing.Color.White
        Me.btnAceptar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAceptar.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAceptar.Location = New System.Drawing.Point(8, 8)
        Me.btnAceptar.Name = "btnAceptar"
        Me.btnAceptar.Size = New System.Drawing.Size(112, 24)
        Me.btnAceptar.TabIndex = 41
        Me.btnAceptar.Text = "Aceptar"
        '
        'btnCancelar
        '
        Me.btnCancelar.BackColor = System.Drawing.Color.White
        Me.btnCancelar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancelar.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancelar.Location = New System.Drawing.Point(128, 8)
        Me.btnCancelar.Name = "btnCancelar"
        Me.btnCancelar.Size = New System.Drawing.Size(112, 24)
        Me.btnCancelar.TabIndex = 43
        Me.btnCancelar.Text = "Cancelar"
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.White
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(24, 40)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(264, 24)
        Me.Label8.TabIndex = 49
        Me.Label8.Text = "Nombre del cerramiento"
        '
        'Tb_nome_peche
        '
        Me.Tb_nome_peche.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb_nome_peche.Location = New System.Drawing.Point(228, 40)
        Me.Tb_nome_peche.Name = "Tb_nome_peche"
        Me.Tb_nome_peche.Size = New System.Drawing.Size(392, 23)
        Me.Tb_nome_peche.TabIndex = 50
        Me.Tb_nome_peche.Text = ""
        '
        'form_tipo_cerr_huecos
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 16)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(712, 513)
        Me.Controls.Add(Me.Tb_nome_peche)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.WinRoundPanel1)
        Me.Controls.Add(Me.lb_titulo_suelos_contacto_terreno)
        Me.Controls.Add(Me.TransPanel2)
        Me.Controls.Add(Me.TransPanel1)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "form_tipo_cerr_huecos"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.TransPanel2.ResumeLayout(False)
        Me.Groupb2.ResumeLayout(False)
        Me.TransPanel1.ResumeLayout(False)
        Me.Groupb1.ResumeLayout(False)
        Me.WinRoundPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
