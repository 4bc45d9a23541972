Option Strict Off
Option Explicit On

Partial Public Class frm_LE_Agentes
    Inherits formulario_resx.form_resx

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frm_LE_Agentes))
        'Este controlador é necesario para o deseñador de formularios e pode ser modificado
        'utilizando o deseñador de formularios.  Tenteo non modificar utilizando o editor.
        '
        'LinkLabel4
        '
        Me.LinkLabel4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel4.ForeColor = System.Drawing.Color.Black
        Me.LinkLabel4.Image = CType(resources.GetObject("LinkLabel4.Image"), System.Drawing.Image)
        Me.LinkLabel4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LinkLabel4.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel4.Location = New System.Drawing.Point(208, 440)
        Me.LinkLabel4.Name = "LinkLabel4"
        Me.LinkLabel4.Size = New System.Drawing.Size(118, 16)
        Me.LinkLabel4.TabIndex = 395
        Me.LinkLabel4.TabStop = True
        Me.LinkLabel4.Text = "Eliminar agente"
        Me.LinkLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Ctrl_ListaAxente_Propietarios
        '
        Me.Ctrl_ListaAxente_Propietarios.BackColor = System.Drawing.Color.White
        Me.Ctrl_ListaAxente_Propietarios.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ctrl_ListaAxente_Propietarios.Location = New System.Drawing.Point(8, 20)
        Me.Ctrl_ListaAxente_Propietarios.Name = "Ctrl_ListaAxente_Propietarios"
        Me.Ctrl_ListaAxente_Propietarios.RutaDocumentos = Nothing
        Me.Ctrl_ListaAxente_Propietarios.Size = New System.Drawing.Size(760, 408)
        Me.Ctrl_ListaAxente_Propietarios.TabIndex = 381
        '
        'Panel_Titulo_seccion_08
        '
        Me.Panel_Titulo_seccion_08.Controls.Add(Me.Label31)
        Me.Panel_Titulo_seccion_08.Controls.Add(Me.Label32)
        Me.Panel_Titulo_seccion_08.Controls.Add(Me.Label33)
        Me.Panel_Titulo_seccion_08.Controls.Add(Me.Label34)
        Me.Panel_Titulo_seccion_08.Controls.Add(Me.Panel9)
        Me.Panel_Titulo_seccion_08.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_Titulo_seccion_08.Location = New System.Drawing.Point(8, 32)
        Me.Panel_Titulo_seccion_08.Name = "Panel_Titulo_seccion_08"
        Me.Panel_Titulo_seccion_08.Size = New System.Drawing.Size(816, 528)
        Me.Panel_Titulo_seccion_08.TabIndex = 400
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(676, 144)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(20, 32)
        Me.Label31.TabIndex = 131
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(110, 144)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(20, 40)
        Me.Label32.TabIndex = 130
        '
        'Label33
        '
        Me.Label33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label33.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(128, 144)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(552, 32)
        Me.Label33.TabIndex = 126
        Me.Label33.Text = "Libro de subcontratación"
        '
        'Label34
        '
        Me.Label34.Font = New System.Drawing.Font("Tahoma", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(124, 80)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(560, 56)
        Me.Label34.TabIndex = 128
        Me.Label34.Text = "Documentacion Xeral."
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel9.Controls.Add(Me.Lb_PanelTitulo8_link9)
        Me.Panel9.Controls.Add(Me.Lb_PanelTitulo8_link8)
        Me.Panel9.Controls.Add(Me.Lb_PanelTitulo8_link7)
        Me.Panel9.Controls.Add(Me.Lb_PanelTitulo8_link6)
        Me.Panel9.Controls.Add(Me.Lb_PanelTitulo8_link5)
        Me.Panel9.Controls.Add(Me.Lb_PanelTitulo8_link4)
        Me.Panel9.Controls.Add(Me.Lb_PanelTitulo8_link3)
        Me.Panel9.Controls.Add(Me.Lb_PanelTitulo8_link2)
        Me.Panel9.Controls.Add(Me.Lb_PanelTitulo8_link1)
        Me.Panel9.Location = New System.Drawing.Point(128, 176)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(552, 316)
        Me.Panel9.TabIndex = 127
        '
        'Lb_PanelTitulo8_link9
        '
        Me.Lb_PanelTitulo8_link9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lb_PanelTitulo8_link9.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb_PanelTitulo8_link9.ForeColor = System.Drawing.Color.Gray
        Me.Lb_PanelTitulo8_link9.Location = New System.Drawing.Point(6, 275)
        Me.Lb_PanelTitulo8_link9.Name = "Lb_PanelTitulo8_link9"
        Me.Lb_PanelTitulo8_link9.Size = New System.Drawing.Size(540, 32)
        Me.Lb_PanelTitulo8_link9.TabIndex = 17
        Me.Lb_PanelTitulo8_link9.Text = "9. Otros tipos de Agentes"
        '
        'Lb_PanelTitulo8_link8
        '
        Me.Lb_PanelTitulo8_link8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lb_PanelTitulo8_link8.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb_PanelTitulo8_link8.ForeColor = System.Drawing.Color.Black
        Me.Lb_PanelTitulo8_link8.Location = New System.Drawing.Point(6, 243)
        Me.Lb_PanelTitulo8_link8.Name = "Lb_PanelTitulo8_link8"
        Me.Lb_PanelTitulo8_link8.Size = New System.Drawing.Size(540, 32)
        Me.Lb_PanelTitulo8_link8.TabIndex = 16
        Me.Lb_PanelTitulo8_link8.Text = "8. Los propietarios e los usuarios"
        '
        'Lb_PanelTitulo8_link7
        '
        Me.Lb_PanelTitulo8_link7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lb_PanelTitulo8_link7.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb_PanelTitulo8_link7.ForeColor = System.Drawing.Color.Gray
        Me.Lb_PanelTitulo8_link7.Location = New System.Drawing.Point(6, 211)
        Me.Lb_PanelTitulo8_link7.Name = "Lb_PanelTitulo8_link7"
        Me.Lb_PanelTitulo8_link7.Size = New System.Drawing.Size(540, 32)
        Me.Lb_PanelTitulo8_link7.TabIndex = 15
        Me.Lb_PanelTitulo8_link7.Text = "7. Los suministradores de productos"
        '
        'Lb_PanelTitulo8_link6
        '
        Me.Lb_PanelTitulo8_link6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lb_PanelTitulo8_link6.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb_PanelTitulo8_link6.ForeColor = System.Drawing.Color.Gray
        Me.Lb_PanelTitulo8_link6.Location = New System.Drawing.Point(6, 165)
        Me.Lb_PanelTitulo8_link6.Name = "Lb_PanelTitulo8_link6"
        Me.Lb_PanelTitulo8_link6.Size = New System.Drawing.Size(540, 46)
        Me.Lb_PanelTitulo8_link6.TabIndex = 14
        Me.Lb_PanelTitulo8_link6.Text = "6. Las entidades e los laboratorios de control de calidade da edificación"
        '
        'Lb_PanelTitulo8_link5
        '
        Me.Lb_PanelTitulo8_link5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lb_PanelTitulo8_link5.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb_PanelTitulo8_link5.ForeColor = System.Drawing.Color.Gray
        Me.Lb_PanelTitulo8_link5.Location = New System.Drawing.Point(6, 137)
        Me.Lb_PanelTitulo8_link5.Name = "Lb_PanelTitulo8_link5"
        Me.Lb_PanelTitulo8_link5.Size = New System.Drawing.Size(540, 32)
        Me.Lb_PanelTitulo8_link5.TabIndex = 13
        Me.Lb_PanelTitulo8_link5.Text = "5. Director de ejecución da obra"
        '
        'Lb_PanelTitulo8_link4
        '
        Me.Lb_PanelTitulo8_link4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lb_PanelTitulo8_link4.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb_PanelTitulo8_link4.ForeColor = System.Drawing.Color.Gray
        Me.Lb_PanelTitulo8_link4.Location = New System.Drawing.Point(6, 105)
        Me.Lb_PanelTitulo8_link4.Name = "Lb_PanelTitulo8_link4"
        Me.Lb_PanelTitulo8_link4.Size = New System.Drawing.Size(540, 32)
        Me.Lb_PanelTitulo8_link4.TabIndex = 12
        Me.Lb_PanelTitulo8_link4.Text = "4. Director de Obra"
        '
        'Lb_PanelTitulo8_link3
        '
        Me.Lb_PanelTitulo8_link3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lb_PanelTitulo8_link3.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb_PanelTitulo8_link3.ForeColor = System.Drawing.Color.Gray
        Me.Lb_PanelTitulo8_link3.Location = New System.Drawing.Point(6, 73)
        Me.Lb_PanelTitulo8_link3.Name = "Lb_PanelTitulo8_link3"
        Me.Lb_PanelTitulo8_link3.Size = New System.Drawing.Size(540, 32)
        Me.Lb_PanelTitulo8_link3.TabIndex = 11
        Me.Lb_PanelTitulo8_link3.Text = "3. Constructor"
        '
        'Lb_PanelTitulo8_link2
        '
        Me.Lb_PanelTitulo8_link2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lb_PanelTitulo8_link2.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb_PanelTitulo8_link2.ForeColor = System.Drawing.Color.Gray
        Me.Lb_PanelTitulo8_link2.Location = New System.Drawing.Point(6, 41)
        Me.Lb_PanelTitulo8_link2.Name = "Lb_PanelTitulo8_link2"
        Me.Lb_PanelTitulo8_link2.Size = New System.Drawing.Size(540, 32)
        Me.Lb_PanelTitulo8_link2.TabIndex = 10
        Me.Lb_PanelTitulo8_link2.Text = "2. Proyectista"
        '
        'Lb_PanelTitulo8_link1
        '
        Me.Lb_PanelTitulo8_link1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lb_PanelTitulo8_link1.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb_PanelTitulo8_link1.ForeColor = System.Drawing.Color.Gray
        Me.Lb_PanelTitulo8_link1.Location = New System.Drawing.Point(6, 9)
        Me.Lb_PanelTitulo8_link1.Name = "Lb_PanelTitulo8_link1"
        Me.Lb_PanelTitulo8_link1.Size = New System.Drawing.Size(540, 32)
        Me.Lb_PanelTitulo8_link1.TabIndex = 9
        Me.Lb_PanelTitulo8_link1.Text = "1. Promotor"
        '
        'PanelAgente9
        '
        Me.PanelAgente9.Controls.Add(Me.Control_informacion_09)
        Me.PanelAgente9.Controls.Add(Me.Groupb9)
        Me.PanelAgente9.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.PanelAgente9.Location = New System.Drawing.Point(8, 32)
        Me.PanelAgente9.Name = "PanelAgente9"
        Me.PanelAgente9.Size = New System.Drawing.Size(816, 528)
        Me.PanelAgente9.TabIndex = 403
        '
        'Control_informacion_09
        '
        Me.Control_informacion_09.BackColor = System.Drawing.Color.White
        Me.Control_informacion_09.CorDeFondo = System.Drawing.Color.White
        Me.Control_informacion_09.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_09.Location = New System.Drawing.Point(176, 14)
        Me.Control_informacion_09.Name = "Control_informacion_09"
        Me.Control_informacion_09.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_09.TabIndex = 381
        Me.Control_informacion_09.Visible = False
        '
        'Groupb9
        '
        Me.Groupb9.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb9.Controls.Add(Me.LinkLabel1)
        Me.Groupb9.Controls.Add(Me.LinkLabel2)
        Me.Groupb9.Controls.Add(Me.Ctrl_ListaAxente_OutrosAxentes)
        Me.Groupb9.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb9.Location = New System.Drawing.Point(10, 16)
        Me.Groupb9.Name = "Groupb9"
        Me.Groupb9.Size = New System.Drawing.Size(784, 486)
        Me.Groupb9.TabIndex = 380
        Me.Groupb9.TabStop = False
        Me.Groupb9.Text = "OTROS AGENTES."
        '
        'LinkLabel1
        '
        Me.LinkLabel1.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.LinkLabel1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel1.ForeColor = System.Drawing.Color.Black
        Me.LinkLabel1.Image = CType(resources.GetObject("LinkLabel1.Image"), System.Drawing.Image)
        Me.LinkLabel1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LinkLabel1.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel1.Location = New System.Drawing.Point(84, 440)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(102, 16)
        Me.LinkLabel1.TabIndex = 392
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Añadir agente"
        Me.LinkLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LinkLabel2
        '
        Me.LinkLabel2.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.LinkLabel2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel2.ForeColor = System.Drawing.Color.Black
        Me.LinkLabel2.Image = CType(resources.GetObject("LinkLabel2.Image"), System.Drawing.Image)
        Me.LinkLabel2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LinkLabel2.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel2.Location = New System.Drawing.Point(212, 440)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(118, 16)
        Me.LinkLabel2.TabIndex = 393
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "Eliminar agente"
        Me.LinkLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Ctrl_ListaAxente_OutrosAxentes
        '
        Me.Ctrl_ListaAxente_OutrosAxentes.BackColor = System.Drawing.Color.White
        Me.Ctrl_ListaAxente_OutrosAxentes.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ctrl_ListaAxente_OutrosAxentes.Location = New System.Drawing.Point(8, 20)
        Me.Ctrl_ListaAxente_OutrosAxentes.Name = "Ctrl_ListaAxente_OutrosAxentes"
        Me.Ctrl_ListaAxente_OutrosAxentes.RutaDocumentos = Nothing
        Me.Ctrl_ListaAxente_OutrosAxentes.Size = New System.Drawing.Size(760, 408)
        Me.Ctrl_ListaAxente_OutrosAxentes.TabIndex = 381
        '
        'Panel_Titulo_seccion_09
        '
        Me.Panel_Titulo_seccion_09.Controls.Add(Me.Label36)
        Me.Panel_Titulo_seccion_09.Controls.Add(Me.Label37)
        Me.Panel_Titulo_seccion_09.Controls.Add(Me.Label38)
        Me.Panel_Titulo_seccion_09.Controls.Add(Me.Label39)
        Me.Panel_Titulo_seccion_09.Controls.Add(Me.Panel10)
        Me.Panel_Titulo_seccion_09.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_Titulo_seccion_09.Location = New System.Drawing.Point(8, 32)
        Me.Panel_Titulo_seccion_09.Name = "Panel_Titulo_seccion_09"
        Me.Panel_Titulo_seccion_09.Size = New System.Drawing.Size(816, 528)
        Me.Panel_Titulo_seccion_09.TabIndex = 402
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(676, 144)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(20, 32)
        Me.Label36.TabIndex = 131
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(110, 144)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(20, 40)
        Me.Label37.TabIndex = 130
        '
        'Label38
        '
        Me.Label38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label38.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(128, 144)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(552, 32)
        Me.Label38.TabIndex = 126
        Me.Label38.Text = "Libro de subcontratación"
        '
        'Label39
        '
        Me.Label39.Font = New System.Drawing.Font("Tahoma", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(124, 80)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(560, 56)
        Me.Label39.TabIndex = 128
        Me.Label39.Text = "Documentacion Xeral."
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel10.Controls.Add(Me.Lb_PanelTitulo9_link9)
        Me.Panel10.Controls.Add(Me.Lb_PanelTitulo9_link8)
        Me.Panel10.Controls.Add(Me.Lb_PanelTitulo9_link7)
        Me.Panel10.Controls.Add(Me.Lb_PanelTitulo9_link6)
        Me.Panel10.Controls.Add(Me.Lb_PanelTitulo9_link5)
        Me.Panel10.Controls.Add(Me.Lb_PanelTitulo9_link4)
        Me.Panel10.Controls.Add(Me.Lb_PanelTitulo9_link3)
        Me.Panel10.Controls.Add(Me.Lb_PanelTitulo9_link2)
        Me.Panel10.Controls.Add(Me.Lb_PanelTitulo9_link1)
        Me.Panel10.Location = New System.Drawing.Point(128, 176)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(552, 316)
        Me.Panel10.TabIndex = 127
        '
        'Lb_PanelTitulo9_link9
        '
        Me.Lb_PanelTitulo9_link9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lb_PanelTitulo9_link9.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb_PanelTitulo9_link9.ForeColor = System.Drawing.Color.Black
        Me.Lb_PanelTitulo9_link9.Location = New System.Drawing.Point(6, 275)
        Me.Lb_PanelTitulo9_link9.Name = "Lb_PanelTitulo9_link9"
        Me.Lb_PanelTitulo9_link9.Size = New System.Drawing.Size(540, 32)
        Me.Lb_PanelTitulo9_link9.TabIndex = 17
        Me.Lb_PanelTitulo9_link9.Text = "9. Otros tipos de Agentes"
        '
        'Lb_PanelTitulo9_link8
        '
        Me.Lb_PanelTitulo9_link8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lb_PanelTitulo9_link8.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb_PanelTitulo9_link8.ForeColor = System.Drawing.Color.Gray
        Me.Lb_PanelTitulo9_link8.Location = New System.Drawing.Point(6, 243)
        Me.Lb_PanelTitulo9_link8.Name = "Lb_PanelTitulo9_link8"
        Me.Lb_PanelTitulo9_link8.Size = New System.Drawing.Size(540, 32)
        Me.Lb_PanelTitulo9_link8.TabIndex = 16
        Me.Lb_PanelTitulo9_link8.Text = "8. Los propietarios e los usuarios"
        '
        'Lb_PanelTitulo9_link7
        '
        Me.Lb_PanelTitulo9_link7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lb_PanelTitulo9_link7.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb_PanelTitulo9_link7.ForeColor = System.Drawing.Color.Gray
        Me.Lb_PanelTitulo9_link7.Location = New System.Drawing.Point(6, 211)
        Me.Lb_PanelTitulo9_link7.Name = "Lb_PanelTitulo9_link7"
        Me.Lb_PanelTitulo9_link7.Size = New System.Drawing.Size(540, 32)
        Me.Lb_PanelTitulo9_link7.TabIndex = 15
        Me.Lb_PanelTitulo9_link7.Text = "7. Los suministradores de productos"
        '
        'Lb_PanelTitulo9_link6
        '
        Me.Lb_PanelTitulo9_link6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lb_PanelTitulo9_link6.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb_PanelTitulo9_link6.ForeColor = System.Drawing.Color.Gray
        Me.Lb_PanelTitulo9_link6.Location = New System.Drawing.Point(6, 165)
        Me.Lb_PanelTitulo9_link6.Name = "Lb_PanelTitulo9_link6"
        Me.Lb_PanelTitulo9_link6.Size = New System.Drawing.Size(540, 46)
        Me.Lb_PanelTitulo9_link6.TabIndex = 14
        Me.Lb_PanelTitulo9_link6.Text = "6. Las entidades e los laboratorios de control de calidade da edificación"
        '
        'Lb_PanelTitulo9_link5
        '
        Me.Lb_PanelTitulo9_link5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lb_PanelTitulo9_link5.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb_PanelTitulo9_link5.ForeColor = System.Drawing.Color.Gray
        Me.Lb_PanelTitulo9_link5.Location = New System.Drawing.Point(6, 137)
        Me.Lb_PanelTitulo9_link5.Name = "Lb_PanelTitulo9_link5"
        Me.Lb_PanelTitulo9_link5.Size = New System.Drawing.Size(540, 32)
        Me.Lb_PanelTitulo9_link5.TabIndex = 13
        Me.Lb_PanelTitulo9_link5.Text = "5. Director de ejecución da obra"
        '
        'Lb_PanelTitulo9_link4
        '
        Me.Lb_PanelTitulo9_link4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lb_PanelTitulo9_link4.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb_PanelTitulo9_link4.ForeColor = System.Drawing.Color.Gray
        Me.Lb_PanelTitulo9_link4.Location = New System.Drawing.Point(6, 105)
        Me.Lb_PanelTitulo9_link4.Name = "Lb_PanelTitulo9_link4"
        Me.Lb_PanelTitulo9_link4.Size = New System.Drawing.Size(540, 32)
        Me.Lb_PanelTitulo9_link4.TabIndex = 12
        Me.Lb_PanelTitulo9_link4.Text = "4. Director de Obra"
        '
        'Lb_PanelTitulo9_link3
        '
        Me.Lb_PanelTitulo9_link3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lb_PanelTitulo9_link3.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb_PanelTitulo9_link3.ForeColor = System.Drawing.Color.Gray
        Me.Lb_PanelTitulo9_link3.Location = New System.Drawing.Point(6, 73)
        Me.Lb_PanelTitulo9_link3.Name = "Lb_PanelTitulo9_link3"
        Me.Lb_PanelTitulo9_link3.Size = New System.Drawing.Size(540, 32)
        Me.Lb_PanelTitulo9_link3.TabIndex = 11
        Me.Lb_PanelTitulo9_link3.Text = "3. Constructor"
        '
        'Lb_PanelTitulo9_link2
        '
        Me.Lb_PanelTitulo9_link2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lb_PanelTitulo9_link2.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb_PanelTitulo9_link2.ForeColor = System.Drawing.Color.Gray
        Me.Lb_PanelTitulo9_link2.Location = New System.Drawing.Point(6, 41)
        Me.Lb_PanelTitulo9_link2.Name = "Lb_PanelTitulo9_link2"
        Me.Lb_PanelTitulo9_link2.Size = New System.Drawing.Size(540, 32)
        Me.Lb_PanelTitulo9_link2.TabIndex = 10
        Me.Lb_PanelTitulo9_link2.Text = "2. Proyectista"
        '
        'Lb_PanelTitulo9_link1
        '
        Me.Lb_PanelTitulo9_link1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lb_PanelTitulo9_link1.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb_PanelTitulo9_link1.ForeColor = System.Drawing.Color.Gray
        Me.Lb_PanelTitulo9_link1.Location = New System.Drawing.Point(6, 9)
        Me.Lb_PanelTitulo9_link1.Name = "Lb_PanelTitulo9_link1"
        Me.Lb_PanelTitulo9_link1.Size = New System.Drawing.Size(540, 32)
        Me.Lb_PanelTitulo9_link1.TabIndex = 9
        Me.Lb_PanelTitulo9_link1.Text = "1. Promotor"
        '
        'Pnl_08_invisible
        '
        Me.Pnl_08_invisible.Controls.Add(Me.TextControl_08_invisible)
        Me.Pnl_08_invisible.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Pnl_08_invisible.Location = New System.Drawing.Point(8, 32)
        Me.Pnl_08_invisible.Name = "Pnl_08_invisible"
        Me.Pnl_08_invisible.Size = New System.Drawing.Size(816, 528)
        Me.Pnl_08_invisible.TabIndex = 404
        '
        'TextControl_08_invisible
        '
        Me.TextControl_08_invisible.Location = New System.Drawing.Point(30, 56)
        Me.TextControl_08_invisible.Name = "TextControl_08_invisible"
        Me.TextControl_08_invisible.Size = New System.Drawing.Size(748, 404)
        Me.TextControl_08_invisible.TabIndex = 0
        '
        'PanelAgente0
        '
        Me.PanelAgente0.Controls.Add(Me.TPanel)
        Me.PanelAgente0.Controls.Add(Me.Gbx_tipo_justificacion)
        Me.PanelAgente0.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.PanelAgente0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PanelAgente0.Location = New System.Drawing.Point(8, 32)
        Me.PanelAgente0.Name = "PanelAgente0"
        Me.PanelAgente0.Size = New System.Drawing.Size(816, 528)
        Me.PanelAgente0.TabIndex = 405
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
        Me.TextControl_011.TabIndex = 382
        '
        'Gbx_tipo_justificacion
        '
        Me.Gbx_tipo_justificacion.BorderColor = System.Drawing.Color.Black
        Me.Gbx_tipo_justificacion.Controls.Add(Me.Label5)
        Me.Gbx_tipo_justificacion.Controls.Add(Me.Radio_01_asistencia)
        Me.Gbx_tipo_justificacion.Controls.Add(Me.Radio_01_texto)
        Me.Gbx_tipo_justificacion.Location = New System.Drawing.Point(44, 24)
        Me.Gbx_tipo_justificacion.Name = "Gbx_tipo_justificacion"
        Me.Gbx_tipo_justificacion.Size = New System.Drawing.Size(724, 79)
        Me.Gbx_tipo_justificacion.TabIndex = 318
        Me.Gbx_tipo_justificacion.TabStop = False
        Me.Gbx_tipo_justificacion.Text = Nothing
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.White
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(8, 12)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(560, 16)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "¿De que manera desea describir e justificar este documento?"
        '
        'Radio_01_asistencia
        '
        Me.Radio_01_asistencia.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_01_asistencia.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_01_asistencia.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_01_asistencia.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_01_asistencia.ForeColor = System.Drawing.Color.Black
        Me.Radio_01_asistencia.Location = New System.Drawing.Point(16, 30)
        Me.Radio_01_asistencia.Name = "Radio_01_asistencia"
        Me.Radio_01_asistencia.Size = New System.Drawing.Size(690, 20)
        Me.Radio_01_asistencia.TabIndex = 3
        Me.Radio_01_asistencia.Tag = "1"
        Me.Radio_01_asistencia.Text = "Mediante asistencia do programa"
        '
        'Radio_01_texto
        '
        Me.Radio_01_texto.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_01_texto.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_01_texto.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_01_texto.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_01_texto.Location = New System.Drawing.Point(16, 47)
        Me.Radio_01_texto.Name = "Radio_01_texto"
        Me.Radio_01_texto.Size = New System.Drawing.Size(690, 20)
        Me.Radio_01_texto.TabIndex = 2
        Me.Radio_01_texto.Tag = "2"
        Me.Radio_01_texto.Text = "Mediante texto personalizado"
        '
        'frm_LE_Agentes
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 16)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(833, 632)
        Me.Controls.Add(Me.progressCaracteristicas)
        Me.Controls.Add(Me.Lkl_seguinte)
        Me.Controls.Add(Me.Lkl_anterior)
        Me.Controls.Add(Me.WinRoundPanel1)
        Me.Controls.Add(Me.lb_cierra_form)
        Me.Controls.Add(Me.lb_titulo)
        Me.Controls.Add(Me.PanelAgente6)
        Me.Controls.Add(Me.PanelAgente5)
        Me.Controls.Add(Me.Pnl_08_invisible)
        Me.Controls.Add(Me.PanelAgente0)
        Me.Controls.Add(Me.PanelAgente4)
        Me.Controls.Add(Me.PanelAgente3)
        Me.Controls.Add(Me.PanelAgente2)
        Me.Controls.Add(Me.Panel_Titulo_seccion_01)
        Me.Controls.Add(Me.PanelAgente1)
        Me.Controls.Add(Me.Panel_Titulo_seccion_09)
        Me.Controls.Add(Me.Panel_Titulo_seccion_08)
        Me.Controls.Add(Me.Panel_Titulo_seccion_07)
        Me.Controls.Add(Me.Panel_Titulo_seccion_06)
        Me.Controls.Add(Me.Panel_Titulo_seccion_04)
        Me.Controls.Add(Me.Panel_Titulo_seccion_05)
        Me.Controls.Add(Me.Panel_Titulo_seccion_03)
        Me.Controls.Add(Me.Panel_Titulo_seccion_02)
        Me.Controls.Add(Me.PanelAgente9)
        Me.Controls.Add(Me.PanelAgente8)
        Me.Controls.Add(Me.PanelAgente7)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Id_Form = CType(106, Long)
        Me.Location = New System.Drawing.Point(100, 186)
        Me.Name = "frm_LE_Agentes"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.WinRoundPanel1.ResumeLayout(False)
        Me.Groupb1.ResumeLayout(False)
        Me.Panel_Titulo_seccion_01.ResumeLayout(False)
        Me.Panel55.ResumeLayout(False)
        Me.PanelAgente1.ResumeLayout(False)
        Me.Panel_Titulo_seccion_02.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.PanelAgente2.ResumeLayout(False)
        Me.Groupb2.ResumeLayout(False)
        Me.Panel_Titulo_seccion_03.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.PanelAgente3.ResumeLayout(False)
        Me.Groupb3.ResumeLayout(False)
        Me.Panel_Titulo_seccion_04.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.PanelAgente4.ResumeLayout(False)
        Me.Groupb4.ResumeLayout(False)
        Me.PanelAgente5.ResumeLayout(False)
        Me.Groupb5.ResumeLayout(False)
        Me.Panel_Titulo_seccion_05.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.PanelAgente6.ResumeLayout(False)
        Me.Groupb6.ResumeLayout(False)
        Me.Panel_Titulo_seccion_06.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.PanelAgente7.ResumeLayout(False)
        Me.Groupb7.ResumeLayout(False)
        Me.Panel_Titulo_seccion_07.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.PanelAgente8.ResumeLayout(False)
        Me.Groupb8.ResumeLayout(False)
        Me.Panel_Titulo_seccion_08.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.PanelAgente9.ResumeLayout(False)
        Me.Groupb9.ResumeLayout(False)
        Me.Panel_Titulo_seccion_09.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.Pnl_08_invisible.ResumeLayout(False)
        Me.PanelAgente0.ResumeLayout(False)
        Me.TPanel.ResumeLayout(False)
        Me.Gbx_tipo_justificacion.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
