Partial Public Class frm_LE_Xestion_Residuos
    Inherits formulario_resx.form_resx


#Region " Código generado por el Diseñador de Windows Forms "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()

        Me.ctrl_MAM_NivII_28.Tag = "1"
        Me.ctrl_MAM_NivII_28.Volumen = 0

        Me.ctrl_MAM_NivII_27.BackColor = System.Drawing.Color.White
        Me.ctrl_MAM_NivII_27.Cantidad = 0
        Me.ctrl_MAM_NivII_27.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ctrl_MAM_NivII_27.iNivel = 2
        Me.ctrl_MAM_NivII_27.Location = New System.Drawing.Point(16, 214)
        Me.ctrl_MAM_NivII_27.Name = "ctrl_MAM_NivII_27"
        Me.ctrl_MAM_NivII_27.sDescripcion = Nothing
        Me.ctrl_MAM_NivII_27.Seleccionado = False
        Me.ctrl_MAM_NivII_27.Size = New System.Drawing.Size(770, 19)
        Me.ctrl_MAM_NivII_27.sNomeCodigo = Nothing
        Me.ctrl_MAM_NivII_27.TabIndex = 33
        Me.ctrl_MAM_NivII_27.Tag = "1"
        Me.ctrl_MAM_NivII_27.Volumen = 0

        Me.ctrl_MAM_NivII_26.BackColor = System.Drawing.Color.White
        Me.ctrl_MAM_NivII_26.Cantidad = 0
        Me.ctrl_MAM_NivII_26.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ctrl_MAM_NivII_26.iNivel = 2
        Me.ctrl_MAM_NivII_26.Location = New System.Drawing.Point(16, 196)
        Me.ctrl_MAM_NivII_26.Name = "ctrl_MAM_NivII_26"
        Me.ctrl_MAM_NivII_26.sDescripcion = Nothing
        Me.ctrl_MAM_NivII_26.Seleccionado = False
        Me.ctrl_MAM_NivII_26.Size = New System.Drawing.Size(770, 19)
        Me.ctrl_MAM_NivII_26.sNomeCodigo = Nothing
        Me.ctrl_MAM_NivII_26.TabIndex = 32
        Me.ctrl_MAM_NivII_26.Tag = "1"
        Me.ctrl_MAM_NivII_26.Volumen = 0

        Me.ctrl_MAM_NivII_25.BackColor = System.Drawing.Color.White
        Me.ctrl_MAM_NivII_25.Cantidad = 0
        Me.ctrl_MAM_NivII_25.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ctrl_MAM_NivII_25.iNivel = 2
        Me.ctrl_MAM_NivII_25.Location = New System.Drawing.Point(16, 178)
        Me.ctrl_MAM_NivII_25.Name = "ctrl_MAM_NivII_25"
        Me.ctrl_MAM_NivII_25.sDescripcion = Nothing
        Me.ctrl_MAM_NivII_25.Seleccionado = False
        Me.ctrl_MAM_NivII_25.Size = New System.Drawing.Size(770, 19)
        Me.ctrl_MAM_NivII_25.sNomeCodigo = Nothing
        Me.ctrl_MAM_NivII_25.TabIndex = 31
        Me.ctrl_MAM_NivII_25.Tag = "1"
        Me.ctrl_MAM_NivII_25.Volumen = 0

        Me.ctrl_MAM_NivII_24.BackColor = System.Drawing.Color.White
        Me.ctrl_MAM_NivII_24.Cantidad = 0
        Me.ctrl_MAM_NivII_24.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ctrl_MAM_NivII_24.iNivel = 2
        Me.ctrl_MAM_NivII_24.Location = New System.Drawing.Point(16, 154)
        Me.ctrl_MAM_NivII_24.Name = "ctrl_MAM_NivII_24"
        Me.ctrl_MAM_NivII_24.sDescripcion = Nothing
        Me.ctrl_MAM_NivII_24.Seleccionado = False
        Me.ctrl_MAM_NivII_24.Size = New System.Drawing.Size(770, 26)
        Me.ctrl_MAM_NivII_24.sNomeCodigo = Nothing
        Me.ctrl_MAM_NivII_24.TabIndex = 29
        Me.ctrl_MAM_NivII_24.Tag = "1"
        Me.ctrl_MAM_NivII_24.Volumen = 0

        Me.Control_XestionResiduos_I.BackColor = System.Drawing.Color.White
        Me.Control_XestionResiduos_I.Location = New System.Drawing.Point(6, 34)
        Me.Control_XestionResiduos_I.Name = "Control_XestionResiduos_I"
        Me.Control_XestionResiduos_I.Size = New System.Drawing.Size(802, 512)
        Me.Control_XestionResiduos_I.TabIndex = 0
        Me.Control_XestionResiduos_I.TituloNivel = "Gestión de los residuos de construcción y demolición"

        Me.Control_XestionResiduos_II.BackColor = System.Drawing.Color.White
        Me.Control_XestionResiduos_II.Controls.Add(Me.TransPanel1)
        Me.Control_XestionResiduos_II.Location = New System.Drawing.Point(6, 34)
        Me.Control_XestionResiduos_II.Name = "Control_XestionResiduos_II"
        Me.Control_XestionResiduos_II.Size = New System.Drawing.Size(800, 502)
        Me.Control_XestionResiduos_II.TabIndex = 1
        Me.Control_XestionResiduos_II.TituloNivel = "Gestión de los recursos de construcción y demolición "

        Me.TransPanel1.Alto_fijo = 506
        Me.TransPanel1.Ancho_fijo = 456
        Me.TransPanel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TransPanel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TransPanel1.DATO10 = Nothing
        Me.TransPanel1.DATO11 = Nothing
        Me.TransPanel1.DATO11a = Nothing
        Me.TransPanel1.DATO12 = Nothing
        Me.TransPanel1.DATO3 = Nothing
        Me.TransPanel1.DATO8 = Nothing
        Me.TransPanel1.DATO9 = Nothing
        Me.TransPanel1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TransPanel1.Location = New System.Drawing.Point(338, 0)
        Me.TransPanel1.Name = "TransPanel1"
        Me.TransPanel1.Size = New System.Drawing.Size(456, 506)
        Me.TransPanel1.TabIndex = 101

        '
        'Label20
        '
        Me.Label20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(16, 136)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(770, 19)
        Me.Label20.TabIndex = 30
        Me.Label20.Text = "Potencialmente peligrosos y otros"

        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label22.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(16, 60)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(770, 20)
        Me.Label22.TabIndex = 28
        Me.Label22.Text = "RCD: Potencialmente peligrosos y otros"

        Me.ctrl_MAM_NivII_23.BackColor = System.Drawing.Color.White
        Me.ctrl_MAM_NivII_23.Cantidad = 0
        Me.ctrl_MAM_NivII_23.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ctrl_MAM_NivII_23.iNivel = 2
        Me.ctrl_MAM_NivII_23.Location = New System.Drawing.Point(16, 118)
        Me.ctrl_MAM_NivII_23.Name = "ctrl_MAM_NivII_23"
        Me.ctrl_MAM_NivII_23.sDescripcion = Nothing
        Me.ctrl_MAM_NivII_23.Seleccionado = False
        Me.ctrl_MAM_NivII_23.Size = New System.Drawing.Size(770, 19)
        Me.ctrl_MAM_NivII_23.sNomeCodigo = Nothing
        Me.ctrl_MAM_NivII_23.TabIndex = 24
        Me.ctrl_MAM_NivII_23.Tag = "1"
        Me.ctrl_MAM_NivII_23.Volumen = 0
        '
        'ctrl_MAM_NivII_22
        '
        Me.ctrl_MAM_NivII_22.BackColor = System.Drawing.Color.White
        Me.ctrl_MAM_NivII_22.Cantidad = 0
        Me.ctrl_MAM_NivII_22.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ctrl_MAM_NivII_22.iNivel = 2
        Me.ctrl_MAM_NivII_22.Location = New System.Drawing.Point(16, 100)
        Me.ctrl_MAM_NivII_22.Name = "ctrl_MAM_NivII_22"
        Me.ctrl_MAM_NivII_22.sDescripcion = Nothing
        Me.ctrl_MAM_NivII_22.Seleccionado = False
        Me.ctrl_MAM_NivII_22.Size = New System.Drawing.Size(770, 19)
        Me.ctrl_MAM_NivII_22.sNomeCodigo = Nothing
        Me.ctrl_MAM_NivII_22.TabIndex = 18
        Me.ctrl_MAM_NivII_22.Tag = "1"
        Me.ctrl_MAM_NivII_22.Volumen = 0
        '
        'Label27
        '
        Me.Label27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label27.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(16, 84)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(770, 19)
        Me.Label27.TabIndex = 23
        Me.Label27.Text = "Basuras"
        '
        'Panel_06
        '
        Me.Panel_06.Controls.Add(Me.Groupb5)
        Me.Panel_06.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_06.Location = New System.Drawing.Point(4, 32)
        Me.Panel_06.Name = "Panel_06"
        Me.Panel_06.Size = New System.Drawing.Size(817, 538)
        Me.Panel_06.TabIndex = 360
        '
        'Groupb5
        '
        Me.Groupb5.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb5.Controls.Add(Me.Label1)
        Me.Groupb5.Controls.Add(Me.ctrl_MAM_NivII_54)
        Me.Groupb5.Controls.Add(Me.ctrl_MAM_NivII_53)
        Me.Groupb5.Controls.Add(Me.ctrl_MAM_NivII_52)
        Me.Groupb5.Controls.Add(Me.ctrl_MAM_NivII_51)
        Me.Groupb5.Controls.Add(Me.ctrl_MAM_NivII_50)
        Me.Groupb5.Controls.Add(Me.ctrl_MAM_NivII_49)
        Me.Groupb5.Controls.Add(Me.ctrl_MAM_NivII_48)
        Me.Groupb5.Controls.Add(Me.ctrl_MAM_NivII_47)
        Me.Groupb5.Controls.Add(Me.ctrl_MAM_NivII_46)
        Me.Groupb5.Controls.Add(Me.ctrl_MAM_NivII_45)
        Me.Groupb5.Controls.Add(Me.ctrl_MAM_NivII_44)
        Me.Groupb5.Controls.Add(Me.ctrl_MAM_NivII_43)
        Me.Groupb5.Controls.Add(Me.ctrl_MAM_NivII_42)
        Me.Groupb5.Controls.Add(Me.ctrl_MAM_NivII_41)
        Me.Groupb5.Controls.Add(Me.ctrl_MAM_NivII_40)
        Me.Groupb5.Controls.Add(Me.ctrl_MAM_NivII_39)
        Me.Groupb5.Controls.Add(Me.ctrl_MAM_NivII_38)
        Me.Groupb5.Controls.Add(Me.Label24)
        Me.Groupb5.Controls.Add(Me.Label30)
        Me.Groupb5.Controls.Add(Me.Label32)
        Me.Groupb5.Controls.Add(Me.Label34)
        Me.Groupb5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb5.Location = New System.Drawing.Point(12, 4)
        Me.Groupb5.Name = "Groupb5"
        Me.Groupb5.Size = New System.Drawing.Size(802, 520)
        Me.Groupb5.TabIndex = 0
        Me.Groupb5.TabStop = False
        Me.Groupb5.Text = "Identificación de los residuos y estimación de la cantidad que se generará"
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(714, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 28)
        Me.Label1.TabIndex = 54
        Me.Label1.Text = "Volumen (m³)"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ctrl_MAM_NivII_54
        '
        Me.ctrl_MAM_NivII_54.BackColor = System.Drawing.Color.White
        Me.ctrl_MAM_NivII_54.Cantidad = 0
        Me.ctrl_MAM_NivII_54.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ctrl_MAM_NivII_54.iNivel = 2
        Me.ctrl_MAM_NivII_54.Location = New System.Drawing.Point(16, 388)
        Me.ctrl_MAM_NivII_54.Name = "ctrl_MAM_NivII_54"
        Me.ctrl_MAM_NivII_54.sDescripcion = Nothing
        Me.ctrl_MAM_NivII_54.Seleccionado = False
        Me.ctrl_MAM_NivII_54.Size = New System.Drawing.Size(770, 19)
        Me.ctrl_MAM_NivII_54.sNomeCodigo = Nothing
        Me.ctrl_MAM_NivII_54.TabIndex = 52
        Me.ctrl_MAM_NivII_54.Tag = "1"
        Me.ctrl_MAM_NivII_54.Volumen = 0
        '
        'ctrl_MAM_NivII_53
        '
        Me.ctrl_MAM_NivII_53.BackColor = System.Drawing.Color.White
        Me.ctrl_MAM_NivII_53.Cantidad = 0
        Me.ctrl_MAM_NivII_53.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ctrl_MAM_NivII_53.iNivel = 2
        Me.ctrl_MAM_NivII_53.Location = New System.Drawing.Point(16, 370)
        Me.ctrl_MAM_NivII_53.Name = "ctrl_MAM_NivII_53"
        Me.ctrl_MAM_NivII_53.sDescripcion = Nothing
        Me.ctrl_MAM_NivII_53.Seleccionado = False
        Me.ctrl_MAM_NivII_53.Size = New System.Drawing.Size(770, 19)
        Me.ctrl_MAM_NivII_53.sNomeCodigo = Nothing
        Me.ctrl_MAM_NivII_53.TabIndex = 51
        Me.ctrl_MAM_NivII_53.Tag = "1"
        Me.ctrl_MAM_NivII_53.Volumen = 0
        '
        'ctrl_MAM_NivII_52
        '
        Me.ctrl_MAM_NivII_52.BackColor = System.Drawing.Color.White
        Me.ctrl_MAM_NivII_52.Cantidad = 0
        Me.ctrl_MAM_NivII_52.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ctrl_MAM_NivII_52.iNivel = 2
        Me.ctrl_MAM_NivII_52.Location = New System.Drawing.Point(16, 352)
        Me.ctrl_MAM_NivII_52.Name = "ctrl_MAM_NivII_52"
        Me.ctrl_MAM_NivII_52.sDescripcion = Nothing
        Me.ctrl_MAM_NivII_52.Seleccionado = False
        Me.ctrl_MAM_NivII_52.Size = New System.Drawing.Size(770, 19)
        Me.ctrl_MAM_NivII_52.sNomeCodigo = Nothing
        Me.ctrl_MAM_NivII_52.TabIndex = 50
        Me.ctrl_MAM_NivII_52.Tag = "1"
        Me.ctrl_MAM_NivII_52.Volumen = 0
        '
        'ctrl_MAM_NivII_51
        '
        Me.ctrl_MAM_NivII_51.BackColor = System.Drawing.Color.White
        Me.ctrl_MAM_NivII_51.Cantidad = 0
        Me.ctrl_MAM_NivII_51.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ctrl_MAM_NivII_51.iNivel = 2
        Me.ctrl_MAM_NivII_51.Location = New System.Drawing.Point(16, 334)
        Me.ctrl_MAM_NivII_51.Name = "ctrl_MAM_NivII_51"
        Me.ctrl_MAM_NivII_51.sDescripcion = Nothing
        Me.ctrl_MAM_NivII_51.Seleccionado = False
        Me.ctrl_MAM_NivII_51.Size = New System.Drawing.Size(770, 19)
        Me.ctrl_MAM_NivII_51.sNomeCodigo = Nothing
        Me.ctrl_MAM_NivII_51.TabIndex = 49
        Me.ctrl_MAM_NivII_51.Tag = "1"
        Me.ctrl_MAM_NivII_51.Volumen = 0
        '
        'ctrl_MAM_NivII_50
        '
        Me.ctrl_MAM_NivII_50.BackColor = System.Drawing.Color.White
        Me.ctrl_MAM_NivII_50.Cantidad = 0
        Me.ctrl_MAM_NivII_50.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ctrl_MAM_NivII_50.iNivel = 2
        Me.ctrl_MAM_NivII_50.Location = New System.Drawing.Point(16, 316)
        Me.ctrl_MAM_NivII_50.Name = "ctrl_MAM_NivII_50"
        Me.ctrl_MAM_NivII_50.sDescripcion = Nothing
        Me.ctrl_MAM_NivII_50.Seleccionado = False
        Me.ctrl_MAM_NivII_50.Size = New System.Drawing.Size(770, 19)
        Me.ctrl_MAM_NivII_50.sNomeCodigo = Nothing
        Me.ctrl_MAM_NivII_50.TabIndex = 48
        Me.ctrl_MAM_NivII_50.Tag = "1"
        Me.ctrl_MAM_NivII_50.Volumen = 0
        '
        'ctrl_MAM_NivII_49
        '
        Me.ctrl_MAM_NivII_49.BackColor = System.Drawing.Color.White
        Me.ctrl_MAM_NivII_49.Cantidad = 0
        Me.ctrl_MAM_NivII_49.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ctrl_MAM_NivII_49.iNivel = 2
        Me.ctrl_MAM_NivII_49.Location = New System.Drawing.Point(16, 298)
        Me.ctrl_MAM_NivII_49.Name = "ctrl_MAM_NivII_49"
        Me.ctrl_MAM_NivII_49.sDescripcion = Nothing
        Me.ctrl_MAM_NivII_49.Seleccionado = False
        Me.ctrl_MAM_NivII_49.Size = New System.Drawing.Size(770, 19)
        Me.ctrl_MAM_NivII_49.sNomeCodigo = Nothing
        Me.ctrl_MAM_NivII_49.TabIndex = 47
        Me.ctrl_MAM_NivII_49.Tag = "1"
        Me.ctrl_MAM_NivII_49.Volumen = 0
        '
        'ctrl_MAM_NivII_48
        '
        Me.ctrl_MAM_NivII_48.BackColor = System.Drawing.Color.White
        Me.ctrl_MAM_NivII_48.Cantidad = 0
        Me.ctrl_MAM_NivII_48.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ctrl_MAM_NivII_48.iNivel = 2
        Me.ctrl_MAM_NivII_48.Location = New System.Drawing.Point(16, 280)
        Me.ctrl_MAM_NivII_48.Name = "ctrl_MAM_NivII_48"
        Me.ctrl_MAM_NivII_48.sDescripcion = Nothing
        Me.ctrl_MAM_NivII_48.Seleccionado = False
        Me.ctrl_MAM_NivII_48.Size = New System.Drawing.Size(770, 19)
        Me.ctrl_MAM_NivII_48.sNomeCodigo = Nothing
        Me.ctrl_MAM_NivII_48.TabIndex = 46
        Me.ctrl_MAM_NivII_48.Tag = "1"
        Me.ctrl_MAM_NivII_48.Volumen = 0
        '
        'ctrl_MAM_NivII_47
        '
        Me.ctrl_MAM_NivII_47.BackColor = System.Drawing.Color.White
        Me.ctrl_MAM_NivII_47.Cantidad = 0
        Me.ctrl_MAM_NivII_47.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ctrl_MAM_NivII_47.iNivel = 2
        Me.ctrl_MAM_NivII_47.Location = New System.Drawing.Point(16, 262)
        Me.ctrl_MAM_NivII_47.Name = "ctrl_MAM_NivII_47"
        Me.ctrl_MAM_NivII_47.sDescripcion = Nothing
        Me.ctrl_MAM_NivII_47.Seleccionado = False
        Me.ctrl_MAM_NivII_47.Size = New System.Drawing.Size(770, 19)
        Me.ctrl_MAM_NivII_47.sNomeCodigo = Nothing
        Me.ctrl_MAM_NivII_47.TabIndex = 45
        Me.ctrl_MAM_NivII_47.Tag = "1"
        Me.ctrl_MAM_NivII_47.Volumen = 0
        '
        'ctrl_MAM_NivII_46
        '
        Me.ctrl_MAM_NivII_46.BackColor = System.Drawing.Color.White
        Me.ctrl_MAM_NivII_46.Cantidad = 0
        Me.ctrl_MAM_NivII_46.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ctrl_MAM_NivII_46.iNivel = 2
        Me.ctrl_MAM_NivII_46.Location = New System.Drawing.Point(16, 244)
        Me.ctrl_MAM_NivII_46.Name = "ctrl_MAM_NivII_46"
        Me.ctrl_MAM_NivII_46.sDescripcion = Nothing
        Me.ctrl_MAM_NivII_46.Seleccionado = False
        Me.ctrl_MAM_NivII_46.Size = New System.Drawing.Size(770, 19)
        Me.ctrl_MAM_NivII_46.sNomeCodigo = Nothing
        Me.ctrl_MAM_NivII_46.TabIndex = 44
        Me.ctrl_MAM_NivII_46.Tag = "1"
        Me.ctrl_MAM_NivII_46.Volumen = 0
        '
        'ctrl_MAM_NivII_45
        '
        Me.ctrl_MAM_NivII_45.BackColor = System.Drawing.Color.White
        Me.ctrl_MAM_NivII_45.Cantidad = 0
        Me.ctrl_MAM_NivII_45.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ctrl_MAM_NivII_45.iNivel = 2
        Me.ctrl_MAM_NivII_45.Location = New System.Drawing.Point(16, 226)
        Me.ctrl_MAM_NivII_45.Name = "ctrl_MAM_NivII_45"
        Me.ctrl_MAM_NivII_45.sDescripcion = Nothing
        Me.ctrl_MAM_NivII_45.Seleccionado = False
        Me.ctrl_MAM_NivII_45.Size = New System.Drawing.Size(770, 19)
        Me.ctrl_MAM_NivII_45.sNomeCodigo = Nothing
        Me.ctrl_MAM_NivII_45.TabIndex = 43
        Me.ctrl_MAM_NivII_45.Tag = "1"
        Me.ctrl_MAM_NivII_45.Volumen = 0
        '
        'ctrl_MAM_NivII_44
        '
        Me.ctrl_MAM_NivII_44.BackColor = System.Drawing.Color.White
        Me.ctrl_MAM_NivII_44.Cantidad = 0
        Me.ctrl_MAM_NivII_44.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ctrl_MAM_NivII_44.iNivel = 2
        Me.ctrl_MAM_NivII_44.Location = New System.Drawing.Point(16, 208)
        Me.ctrl_MAM_NivII_44.Name = "ctrl_MAM_NivII_44"
        Me.ctrl_MAM_NivII_44.sDescripcion = Nothing
        Me.ctrl_MAM_NivII_44.Seleccionado = False
        Me.ctrl_MAM_NivII_44.Size = New System.Drawing.Size(770, 19)
        Me.ctrl_MAM_NivII_44.sNomeCodigo = Nothing
        Me.ctrl_MAM_NivII_44.TabIndex = 42
        Me.ctrl_MAM_NivII_44.Tag = "1"
        Me.ctrl_MAM_NivII_44.Volumen = 0
        '
        'ctrl_MAM_NivII_43
        '
        Me.ctrl_MAM_NivII_43.BackColor = System.Drawing.Color.White
        Me.ctrl_MAM_NivII_43.Cantidad = 0
        Me.ctrl_MAM_NivII_43.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ctrl_MAM_NivII_43.iNivel = 2
        Me.ctrl_MAM_NivII_43.Location = New System.Drawing.Point(16, 190)
        Me.ctrl_MAM_NivII_43.Name = "ctrl_MAM_NivII_43"
        Me.ctrl_MAM_NivII_43.sDescripcion = Nothing
        Me.ctrl_MAM_NivII_43.Seleccionado = False
        Me.ctrl_MAM_NivII_43.Size = New System.Drawing.Size(770, 19)
        Me.ctrl_MAM_NivII_43.sNomeCodigo = Nothing
        Me.ctrl_MAM_NivII_43.TabIndex = 41
        Me.ctrl_MAM_NivII_43.Tag = "1"
        Me.ctrl_MAM_NivII_43.Volumen = 0
        '
        'ctrl_MAM_NivII_42
        '
        Me.ctrl_MAM_NivII_42.BackColor = System.Drawing.Color.White
        Me.ctrl_MAM_NivII_42.Cantidad = 0
        Me.ctrl_MAM_NivII_42.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ctrl_MAM_NivII_42.iNivel = 2
        Me.ctrl_MAM_NivII_42.Location = New System.Drawing.Point(16, 172)
        Me.ctrl_MAM_NivII_42.Name = "ctrl_MAM_NivII_42"
        Me.ctrl_MAM_NivII_42.sDescripcion = Nothing
        Me.ctrl_MAM_NivII_42.Seleccionado = False
        Me.ctrl_MAM_NivII_42.Size = New System.Drawing.Size(770, 19)
        Me.ctrl_MAM_NivII_42.sNomeCodigo = Nothing
        Me.ctrl_MAM_NivII_42.TabIndex = 40
        Me.ctrl_MAM_NivII_42.Tag = "1"
        Me.ctrl_MAM_NivII_42.Volumen = 0
        '
        'ctrl_MAM_NivII_41
        '
        Me.ctrl_MAM_NivII_41.BackColor = System.Drawing.Color.White
        Me.ctrl_MAM_NivII_41.Cantidad = 0
        Me.ctrl_MAM_NivII_41.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ctrl_MAM_NivII_41.iNivel = 2
        Me.ctrl_MAM_NivII_41.Location = New System.Drawing.Point(16, 154)
        Me.ctrl_MAM_NivII_41.Name = "ctrl_MAM_NivII_41"
        Me.ctrl_MAM_NivII_41.sDescripcion = Nothing
        Me.ctrl_MAM_NivII_41.Seleccionado = False
        Me.ctrl_MAM_NivII_41.Size = New System.Drawing.Size(770, 19)
        Me.ctrl_MAM_NivII_41.sNomeCodigo = Nothing
        Me.ctrl_MAM_NivII_41.TabIndex = 39
        Me.ctrl_MAM_NivII_41.Tag = "1"
        Me.ctrl_MAM_NivII_41.Volumen = 0
        '
        'ctrl_MAM_NivII_40
        '
        Me.ctrl_MAM_NivII_40.BackColor = System.Drawing.Color.White
        Me.ctrl_MAM_NivII_40.Cantidad = 0
        Me.ctrl_MAM_NivII_40.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ctrl_MAM_NivII_40.iNivel = 2
        Me.ctrl_MAM_NivII_40.Location = New System.Drawing.Point(16, 136)
        Me.ctrl_MAM_NivII_40.Name = "ctrl_MAM_NivII_40"
        Me.ctrl_MAM_NivII_40.sDescripcion = Nothing
        Me.ctrl_MAM_NivII_40.Seleccionado = False
        Me.ctrl_MAM_NivII_40.Size = New System.Drawing.Size(770, 19)
        Me.ctrl_MAM_NivII_40.sNomeCodigo = Nothing
        Me.ctrl_MAM_NivII_40.TabIndex = 38
        Me.ctrl_MAM_NivII_40.Tag = "1"
        Me.ctrl_MAM_NivII_40.Volumen = 0
        '
        'ctrl_MAM_NivII_39
        '
        Me.ctrl_MAM_NivII_39.BackColor = System.Drawing.Color.White
        Me.ctrl_MAM_NivII_39.Cantidad = 0
        Me.ctrl_MAM_NivII_39.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ctrl_MAM_NivII_39.iNivel = 2
        Me.ctrl_MAM_NivII_39.Location = New System.Drawing.Point(16, 118)
        Me.ctrl_MAM_NivII_39.Name = "ctrl_MAM_NivII_39"
        Me.ctrl_MAM_NivII_39.sDescripcion = Nothing
        Me.ctrl_MAM_NivII_39.Seleccionado = False
        Me.ctrl_MAM_NivII_39.Size = New System.Drawing.Size(770, 19)
        Me.ctrl_MAM_NivII_39.sNomeCodigo = Nothing
        Me.ctrl_MAM_NivII_39.TabIndex = 37
        Me.ctrl_MAM_NivII_39.Tag = "1"
        Me.ctrl_MAM_NivII_39.Volumen = 0
        '
        'ctrl_MAM_NivII_38
        '
        Me.ctrl_MAM_NivII_38.BackColor = System.Drawing.Color.White
        Me.ctrl_MAM_NivII_38.Cantidad = 0
        Me.ctrl_MAM_NivII_38.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ctrl_MAM_NivII_38.iNivel = 2
        Me.ctrl_MAM_NivII_38.Location = New System.Drawing.Point(16, 100)
        Me.ctrl_MAM_NivII_38.Name = "ctrl_MAM_NivII_38"
        Me.ctrl_MAM_NivII_38.sDescripcion = Nothing
        Me.ctrl_MAM_NivII_38.Seleccionado = False
        Me.ctrl_MAM_NivII_38.Size = New System.Drawing.Size(770, 19)
        Me.ctrl_MAM_NivII_38.sNomeCodigo = Nothing
        Me.ctrl_MAM_NivII_38.TabIndex = 36
        Me.ctrl_MAM_NivII_38.Tag = "1"
        Me.ctrl_MAM_NivII_38.Volumen = 0
        '
        'Label24
        '
        Me.Label24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label24.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(16, 82)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(770, 19)
        Me.Label24.TabIndex = 30
        Me.Label24.Text = "Potencialmente peligrosos y otros (continuación)"

        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label30.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(16, 60)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(770, 20)
        Me.Label30.TabIndex = 28
        Me.Label30.Text = "RCD: Potencialmente peligrosos y otros (continuación)"

        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label32.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(16, 22)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(630, 28)
        Me.Label32.TabIndex = 0
        Me.Label32.Text = "Residuos de construcción y demolición. (continuación)"
        '
        'Label34
        '
        Me.Label34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label34.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(644, 22)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(72, 28)
        Me.Label34.TabIndex = 53
        Me.Label34.Text = "Cantidad (Tn)"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ctrl_MAM_NivII_37
        '
        Me.ctrl_MAM_NivII_37.BackColor = System.Drawing.Color.White
        Me.ctrl_MAM_NivII_37.Cantidad = 0
        Me.ctrl_MAM_NivII_37.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ctrl_MAM_NivII_37.iNivel = 2
        Me.ctrl_MAM_NivII_37.Location = New System.Drawing.Point(16, 394)
        Me.ctrl_MAM_NivII_37.Name = "ctrl_MAM_NivII_37"
        Me.ctrl_MAM_NivII_37.sDescripcion = Nothing
        Me.ctrl_MAM_NivII_37.Seleccionado = False
        Me.ctrl_MAM_NivII_37.Size = New System.Drawing.Size(770, 19)
        Me.ctrl_MAM_NivII_37.sNomeCodigo = Nothing
        Me.ctrl_MAM_NivII_37.TabIndex = 35
        Me.ctrl_MAM_NivII_37.Tag = "1"
        Me.ctrl_MAM_NivII_37.Volumen = 0
        '
        'ctrl_MAM_NivII_36
        '
        Me.ctrl_MAM_NivII_36.BackColor = System.Drawing.Color.White
        Me.ctrl_MAM_NivII_36.Cantidad = 0
        Me.ctrl_MAM_NivII_36.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ctrl_MAM_NivII_36.iNivel = 2
        Me.ctrl_MAM_NivII_36.Location = New System.Drawing.Point(16, 376)
        Me.ctrl_MAM_NivII_36.Name = "ctrl_MAM_NivII_36"
        Me.ctrl_MAM_NivII_36.sDescripcion = Nothing
        Me.ctrl_MAM_NivII_36.Seleccionado = False
        Me.ctrl_MAM_NivII_36.Size = New System.Drawing.Size(770, 19)
        Me.ctrl_MAM_NivII_36.sNomeCodigo = Nothing
        Me.ctrl_MAM_NivII_36.TabIndex = 34
        Me.ctrl_MAM_NivII_36.Tag = "1"
        Me.ctrl_MAM_NivII_36.Volumen = 0
        '
        'ctrl_MAM_NivII_35
        '
        Me.ctrl_MAM_NivII_35.BackColor = System.Drawing.Color.White
        Me.ctrl_MAM_NivII_35.Cantidad = 0
        Me.ctrl_MAM_NivII_35.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ctrl_MAM_NivII_35.iNivel = 2
        Me.ctrl_MAM_NivII_35.Location = New System.Drawing.Point(16, 358)
        Me.ctrl_MAM_NivII_35.Name = "ctrl_MAM_NivII_35"
        Me.ctrl_MAM_NivII_35.sDescripcion = Nothing
        Me.ctrl_MAM_NivII_35.Seleccionado = False
        Me.ctrl_MAM_NivII_35.Size = New System.Drawing.Size(770, 19)
        Me.ctrl_MAM_NivII_35.sNomeCodigo = Nothing
        Me.ctrl_MAM_NivII_35.TabIndex = 33
        Me.ctrl_MAM_NivII_35.Tag = "1"
        Me.ctrl_MAM_NivII_35.Volumen = 0
        '
        'ctrl_MAM_NivII_34
        '
        Me.ctrl_MAM_NivII_34.BackColor = System.Drawing.Color.White
        Me.ctrl_MAM_NivII_34.Cantidad = 0
        Me.ctrl_MAM_NivII_34.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ctrl_MAM_NivII_34.iNivel = 2
        Me.ctrl_MAM_NivII_34.Location = New System.Drawing.Point(16, 340)
        Me.ctrl_MAM_NivII_34.Name = "ctrl_MAM_NivII_34"
        Me.ctrl_MAM_NivII_34.sDescripcion = Nothing
        Me.ctrl_MAM_NivII_34.Seleccionado = False
        Me.ctrl_MAM_NivII_34.Size = New System.Drawing.Size(770, 19)
        Me.ctrl_MAM_NivII_34.sNomeCodigo = Nothing
        Me.ctrl_MAM_NivII_34.TabIndex = 32
        Me.ctrl_MAM_NivII_34.Tag = "1"
        Me.ctrl_MAM_NivII_34.Volumen = 0
        '
        'ctrl_MAM_NivII_33
        '
        Me.ctrl_MAM_NivII_33.BackColor = System.Drawing.Color.White
        Me.ctrl_MAM_NivII_33.Cantidad = 0
        Me.ctrl_MAM_NivII_33.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ctrl_MAM_NivII_33.iNivel = 2
        Me.ctrl_MAM_NivII_33.Location = New System.Drawing.Point(16, 322)
        Me.ctrl_MAM_NivII_33.Name = "ctrl_MAM_NivII_33"
        Me.ctrl_MAM_NivII_33.sDescripcion = Nothing
        Me.ctrl_MAM_NivII_33.Seleccionado = False
        Me.ctrl_MAM_NivII_33.Size = New System.Drawing.Size(770, 19)
        Me.ctrl_MAM_NivII_33.sNomeCodigo = Nothing
        Me.ctrl_MAM_NivII_33.TabIndex = 31
        Me.ctrl_MAM_NivII_33.Tag = "1"
        Me.ctrl_MAM_NivII_33.Volumen = 0
        '
        'ctrl_MAM_NivII_32
        '
        Me.ctrl_MAM_NivII_32.BackColor = System.Drawing.Color.White
        Me.ctrl_MAM_NivII_32.Cantidad = 0
        Me.ctrl_MAM_NivII_32.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ctrl_MAM_NivII_32.iNivel = 2
        Me.ctrl_MAM_NivII_32.Location = New System.Drawing.Point(16, 304)
        Me.ctrl_MAM_NivII_32.Name = "ctrl_MAM_NivII_32"
        Me.ctrl_MAM_NivII_32.sDescripcion = Nothing
        Me.ctrl_MAM_NivII_32.Seleccionado = False
        Me.ctrl_MAM_NivII_32.Size = New System.Drawing.Size(770, 19)
        Me.ctrl_MAM_NivII_32.sNomeCodigo = Nothing
        Me.ctrl_MAM_NivII_32.TabIndex = 29
        Me.ctrl_MAM_NivII_32.Tag = "1"
        Me.ctrl_MAM_NivII_32.Volumen = 0
        '
        'Panel_07
        '
        Me.Panel_07.Controls.Add(Me.Control_informacion_art8)
        Me.Panel_07.Controls.Add(Me.Control_XestionResiduos_I)
        Me.Panel_07.Controls.Add(Me.Label49)
        Me.Panel_07.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_07.Location = New System.Drawing.Point(4, 32)
        Me.Panel_07.Name = "Panel_07"
        Me.Panel_07.Size = New System.Drawing.Size(817, 538)
        Me.Panel_07.TabIndex = 361

        '
        'Control_informacion_art8
        '
        Me.Control_informacion_art8.BackColor = System.Drawing.Color.White
        Me.Control_informacion_art8.CorDeFondo = System.Drawing.Color.White
        Me.Control_informacion_art8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_art8.Location = New System.Drawing.Point(14, 6)
        Me.Control_informacion_art8.Name = "Control_informacion_art8"
        Me.Control_informacion_art8.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_art8.TabIndex = 60
        '
        'Label49
        '
        Me.Label49.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(44, 10)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(246, 18)
        Me.Label49.TabIndex = 59
        Me.Label49.Text = "REAL DECRETO 105/2008 . Art. 8"
        '
        'Panel_08
        '
        Me.Panel_08.Controls.Add(Me.Control_XestionResiduos_II)
        Me.Panel_08.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_08.Location = New System.Drawing.Point(4, 32)
        Me.Panel_08.Name = "Panel_08"
        Me.Panel_08.Size = New System.Drawing.Size(817, 542)
        Me.Panel_08.TabIndex = 362

        '
        'Panel_Titulo_parte_01
        '
        Me.Panel_Titulo_parte_01.Controls.Add(Me.Label54)
        Me.Panel_Titulo_parte_01.Controls.Add(Me.Label5)
        Me.Panel_Titulo_parte_01.Controls.Add(Me.Label6)
        Me.Panel_Titulo_parte_01.Controls.Add(Me.Label7)
        Me.Panel_Titulo_parte_01.Controls.Add(Me.Panel2)
        Me.Panel_Titulo_parte_01.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_Titulo_parte_01.Location = New System.Drawing.Point(4, 32)
        Me.Panel_Titulo_parte_01.Name = "Panel_Titulo_parte_01"
        Me.Panel_Titulo_parte_01.Size = New System.Drawing.Size(817, 536)
        Me.Panel_Titulo_parte_01.TabIndex = 390

        '
        'Label54
        '
        Me.Label54.Location = New System.Drawing.Point(114, 119)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(20, 40)
        Me.Label54.TabIndex = 141

        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(684, 120)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(20, 32)
        Me.Label5.TabIndex = 140

        '
        'Label6
        '
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(133, 119)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(552, 32)
        Me.Label6.TabIndex = 137
        Me.Label6.Text = "Real Decreto 105/2008"

        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(129, 71)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(560, 56)
        Me.Label7.TabIndex = 139
        Me.Label7.Text = "Gestión de residuos"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel2.Controls.Add(Me.lb_Titulo_parte_01_11)
        Me.Panel2.Controls.Add(Me.lb_Titulo_parte_01_10)
        Me.Panel2.Controls.Add(Me.lb_Titulo_parte_01_09)
        Me.Panel2.Controls.Add(Me.lb_Titulo_parte_01_08)
        Me.Panel2.Controls.Add(Me.lb_Titulo_parte_01_07)
        Me.Panel2.Controls.Add(Me.lb_Titulo_parte_01_05)
        Me.Panel2.Controls.Add(Me.lb_Titulo_parte_01_04)
        Me.Panel2.Controls.Add(Me.lb_Titulo_parte_01_03)
        Me.Panel2.Controls.Add(Me.lb_Titulo_parte_01_02)
        Me.Panel2.Controls.Add(Me.lb_Titulo_parte_01_06)
        Me.Panel2.Controls.Add(Me.lb_Titulo_parte_01_01)
        Me.Panel2.Location = New System.Drawing.Point(134, 151)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(552, 349)
        Me.Panel2.TabIndex = 138

        '
        'lb_Titulo_parte_01_11
        '
        Me.lb_Titulo_parte_01_11.Cursor = System.Windows.Forms.Cursors.Default
        Me.lb_Titulo_parte_01_11.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Titulo_parte_01_11.ForeColor = System.Drawing.Color.Gray
        Me.lb_Titulo_parte_01_11.Location = New System.Drawing.Point(4, 272)
        Me.lb_Titulo_parte_01_11.Name = "lb_Titulo_parte_01_11"
        Me.lb_Titulo_parte_01_11.Size = New System.Drawing.Size(540, 26)
        Me.lb_Titulo_parte_01_11.TabIndex = 17
        Me.lb_Titulo_parte_01_11.Text = "7. Procedimiento de revisión"

        '
        'lb_Titulo_parte_01_10
        '
        Me.lb_Titulo_parte_01_10.Cursor = System.Windows.Forms.Cursors.Default
        Me.lb_Titulo_parte_01_10.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub

#End Region

End Class
