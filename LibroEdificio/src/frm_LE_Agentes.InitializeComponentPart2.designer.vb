Partial Class frm_LE_Agentes
    Inherits formulario_resx.form_resx

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frm_LE_Agentes))
        Me.Lb_PanelTitulo2_link3.Name = "Lb_PanelTitulo2_link3"
        Me.Lb_PanelTitulo2_link3.Size = New System.Drawing.Size(540, 32)
        Me.Lb_PanelTitulo2_link3.TabIndex = 11
        Me.Lb_PanelTitulo2_link3.Text = "3. Constructor"
        Me.Lb_PanelTitulo2_link2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lb_PanelTitulo2_link2.Font = New System.Drawing.Font("Tahoma", 14.25!, CType(0, System.Drawing.FontStyle), CType(3, System.Drawing.GraphicsUnit), CType(0, Byte))
        Me.Lb_PanelTitulo2_link2.ForeColor = System.Drawing.Color.Black
        Me.Lb_PanelTitulo2_link2.Location = New System.Drawing.Point(6, 41)
        Me.Lb_PanelTitulo2_link2.Name = "Lb_PanelTitulo2_link2"
        Me.Lb_PanelTitulo2_link2.Size = New System.Drawing.Size(540, 32)
        Me.Lb_PanelTitulo2_link2.TabIndex = 10
        Me.Lb_PanelTitulo2_link2.Text = "2. Proyectista"
        Me.Lb_PanelTitulo2_link1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lb_PanelTitulo2_link1.Font = New System.Drawing.Font("Tahoma", 14.25!, CType(0, System.Drawing.FontStyle), CType(3, System.Drawing.GraphicsUnit), CType(0, Byte))
        Me.Lb_PanelTitulo2_link1.ForeColor = System.Drawing.Color.Gray
        Me.Lb_PanelTitulo2_link1.Location = New System.Drawing.Point(6, 9)
        Me.Lb_PanelTitulo2_link1.Name = "Lb_PanelTitulo2_link1"
        Me.Lb_PanelTitulo2_link1.Size = New System.Drawing.Size(540, 32)
        Me.Lb_PanelTitulo2_link1.TabIndex = 9
        Me.Lb_PanelTitulo2_link1.Text = "1. Promotor"
        Me.PanelAgente2.Controls.Add(Me.Control_informacion_02)
        Me.PanelAgente2.Controls.Add(Me.Groupb2)
        Me.PanelAgente2.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.PanelAgente2.Location = New System.Drawing.Point(8, 32)
        Me.PanelAgente2.Name = "PanelAgente2"
        Me.PanelAgente2.Size = New System.Drawing.Size(816, 528)
        Me.PanelAgente2.TabIndex = 389
        Me.Control_informacion_02.BackColor = System.Drawing.Color.White
        Me.Control_informacion_02.CorDeFondo = System.Drawing.Color.White
        Me.Control_informacion_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_02.Location = New System.Drawing.Point(224, 13)
        Me.Control_informacion_02.Name = "Control_informacion_02"
        Me.Control_informacion_02.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_02.TabIndex = 381
        Me.Groupb2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb2.Controls.Add(Me.Lkl_engadir_03)
        Me.Groupb2.Controls.Add(Me.Lkl_elimina_03)
        Me.Groupb2.Controls.Add(Me.Ctrl_ListaAxente_Proyectista)
        Me.Groupb2.Font = New System.Drawing.Font("Tahoma", 11.25!, CType(1, System.Drawing.FontStyle), CType(3, System.Drawing.GraphicsUnit), CType(0, Byte))
        Me.Groupb2.Location = New System.Drawing.Point(10, 16)
        Me.Groupb2.Name = "Groupb2"
        Me.Groupb2.Size = New System.Drawing.Size(784, 486)
        Me.Groupb2.TabIndex = 380
        Me.Groupb2.TabStop = False
        Me.Groupb2.Text = "PROYECTISTA (art.10)"
        Me.Lkl_engadir_03.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_engadir_03.Font = New System.Drawing.Font("Tahoma", 9.75!, CType(0, System.Drawing.FontStyle), CType(3, System.Drawing.GraphicsUnit), CType(0, Byte))
        Me.Lkl_engadir_03.ForeColor = System.Drawing.Color.Black
        Me.Lkl_engadir_03.Image = CType(resources.GetObject("Lkl_engadir_03.Image"), System.Drawing.Image)
        Me.Lkl_engadir_03.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lkl_engadir_03.LinkColor = System.Drawing.Color.Black
        Me.Lkl_engadir_03.Location = New System.Drawing.Point(80, 436)
        Me.Lkl_engadir_03.Name = "Lkl_engadir_03"
        Me.Lkl_engadir_03.Size = New System.Drawing.Size(102, 16)
        Me.Lkl_engadir_03.TabIndex = 386
        Me.Lkl_engadir_03.TabStop = True
        Me.Lkl_engadir_03.Text = "Añadir agente"
        Me.Lkl_engadir_03.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Lkl_elimina_03.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_elimina_03.Font = New System.Drawing.Font("Tahoma", 9.75!, CType(0, System.Drawing.FontStyle), CType(3, System.Drawing.GraphicsUnit), CType(0, Byte))
        Me.Lkl_elimina_03.ForeColor = System.Drawing.Color.Black
        Me.Lkl_elimina_03.Image = CType(resources.GetObject("Lkl_elimina_03.Image"), System.Drawing.Image)
        Me.Lkl_elimina_03.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lkl_elimina_03.LinkColor = System.Drawing.Color.Black
        Me.Lkl_elimina_03.Location = New System.Drawing.Point(208, 436)
        Me.Lkl_elimina_03.Name = "Lkl_elimina_03"
        Me.Lkl_elimina_03.Size = New System.Drawing.Size(118, 16)
        Me.Lkl_elimina_03.TabIndex = 387
        Me.Lkl_elimina_03.TabStop = True
        Me.Lkl_elimina_03.Text = "Eliminar agente"
        Me.Lkl_elimina_03.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Ctrl_ListaAxente_Proyectista.BackColor = System.Drawing.Color.White
        Me.Ctrl_ListaAxente_Proyectista.Font = New System.Drawing.Font("Arial", 9.75!, CType(0, System.Drawing.FontStyle), CType(3, System.Drawing.GraphicsUnit), CType(0, Byte))
        Me.Ctrl_ListaAxente_Proyectista.Location = New System.Drawing.Point(8, 20)
        Me.Ctrl_ListaAxente_Proyectista.Name = "Ctrl_ListaAxente_Proyectista"
        Me.Ctrl_ListaAxente_Proyectista.RutaDocumentos = Nothing
        Me.Ctrl_ListaAxente_Proyectista.Size = New System.Drawing.Size(760, 408)
        Me.Ctrl_ListaAxente_Proyectista.TabIndex = 381
        Me.Panel_Titulo_seccion_03.Controls.Add(Me.Label6)
        Me.Panel_Titulo_seccion_03.Controls.Add(Me.Label7)
        Me.Panel_Titulo_seccion_03.Controls.Add(Me.Label8)
        Me.Panel_Titulo_seccion_03.Controls.Add(Me.Label9)
        Me.Panel_Titulo_seccion_03.Controls.Add(Me.Panel5)
        Me.Panel_Titulo_seccion_03.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_Titulo_seccion_03.Location = New System.Drawing.Point(8, 32)
        Me.Panel_Titulo_seccion_03.Name = "Panel_Titulo_seccion_03"
        Me.Panel_Titulo_seccion_03.Size = New System.Drawing.Size(816, 528)
        Me.Panel_Titulo_seccion_03.TabIndex = 390
        Me.Label6.Location = New System.Drawing.Point(676, 144)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(20, 32)
        Me.Label6.TabIndex = 131
        Me.Label7.Location = New System.Drawing.Point(110, 144)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(20, 40)
        Me.Label7.TabIndex = 130
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 18.0!, CType(1, System.Drawing.FontStyle), CType(3, System.Drawing.GraphicsUnit), CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(128, 144)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(552, 32)
        Me.Label8.TabIndex = 126
        Me.Label8.Text = "Libro de subcontratación"
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 27.75!, CType(0, System.Drawing.FontStyle), CType(3, System.Drawing.GraphicsUnit), CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(124, 80)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(560, 56)
        Me.Label9.TabIndex = 128
        Me.Label9.Text = "Documentacion Xeral."
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Panel5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel5.Controls.Add(Me.Lb_PanelTitulo3_link9)
        Me.Panel5.Controls.Add(Me.Lb_PanelTitulo3_link8)
        Me.Panel5.Controls.Add(Me.Lb_PanelTitulo3_link7)
        Me.Panel5.Controls.Add(Me.Lb_PanelTitulo3_link6)
        Me.Panel5.Controls.Add(Me.Lb_PanelTitulo3_link5)
        Me.Panel5.Controls.Add(Me.Lb_PanelTitulo3_link4)
        Me.Panel5.Controls.Add(Me.Lb_PanelTitulo3_link3)
        Me.Panel5.Controls.Add(Me.Lb_PanelTitulo3_link2)
        Me.Panel5.Controls.Add(Me.Lb_PanelTitulo3_link1)
        Me.Panel5.Location = New System.Drawing.Point(128, 176)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(552, 316)
        Me.Panel5.TabIndex = 127
        Me.Lb_PanelTitulo3_link9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lb_PanelTitulo3_link9.Font = New System.Drawing.Font("Tahoma", 14.25!, CType(0, System.Drawing.FontStyle), CType(3, System.Drawing.GraphicsUnit), CType(0, Byte))
        Me.Lb_PanelTitulo3_link9.ForeColor = System.Drawing.Color.Gray
        Me.Lb_PanelTitulo3_link9.Location = New System.Drawing.Point(6, 275)
        Me.Lb_PanelTitulo3_link9.Name = "Lb_PanelTitulo3_link9"
        Me.Lb_PanelTitulo3_link9.Size = New System.Drawing.Size(540, 32)
        Me.Lb_PanelTitulo3_link9.TabIndex = 17
        Me.Lb_PanelTitulo3_link9.Text = "9. Otros tipos de Agentes"
        Me.Lb_PanelTitulo3_link8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lb_PanelTitulo3_link8.Font = New System.Drawing.Font("Tahoma", 14.25!, CType(0, System.Drawing.FontStyle), CType(3, System.Drawing.GraphicsUnit), CType(0, Byte))
        Me.Lb_PanelTitulo3_link8.ForeColor = System.Drawing.Color.Gray
        Me.Lb_PanelTitulo3_link8.Location = New System.Drawing.Point(6, 243)
        Me.Lb_PanelTitulo3_link8.Name = "Lb_PanelTitulo3_link8"
        Me.Lb_PanelTitulo3_link8.Size = New System.Drawing.Size(540, 32)
        Me.Lb_PanelTitulo3_link8.TabIndex = 16
        Me.Lb_PanelTitulo3_link8.Text = "8. Los propietarios e los usuarios"
        Me.Lb_PanelTitulo3_link7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lb_PanelTitulo3_link7.Font = New System.Drawing.Font("Tahoma", 14.25!, CType(0, System.Drawing.FontStyle), CType(3, System.Drawing.GraphicsUnit), CType(0, Byte))
        Me.Lb_PanelTitulo3_link7.ForeColor = System.Drawing.Color.Gray
        Me.Lb_PanelTitulo3_link7.Location = New System.Drawing.Point(6, 211)
        Me.Lb_PanelTitulo3_link7.Name = "Lb_PanelTitulo3_link7"
        Me.Lb_PanelTitulo3_link7.Size = New System.Drawing.Size(540, 32)
        Me.Lb_PanelTitulo3_link7.TabIndex = 15
        Me.Lb_PanelTitulo3_link7.Text = "7. Los suministradores de productos"
        Me.Lb_PanelTitulo3_link6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lb_PanelTitulo3_link6.Font = New System.Drawing.Font("Tahoma", 14.25!, CType(0, System.Drawing.FontStyle), CType(3, System.Drawing.GraphicsUnit), CType(0, Byte))
        Me.Lb_PanelTitulo3_link6.ForeColor = System.Drawing.Color.Gray
        Me.Lb_PanelTitulo3_link6.Location = New System.Drawing.Point(6, 165)
        Me.Lb_PanelTitulo3_link6.Name = "Lb_PanelTitulo3_link6"
        Me.Lb_PanelTitulo3_link6.Size = New System.Drawing.Size(540, 46)
        Me.Lb_PanelTitulo3_link6.TabIndex = 14
        Me.Lb_PanelTitulo3_link6.Text = "6. Las entidades e los laboratorios de control de calidade da edificación"
        Me.Lb_PanelTitulo3_link5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lb_PanelTitulo3_link5.Font = New System.Drawing.Font("Tahoma", 14.25!, CType(0, System.Drawing.FontStyle), CType(3, System.Drawing.GraphicsUnit), CType(0, Byte))
        Me.Lb_PanelTitulo3_link5.ForeColor = System.Drawing.Color.Gray
        Me.Lb_PanelTitulo3_link5.Location = New System.Drawing.Point(6, 137)
        Me.Lb_PanelTitulo3_link5.Name = "Lb_PanelTitulo3_link5"
        Me.Lb_PanelTitulo3_link5.Size = New System.Drawing.Size(540, 32)
        Me.Lb_PanelTitulo3_link5.TabIndex = 13
        Me.Lb_PanelTitulo3_link5.Text = "5. Director de ejecución da obra"
        Me.Lb_PanelTitulo3_link4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lb_PanelTitulo3_link4.Font = New System.Drawing.Font("Tahoma", 14.25!, CType(0, System.Drawing.FontStyle), CType(3, System.Drawing.GraphicsUnit), CType(0, Byte))
        Me.Lb_PanelTitulo3_link4.ForeColor = System.Drawing.Color.Gray
        Me.Lb_PanelTitulo3_link4.Location = New System.Drawing.Point(6, 105)
        Me.Lb_PanelTitulo3_link4.Name = "Lb_PanelTitulo3_link4"
        Me.Lb_PanelTitulo3_link4.Size = New System.Drawing.Size(540, 32)
        Me.Lb_PanelTitulo3_link4.TabIndex = 12
        Me.Lb_PanelTitulo3_link4.Text = "4. Director de Obra"
        Me.Lb_PanelTitulo3_link3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lb_PanelTitulo3_link3.Font = New System.Drawing.Font("Tahoma", 14.25!, CType(0, System.Drawing.FontStyle), CType(3, System.Drawing.GraphicsUnit), CType(0, Byte))
        Me.Lb_PanelTitulo3_link3.ForeColor = System.Drawing.Color.Black
        Me.Lb_PanelTitulo3_link3.Location = New System.Drawing.Point(6, 73)
        Me.Lb_PanelTitulo3_link3.Name = "Lb_PanelTitulo3_link3"
        Me.Lb_PanelTitulo3_link3.Size = New System.Drawing.Size(540, 32)
        Me.Lb_PanelTitulo3_link3.TabIndex = 11
        Me.Lb_PanelTitulo3_link3.Text = "3. Constructor"
        Me.Lb_PanelTitulo3_link2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lb_PanelTitulo3_link2.Font = New System.Drawing.Font("Tahoma", 14.25!, CType(0, System.Drawing.FontStyle), CType(3, System.Drawing.GraphicsUnit), CType(0, Byte))
        Me.Lb_PanelTitulo3_link2.ForeColor = System.Drawing.Color.Gray
        Me.Lb_PanelTitulo3_link2.Location = New System.Drawing.Point(6, 41)
        Me.Lb_PanelTitulo3_link2.Name = "Lb_PanelTitulo3_link2"
        Me.Lb_PanelTitulo3_link2.Size = New System.Drawing.Size(540, 32)
        Me.Lb_PanelTitulo3_link2.TabIndex = 10
        Me.Lb_PanelTitulo3_link2.Text = "2. Proyectista"
        Me.Lb_PanelTitulo3_link1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lb_PanelTitulo3_link1.Font = New System.Drawing.Font("Tahoma", 14.25!, CType(0, System.Drawing.FontStyle), CType(3, System.Drawing.GraphicsUnit), CType(0, Byte))
        Me.Lb_PanelTitulo3_link1.ForeColor = System.Drawing.Color.Gray
        Me.Lb_PanelTitulo3_link1.Location = New System.Drawing.Point(6, 9)
        Me.Lb_PanelTitulo3_link1.Name = "Lb_PanelTitulo3_link1"
        Me.Lb_PanelTitulo3_link1.Size = New System.Drawing.Size(540, 32)
        Me.Lb_PanelTitulo3_link1.TabIndex = 9
        Me.Lb_PanelTitulo3_link1.Text = "1. Promotor"
        Me.PanelAgente3.Controls.Add(Me.Control_informacion_03)
        Me.PanelAgente3.Controls.Add(Me.Groupb3)
        Me.PanelAgente3.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.PanelAgente3.Location = New System.Drawing.Point(8, 32)
        Me.PanelAgente3.Name = "PanelAgente3"
        Me.PanelAgente3.Size = New System.Drawing.Size(816, 528)
        Me.PanelAgente3.TabIndex = 391
        Me.Control_informacion_03.BackColor = System.Drawing.Color.White
        Me.Control_informacion_03.CorDeFondo = System.Drawing.Color.White
        Me.Control_informacion_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_03.Location = New System.Drawing.Point(224, 14)
        Me.Control_informacion_03.Name = "Control_informacion_03"
        Me.Control_informacion_03.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_03.TabIndex = 381
        Me.Groupb3.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb3.Controls.Add(Me.Lkl_engadir_02)
        Me.Groupb3.Controls.Add(Me.Lkl_eliminar_02)
        Me.Groupb3.Controls.Add(Me.Ctrl_ListaAxente_Constructor)
        Me.Groupb3.Font = New System.Drawing.Font("Tahoma", 11.25!, CType(1, System.Drawing.FontStyle), CType(3, System.Drawing.GraphicsUnit), CType(0, Byte))
        Me.Groupb3.Location = New System.Drawing.Point(10, 16)
        Me.Groupb3.Name = "Groupb3"
        Me.Groupb3.Size = New System.Drawing.Size(784, 486)
        Me.Groupb3.TabIndex = 380
        Me.Groupb3.TabStop = False
        Me.Groupb3.Text = "CONSTRUCTOR (art. 11)"
        Me.Lkl_engadir_02.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_engadir_02.Font = New System.Drawing.Font("Tahoma", 9.75!, CType(0, System.Drawing.FontStyle), CType(3, System.Drawing.GraphicsUnit), CType(0, Byte))
        Me.Lkl_engadir_02.ForeColor = System.Drawing.Color.Black
        Me.Lkl_engadir_02.Image = CType(resources.GetObject("Lkl_engadir_02.Image"), System.Drawing.Image)
        Me.Lkl_engadir_02.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lkl_engadir_02.LinkColor = System.Drawing.Color.Black
        Me.Lkl_engadir_02.Location = New System.Drawing.Point(80, 436)
        Me.Lkl_engadir_02.Name = "Lkl_engadir_02"
        Me.Lkl_engadir_02.Size = New System.Drawing.Size(102, 16)
        Me.Lkl_engadir_02.TabIndex = 384
        Me.Lkl_engadir_02.TabStop = True
        Me.Lkl_engadir_02.Text = "Añadir agente"
        Me.Lkl_engadir_02.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Lkl_eliminar_02.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_eliminar_02.Font = New System.Drawing.Font("Tahoma", 9.75!, CType(0, System.Drawing.FontStyle), CType(3, System.Drawing.GraphicsUnit), CType(0, Byte))
        Me.Lkl_eliminar_02.ForeColor = System.Drawing.Color.Black
        Me.Lkl_eliminar_02.Image = CType(resources.GetObject("Lkl_eliminar_02.Image"), System.Drawing.Image)
        Me.Lkl_eliminar_02.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lkl_eliminar_02.LinkColor = System.Drawing.Color.Black
        Me.Lkl_eliminar_02.Location = New System.Drawing.Point(208, 436)
        Me.Lkl_eliminar_02.Name = "Lkl_eliminar_02"
        Me.Lkl_eliminar_02.Size = New System.Drawing.Size(118, 16)
        Me.Lkl_eliminar_02.TabIndex = 385
        Me.Lkl_eliminar_02.TabStop = True
        Me.Lkl_eliminar_02.Text = "Eliminar agente"
        Me.Lkl_eliminar_02.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Ctrl_ListaAxente_Constructor.BackColor = System.Drawing.Color.White
        Me.Ctrl_ListaAxente_Constructor.Font = New System.Drawing.Font("Arial", 9.75!, CType(0, System.Drawing.FontStyle), CType(3, System.Drawing.GraphicsUnit), CType(0, Byte))
        Me.Ctrl_ListaAxente_Constructor.Location = New System.Drawing.Point(8, 20)
        Me.Ctrl_ListaAxente_Constructor.Name = "Ctrl_ListaAxente_Constructor"
        Me.Ctrl_ListaAxente_Constructor.RutaDocumentos = Nothing
        Me.Ctrl_ListaAxente_Constructor.Size = New System.Drawing.Size(760, 408)
        Me.Ctrl_ListaAxente_Constructor.TabIndex = 381
        Me.Panel_Titulo_seccion_04.Controls.Add(Me.Label11)
        Me.Panel_Titulo_seccion_04.Controls.Add(Me.Label12)
        Me.Panel_Titulo_seccion_04.Controls.Add(Me.Label13)
        Me.Panel_Titulo_seccion_04.Controls.Add(Me.Label14)
        Me.Panel_Titulo_seccion_04.Controls.Add(Me.Panel2)
        Me.Panel_Titulo_seccion_04.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_Titulo_seccion_04.Location = New System.Drawing.Point(8, 32)
        Me.Panel_Titulo_seccion_04.Name = "Panel_Titulo_seccion_04"
        Me.Panel_Titulo_seccion_04.Size = New System.Drawing.Size(816, 528)
        Me.Panel_Titulo_seccion_04.TabIndex = 392
        Me.Label11.Location = New System.Drawing.Point(676, 144)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(20, 32)
        Me.Label11.TabIndex = 131
        Me.Label12.Location = New System.Drawing.Point(110, 144)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(20, 40)
        Me.Label12.TabIndex = 130
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 18.0!, CType(1, System.Drawing.FontStyle), CType(3, System.Drawing.GraphicsUnit), CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(128, 144)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(552, 32)
        Me.Label13.TabIndex = 126
        Me.Label13.Text = "Libro de subcontratación"
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 27.75!, CType(0, System.Drawing.FontStyle), CType(3, System.Drawing.GraphicsUnit), CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(124, 80)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(560, 56)
        Me.Label14.TabIndex = 128
        Me.Label14.Text = "Documentacion Xeral."
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Panel2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel2.Controls.Add(Me.Lb_PanelTitulo4_link9)
        Me.Panel2.Controls.Add(Me.Lb_PanelTitulo4_link8)
        Me.Panel2.Controls.Add(Me.Lb_PanelTitulo4_link7)
        Me.Panel2.Controls.Add(Me.Lb_PanelTitulo4_link6)
        Me.Panel2.Controls.Add(Me.Lb_PanelTitulo4_link5)
        Me.Panel2.Controls.Add(Me.Lb_PanelTitulo4_link4)
        Me.Panel2.Controls.Add(Me.Lb_PanelTitulo4_link3)
        Me.Panel2.Controls.Add(Me.Lb_PanelTitulo4_link2)
        Me.Panel2.Controls.Add(Me.Lb_PanelTitulo4_link1)
        Me.Panel2.Location = New System.Drawing.Point(128, 176)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(552, 316)
        Me.Panel2.TabIndex = 127
        Me.Lb_PanelTitulo4_link9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lb_PanelTitulo4_link9.Font = New System.Drawing.Font("Tahoma", 14.25!, CType(0, System.Drawing.FontStyle), CType(3, System.Drawing.GraphicsUnit), CType(0, Byte))
        Me.Lb_PanelTitulo4_link9.ForeColor = System.Drawing.Color.Gray
        Me.Lb_PanelTitulo4_link9.Location = New System.Drawing.Point(6, 275)
        Me.Lb_PanelTitulo4_link9.Name = "Lb_PanelTitulo4_link9"
        Me.Lb_PanelTitulo4_link9.Size = New System.Drawing.Size(540, 32)
        Me.Lb_PanelTitulo4_link9.TabIndex = 17
        Me.Lb_PanelTitulo4_link9.Text = "9. Otros tipos de Agentes"
        Me.Lb_PanelTitulo4_link8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lb_PanelTitulo4_link8.Font = New System.Drawing.Font("Tahoma", 14.25!, CType(0, System.Drawing.FontStyle), CType(3, System.Drawing.GraphicsUnit), CType(0, Byte))
        Me.Lb_PanelTitulo4_link8.ForeColor = System.Drawing.Color.Gray
        Me.Lb_PanelTitulo4_link8.Location = New System.Drawing.Point(6, 243)
        Me.Lb_PanelTitulo4_link8.Name = "Lb_PanelTitulo4_link8"
        Me.Lb_PanelTitulo4_link8.Size = New System.Drawing.Size(540, 32)
        Me.Lb_PanelTitulo4_link8.TabIndex = 16
        Me.Lb_PanelTitulo4_link8.Text = "8. Los propietarios e los usuarios"
        Me.Lb_PanelTitulo4_link7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lb_PanelTitulo4_link7.Font = New System.Drawing.Font("Tahoma", 14.25!, CType(0, System.Drawing.FontStyle), CType(3, System.Drawing.GraphicsUnit), CType(0, Byte))
        Me.Lb_PanelTitulo4_link7.ForeColor = System.Drawing.Color.Gray
        Me.Lb_PanelTitulo4_link7.Location = New System.Drawing.Point(6, 211)
        Me.Lb_PanelTitulo4_link7.Name = "Lb_PanelTitulo4_link7"
        Me.Lb_PanelTitulo4_link7.Size = New System.Drawing.Size(540, 32)
        Me.Lb_PanelTitulo4_link7.TabIndex = 15
        Me.Lb_PanelTitulo4_link7.Text = "7. Los suministradores de productos"
        Me.Lb_PanelTitulo4_link6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lb_PanelTitulo4_link6.Font = New System.Drawing.Font("Tahoma", 14.25!, CType(0, System.Drawing.FontStyle), CType(3, System.Drawing.GraphicsUnit), CType(0, Byte))
        Me.Lb_PanelTitulo4_link6.ForeColor = System.Drawing.Color.Gray
        Me.Lb_PanelTitulo4_link6.Location = New System.Drawing.Point(6, 165)
        Me.Lb_PanelTitulo4_link6.Name = "Lb_PanelTitulo4_link6"
        Me.Lb_PanelTitulo4_link6.Size = New System.Drawing.Size(540, 46)
        Me.Lb_PanelTitulo4_link6.TabIndex = 14
        Me.Lb_PanelTitulo4_link6.Text = "6. Las entidades e los laboratorios de control de calidade da edificación"
        Me.Lb_PanelTitulo4_link5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lb_PanelTitulo4_link5.Font = New System.Drawing.Font("Tahoma", 14.25!, CType(0, System.Drawing.FontStyle), CType(3, System.Drawing.GraphicsUnit), CType(0, Byte))
        Me.Lb_PanelTitulo4_link5.ForeColor = System.Drawing.Color.Gray
        Me.Lb_PanelTitulo4_link5.Location = New System.Drawing.Point(6, 137)
        Me.Lb_PanelTitulo4_link5.Name = "Lb_PanelTitulo4_link5"
        Me.Lb_PanelTitulo4_link5.Size = New System.Drawing.Size(540, 32)
        Me.Lb_PanelTitulo4_link5.TabIndex = 13
        Me.Lb_PanelTitulo4_link5.Text = "5. Director de ejecución da obra"
        Me.Lb_PanelTitulo4_link4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lb_PanelTitulo4_link4.Font = New System.Drawing.Font("Tahoma", 14.25!, CType(0, System.Drawing.FontStyle), CType(3, System.Drawing.GraphicsUnit), CType(0, Byte))
        Me.Lb_PanelTitulo4_link4.ForeColor = System.Drawing.Color.Black
        Me.Lb_PanelTitulo4_link4.Location = New System.Drawing.Point(6, 105)
        Me.Lb_PanelTitulo4_link4.Name = "Lb_PanelTitulo4_link4"
        Me.Lb_PanelTitulo4_link4.Size = New System.Drawing.Size(540, 32)
        Me.Lb_PanelTitulo4_link4.TabIndex = 12
        Me.Lb_PanelTitulo4_link4.Text = "4. Director de Obra"
        Me.Lb_PanelTitulo4_link3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lb_PanelTitulo4_link3.Font = New System.Drawing.Font("Tahoma", 14.25!, CType(0, System.Drawing.FontStyle), CType(3, System.Drawing.GraphicsUnit), CType(0, Byte))
        Me.Lb_PanelTitulo4_link3.ForeColor = System.Drawing.Color.Gray
        Me.Lb_PanelTitulo4_link3.Location = New System.Drawing.Point(6, 73)
        Me.Lb_PanelTitulo4_link3.Name = "Lb_PanelTitulo4_link3"
        Me.Lb_PanelTitulo4_link3.Size = New System.Drawing.Size(540, 32)
        Me.Lb_PanelTitulo4_link3.TabIndex = 11
        Me.Lb_PanelTitulo4_link3.Text = "3. Constructor"
        Me.Lb_PanelTitulo4_link2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lb_PanelTitulo4_link2.Font = New System.Drawing.Font("Tahoma", 14.25!, CType(0, System.Drawing.FontStyle), CType(3, System.Drawing.GraphicsUnit), CType(0, Byte))
        Me.Lb_PanelTitulo4_link2.ForeColor = System.Drawing.Color.Gray
        Me.Lb_PanelTitulo4_link2.Location = New System.Drawing.Point(6, 41)
        Me.Lb_PanelTitulo4_link2.Name = "Lb_PanelTitulo4_link2"
        Me.Lb_PanelTitulo4_link2.Size = New System.Drawing.Size(540, 32)
        Me.Lb_PanelTitulo4_link2.TabIndex = 10
        Me.Lb_PanelTitulo4_link2.Text = "2. Proyectista"
        Me.Lb_PanelTitulo4_link1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lb_PanelTitulo4_link1.Font = New System.Drawing.Font("Tahoma", 14.25!, CType(0, System.Drawing.FontStyle), CType(3, System.Drawing.GraphicsUnit), CType(0, Byte))
        Me.Lb_PanelTitulo4_link1.ForeColor = System.Drawing.Color.Gray
        Me.Lb_PanelTitulo4_link1.Location = New System.Drawing.Point(6, 9)
        Me.Lb_PanelTitulo4_link1.Name = "Lb_PanelTitulo4_link1"
        Me.Lb_PanelTitulo4_link1.Size = New System.Drawing.Size(540, 32)
        Me.Lb_PanelTitulo4_link1.TabIndex = 9
        Me.Lb_PanelTitulo4_link1.Text = "1. Promotor"
        Me.PanelAgente4.Controls.Add(Me.Control_informacion_04)
        Me.PanelAgente4.Controls.Add(Me.Groupb4)
        Me.PanelAgente4.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.PanelAgente4.Location = New System.Drawing.Point(8, 32)
        Me.PanelAgente4.Name = "PanelAgente4"
        Me.PanelAgente4.Size = New System.Drawing.Size(816, 528)
        Me.PanelAgente4.TabIndex = 393
        Me.Control_informacion_04.BackColor = System.Drawing.Color.White
        Me.Control_informacion_04.CorDeFondo = System.Drawing.Color.White
        Me.Control_informacion_04.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_04.Location = New System.Drawing.Point(248, 14)
        Me.Control_informacion_04.Name = "Control_informacion_04"
        Me.Control_informacion_04.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_04.TabIndex = 381
        Me.Groupb4.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb4.Controls.Add(Me.Lkl_Engadir_01)
        Me.Groupb4.Controls.Add(Me.Lkl_Eliminar_01)
        Me.Groupb4.Controls.Add(Me.Ctrl_ListaAxente_DirectorObra)
        Me.Groupb4.Font = New System.Drawing.Font("Tahoma", 11.25!, CType(1, System.Drawing.FontStyle), CType(3, System.Drawing.GraphicsUnit), CType(0, Byte))
        Me.Groupb4.Location = New System.Drawing.Point(10, 16)
        Me.Groupb4.Name = "Groupb4"
        Me.Groupb4.Size = New System.Drawing.Size(784, 486)
        Me.Groupb4.TabIndex = 380
        Me.Groupb4.TabStop = False
        Me.Groupb4.Text = "DIRECTOR DE OBRA (art.12)"
        Me.Lkl_Engadir_01.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_Engadir_01.Font = New System.Drawing.Font("Tahoma", 9.75!, CType(0, System.Drawing.FontStyle), CType(3, System.Drawing.GraphicsUnit), CType(0, Byte))
        Me.Lkl_Engadir_01.ForeColor = System.Drawing.Color.Black
        Me.Lkl_Engadir_01.Image = CType(resources.GetObject("Lkl_Engadir_01.Image"), System.Drawing.Image)
        Me.Lkl_Engadir_01.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lkl_Engadir_01.LinkColor = System.Drawing.Color.Black
        Me.Lkl_Engadir_01.Location = New System.Drawing.Point(80, 440)
        Me.Lkl_Engadir_01.Name = "Lkl_Engadir_01"
        Me.Lkl_Engadir_01.Size = New System.Drawing.Size(102, 16)
        Me.Lkl_Engadir_01.TabIndex = 382
        Me.Lkl_Engadir_01.TabStop = True
        Me.Lkl_Engadir_01.Text = "Añadir agente"
        Me.Lkl_Engadir_01.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Lkl_Eliminar_01.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_Eliminar_01.Font = New System.Drawing.Font("Tahoma", 9.75!, CType(0, System.Drawing.FontStyle), CType(3, System.Drawing.GraphicsUnit), CType(0, Byte))
        Me.Lkl_Eliminar_01.ForeColor = System.Drawing.Color.Black
        Me.Lkl_Eliminar_01.Image = CType(resources.GetObject("Lkl_Eliminar_01.Image"), System.Drawing.Image)
        Me.Lkl_Eliminar_01.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lkl_Eliminar_01.LinkColor = System.Drawing.Color.Black
        Me.Lkl_Eliminar_01.Location = New System.Drawing.Point(206, 440)
        Me.Lkl_Eliminar_01.Name = "Lkl_Eliminar_01"
        Me.Lkl_Eliminar_01.Size = New System.Drawing.Size(118, 16)
        Me.Lkl_Eliminar_01.TabIndex = 383
        Me.Lkl_Eliminar_01.TabStop = True
        Me.Lkl_Eliminar_01.Text = "Eliminar agente"
        Me.Lkl_Eliminar_01.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Ctrl_ListaAxente_DirectorObra.BackColor = System.Drawing.Color.White
        Me.Ctrl_ListaAxente_DirectorObra.Font = New System.Drawing.Font("Arial", 9.75!, CType(0, System.Drawing.FontStyle), CType(3, System.Drawing.GraphicsUnit), CType(0, Byte))
        Me.Ctrl_ListaAxente_DirectorObra.Location = New System.Drawing.Point(8, 20)
        Me.Ctrl_ListaAxente_DirectorObra.Name = "Ctrl_ListaAxente_DirectorObra"
        Me.Ctrl_ListaAxente_DirectorObra.RutaDocumentos = Nothing
        Me.Ctrl_ListaAxente_DirectorObra.Size = New System.Drawing.Size(760, 408)
        Me.Ctrl_ListaAxente_DirectorObra.TabIndex = 381
        Me.PanelAgente5.Controls.Add(Me.Control_informacion_05)
        Me.PanelAgente5.Controls.Add(Me.Groupb5)
        Me.PanelAgente5.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.PanelAgente5.Location = New System.Drawing.Point(8, 32)
        Me.PanelAgente5.Name = "PanelAgente5"
        Me.PanelAgente5.Size = New System.Drawing.Size(816, 528)
        Me.PanelAgente5.TabIndex = 395
        Me.Control_informacion_05.BackColor = System.Drawing.Color.White
        Me.Control_informacion_05.CorDeFondo = System.Drawing.Color.White
        Me.Control_informacion_05.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_05.Location = New System.Drawing.Point(424, 14)
        Me.Control_informacion_05.Name = "Control_informacion_05"
        Me.Control_informacion_05.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_05.TabIndex = 381
        Me.Groupb5.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb5.Controls.Add(Me.LinkLabel9)
        Me.Groupb5.Controls.Add(Me.LinkLabel10)
        Me.Groupb5.Controls.Add(Me.Ctrl_ListaAxente_DirectorEjecucion_Obra)
        Me.Groupb5.Font = New System.Drawing.Font("Tahoma", 11.25!, CType(1, System.Drawing.FontStyle), CType(3, System.Drawing.GraphicsUnit), CType(0, Byte))
        Me.Groupb5.Location = New System.Drawing.Point(10, 16)
        Me.Groupb5.Name = "Groupb5"
        Me.Groupb5.Size = New System.Drawing.Size(784, 486)
        Me.Groupb5.TabIndex = 380
        Me.Groupb5.TabStop = False
        Me.Groupb5.Text = "DIRECTOR DE LA EJECUCIÓN DE LA OBRA  (art. 13)"
        Me.LinkLabel9.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.LinkLabel9.Font = New System.Drawing.Font("Tahoma", 9.75!, CType(0, System.Drawing.FontStyle), CType(3, System.Drawing.GraphicsUnit), CType(0, Byte))
        Me.LinkLabel9.ForeColor = System.Drawing.Color.Black
        Me.LinkLabel9.Image = CType(resources.GetObject("LinkLabel9.Image"), System.Drawing.Image)
        Me.LinkLabel9.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LinkLabel9.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel9.Location = New System.Drawing.Point(80, 436)
        Me.LinkLabel9.Name = "LinkLabel9"
        Me.LinkLabel9.Size = New System.Drawing.Size(102, 16)
        Me.LinkLabel9.TabIndex = 400
        Me.LinkLabel9.TabStop = True
        Me.LinkLabel9.Text = "Añadir agente"
        Me.LinkLabel9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LinkLabel10.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.LinkLabel10.Font = New System.Drawing.Font("Tahoma", 9.75!, CType(0, System.Drawing.FontStyle), CType(3, System.Drawing.GraphicsUnit), CType(0, Byte))
        Me.LinkLabel10.ForeColor = System.Drawing.Color.Black
        Me.LinkLabel10.Image = CType(resources.GetObject("LinkLabel10.Image"), System.Drawing.Image)
        Me.LinkLabel10.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LinkLabel10.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel10.Location = New System.Drawing.Point(208, 436)
        Me.LinkLabel10.Name = "LinkLabel10"
        Me.LinkLabel10.Size = New System.Drawing.Size(118, 16)
        Me.LinkLabel10.TabIndex = 401
        Me.LinkLabel10.TabStop = True
        Me.LinkLabel10.Text = "Eliminar agente"
        Me.LinkLabel10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Ctrl_ListaAxente_DirectorEjecucion_Obra.BackColor = System.Drawing.Color.White
        Me.Ctrl_ListaAxente_DirectorEjecucion_Obra.Font = New System.Drawing.Font("Arial", 9.75!, CType(0, System.Drawing.FontStyle), CType(3, System.Drawing.GraphicsUnit), CType(0, Byte))
        Me.Ctrl_ListaAxente_DirectorEjecucion_Obra.Location = New System.Drawing.Point(8, 20)
        Me.Ctrl_ListaAxente_DirectorEjecucion_Obra.Name = "Ctrl_ListaAxente_DirectorEjecucion_Obra"
        Me.Ctrl_ListaAxente_DirectorEjecucion_Obra.RutaDocumentos = Nothing
        Me.Ctrl_ListaAxente_DirectorEjecucion_Obra.Size = New System.Drawing.Size(760, 408)
        Me.Ctrl_ListaAxente_DirectorEjecucion_Obra.TabIndex = 381
        Me.Panel_Titulo_seccion_05.Controls.Add(Me.Label16)
        Me.Panel_Titulo_seccion_05.Controls.Add(Me.Label17)
        Me.Panel_Titulo_seccion_05.Controls.Add(Me.Label18)
        Me.Panel_Titulo_seccion_05.Controls.Add(Me.Label19)
        Me.Panel_Titulo_seccion_05.Controls.Add(Me.Panel6)
        Me.Panel_Titulo_seccion_05.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_Titulo_seccion_05.Location = New System.Drawing.Point(8, 32)
        Me.Panel_Titulo_seccion_05.Name = "Panel_Titulo_seccion_05"
        Me.Panel_Titulo_seccion_05.Size = New System.Drawing.Size(816, 528)
        Me.Panel_Titulo_seccion_05.TabIndex = 394
        Me.Label16.Location = New System.Drawing.Point(676, 144)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(20, 32)
        Me.Label16.TabIndex = 131
    End Sub

End Class
