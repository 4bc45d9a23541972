<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Control_XestionResiduos_Xestion
    Inherits System.Windows.Forms.UserControl

    'UserControl reemplaza a Dispose para limpiar la lista de componentes.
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

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.Panel_01 = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.Lbl_titulo_nivel_residuos = New System.Windows.Forms.Label
        Me.pnl_elementos = New System.Windows.Forms.Panel
        Me.Label2 = New System.Windows.Forms.Label
        Me.TransPanel_02 = New TransPanel(Me.components)
        Me.TPanel_valoracion = New TransPanel(Me.components)
        Me.Lb_botonPanel2 = New System.Windows.Forms.Label
        Me.Groupb3 = New Groupb
        Me.ck_valoracion_13 = New System.Windows.Forms.CheckBox
        Me.ck_valoracion_12 = New System.Windows.Forms.CheckBox
        Me.ck_valoracion_05 = New System.Windows.Forms.CheckBox
        Me.ck_valoracion_01 = New System.Windows.Forms.CheckBox
        Me.ck_valoracion_02 = New System.Windows.Forms.CheckBox
        Me.ck_valoracion_03 = New System.Windows.Forms.CheckBox
        Me.ck_valoracion_04 = New System.Windows.Forms.CheckBox
        Me.ck_valoracion_06 = New System.Windows.Forms.CheckBox
        Me.ck_valoracion_07 = New System.Windows.Forms.CheckBox
        Me.ck_valoracion_08 = New System.Windows.Forms.CheckBox
        Me.ck_valoracion_09 = New System.Windows.Forms.CheckBox
        Me.ck_valoracion_10 = New System.Windows.Forms.CheckBox
        Me.ck_valoracion_11 = New System.Windows.Forms.CheckBox
        Me.TPanel_eliminacion = New TransPanel(Me.components)
        Me.Lb_botonPanel1 = New System.Windows.Forms.Label
        Me.Groupb1 = New Groupb
        Me.ck_eliminacion_03 = New System.Windows.Forms.CheckBox
        Me.ck_eliminacion_01 = New System.Windows.Forms.CheckBox
        Me.ck_eliminacion_02 = New System.Windows.Forms.CheckBox
        Me.ck_eliminacion_04 = New System.Windows.Forms.CheckBox
        Me.ck_eliminacion_05 = New System.Windows.Forms.CheckBox
        Me.ck_eliminacion_06 = New System.Windows.Forms.CheckBox
        Me.ck_eliminacion_07 = New System.Windows.Forms.CheckBox
        Me.ck_eliminacion_10 = New System.Windows.Forms.CheckBox
        Me.ck_eliminacion_09 = New System.Windows.Forms.CheckBox
        Me.ck_eliminacion_08 = New System.Windows.Forms.CheckBox
        Me.ck_eliminacion_11 = New System.Windows.Forms.CheckBox
        Me.ck_eliminacion_12 = New System.Windows.Forms.CheckBox
        Me.ck_eliminacion_13 = New System.Windows.Forms.CheckBox
        Me.ck_eliminacion_14 = New System.Windows.Forms.CheckBox
        Me.ck_eliminacion_15 = New System.Windows.Forms.CheckBox
        Me.Control_informacion1 = New Control_informacion
        Me.Panel_01.SuspendLayout()
        Me.TransPanel_02.SuspendLayout()
        Me.TPanel_valoracion.SuspendLayout()
        Me.Groupb3.SuspendLayout()
        Me.TPanel_eliminacion.SuspendLayout()
        Me.Groupb1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel_01
        '
        Me.Panel_01.BackColor = System.Drawing.Color.White
        Me.Panel_01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_01.Controls.Add(Me.Label1)
        Me.Panel_01.Controls.Add(Me.Lbl_titulo_nivel_residuos)
        Me.Panel_01.Controls.Add(Me.pnl_elementos)
        Me.Panel_01.Location = New System.Drawing.Point(2, 0)
        Me.Panel_01.Name = "Panel_01"
        Me.Panel_01.Size = New System.Drawing.Size(326, 502)
        Me.Panel_01.TabIndex = 100
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(4, 42)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(294, 27)
        Me.Label1.TabIndex = 83
        Me.Label1.Text = "Nombre residuo"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_titulo_nivel_residuos
        '
        Me.Lbl_titulo_nivel_residuos.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_titulo_nivel_residuos.ForeColor = System.Drawing.Color.Black
        Me.Lbl_titulo_nivel_residuos.Location = New System.Drawing.Point(0, 0)
        Me.Lbl_titulo_nivel_residuos.Name = "Lbl_titulo_nivel_residuos"
        Me.Lbl_titulo_nivel_residuos.Size = New System.Drawing.Size(320, 32)
        Me.Lbl_titulo_nivel_residuos.TabIndex = 0
        Me.Lbl_titulo_nivel_residuos.Text = "RCD Nivel I"
        Me.Lbl_titulo_nivel_residuos.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnl_elementos
        '
        Me.pnl_elementos.AutoScroll = True
        Me.pnl_elementos.Location = New System.Drawing.Point(4, 68)
        Me.pnl_elementos.Name = "pnl_elementos"
        Me.pnl_elementos.Size = New System.Drawing.Size(318, 432)
        Me.pnl_elementos.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(334, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(460, 45)
        Me.Label2.TabIndex = 84
        Me.Label2.Text = "Operaciones de valorización y eliminación de residuos"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TransPanel_02
        '
        Me.TransPanel_02.Alto_fijo = 458
        Me.TransPanel_02.Ancho_fijo = 460
        Me.TransPanel_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TransPanel_02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TransPanel_02.Controls.Add(Me.TPanel_valoracion)
        Me.TransPanel_02.Controls.Add(Me.TPanel_eliminacion)
        Me.TransPanel_02.DATO10 = Nothing
        Me.TransPanel_02.DATO11 = Nothing
        Me.TransPanel_02.DATO11a = Nothing
        Me.TransPanel_02.DATO12 = Nothing
        Me.TransPanel_02.DATO3 = Nothing
        Me.TransPanel_02.DATO8 = Nothing
        Me.TransPanel_02.DATO9 = Nothing
        Me.TransPanel_02.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TransPanel_02.Location = New System.Drawing.Point(334, 44)
        Me.TransPanel_02.Name = "TransPanel_02"
        Me.TransPanel_02.Size = New System.Drawing.Size(460, 458)
        Me.TransPanel_02.TabIndex = 101
        '
        'TPanel_valoracion
        '
        Me.TPanel_valoracion.Alto_fijo = 354
        Me.TPanel_valoracion.Ancho_fijo = 456
        Me.TPanel_valoracion.Controls.Add(Me.Lb_botonPanel2)
        Me.TPanel_valoracion.Controls.Add(Me.Groupb3)
        Me.TPanel_valoracion.DATO10 = Nothing
        Me.TPanel_valoracion.DATO11 = Nothing
        Me.TPanel_valoracion.DATO11a = Nothing
        Me.TPanel_valoracion.DATO12 = Nothing
        Me.TPanel_valoracion.DATO3 = Nothing
        Me.TPanel_valoracion.DATO8 = Nothing
        Me.TPanel_valoracion.DATO9 = Nothing
        Me.TPanel_valoracion.Location = New System.Drawing.Point(2, 416)
        Me.TPanel_valoracion.Name = "TPanel_valoracion"
        Me.TPanel_valoracion.Size = New System.Drawing.Size(456, 20)
        Me.TPanel_valoracion.TabIndex = 151
        '
        'Lb_botonPanel2
        '
        Me.Lb_botonPanel2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lb_botonPanel2.Font = New System.Drawing.Font("Arial Black", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb_botonPanel2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lb_botonPanel2.Location = New System.Drawing.Point(224, -4)
        Me.Lb_botonPanel2.Name = "Lb_botonPanel2"
        Me.Lb_botonPanel2.Size = New System.Drawing.Size(26, 22)
        Me.Lb_botonPanel2.TabIndex = 150
        Me.Lb_botonPanel2.Text = "+"
        '
        'Groupb3
        '
        Me.Groupb3.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb3.Controls.Add(Me.ck_valoracion_13)
        Me.Groupb3.Controls.Add(Me.ck_valoracion_12)
        Me.Groupb3.Controls.Add(Me.ck_valoracion_05)
        Me.Groupb3.Controls.Add(Me.ck_valoracion_01)
        Me.Groupb3.Controls.Add(Me.ck_valoracion_02)
        Me.Groupb3.Controls.Add(Me.ck_valoracion_03)
        Me.Groupb3.Controls.Add(Me.ck_valoracion_04)
        Me.Groupb3.Controls.Add(Me.ck_valoracion_06)
        Me.Groupb3.Controls.Add(Me.ck_valoracion_07)
        Me.Groupb3.Controls.Add(Me.ck_valoracion_08)
        Me.Groupb3.Controls.Add(Me.ck_valoracion_09)
        Me.Groupb3.Controls.Add(Me.ck_valoracion_10)
        Me.Groupb3.Controls.Add(Me.ck_valoracion_11)
        Me.Groupb3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Groupb3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb3.Location = New System.Drawing.Point(0, 0)
        Me.Groupb3.Name = "Groupb3"
        Me.Groupb3.Size = New System.Drawing.Size(456, 20)
        Me.Groupb3.TabIndex = 149
        Me.Groupb3.TabStop = False
        Me.Groupb3.Text = "Parte B. Operaciones de valorización      ."
        '
        'ck_valoracion_13
        '
        Me.ck_valoracion_13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ck_valoracion_13.Location = New System.Drawing.Point(6, 288)
        Me.ck_valoracion_13.Name = "ck_valoracion_13"
        Me.ck_valoracion_13.Size = New System.Drawing.Size(438, 46)
        Me.ck_valoracion_13.TabIndex = 146
        Me.ck_valoracion_13.Text = "R13 Acumulación de residuos para someterlos a cualquiera de las operaciones enume" & _
            "radas entre R1 y R12 (con exclusión del almacenamiento temporal previo a la reco" & _
            "gida en el lugar de la producción)."
        '
        'ck_valoracion_12
        '
        Me.ck_valoracion_12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ck_valoracion_12.Location = New System.Drawing.Point(6, 262)
        Me.ck_valoracion_12.Name = "ck_valoracion_12"
        Me.ck_valoracion_12.Size = New System.Drawing.Size(438, 26)
        Me.ck_valoracion_12.TabIndex = 145
        Me.ck_valoracion_12.Text = "R12 Intercambio de residuos para someterlos a cualquiera de las operaciones enume" & _
            "radas entre R1 y R11."
        '
        'ck_valoracion_05
        '
        Me.ck_valoracion_05.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ck_valoracion_05.Location = New System.Drawing.Point(4, 122)
        Me.ck_valoracion_05.Name = "ck_valoracion_05"
        Me.ck_valoracion_05.Size = New System.Drawing.Size(428, 16)
        Me.ck_valoracion_05.TabIndex = 144
        Me.ck_valoracion_05.Text = "R5 Reciclado o recuperación de otras materias inorgánicas."
        '
        'ck_valoracion_01
        '
        Me.ck_valoracion_01.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ck_valoracion_01.Location = New System.Drawing.Point(4, 34)
        Me.ck_valoracion_01.Name = "ck_valoracion_01"
        Me.ck_valoracion_01.Size = New System.Drawing.Size(428, 16)
        Me.ck_valoracion_01.TabIndex = 140
        Me.ck_valoracion_01.Text = "R1 Utilización principal como combustible o como otro medio de generar energía."
        '
        'ck_valoracion_02
        '
        Me.ck_valoracion_02.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ck_valoracion_02.Location = New System.Drawing.Point(4, 50)
        Me.ck_valoracion_02.Name = "ck_valoracion_02"
        Me.ck_valoracion_02.Size = New System.Drawing.Size(428, 16)
        Me.ck_valoracion_02.TabIndex = 141
        Me.ck_valoracion_02.Text = "R2 Recuperación o regeneración de disolventes."
        '
        'ck_valoracion_03
        '
        Me.ck_valoracion_03.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ck_valoracion_03.Location = New System.Drawing.Point(4, 66)
        Me.ck_valoracion_03.Name = "ck_valoracion_03"
        Me.ck_valoracion_03.Size = New System.Drawing.Size(442, 42)
        Me.ck_valoracion_03.TabIndex = 142
        Me.ck_valoracion_03.Text = "R3 Reciclado o recuperación de sustancias orgánicas que no se utilizan como disol" & _
            "ventes (incluidas las operaciones de formación de abono y otras transformaciones" & _
            " biológicas)."
        '
        'ck_valoracion_04
        '
        Me.ck_valoracion_04.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ck_valoracion_04.Location = New System.Drawing.Point(4, 106)
        Me.ck_valoracion_04.Name = "ck_valoracion_04"
        Me.ck_valoracion_04.Size = New System.Drawing.Size(432, 16)
        Me.ck_valoracion_04.TabIndex = 143
        Me.ck_valoracion_04.Text = "R4 Reciclado o recuperación de metales y de compuestos metálicos."
        '
        'ck_valoracion_06
        '
        Me.ck_valoracion_06.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ck_valoracion_06.Location = New System.Drawing.Point(6, 142)
        Me.ck_valoracion_06.Name = "ck_valoracion_06"
        Me.ck_valoracion_06.Size = New System.Drawing.Size(432, 16)
        Me.ck_valoracion_06.TabIndex = 139
        Me.ck_valoracion_06.Text = "R6 Regeneración de ácidos o de bases."
        '
        'ck_valoracion_07
        '
        Me.ck_valoracion_07.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ck_valoracion_07.Location = New System.Drawing.Point(6, 158)
        Me.ck_valoracion_07.Name = "ck_valoracion_07"
        Me.ck_valoracion_07.Size = New System.Drawing.Size(428, 16)
        Me.ck_valoracion_07.TabIndex = 140
        Me.ck_valoracion_07.Text = "R7 Recuperación de componentes utilizados para reducir la contaminación."
        '
        'ck_valoracion_08
        '
        Me.ck_valoracion_08.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ck_valoracion_08.Location = New System.Drawing.Point(6, 176)
        Me.ck_valoracion_08.Name = "ck_valoracion_08"
        Me.ck_valoracion_08.Size = New System.Drawing.Size(426, 16)
        Me.ck_valoracion_08.TabIndex = 142
        Me.ck_valoracion_08.Text = "R8 Recuperación de componentes procedentes de catalizadores."
        '
        'ck_valoracion_09
        '
        Me.ck_valoracion_09.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ck_valoracion_09.Location = New System.Drawing.Point(6, 194)
        Me.ck_valoracion_09.Name = "ck_valoracion_09"
        Me.ck_valoracion_09.Size = New System.Drawing.Size(422, 16)
        Me.ck_valoracion_09.TabIndex = 141
        Me.ck_valoracion_09.Text = "R9 Regeneración u otro nuevo empleo de aceites."
        '
        'ck_valoracion_10
        '
        Me.ck_valoracion_10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ck_valoracion_10.Location = New System.Drawing.Point(6, 210)
        Me.ck_valoracion_10.Name = "ck_valoracion_10"
        Me.ck_valoracion_10.Size = New System.Drawing.Size(428, 26)
        Me.ck_valoracion_10.TabIndex = 144
        Me.ck_valoracion_10.Text = "R10 Tratamiento de suelos, produciendo un beneficio a la agricultura o una mejora" & _
            " ecológica de los mismos."
        '
        'ck_valoracion_11
        '
        Me.ck_valoracion_11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ck_valoracion_11.Location = New System.Drawing.Point(6, 236)
        Me.ck_valoracion_11.Name = "ck_valoracion_11"
        Me.ck_valoracion_11.Size = New System.Drawing.Size(438, 26)
        Me.ck_valoracion_11.TabIndex = 143
        Me.ck_valoracion_11.Text = "R11 Utilización de residuos obtenidos a partir de cualquiera de las operaciones e" & _
            "numeradas entre R1 y R10."
        '
        'TPanel_eliminacion
        '
        Me.TPanel_eliminacion.Alto_fijo = 412
        Me.TPanel_eliminacion.Ancho_fijo = 456
        Me.TPanel_eliminacion.Controls.Add(Me.Lb_botonPanel1)
        Me.TPanel_eliminacion.Controls.Add(Me.Groupb1)
        Me.TPanel_eliminacion.DATO10 = Nothing
        Me.TPanel_eliminacion.DATO11 = Nothing
        Me.TPanel_eliminacion.DATO11a = Nothing
        Me.TPanel_eliminacion.DATO12 = Nothing
        Me.TPanel_eliminacion.DATO3 = Nothing
        Me.TPanel_eliminacion.DATO8 = Nothing
        Me.TPanel_eliminacion.DATO9 = Nothing
        Me.TPanel_eliminacion.Location = New System.Drawing.Point(2, 0)
        Me.TPanel_eliminacion.Name = "TPanel_eliminacion"
        Me.TPanel_eliminacion.Size = New System.Drawing.Size(456, 412)
        Me.TPanel_eliminacion.TabIndex = 150
        '
        'Lb_botonPanel1
        '
        Me.Lb_botonPanel1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lb_botonPanel1.Font = New System.Drawing.Font("Arial Black", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb_botonPanel1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lb_botonPanel1.Location = New System.Drawing.Point(224, -4)
        Me.Lb_botonPanel1.Name = "Lb_botonPanel1"
        Me.Lb_botonPanel1.Size = New System.Drawing.Size(26, 22)
        Me.Lb_botonPanel1.TabIndex = 149
        Me.Lb_botonPanel1.Text = "-"
        '
        'Groupb1
        '
        Me.Groupb1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb1.Controls.Add(Me.ck_eliminacion_03)
        Me.Groupb1.Controls.Add(Me.ck_eliminacion_01)
        Me.Groupb1.Controls.Add(Me.ck_eliminacion_02)
        Me.Groupb1.Controls.Add(Me.ck_eliminacion_04)
        Me.Groupb1.Controls.Add(Me.ck_eliminacion_05)
        Me.Groupb1.Controls.Add(Me.ck_eliminacion_06)
        Me.Groupb1.Controls.Add(Me.ck_eliminacion_07)
        Me.Groupb1.Controls.Add(Me.ck_eliminacion_10)
        Me.Groupb1.Controls.Add(Me.ck_eliminacion_09)
        Me.Groupb1.Controls.Add(Me.ck_eliminacion_08)
        Me.Groupb1.Controls.Add(Me.ck_eliminacion_11)
        Me.Groupb1.Controls.Add(Me.ck_eliminacion_12)
        Me.Groupb1.Controls.Add(Me.ck_eliminacion_13)
        Me.Groupb1.Controls.Add(Me.ck_eliminacion_14)
        Me.Groupb1.Controls.Add(Me.ck_eliminacion_15)
        Me.Groupb1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Groupb1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb1.Location = New System.Drawing.Point(0, 0)
        Me.Groupb1.Name = "Groupb1"
        Me.Groupb1.Size = New System.Drawing.Size(456, 412)
        Me.Groupb1.TabIndex = 148
        Me.Groupb1.TabStop = False
        Me.Groupb1.Text = "Parte A.Operaciones de eliminación          ."
        '
        'ck_eliminacion_03
        '
        Me.ck_eliminacion_03.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ck_eliminacion_03.Location = New System.Drawing.Point(4, 70)
        Me.ck_eliminacion_03.Name = "ck_eliminacion_03"
        Me.ck_eliminacion_03.Size = New System.Drawing.Size(442, 28)
        Me.ck_eliminacion_03.TabIndex = 127
        Me.ck_eliminacion_03.Tag = ""
        Me.ck_eliminacion_03.Text = "D3 Inyección en profundidad (por ejemplo, inyección de residuos bombeables en po" & _
            "zos, minas de sal, fallas geológicas naturales, etc.)."
        '
        'ck_eliminacion_01
        '
        Me.ck_eliminacion_01.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ck_eliminacion_01.Location = New System.Drawing.Point(4, 28)
        Me.ck_eliminacion_01.Name = "ck_eliminacion_01"
        Me.ck_eliminacion_01.Size = New System.Drawing.Size(410, 16)
        Me.ck_eliminacion_01.TabIndex = 125
        Me.ck_eliminacion_01.Tag = ""
        Me.ck_eliminacion_01.Text = "D1 Depósito sobre el suelo o en su interior (por ejemplo, vertido, etc.)."
        '
        'ck_eliminacion_02
        '
        Me.ck_eliminacion_02.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ck_eliminacion_02.Location = New System.Drawing.Point(4, 44)
        Me.ck_eliminacion_02.Name = "ck_eliminacion_02"
        Me.ck_eliminacion_02.Size = New System.Drawing.Size(434, 26)
        Me.ck_eliminacion_02.TabIndex = 126
        Me.ck_eliminacion_02.Tag = ""
        Me.ck_eliminacion_02.Text = "D2 Tratamiento en medio terrestre (por ejemplo, biodegradación de residuos líquid" & _
            "os o lodos en el suelo, etc.)."
        '
        'ck_eliminacion_04
        '
        Me.ck_eliminacion_04.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ck_eliminacion_04.Location = New System.Drawing.Point(4, 96)
        Me.ck_eliminacion_04.Name = "ck_eliminacion_04"
        Me.ck_eliminacion_04.Size = New System.Drawing.Size(438, 26)
        Me.ck_eliminacion_04.TabIndex = 128
        Me.ck_eliminacion_04.Tag = ""
        Me.ck_eliminacion_04.Text = "D4 Embalse superficial (por ejemplo vertido de residuos líquidos o lodos en pozos" & _
            ", estanques o lagunas, etc.)."
        '
        'ck_eliminacion_05
        '
        Me.ck_eliminacion_05.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ck_eliminacion_05.Location = New System.Drawing.Point(4, 120)
        Me.ck_eliminacion_05.Name = "ck_eliminacion_05"
        Me.ck_eliminacion_05.Size = New System.Drawing.Size(436, 26)
        Me.ck_eliminacion_05.TabIndex = 129
        Me.ck_eliminacion_05.Text = "D5 Vertido en lugares especialmente diseñados (por ejemplo, colocación en celdas " & _
            "estancas separadas, recubiertas y aisladas entre sí y el medio ambiente, etc.)."
        '
        'ck_eliminacion_06
        '
        Me.ck_eliminacion_06.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ck_eliminacion_06.Location = New System.Drawing.Point(4, 146)
        Me.ck_eliminacion_06.Name = "ck_eliminacion_06"
        Me.ck_eliminacion_06.Size = New System.Drawing.Size(444, 16)
        Me.ck_eliminacion_06.TabIndex = 130
        Me.ck_eliminacion_06.Text = "D6 Vertido en el medio acuático, salvo en el mar."
        '
        'ck_eliminacion_07
        '
        Me.ck_eliminacion_07.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ck_eliminacion_07.Location = New System.Drawing.Point(4, 164)
        Me.ck_eliminacion_07.Name = "ck_eliminacion_07"
        Me.ck_eliminacion_07.Size = New System.Drawing.Size(434, 14)
        Me.ck_eliminacion_07.TabIndex = 131
        Me.ck_eliminacion_07.Text = "D7 Vertido en el mar, incluida la inserción en el lecho marino."
        '
        'ck_eliminacion_10
        '
        Me.ck_eliminacion_10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ck_eliminacion_10.Location = New System.Drawing.Point(4, 272)
        Me.ck_eliminacion_10.Name = "ck_eliminacion_10"
        Me.ck_eliminacion_10.Size = New System.Drawing.Size(434, 16)
        Me.ck_eliminacion_10.TabIndex = 134
        Me.ck_eliminacion_10.Text = "D10 Incineración en tierra."
        '
        'ck_eliminacion_09
        '
        Me.ck_eliminacion_09.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ck_eliminacion_09.Location = New System.Drawing.Point(4, 218)
        Me.ck_eliminacion_09.Name = "ck_eliminacion_09"
        Me.ck_eliminacion_09.Size = New System.Drawing.Size(442, 56)
        Me.ck_eliminacion_09.TabIndex = 133
        Me.ck_eliminacion_09.Text = "D9 Tratamiento fisicoquímico no especificado en otro apartado del presente anejo " & _
            "y que dé como resultado compuestos o mezclas que se eliminen mediante uno de lo" & _
            "s procedimientos enumerados entre D1 y D12 (por ejemplo, evaporación, secado, c" & _
            "alcinación, etc.)."
        '
        'ck_eliminacion_08
        '
        Me.ck_eliminacion_08.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ck_eliminacion_08.Location = New System.Drawing.Point(4, 178)
        Me.ck_eliminacion_08.Name = "ck_eliminacion_08"
        Me.ck_eliminacion_08.Size = New System.Drawing.Size(444, 42)
        Me.ck_eliminacion_08.TabIndex = 132
        Me.ck_eliminacion_08.Text = "D8 Tratamiento biológico no especificado en otro apartado del presente anejo y qu" & _
            "e dé como resultado compuestos o mezclas que se eliminen mediante alguno de los" & _
            " procedimientos enumerados entre D1 y D12."
        '
        'ck_eliminacion_11
        '
        Me.ck_eliminacion_11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ck_eliminacion_11.Location = New System.Drawing.Point(4, 290)
        Me.ck_eliminacion_11.Name = "ck_eliminacion_11"
        Me.ck_eliminacion_11.Size = New System.Drawing.Size(436, 12)
        Me.ck_eliminacion_11.TabIndex = 139
        Me.ck_eliminacion_11.Text = "D11 Incineración en el mar."
        '
        'ck_eliminacion_12
        '
        Me.ck_eliminacion_12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ck_eliminacion_12.Location = New System.Drawing.Point(4, 304)
        Me.ck_eliminacion_12.Name = "ck_eliminacion_12"
        Me.ck_eliminacion_12.Size = New System.Drawing.Size(438, 20)
        Me.ck_eliminacion_12.TabIndex = 135
        Me.ck_eliminacion_12.Text = "D12 Depósito permanente (por ej., colocación de contenedores en una mina, etc.)."
        '
        'ck_eliminacion_13
        '
        Me.ck_eliminacion_13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ck_eliminacion_13.Location = New System.Drawing.Point(4, 322)
        Me.ck_eliminacion_13.Name = "ck_eliminacion_13"
        Me.ck_eliminacion_13.Size = New System.Drawing.Size(438, 28)
        Me.ck_eliminacion_13.TabIndex = 136
        Me.ck_eliminacion_13.Text = "D13 Combinación o mezcla previa a cualquiera de las operaciones enumeradas entre " & _
            "D1 y D12."
        '
        'ck_eliminacion_14
        '
        Me.ck_eliminacion_14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ck_eliminacion_14.Location = New System.Drawing.Point(4, 346)
        Me.ck_eliminacion_14.Name = "ck_eliminacion_14"
        Me.ck_eliminacion_14.Size = New System.Drawing.Size(450, 20)
        Me.ck_eliminacion_14.TabIndex = 137
        Me.ck_eliminacion_14.Text = "D14 Reenvasado previo a cualquiera de las operaciones enumeradas entre D1 y D13."
        '
        'ck_eliminacion_15
        '
        Me.ck_eliminacion_15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ck_eliminacion_15.Location = New System.Drawing.Point(4, 364)
        Me.ck_eliminacion_15.Name = "ck_eliminacion_15"
        Me.ck_eliminacion_15.Size = New System.Drawing.Size(442, 42)
        Me.ck_eliminacion_15.TabIndex = 138
        Me.ck_eliminacion_15.Text = "D15 Almacenamiento previo a cualquiera de las operaciones enumeradas entre D1 y D" & _
            "14 (con exclusión del almacenamiento temporal previo a la recogida en el lugar d" & _
            "e producción)."
        '
        'Control_informacion1
        '
        Me.Control_informacion1.BackColor = System.Drawing.Color.White
        Me.Control_informacion1.CorDeFondo = System.Drawing.Color.White
        Me.Control_informacion1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion1.Location = New System.Drawing.Point(348, 10)
        Me.Control_informacion1.Name = "Control_informacion1"
        Me.Control_informacion1.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion1.TabIndex = 102
        '
        'Control_XestionResiduos_Xestion
        '
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.Control_informacion1)
        Me.Controls.Add(Me.Panel_01)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TransPanel_02)
        Me.Name = "Control_XestionResiduos_Xestion"
        Me.Size = New System.Drawing.Size(802, 512)
        Me.Panel_01.ResumeLayout(False)
        Me.TransPanel_02.ResumeLayout(False)
        Me.TPanel_valoracion.ResumeLayout(False)
        Me.Groupb3.ResumeLayout(False)
        Me.TPanel_eliminacion.ResumeLayout(False)
        Me.Groupb1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel_01 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents pnl_elementos As System.Windows.Forms.Panel
    Friend WithEvents TransPanel_02 As TransPanel
    Friend WithEvents Groupb1 As Groupb
    Friend WithEvents Groupb3 As Groupb
    Friend WithEvents Lbl_titulo_nivel_residuos As System.Windows.Forms.Label
    Friend WithEvents TPanel_eliminacion As TransPanel
    Friend WithEvents Lb_botonPanel1 As System.Windows.Forms.Label
    Friend WithEvents Lb_botonPanel2 As System.Windows.Forms.Label
    Friend WithEvents TPanel_valoracion As TransPanel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ck_eliminacion_03 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_eliminacion_01 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_eliminacion_02 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_eliminacion_04 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_eliminacion_05 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_eliminacion_06 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_eliminacion_07 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_eliminacion_10 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_eliminacion_09 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_eliminacion_08 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_eliminacion_11 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_eliminacion_12 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_eliminacion_13 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_eliminacion_14 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_eliminacion_15 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_valoracion_13 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_valoracion_12 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_valoracion_05 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_valoracion_01 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_valoracion_02 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_valoracion_03 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_valoracion_04 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_valoracion_06 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_valoracion_07 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_valoracion_08 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_valoracion_09 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_valoracion_10 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_valoracion_11 As System.Windows.Forms.CheckBox
    Friend WithEvents Control_informacion1 As Control_informacion

End Class
