Partial Class Form_Codigo_Tecnico_DB_SI
    Inherits formulario_resx.form_resx

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        Me.Groupb102.Controls.Add(Me.Ctrl_sectores)
        Me.Groupb102.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb102.Location = New System.Drawing.Point(4, 60)
        Me.Groupb102.Name = "Groupb102"
        Me.Groupb102.Size = New System.Drawing.Size(809, 456)
        Me.Groupb102.TabIndex = 154
        Me.Groupb102.TabStop = False
        Me.Groupb102.Text = Nothing
        '
        'Ctrl_sectores
        '
        Me.Ctrl_sectores.BackColor = System.Drawing.Color.White
        Me.Ctrl_sectores.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ctrl_sectores.Idioma = Idiomas.IdiomasUtilidades.Idiomas.espanol
        Me.Ctrl_sectores.Location = New System.Drawing.Point(9, 28)
        Me.Ctrl_sectores.Modificado = False
        Me.Ctrl_sectores.Name = "Ctrl_sectores"
        Me.Ctrl_sectores.Numero_de_plantas_de_la_obra = 0
        Me.Ctrl_sectores.Size = New System.Drawing.Size(797, 422)
        Me.Ctrl_sectores.TabIndex = 0
        Me.Ctrl_sectores.Tipo_de_obra = Tipos_de_datos.Enumerados.Tipo_de_obras.Nueva_rehabilitacion_condificionada
        '
        'Label96
        '
        Me.Label96.BackColor = System.Drawing.Color.White
        Me.Label96.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label96.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label96.Location = New System.Drawing.Point(5, 8)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(807, 40)
        Me.Label96.TabIndex = 28
        Me.Label96.Text = "Compartimentación en sectores de incendios (artículo 1). Sección SI 1 Propagación" & _
            " Interior"
        Me.Label96.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel_Titulo_seccion_01
        '
        Me.Panel_Titulo_seccion_01.Controls.Add(Me.Label260)
        Me.Panel_Titulo_seccion_01.Controls.Add(Me.Label257)
        Me.Panel_Titulo_seccion_01.Controls.Add(Me.Label251)
        Me.Panel_Titulo_seccion_01.Controls.Add(Me.Label274)
        Me.Panel_Titulo_seccion_01.Controls.Add(Me.Label277)
        Me.Panel_Titulo_seccion_01.Controls.Add(Me.Panel55)
        Me.Panel_Titulo_seccion_01.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_Titulo_seccion_01.Location = New System.Drawing.Point(8, 32)
        Me.Panel_Titulo_seccion_01.Name = "Panel_Titulo_seccion_01"
        Me.Panel_Titulo_seccion_01.Size = New System.Drawing.Size(817, 520)
        Me.Panel_Titulo_seccion_01.TabIndex = 380
        '
        'Label260
        '
        Me.Label260.Location = New System.Drawing.Point(676, 116)
        Me.Label260.Name = "Label260"
        Me.Label260.Size = New System.Drawing.Size(20, 32)
        Me.Label260.TabIndex = 131
        '
        'Label257
        '
        Me.Label257.Location = New System.Drawing.Point(110, 112)
        Me.Label257.Name = "Label257"
        Me.Label257.Size = New System.Drawing.Size(20, 40)
        Me.Label257.TabIndex = 130
        '
        'Label251
        '
        Me.Label251.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label251.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label251.Location = New System.Drawing.Point(128, 116)
        Me.Label251.Name = "Label251"
        Me.Label251.Size = New System.Drawing.Size(552, 32)
        Me.Label251.TabIndex = 126
        Me.Label251.Text = "Seguridad en caso de incendio"
        '
        'Label274
        '
        Me.Label274.Font = New System.Drawing.Font("Tahoma", 50.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label274.Location = New System.Drawing.Point(524, 60)
        Me.Label274.Name = "Label274"
        Me.Label274.Size = New System.Drawing.Size(168, 56)
        Me.Label274.TabIndex = 129
        Me.Label274.Text = "SI"
        Me.Label274.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label277
        '
        Me.Label277.Font = New System.Drawing.Font("Tahoma", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label277.Location = New System.Drawing.Point(120, 64)
        Me.Label277.Name = "Label277"
        Me.Label277.Size = New System.Drawing.Size(428, 56)
        Me.Label277.TabIndex = 128
        Me.Label277.Text = "Documento Básico "
        Me.Label277.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel55
        '
        Me.Panel55.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel55.Controls.Add(Me.Label69)
        Me.Panel55.Controls.Add(Me.Label46)
        Me.Panel55.Controls.Add(Me.Label224)
        Me.Panel55.Controls.Add(Me.Label236)
        Me.Panel55.Controls.Add(Me.Label244)
        Me.Panel55.Controls.Add(Me.Label246)
        Me.Panel55.Location = New System.Drawing.Point(128, 144)
        Me.Panel55.Name = "Panel55"
        Me.Panel55.Size = New System.Drawing.Size(552, 316)
        Me.Panel55.TabIndex = 127
        '
        'Label69
        '
        Me.Label69.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label69.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.ForeColor = System.Drawing.Color.Gray
        Me.Label69.Location = New System.Drawing.Point(4, 176)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(540, 32)
        Me.Label69.TabIndex = 5
        Me.Label69.Text = "SI 6 Resistencia al fuego de la estructura"
        '
        'Label46
        '
        Me.Label46.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label46.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.Gray
        Me.Label46.Location = New System.Drawing.Point(4, 144)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(540, 32)
        Me.Label46.TabIndex = 4
        Me.Label46.Text = "SI 5 Intervención de bomberos"
        '
        'Label224
        '
        Me.Label224.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label224.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label224.ForeColor = System.Drawing.Color.Gray
        Me.Label224.Location = New System.Drawing.Point(4, 112)
        Me.Label224.Name = "Label224"
        Me.Label224.Size = New System.Drawing.Size(540, 32)
        Me.Label224.TabIndex = 3
        Me.Label224.Text = "SI 4 Instalaciones de protección contra incendios"
        '
        'Label236
        '
        Me.Label236.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label236.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label236.ForeColor = System.Drawing.Color.Gray
        Me.Label236.Location = New System.Drawing.Point(4, 80)
        Me.Label236.Name = "Label236"
        Me.Label236.Size = New System.Drawing.Size(540, 32)
        Me.Label236.TabIndex = 2
        Me.Label236.Text = "SI 3 Evacuación de ocupantes"
        '
        'Label244
        '
        Me.Label244.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label244.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label244.ForeColor = System.Drawing.Color.Gray
        Me.Label244.Location = New System.Drawing.Point(4, 48)
        Me.Label244.Name = "Label244"
        Me.Label244.Size = New System.Drawing.Size(540, 32)
        Me.Label244.TabIndex = 1
        Me.Label244.Text = "SI 2 Propagación exterior"
        '
        'Label246
        '
        Me.Label246.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label246.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label246.ForeColor = System.Drawing.Color.Black
        Me.Label246.Location = New System.Drawing.Point(4, 16)
        Me.Label246.Name = "Label246"
        Me.Label246.Size = New System.Drawing.Size(540, 32)
        Me.Label246.TabIndex = 0
        Me.Label246.Text = "SI 1 Propagación interior"
        '
        'Panel_Titulo_seccion_02
        '
        Me.Panel_Titulo_seccion_02.Controls.Add(Me.Label72)
        Me.Panel_Titulo_seccion_02.Controls.Add(Me.Label76)
        Me.Panel_Titulo_seccion_02.Controls.Add(Me.Label95)
        Me.Panel_Titulo_seccion_02.Controls.Add(Me.Label97)
        Me.Panel_Titulo_seccion_02.Controls.Add(Me.Label98)
        Me.Panel_Titulo_seccion_02.Controls.Add(Me.Panel1)
        Me.Panel_Titulo_seccion_02.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_Titulo_seccion_02.Location = New System.Drawing.Point(8, 32)
        Me.Panel_Titulo_seccion_02.Name = "Panel_Titulo_seccion_02"
        Me.Panel_Titulo_seccion_02.Size = New System.Drawing.Size(817, 520)
        Me.Panel_Titulo_seccion_02.TabIndex = VALOR_MENSAXE_ADVERTENCIA_21
        '
        'Label72
        '
        Me.Label72.Location = New System.Drawing.Point(676, 116)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(20, 32)
        Me.Label72.TabIndex = 131
        '
        'Label76
        '
        Me.Label76.Location = New System.Drawing.Point(110, 112)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(20, 40)
        Me.Label76.TabIndex = 130
        '
        'Label95
        '
        Me.Label95.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label95.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label95.Location = New System.Drawing.Point(128, 116)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(552, 32)
        Me.Label95.TabIndex = 126
        Me.Label95.Text = "Seguridad en caso de incendio"
        '
        'Label97
        '
        Me.Label97.Font = New System.Drawing.Font("Tahoma", 50.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label97.Location = New System.Drawing.Point(524, 60)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(168, 56)
        Me.Label97.TabIndex = 129
        Me.Label97.Text = "SI"
        Me.Label97.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label98
        '
        Me.Label98.Font = New System.Drawing.Font("Tahoma", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label98.Location = New System.Drawing.Point(120, 64)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(428, 56)
        Me.Label98.TabIndex = 128
        Me.Label98.Text = "Documento Básico "
        Me.Label98.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel1.Controls.Add(Me.Label83)
        Me.Panel1.Controls.Add(Me.Label88)
        Me.Panel1.Controls.Add(Me.Label89)
        Me.Panel1.Controls.Add(Me.Label91)
        Me.Panel1.Controls.Add(Me.Label92)
        Me.Panel1.Controls.Add(Me.Label93)
        Me.Panel1.Location = New System.Drawing.Point(128, 144)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(552, 316)
        Me.Panel1.TabIndex = 127
        '
        'Label83
        '
        Me.Label83.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label83.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.ForeColor = System.Drawing.Color.Gray
        Me.Label83.Location = New System.Drawing.Point(4, 176)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(540, 32)
        Me.Label83.TabIndex = 5
        Me.Label83.Text = "SI 6 Resistencia al fuego de la estructura"
        '
        'Label88
        '
        Me.Label88.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label88.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.ForeColor = System.Drawing.Color.Gray
        Me.Label88.Location = New System.Drawing.Point(4, 144)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(540, 32)
        Me.Label88.TabIndex = 4
        Me.Label88.Text = "SI 5 Intervención de bomberos"
        '
        'Label89
        '
        Me.Label89.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label89.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.ForeColor = System.Drawing.Color.Gray
        Me.Label89.Location = New System.Drawing.Point(4, 112)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(540, 32)
        Me.Label89.TabIndex = 3
        Me.Label89.Text = "SI 4 Instalaciones de protección contra incendios"
        '
        'Label91
        '
        Me.Label91.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label91.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.ForeColor = System.Drawing.Color.Gray
        Me.Label91.Location = New System.Drawing.Point(4, 80)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(540, 32)
        Me.Label91.TabIndex = 2
        Me.Label91.Text = "SI 3 Evacuación de ocupantes"
        '
        'Label92
        '
        Me.Label92.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label92.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.ForeColor = System.Drawing.Color.Black
        Me.Label92.Location = New System.Drawing.Point(4, 48)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(540, 32)
        Me.Label92.TabIndex = 1
        Me.Label92.Text = "SI 2 Propagación exterior"
        '
        'Label93
        '
        Me.Label93.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label93.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label93.ForeColor = System.Drawing.Color.Gray
        Me.Label93.Location = New System.Drawing.Point(4, 16)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(540, 32)
        Me.Label93.TabIndex = 0
        Me.Label93.Text = "SI 1 Propagación interior"
        '
        'Panel_Titulo_seccion_03
        '
        Me.Panel_Titulo_seccion_03.Controls.Add(Me.Label99)
        Me.Panel_Titulo_seccion_03.Controls.Add(Me.Label100)
        Me.Panel_Titulo_seccion_03.Controls.Add(Me.Label107)
        Me.Panel_Titulo_seccion_03.Controls.Add(Me.Label108)
        Me.Panel_Titulo_seccion_03.Controls.Add(Me.Label109)
        Me.Panel_Titulo_seccion_03.Controls.Add(Me.Panel2)
        Me.Panel_Titulo_seccion_03.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_Titulo_seccion_03.Location = New System.Drawing.Point(8, 32)
        Me.Panel_Titulo_seccion_03.Name = "Panel_Titulo_seccion_03"
        Me.Panel_Titulo_seccion_03.Size = New System.Drawing.Size(817, 520)
        Me.Panel_Titulo_seccion_03.TabIndex = VALOR_MENSAXE_ADVERTENCIA_20
        '
        'Label99
        '
        Me.Label99.Location = New System.Drawing.Point(676, 116)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(20, 32)
        Me.Label99.TabIndex = 131
        '
        'Label100
        '
        Me.Label100.Location = New System.Drawing.Point(110, 112)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(20, 40)
        Me.Label100.TabIndex = 130
        '
        'Label107
        '
        Me.Label107.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label107.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label107.Location = New System.Drawing.Point(128, 116)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(552, 32)
        Me.Label107.TabIndex = 126
        Me.Label107.Text = "Seguridad en caso de incendio"
        '
        'Label108
        '
        Me.Label108.Font = New System.Drawing.Font("Tahoma", 50.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label108.Location = New System.Drawing.Point(524, 60)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(168, 56)
        Me.Label108.TabIndex = 129
        Me.Label108.Text = "SI"
        Me.Label108.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label109
        '
        Me.Label109.Font = New System.Drawing.Font("Tahoma", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label109.Location = New System.Drawing.Point(120, 64)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(428, 56)
        Me.Label109.TabIndex = 128
        Me.Label109.Text = "Documento Básico "
        Me.Label109.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel2.Controls.Add(Me.Label101)
        Me.Panel2.Controls.Add(Me.Label102)
        Me.Panel2.Controls.Add(Me.Label103)
        Me.Panel2.Controls.Add(Me.Label104)
        Me.Panel2.Controls.Add(Me.Label105)
        Me.Panel2.Controls.Add(Me.Label106)
        Me.Panel2.Location = New System.Drawing.Point(128, 144)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(552, 316)
        Me.Panel2.TabIndex = 127
        '
        'Label101
        '
        Me.Label101.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label101.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.ForeColor = System.Drawing.Color.Gray
        Me.Label101.Location = New System.Drawing.Point(4, 176)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(540, 32)
        Me.Label101.TabIndex = 5
        Me.Label101.Text = "SI 6 Resistencia al fuego de la estructura"
        '
        'Label102
        '
        Me.Label102.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label102.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label102.ForeColor = System.Drawing.Color.Gray
        Me.Label102.Location = New System.Drawing.Point(4, 144)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(540, 32)
        Me.Label102.TabIndex = 4
        Me.Label102.Text = "SI 5 Intervención de bomberos"
        '
        'Label103
        '
        Me.Label103.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label103.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label103.ForeColor = System.Drawing.Color.Gray
        Me.Label103.Location = New System.Drawing.Point(4, 112)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(540, 32)
        Me.Label103.TabIndex = 3
        Me.Label103.Text = "SI 4 Instalaciones de protección contra incendios"
        '
        'Label104
        '
        Me.Label104.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label104.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label104.ForeColor = System.Drawing.Color.Black
        Me.Label104.Location = New System.Drawing.Point(4, 80)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(540, 32)
        Me.Label104.TabIndex = 2
        Me.Label104.Text = "SI 3 Evacuación de ocupantes"
        '
        'Label105
        '
        Me.Label105.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label105.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label105.ForeColor = System.Drawing.Color.Gray
        Me.Label105.Location = New System.Drawing.Point(4, 48)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(540, 32)
        Me.Label105.TabIndex = 1
        Me.Label105.Text = "SI 2 Propagación exterior"
        '
        'Label106
        '
        Me.Label106.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label106.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label106.ForeColor = System.Drawing.Color.Gray
        Me.Label106.Location = New System.Drawing.Point(4, 16)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(540, 32)
        Me.Label106.TabIndex = 0
        Me.Label106.Text = "SI 1 Propagación interior"
        '
        'Panel_Titulo_seccion_04
        '
        Me.Panel_Titulo_seccion_04.Controls.Add(Me.Label110)
        Me.Panel_Titulo_seccion_04.Controls.Add(Me.Label111)
        Me.Panel_Titulo_seccion_04.Controls.Add(Me.Label118)
        Me.Panel_Titulo_seccion_04.Controls.Add(Me.Label119)
        Me.Panel_Titulo_seccion_04.Controls.Add(Me.Label120)
        Me.Panel_Titulo_seccion_04.Controls.Add(Me.Panel3)
        Me.Panel_Titulo_seccion_04.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_Titulo_seccion_04.Location = New System.Drawing.Point(8, 32)
        Me.Panel_Titulo_seccion_04.Name = "Panel_Titulo_seccion_04"
        Me.Panel_Titulo_seccion_04.Size = New System.Drawing.Size(817, 520)
        Me.Panel_Titulo_seccion_04.TabIndex = VALOR_MENSAXE_ADVERTENCIA_19
        '
        'Label110
        '
        Me.Label110.Location = New System.Drawing.Point(676, 116)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(20, 32)
        Me.Label110.TabIndex = 131
        '
        'Label111
        '
        Me.Label111.Location = New System.Drawing.Point(110, 112)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(20, 40)
        Me.Label111.TabIndex = 130
        '
        'Label118
        '
        Me.Label118.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label118.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label118.Location = New System.Drawing.Point(128, 116)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(552, 32)
        Me.Label118.TabIndex = 126
        Me.Label118.Text = "Seguridad en caso de incendio"
        '
        'Label119
        '
        Me.Label119.Font = New System.Drawing.Font("Tahoma", 50.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label119.Location = New System.Drawing.Point(524, 60)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(168, 56)
        Me.Label119.TabIndex = 129
        Me.Label119.Text = "SI"
        Me.Label119.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label120
        '
        Me.Label120.Font = New System.Drawing.Font("Tahoma", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label120.Location = New System.Drawing.Point(120, 64)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(428, 56)
        Me.Label120.TabIndex = 128
        Me.Label120.Text = "Documento Básico "
        Me.Label120.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel3.Controls.Add(Me.Label112)
        Me.Panel3.Controls.Add(Me.Label113)
        Me.Panel3.Controls.Add(Me.Label114)
        Me.Panel3.Controls.Add(Me.Label115)
        Me.Panel3.Controls.Add(Me.Label116)
        Me.Panel3.Controls.Add(Me.Label117)
        Me.Panel3.Location = New System.Drawing.Point(128, 144)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(552, 316)
        Me.Panel3.TabIndex = 127
        '
        'Label112
        '
        Me.Label112.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label112.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label112.ForeColor = System.Drawing.Color.Gray
        Me.Label112.Location = New System.Drawing.Point(4, 176)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(540, 32)
        Me.Label112.TabIndex = 5
        Me.Label112.Text = "SI 6 Resistencia al fuego de la estructura"
        '
        'Label113
        '
        Me.Label113.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label113.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label113.ForeColor = System.Drawing.Color.Gray
        Me.Label113.Location = New System.Drawing.Point(4, 144)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(540, 32)
        Me.Label113.TabIndex = 4
        Me.Label113.Text = "SI 5 Intervención de bomberos"
        '
        'Label114
        '
        Me.Label114.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label114.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label114.ForeColor = System.Drawing.Color.Black
        Me.Label114.Location = New System.Drawing.Point(4, 112)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(540, 32)
        Me.Label114.TabIndex = 3
        Me.Label114.Text = "SI 4 Instalaciones de protección contra incendios"
        '
        'Label115
        '
        Me.Label115.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label115.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label115.ForeColor = System.Drawing.Color.Gray
        Me.Label115.Location = New System.Drawing.Point(4, 80)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(540, 32)
        Me.Label115.TabIndex = 2
        Me.Label115.Text = "SI 3 Evacuación de ocupantes"
        '
        'Label116
        '
        Me.Label116.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label116.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label116.ForeColor = System.Drawing.Color.Gray
        Me.Label116.Location = New System.Drawing.Point(4, 48)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(540, 32)
        Me.Label116.TabIndex = 1
        Me.Label116.Text = "SI 2 Propagación exterior"
        '
        'Label117
        '
        Me.Label117.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label117.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label117.ForeColor = System.Drawing.Color.Gray
        Me.Label117.Location = New System.Drawing.Point(4, 16)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(540, 32)
        Me.Label117.TabIndex = 0
        Me.Label117.Text = "SI 1 Propagación interior"
        '
        'Panel_Titulo_seccion_05
        '
        Me.Panel_Titulo_seccion_05.Controls.Add(Me.Label14)
        Me.Panel_Titulo_seccion_05.Controls.Add(Me.Label122)
        Me.Panel_Titulo_seccion_05.Controls.Add(Me.Label129)
        Me.Panel_Titulo_seccion_05.Controls.Add(Me.Label130)
        Me.Panel_Titulo_seccion_05.Controls.Add(Me.Label131)
        Me.Panel_Titulo_seccion_05.Controls.Add(Me.Panel4)
        Me.Panel_Titulo_seccion_05.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_Titulo_seccion_05.Location = New System.Drawing.Point(8, 32)
        Me.Panel_Titulo_seccion_05.Name = "Panel_Titulo_seccion_05"
        Me.Panel_Titulo_seccion_05.Size = New System.Drawing.Size(817, 520)
        Me.Panel_Titulo_seccion_05.TabIndex = VALOR_INTERROGACION_4_1_1
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(676, 116)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(20, 32)
        Me.Label14.TabIndex = 131
        '
        'Label122
        '
        Me.Label122.Location = New System.Drawing.Point(110, 112)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(20, 40)
        Me.Label122.TabIndex = 130
        '
        'Label129
        '
        Me.Label129.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label129.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label129.Location = New System.Drawing.Point(128, 116)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(552, 32)
        Me.Label129.TabIndex = 126
        Me.Label129.Text = "Seguridad en caso de incendio"
        '
        'Label130
        '
        Me.Label130.Font = New System.Drawing.Font("Tahoma", 50.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label130.Location = New System.Drawing.Point(524, 60)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(168, 56)
        Me.Label130.TabIndex = 129
        Me.Label130.Text = "SI"
        Me.Label130.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label131
        '
        Me.Label131.Font = New System.Drawing.Font("Tahoma", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label131.Location = New System.Drawing.Point(120, 64)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(428, 56)
        Me.Label131.TabIndex = 128
        Me.Label131.Text = "Documento Básico "
        Me.Label131.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel4.Controls.Add(Me.Label123)
        Me.Panel4.Controls.Add(Me.Label124)
        Me.Panel4.Controls.Add(Me.Label125)
        Me.Panel4.Controls.Add(Me.Label126)
        Me.Panel4.Controls.Add(Me.Label127)
        Me.Panel4.Controls.Add(Me.Label128)
        Me.Panel4.Location = New System.Drawing.Point(128, 144)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(552, 316)
        Me.Panel4.TabIndex = 127
        '
        'Label123
        '
        Me.Label123.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label123.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label123.ForeColor = System.Drawing.Color.Gray
        Me.Label123.Location = New System.Drawing.Point(4, 176)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(540, 32)
        Me.Label123.TabIndex = 5
        Me.Label123.Text = "SI 6 Resistencia al fuego de la estructura"
        '
        'Label124
        '
        Me.Label124.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label124.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label124.ForeColor = System.Drawing.Color.Black
        Me.Label124.Location = New System.Drawing.Point(4, 144)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(540, 32)
        Me.Label124.TabIndex = 4
        Me.Label124.Text = "SI 5 Intervención de bomberos"
        '
        'Label125
        '
        Me.Label125.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label125.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label125.ForeColor = System.Drawing.Color.Gray
        Me.Label125.Location = New System.Drawing.Point(4, 112)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(540, 32)
        Me.Label125.TabIndex = 3
        Me.Label125.Text = "SI 4 Instalaciones de protección contra incendios"
        '
        'Label126
        '
        Me.Label126.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label126.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label126.ForeColor = System.Drawing.Color.Gray
        Me.Label126.Location = New System.Drawing.Point(4, 80)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(540, 32)
        Me.Label126.TabIndex = 2
        Me.Label126.Text = "SI 3 Evacuación de ocupantes"
        '
        'Label127
        '
        Me.Label127.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label127.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label127.ForeColor = System.Drawing.Color.Gray
        Me.Label127.Location = New System.Drawing.Point(4, 48)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(540, 32)
        Me.Label127.TabIndex = 1
        Me.Label127.Text = "SI 2 Propagación exterior"
        '
        'Label128
        '
        Me.Label128.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label128.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label128.ForeColor = System.Drawing.Color.Gray
        Me.Label128.Location = New System.Drawing.Point(4, 16)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(540, 32)
        Me.Label128.TabIndex = 0
        Me.Label128.Text = "SI 1 Propagación interior"
        '
        'Panel_Titulo_seccion_06
        '
        Me.Panel_Titulo_seccion_06.Controls.Add(Me.Label132)
    End Sub

End Class
