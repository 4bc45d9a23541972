Partial Public Class frm_LE_Agentes
    Inherits formulario_resx.form_resx
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frm_LE_Agentes))
        Me.Label17.Location = New System.Drawing.Point(110, 144)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(20, 40)
        Me.Label17.TabIndex = 130
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(128, 144)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(552, 32)
        Me.Label18.TabIndex = 126
        Me.Label18.Text = "Libro de subcontratación"
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(124, 80)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(560, 56)
        Me.Label19.TabIndex = 128
        Me.Label19.Text = "Documentacion Xeral."
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Panel6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel6.Controls.Add(Me.Lb_PanelTitulo5_link9)
        Me.Panel6.Controls.Add(Me.Lb_PanelTitulo5_link8)
        Me.Panel6.Controls.Add(Me.Lb_PanelTitulo5_link7)
        Me.Panel6.Controls.Add(Me.Lb_PanelTitulo5_link6)
        Me.Panel6.Controls.Add(Me.Lb_PanelTitulo5_link5)
        Me.Panel6.Controls.Add(Me.Lb_PanelTitulo5_link4)
        Me.Panel6.Controls.Add(Me.Lb_PanelTitulo5_link3)
        Me.Panel6.Controls.Add(Me.Lb_PanelTitulo5_link2)
        Me.Panel6.Controls.Add(Me.Lb_PanelTitulo5_link1)
        Me.Panel6.Location = New System.Drawing.Point(128, 176)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(552, 316)
        Me.Panel6.TabIndex = 127
        Me.Lb_PanelTitulo5_link9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lb_PanelTitulo5_link9.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb_PanelTitulo5_link9.ForeColor = System.Drawing.Color.Gray
        Me.Lb_PanelTitulo5_link9.Location = New System.Drawing.Point(6, 275)
        Me.Lb_PanelTitulo5_link9.Name = "Lb_PanelTitulo5_link9"
        Me.Lb_PanelTitulo5_link9.Size = New System.Drawing.Size(540, 32)
        Me.Lb_PanelTitulo5_link9.TabIndex = 8
        Me.Lb_PanelTitulo5_link9.Text = "9. Otros tipos de Agentes"
        Me.Lb_PanelTitulo5_link8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lb_PanelTitulo5_link8.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb_PanelTitulo5_link8.ForeColor = System.Drawing.Color.Gray
        Me.Lb_PanelTitulo5_link8.Location = New System.Drawing.Point(6, 243)
        Me.Lb_PanelTitulo5_link8.Name = "Lb_PanelTitulo5_link8"
        Me.Lb_PanelTitulo5_link8.Size = New System.Drawing.Size(540, 32)
        Me.Lb_PanelTitulo5_link8.TabIndex = 7
        Me.Lb_PanelTitulo5_link8.Text = "8. Los propietarios e los usuarios"
        Me.Lb_PanelTitulo5_link7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lb_PanelTitulo5_link7.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb_PanelTitulo5_link7.ForeColor = System.Drawing.Color.Gray
        Me.Lb_PanelTitulo5_link7.Location = New System.Drawing.Point(6, 211)
        Me.Lb_PanelTitulo5_link7.Name = "Lb_PanelTitulo5_link7"
        Me.Lb_PanelTitulo5_link7.Size = New System.Drawing.Size(540, 32)
        Me.Lb_PanelTitulo5_link7.TabIndex = 6
        Me.Lb_PanelTitulo5_link7.Text = "7. Los suministradores de productos"
        Me.Lb_PanelTitulo5_link6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lb_PanelTitulo5_link6.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb_PanelTitulo5_link6.ForeColor = System.Drawing.Color.Gray
        Me.Lb_PanelTitulo5_link6.Location = New System.Drawing.Point(6, 165)
        Me.Lb_PanelTitulo5_link6.Name = "Lb_PanelTitulo5_link6"
        Me.Lb_PanelTitulo5_link6.Size = New System.Drawing.Size(540, 46)
        Me.Lb_PanelTitulo5_link6.TabIndex = 5
        Me.Lb_PanelTitulo5_link6.Text = "6. Las entidades e los laboratorios de control de calidade da edificación"
        Me.Lb_PanelTitulo5_link5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lb_PanelTitulo5_link5.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb_PanelTitulo5_link5.ForeColor = System.Drawing.Color.Black
        Me.Lb_PanelTitulo5_link5.Location = New System.Drawing.Point(6, 137)
        Me.Lb_PanelTitulo5_link5.Name = "Lb_PanelTitulo5_link5"
        Me.Lb_PanelTitulo5_link5.Size = New System.Drawing.Size(540, 32)
        Me.Lb_PanelTitulo5_link5.TabIndex = 4
        Me.Lb_PanelTitulo5_link5.Text = "5. Director de ejecución da obra"
        Me.Lb_PanelTitulo5_link4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lb_PanelTitulo5_link4.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb_PanelTitulo5_link4.ForeColor = System.Drawing.Color.Gray
        Me.Lb_PanelTitulo5_link4.Location = New System.Drawing.Point(6, 105)
        Me.Lb_PanelTitulo5_link4.Name = "Lb_PanelTitulo5_link4"
        Me.Lb_PanelTitulo5_link4.Size = New System.Drawing.Size(540, 32)
        Me.Lb_PanelTitulo5_link4.TabIndex = 3
        Me.Lb_PanelTitulo5_link4.Text = "4. Director de Obra"
        Me.Lb_PanelTitulo5_link3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lb_PanelTitulo5_link3.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb_PanelTitulo5_link3.ForeColor = System.Drawing.Color.Gray
        Me.Lb_PanelTitulo5_link3.Location = New System.Drawing.Point(6, 73)
        Me.Lb_PanelTitulo5_link3.Name = "Lb_PanelTitulo5_link3"
        Me.Lb_PanelTitulo5_link3.Size = New System.Drawing.Size(540, 32)
        Me.Lb_PanelTitulo5_link3.TabIndex = 2
        Me.Lb_PanelTitulo5_link3.Text = "3. Constructor"
        Me.Lb_PanelTitulo5_link2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lb_PanelTitulo5_link2.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb_PanelTitulo5_link2.ForeColor = System.Drawing.Color.Gray
        Me.Lb_PanelTitulo5_link2.Location = New System.Drawing.Point(6, 41)
        Me.Lb_PanelTitulo5_link2.Name = "Lb_PanelTitulo5_link2"
        Me.Lb_PanelTitulo5_link2.Size = New System.Drawing.Size(540, 32)
        Me.Lb_PanelTitulo5_link2.TabIndex = 1
        Me.Lb_PanelTitulo5_link2.Text = "2. Proyectista"
        Me.Lb_PanelTitulo5_link1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lb_PanelTitulo5_link1.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb_PanelTitulo5_link1.ForeColor = System.Drawing.Color.Gray
        Me.Lb_PanelTitulo5_link1.Location = New System.Drawing.Point(6, 9)
        Me.Lb_PanelTitulo5_link1.Name = "Lb_PanelTitulo5_link1"
        Me.Lb_PanelTitulo5_link1.Size = New System.Drawing.Size(540, 32)
        Me.Lb_PanelTitulo5_link1.TabIndex = 0
        Me.Lb_PanelTitulo5_link1.Text = "1. Promotor"
        Me.PanelAgente6.Controls.Add(Me.Control_informacion_06)
        Me.PanelAgente6.Controls.Add(Me.Groupb6)
        Me.PanelAgente6.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.PanelAgente6.Location = New System.Drawing.Point(8, 32)
        Me.PanelAgente6.Name = "PanelAgente6"
        Me.PanelAgente6.Size = New System.Drawing.Size(816, 528)
        Me.PanelAgente6.TabIndex = 397
        Me.Control_informacion_06.BackColor = System.Drawing.Color.White
        Me.Control_informacion_06.CorDeFondo = System.Drawing.Color.White
        Me.Control_informacion_06.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_06.Location = New System.Drawing.Point(764, 14)
        Me.Control_informacion_06.Name = "Control_informacion_06"
        Me.Control_informacion_06.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_06.TabIndex = 381
        Me.Groupb6.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb6.Controls.Add(Me.LinkLabel7)
        Me.Groupb6.Controls.Add(Me.LinkLabel8)
        Me.Groupb6.Controls.Add(Me.Ctrl_ListaAxente_ControlCalidad)
        Me.Groupb6.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb6.Location = New System.Drawing.Point(10, 16)
        Me.Groupb6.Name = "Groupb6"
        Me.Groupb6.Size = New System.Drawing.Size(784, 486)
        Me.Groupb6.TabIndex = 380
        Me.Groupb6.TabStop = False
        Me.Groupb6.Text = "LAS ENTIDADES Y LOS LABORATORIOS DE CONTROL DE CALIDAD DE LA EDIFICACIÓN. (art. 14)"
        Me.LinkLabel7.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.LinkLabel7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel7.ForeColor = System.Drawing.Color.Black
        Me.LinkLabel7.Image = CType(resources.GetObject("LinkLabel7.Image"), System.Drawing.Image)
        Me.LinkLabel7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LinkLabel7.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel7.Location = New System.Drawing.Point(80, 436)
        Me.LinkLabel7.Name = "LinkLabel7"
        Me.LinkLabel7.Size = New System.Drawing.Size(102, 16)
        Me.LinkLabel7.TabIndex = 398
        Me.LinkLabel7.TabStop = True
        Me.LinkLabel7.Text = "Añadir agente"
        Me.LinkLabel7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LinkLabel8.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.LinkLabel8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel8.ForeColor = System.Drawing.Color.Black
        Me.LinkLabel8.Image = CType(resources.GetObject("LinkLabel8.Image"), System.Drawing.Image)
        Me.LinkLabel8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LinkLabel8.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel8.Location = New System.Drawing.Point(208, 436)
        Me.LinkLabel8.Name = "LinkLabel8"
        Me.LinkLabel8.Size = New System.Drawing.Size(118, 16)
        Me.LinkLabel8.TabIndex = 399
        Me.LinkLabel8.TabStop = True
        Me.LinkLabel8.Text = "Eliminar agente"
        Me.LinkLabel8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Ctrl_ListaAxente_ControlCalidad.BackColor = System.Drawing.Color.White
        Me.Ctrl_ListaAxente_ControlCalidad.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ctrl_ListaAxente_ControlCalidad.Location = New System.Drawing.Point(8, 20)
        Me.Ctrl_ListaAxente_ControlCalidad.Name = "Ctrl_ListaAxente_ControlCalidad"
        Me.Ctrl_ListaAxente_ControlCalidad.RutaDocumentos = Nothing
        Me.Ctrl_ListaAxente_ControlCalidad.Size = New System.Drawing.Size(760, 408)
        Me.Ctrl_ListaAxente_ControlCalidad.TabIndex = 381
        Me.Panel_Titulo_seccion_06.Controls.Add(Me.Label21)
        Me.Panel_Titulo_seccion_06.Controls.Add(Me.Label22)
        Me.Panel_Titulo_seccion_06.Controls.Add(Me.Label23)
        Me.Panel_Titulo_seccion_06.Controls.Add(Me.Label24)
        Me.Panel_Titulo_seccion_06.Controls.Add(Me.Panel7)
        Me.Panel_Titulo_seccion_06.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_Titulo_seccion_06.Location = New System.Drawing.Point(8, 32)
        Me.Panel_Titulo_seccion_06.Name = "Panel_Titulo_seccion_06"
        Me.Panel_Titulo_seccion_06.Size = New System.Drawing.Size(816, 528)
        Me.Panel_Titulo_seccion_06.TabIndex = 396
        Me.Label21.Location = New System.Drawing.Point(676, 144)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(20, 32)
        Me.Label21.TabIndex = 131
        Me.Label22.Location = New System.Drawing.Point(110, 144)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(20, 40)
        Me.Label22.TabIndex = 130
        Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label23.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(128, 144)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(552, 32)
        Me.Label23.TabIndex = 126
        Me.Label23.Text = "Libro de subcontratación"
        Me.Label24.Font = New System.Drawing.Font("Tahoma", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(124, 80)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(560, 56)
        Me.Label24.TabIndex = 128
        Me.Label24.Text = "Documentacion Xeral."
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Panel7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel7.Controls.Add(Me.Lb_PanelTitulo6_link9)
        Me.Panel7.Controls.Add(Me.Lb_PanelTitulo6_link8)
        Me.Panel7.Controls.Add(Me.Lb_PanelTitulo6_link7)
        Me.Panel7.Controls.Add(Me.Lb_PanelTitulo6_link6)
        Me.Panel7.Controls.Add(Me.Lb_PanelTitulo6_link5)
        Me.Panel7.Controls.Add(Me.Lb_PanelTitulo6_link4)
        Me.Panel7.Controls.Add(Me.Lb_PanelTitulo6_link3)
        Me.Panel7.Controls.Add(Me.Lb_PanelTitulo6_link2)
        Me.Panel7.Controls.Add(Me.Lb_PanelTitulo6_link1)
        Me.Panel7.Location = New System.Drawing.Point(128, 176)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(552, 316)
        Me.Panel7.TabIndex = 127
        Me.Lb_PanelTitulo6_link9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lb_PanelTitulo6_link9.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb_PanelTitulo6_link9.ForeColor = System.Drawing.Color.Gray
        Me.Lb_PanelTitulo6_link9.Location = New System.Drawing.Point(6, 275)
        Me.Lb_PanelTitulo6_link9.Name = "Lb_PanelTitulo6_link9"
        Me.Lb_PanelTitulo6_link9.Size = New System.Drawing.Size(540, 32)
        Me.Lb_PanelTitulo6_link9.TabIndex = 17
        Me.Lb_PanelTitulo6_link9.Text = "9. Otros tipos de Agentes"
        Me.Lb_PanelTitulo6_link8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lb_PanelTitulo6_link8.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb_PanelTitulo6_link8.ForeColor = System.Drawing.Color.Gray
        Me.Lb_PanelTitulo6_link8.Location = New System.Drawing.Point(6, 243)
        Me.Lb_PanelTitulo6_link8.Name = "Lb_PanelTitulo6_link8"
        Me.Lb_PanelTitulo6_link8.Size = New System.Drawing.Size(540, 32)
        Me.Lb_PanelTitulo6_link8.TabIndex = 16
        Me.Lb_PanelTitulo6_link8.Text = "8. Los propietarios e los usuarios"
        Me.Lb_PanelTitulo6_link7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lb_PanelTitulo6_link7.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb_PanelTitulo6_link7.ForeColor = System.Drawing.Color.Gray
        Me.Lb_PanelTitulo6_link7.Location = New System.Drawing.Point(6, 211)
        Me.Lb_PanelTitulo6_link7.Name = "Lb_PanelTitulo6_link7"
        Me.Lb_PanelTitulo6_link7.Size = New System.Drawing.Size(540, 32)
        Me.Lb_PanelTitulo6_link7.TabIndex = 15
        Me.Lb_PanelTitulo6_link7.Text = "7. Los suministradores de productos"
        Me.Lb_PanelTitulo6_link6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lb_PanelTitulo6_link6.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb_PanelTitulo6_link6.ForeColor = System.Drawing.Color.Black
        Me.Lb_PanelTitulo6_link6.Location = New System.Drawing.Point(6, 165)
        Me.Lb_PanelTitulo6_link6.Name = "Lb_PanelTitulo6_link6"
        Me.Lb_PanelTitulo6_link6.Size = New System.Drawing.Size(540, 46)
        Me.Lb_PanelTitulo6_link6.TabIndex = 14
        Me.Lb_PanelTitulo6_link6.Text = "6. Las entidades e los laboratorios de control de calidade da edificación"
        Me.Lb_PanelTitulo6_link5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lb_PanelTitulo6_link5.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb_PanelTitulo6_link5.ForeColor = System.Drawing.Color.Gray
        Me.Lb_PanelTitulo6_link5.Location = New System.Drawing.Point(6, 137)
        Me.Lb_PanelTitulo6_link5.Name = "Lb_PanelTitulo6_link5"
        Me.Lb_PanelTitulo6_link5.Size = New System.Drawing.Size(540, 32)
        Me.Lb_PanelTitulo6_link5.TabIndex = 13
        Me.Lb_PanelTitulo6_link5.Text = "5. Director de ejecución da obra"
        Me.Lb_PanelTitulo6_link4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lb_PanelTitulo6_link4.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb_PanelTitulo6_link4.ForeColor = System.Drawing.Color.Gray
        Me.Lb_PanelTitulo6_link4.Location = New System.Drawing.Point(6, 105)
        Me.Lb_PanelTitulo6_link4.Name = "Lb_PanelTitulo6_link4"
        Me.Lb_PanelTitulo6_link4.Size = New System.Drawing.Size(540, 32)
        Me.Lb_PanelTitulo6_link4.TabIndex = 12
        Me.Lb_PanelTitulo6_link4.Text = "4. Director de Obra"
        Me.Lb_PanelTitulo6_link3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lb_PanelTitulo6_link3.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb_PanelTitulo6_link3.ForeColor = System.Drawing.Color.Gray
        Me.Lb_PanelTitulo6_link3.Location = New System.Drawing.Point(6, 73)
        Me.Lb_PanelTitulo6_link3.Name = "Lb_PanelTitulo6_link3"
        Me.Lb_PanelTitulo6_link3.Size = New System.Drawing.Size(540, 32)
        Me.Lb_PanelTitulo6_link3.TabIndex = 11
        Me.Lb_PanelTitulo6_link3.Text = "3. Constructor"
        Me.Lb_PanelTitulo6_link2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lb_PanelTitulo6_link2.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb_PanelTitulo6_link2.ForeColor = System.Drawing.Color.Gray
        Me.Lb_PanelTitulo6_link2.Location = New System.Drawing.Point(6, 41)
        Me.Lb_PanelTitulo6_link2.Name = "Lb_PanelTitulo6_link2"
        Me.Lb_PanelTitulo6_link2.Size = New System.Drawing.Size(540, 32)
        Me.Lb_PanelTitulo6_link2.TabIndex = 10
        Me.Lb_PanelTitulo6_link2.Text = "2. Proyectista"
        Me.Lb_PanelTitulo6_link1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lb_PanelTitulo6_link1.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb_PanelTitulo6_link1.ForeColor = System.Drawing.Color.Gray
        Me.Lb_PanelTitulo6_link1.Location = New System.Drawing.Point(6, 9)
        Me.Lb_PanelTitulo6_link1.Name = "Lb_PanelTitulo6_link1"
        Me.Lb_PanelTitulo6_link1.Size = New System.Drawing.Size(540, 32)
        Me.Lb_PanelTitulo6_link1.TabIndex = 9
        Me.Lb_PanelTitulo6_link1.Text = "1. Promotor"
        Me.PanelAgente7.Controls.Add(Me.Control_informacion_07)
        Me.PanelAgente7.Controls.Add(Me.Groupb7)
        Me.PanelAgente7.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.PanelAgente7.Location = New System.Drawing.Point(8, 32)
        Me.PanelAgente7.Name = "PanelAgente7"
        Me.PanelAgente7.Size = New System.Drawing.Size(816, 528)
        Me.PanelAgente7.TabIndex = 399
        Me.Control_informacion_07.BackColor = System.Drawing.Color.White
        Me.Control_informacion_07.CorDeFondo = System.Drawing.Color.White
        Me.Control_informacion_07.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_07.Location = New System.Drawing.Point(420, 14)
        Me.Control_informacion_07.Name = "Control_informacion_07"
        Me.Control_informacion_07.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_07.TabIndex = 381
        Me.Groupb7.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb7.Controls.Add(Me.LinkLabel5)
        Me.Groupb7.Controls.Add(Me.LinkLabel6)
        Me.Groupb7.Controls.Add(Me.Ctrl_ListaAxente_Suministrador)
        Me.Groupb7.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb7.Location = New System.Drawing.Point(10, 16)
        Me.Groupb7.Name = "Groupb7"
        Me.Groupb7.Size = New System.Drawing.Size(784, 486)
        Me.Groupb7.TabIndex = 380
        Me.Groupb7.TabStop = False
        Me.Groupb7.Text = "LOS SUMINISTRADORES DE PRODUCTOS. (art. 15)"
        Me.LinkLabel5.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.LinkLabel5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel5.ForeColor = System.Drawing.Color.Black
        Me.LinkLabel5.Image = CType(resources.GetObject("LinkLabel5.Image"), System.Drawing.Image)
        Me.LinkLabel5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LinkLabel5.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel5.Location = New System.Drawing.Point(80, 436)
        Me.LinkLabel5.Name = "LinkLabel5"
        Me.LinkLabel5.Size = New System.Drawing.Size(102, 16)
        Me.LinkLabel5.TabIndex = 396
        Me.LinkLabel5.TabStop = True
        Me.LinkLabel5.Text = "Añadir agente"
        Me.LinkLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LinkLabel6.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.LinkLabel6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel6.ForeColor = System.Drawing.Color.Black
        Me.LinkLabel6.Image = CType(resources.GetObject("LinkLabel6.Image"), System.Drawing.Image)
        Me.LinkLabel6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LinkLabel6.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel6.Location = New System.Drawing.Point(208, 436)
        Me.LinkLabel6.Name = "LinkLabel6"
        Me.LinkLabel6.Size = New System.Drawing.Size(118, 16)
        Me.LinkLabel6.TabIndex = 397
        Me.LinkLabel6.TabStop = True
        Me.LinkLabel6.Text = "Eliminar agente"
        Me.LinkLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Ctrl_ListaAxente_Suministrador.BackColor = System.Drawing.Color.White
        Me.Ctrl_ListaAxente_Suministrador.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ctrl_ListaAxente_Suministrador.Location = New System.Drawing.Point(8, 20)
        Me.Ctrl_ListaAxente_Suministrador.Name = "Ctrl_ListaAxente_Suministrador"
        Me.Ctrl_ListaAxente_Suministrador.RutaDocumentos = Nothing
        Me.Ctrl_ListaAxente_Suministrador.Size = New System.Drawing.Size(760, 408)
        Me.Ctrl_ListaAxente_Suministrador.TabIndex = 381
        Me.Panel_Titulo_seccion_07.Controls.Add(Me.Label26)
        Me.Panel_Titulo_seccion_07.Controls.Add(Me.Label27)
        Me.Panel_Titulo_seccion_07.Controls.Add(Me.Label28)
        Me.Panel_Titulo_seccion_07.Controls.Add(Me.Label29)
        Me.Panel_Titulo_seccion_07.Controls.Add(Me.Panel8)
        Me.Panel_Titulo_seccion_07.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_Titulo_seccion_07.Location = New System.Drawing.Point(8, 32)
        Me.Panel_Titulo_seccion_07.Name = "Panel_Titulo_seccion_07"
        Me.Panel_Titulo_seccion_07.Size = New System.Drawing.Size(816, 528)
        Me.Panel_Titulo_seccion_07.TabIndex = 398
        Me.Label26.Location = New System.Drawing.Point(676, 144)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(20, 32)
        Me.Label26.TabIndex = 131
        Me.Label27.Location = New System.Drawing.Point(110, 144)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(20, 40)
        Me.Label27.TabIndex = 130
        Me.Label28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label28.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(128, 144)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(552, 32)
        Me.Label28.TabIndex = 126
        Me.Label28.Text = "Libro de subcontratación"
        Me.Label29.Font = New System.Drawing.Font("Tahoma", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(124, 80)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(560, 56)
        Me.Label29.TabIndex = 128
        Me.Label29.Text = "Documentacion Xeral."
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Panel8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel8.Controls.Add(Me.Lb_PanelTitulo7_link9)
        Me.Panel8.Controls.Add(Me.Lb_PanelTitulo7_link8)
        Me.Panel8.Controls.Add(Me.Lb_PanelTitulo7_link7)
        Me.Panel8.Controls.Add(Me.Lb_PanelTitulo7_link6)
        Me.Panel8.Controls.Add(Me.Lb_PanelTitulo7_link5)
        Me.Panel8.Controls.Add(Me.Lb_PanelTitulo7_link4)
        Me.Panel8.Controls.Add(Me.Lb_PanelTitulo7_link3)
        Me.Panel8.Controls.Add(Me.Lb_PanelTitulo7_link2)
        Me.Panel8.Controls.Add(Me.Lb_PanelTitulo7_link1)
        Me.Panel8.Location = New System.Drawing.Point(128, 176)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(552, 316)
        Me.Panel8.TabIndex = 127
        Me.Lb_PanelTitulo7_link9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lb_PanelTitulo7_link9.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb_PanelTitulo7_link9.ForeColor = System.Drawing.Color.Gray
        Me.Lb_PanelTitulo7_link9.Location = New System.Drawing.Point(6, 275)
        Me.Lb_PanelTitulo7_link9.Name = "Lb_PanelTitulo7_link9"
        Me.Lb_PanelTitulo7_link9.Size = New System.Drawing.Size(540, 32)
        Me.Lb_PanelTitulo7_link9.TabIndex = 17
        Me.Lb_PanelTitulo7_link9.Text = "9. Otros tipos de Agentes"
        Me.Lb_PanelTitulo7_link8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lb_PanelTitulo7_link8.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb_PanelTitulo7_link8.ForeColor = System.Drawing.Color.Gray
        Me.Lb_PanelTitulo7_link8.Location = New System.Drawing.Point(6, 243)
        Me.Lb_PanelTitulo7_link8.Name = "Lb_PanelTitulo7_link8"
        Me.Lb_PanelTitulo7_link8.Size = New System.Drawing.Size(540, 32)
        Me.Lb_PanelTitulo7_link8.TabIndex = 16
        Me.Lb_PanelTitulo7_link8.Text = "8. Los propietarios e los usuarios"
        Me.Lb_PanelTitulo7_link7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lb_PanelTitulo7_link7.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb_PanelTitulo7_link7.ForeColor = System.Drawing.Color.Black
        Me.Lb_PanelTitulo7_link7.Location = New System.Drawing.Point(6, 211)
        Me.Lb_PanelTitulo7_link7.Name = "Lb_PanelTitulo7_link7"
        Me.Lb_PanelTitulo7_link7.Size = New System.Drawing.Size(540, 32)
        Me.Lb_PanelTitulo7_link7.TabIndex = 15
        Me.Lb_PanelTitulo7_link7.Text = "7. Los suministradores de productos"
        Me.Lb_PanelTitulo7_link6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lb_PanelTitulo7_link6.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb_PanelTitulo7_link6.ForeColor = System.Drawing.Color.Gray
        Me.Lb_PanelTitulo7_link6.Location = New System.Drawing.Point(6, 165)
        Me.Lb_PanelTitulo7_link6.Name = "Lb_PanelTitulo7_link6"
        Me.Lb_PanelTitulo7_link6.Size = New System.Drawing.Size(540, 46)
        Me.Lb_PanelTitulo7_link6.TabIndex = 14
        Me.Lb_PanelTitulo7_link6.Text = "6. Las entidades e los laboratorios de control de calidade da edificación"
        Me.Lb_PanelTitulo7_link5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lb_PanelTitulo7_link5.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb_PanelTitulo7_link5.ForeColor = System.Drawing.Color.Gray
        Me.Lb_PanelTitulo7_link5.Location = New System.Drawing.Point(6, 137)
        Me.Lb_PanelTitulo7_link5.Name = "Lb_PanelTitulo7_link5"
        Me.Lb_PanelTitulo7_link5.Size = New System.Drawing.Size(540, 32)
        Me.Lb_PanelTitulo7_link5.TabIndex = 13
        Me.Lb_PanelTitulo7_link5.Text = "5. Director de ejecución da obra"
        Me.Lb_PanelTitulo7_link4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lb_PanelTitulo7_link4.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb_PanelTitulo7_link4.ForeColor = System.Drawing.Color.Gray
        Me.Lb_PanelTitulo7_link4.Location = New System.Drawing.Point(6, 105)
        Me.Lb_PanelTitulo7_link4.Name = "Lb_PanelTitulo7_link4"
        Me.Lb_PanelTitulo7_link4.Size = New System.Drawing.Size(540, 32)
        Me.Lb_PanelTitulo7_link4.TabIndex = 12
        Me.Lb_PanelTitulo7_link4.Text = "4. Director de Obra"
        Me.Lb_PanelTitulo7_link3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lb_PanelTitulo7_link3.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb_PanelTitulo7_link3.ForeColor = System.Drawing.Color.Gray
        Me.Lb_PanelTitulo7_link3.Location = New System.Drawing.Point(6, 73)
        Me.Lb_PanelTitulo7_link3.Name = "Lb_PanelTitulo7_link3"
        Me.Lb_PanelTitulo7_link3.Size = New System.Drawing.Size(540, 32)
        Me.Lb_PanelTitulo7_link3.TabIndex = 11
        Me.Lb_PanelTitulo7_link3.Text = "3. Constructor"
        Me.Lb_PanelTitulo7_link2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lb_PanelTitulo7_link2.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb_PanelTitulo7_link2.ForeColor = System.Drawing.Color.Gray
        Me.Lb_PanelTitulo7_link2.Location = New System.Drawing.Point(6, 41)
        Me.Lb_PanelTitulo7_link2.Name = "Lb_PanelTitulo7_link2"
        Me.Lb_PanelTitulo7_link2.Size = New System.Drawing.Size(540, 32)
        Me.Lb_PanelTitulo7_link2.TabIndex = 10
        Me.Lb_PanelTitulo7_link2.Text = "2. Proyectista"
        Me.Lb_PanelTitulo7_link1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lb_PanelTitulo7_link1.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb_PanelTitulo7_link1.ForeColor = System.Drawing.Color.Gray
        Me.Lb_PanelTitulo7_link1.Location = New System.Drawing.Point(6, 9)
        Me.Lb_PanelTitulo7_link1.Name = "Lb_PanelTitulo7_link1"
        Me.Lb_PanelTitulo7_link1.Size = New System.Drawing.Size(540, 32)
        Me.Lb_PanelTitulo7_link1.TabIndex = 9
        Me.Lb_PanelTitulo7_link1.Text = "1. Promotor"
        Me.PanelAgente8.Controls.Add(Me.Control_informacion_08)
        Me.PanelAgente8.Controls.Add(Me.Groupb8)
        Me.PanelAgente8.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.PanelAgente8.Location = New System.Drawing.Point(8, 32)
        Me.PanelAgente8.Name = "PanelAgente8"
        Me.PanelAgente8.Size = New System.Drawing.Size(816, 528)
        Me.PanelAgente8.TabIndex = 401
        Me.Control_informacion_08.BackColor = System.Drawing.Color.White
        Me.Control_informacion_08.CorDeFondo = System.Drawing.Color.White
        Me.Control_informacion_08.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_08.Location = New System.Drawing.Point(397, 13)
        Me.Control_informacion_08.Name = "Control_informacion_08"
        Me.Control_informacion_08.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_08.TabIndex = 381
        Me.Groupb8.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb8.Controls.Add(Me.LinkLabel3)
        Me.Groupb8.Controls.Add(Me.LinkLabel4)
        Me.Groupb8.Controls.Add(Me.Ctrl_ListaAxente_Propietarios)
        Me.Groupb8.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb8.Location = New System.Drawing.Point(10, 16)
        Me.Groupb8.Name = "Groupb8"
        Me.Groupb8.Size = New System.Drawing.Size(784, 486)
        Me.Groupb8.TabIndex = 380
        Me.Groupb8.TabStop = False
        Me.Groupb8.Text = "LOS PROPIETARIOS Y LOS USUARIOS. (art. 16)"
        Me.LinkLabel3.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.LinkLabel3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel3.ForeColor = System.Drawing.Color.Black
        Me.LinkLabel3.Image = CType(resources.GetObject("LinkLabel3.Image"), System.Drawing.Image)
        Me.LinkLabel3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LinkLabel3.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel3.Location = New System.Drawing.Point(80, 440)
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.Size = New System.Drawing.Size(102, 16)
        Me.LinkLabel3.TabIndex = 394
        Me.LinkLabel3.TabStop = True
        Me.LinkLabel3.Text = "Añadir agente"
        Me.LinkLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LinkLabel4.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
    End Sub
End Class
