<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_contaminacion_acus_regulacion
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

    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents WinLabel12 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents WinLabel11 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents rbtn_4 As System.Windows.Forms.RadioButton
    Friend WithEvents rbtn_3 As System.Windows.Forms.RadioButton
    Friend WithEvents rbtn_2 As System.Windows.Forms.RadioButton
    Friend WithEvents rbtn_1 As System.Windows.Forms.RadioButton
    Friend WithEvents WinLabel13 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frm_contaminacion_acus_regulacion))
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.CheckBox8 = New System.Windows.Forms.CheckBox
        Me.CheckBox7 = New System.Windows.Forms.CheckBox
        Me.CheckBox4 = New System.Windows.Forms.CheckBox
        Me.CheckBox5 = New System.Windows.Forms.CheckBox
        Me.CheckBox6 = New System.Windows.Forms.CheckBox
        Me.WinLabel12 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.CheckBox3 = New System.Windows.Forms.CheckBox
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.WinLabel11 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.rbtn_4 = New System.Windows.Forms.RadioButton
        Me.rbtn_3 = New System.Windows.Forms.RadioButton
        Me.rbtn_2 = New System.Windows.Forms.RadioButton
        Me.rbtn_1 = New System.Windows.Forms.RadioButton
        Me.WinLabel13 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.Panel4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.GroupBox3)
        Me.Panel4.Controls.Add(Me.WinLabel12)
        Me.Panel4.Controls.Add(Me.GroupBox2)
        Me.Panel4.Controls.Add(Me.WinLabel11)
        Me.Panel4.Controls.Add(Me.GroupBox1)
        Me.Panel4.Controls.Add(Me.WinLabel13)
        Me.Panel4.Location = New System.Drawing.Point(8, 8)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(768, 560)
        Me.Panel4.TabIndex = 116
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.CheckBox8)
        Me.GroupBox3.Controls.Add(Me.CheckBox7)
        Me.GroupBox3.Controls.Add(Me.CheckBox4)
        Me.GroupBox3.Controls.Add(Me.CheckBox5)
        Me.GroupBox3.Controls.Add(Me.CheckBox6)
        Me.GroupBox3.Location = New System.Drawing.Point(32, 328)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(712, 208)
        Me.GroupBox3.TabIndex = 96
        Me.GroupBox3.TabStop = False
        '
        'CheckBox8
        '
        Me.CheckBox8.Location = New System.Drawing.Point(16, 168)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(680, 32)
        Me.CheckBox8.TabIndex = 4
        Me.CheckBox8.Text = "Los circuitos de agua  evitan la producción de los golpes de elevadores hidráulic" & _
            "os, las secciones y la disposición de las válvulas y de la grifería permiten que" & _
            " el fluido circule por las mismas en régimen laminar para los gastos nominales"
        '
        'CheckBox7
        '
        Me.CheckBox7.Location = New System.Drawing.Point(16, 112)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(680, 56)
        Me.CheckBox7.TabIndex = 3
        Me.CheckBox7.Text = "Los conductos por los que circulen fluidos líquidos o gaseosos en forma forzada, " & _
            "conectados directamente con máquinas que tengan órganos en movimiento     ¿Dispo" & _
            "nen de dispositivos de separación que impidan la transmisión de las vibraciones " & _
            "generadas en tales máquinas, las bridas y los soportes de los conductos tienen e" & _
            "lementos antivibratorios y las aberturas de los muros para el paso de las conduc" & _
            "ciones se dotarán de materiales antivibratorios?"
        '
        'CheckBox4
        '
        Me.CheckBox4.Location = New System.Drawing.Point(16, 72)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(680, 40)
        Me.CheckBox4.TabIndex = 2
        Me.CheckBox4.Text = "Las máquinas de arranque violento, las que trabajen por golpes o choques bruscos " & _
            "y las dotadas de órganos con movimiento alternativo.  ¿Están ancladas en bancada" & _
            "s independientes, sobre el suelo y aisladas de la estructura de la edificación po" & _
            "r medio de los adecuados antivibradores?"
        '
        'CheckBox5
        '
        Me.CheckBox5.Location = New System.Drawing.Point(16, 40)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(680, 32)
        Me.CheckBox5.TabIndex = 1
        Me.CheckBox5.Text = "¿No se permite el anclaje directo de maquinas o soportes de estas en las paredes " & _
            "medianeras, techos o forjados de separación de recintos y se realizará interpone" & _
            "ndo los adecuados dispositivos antivibratorios.?"
        '
        'CheckBox6
        '
        Me.CheckBox6.Location = New System.Drawing.Point(16, 8)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(680, 32)
        Me.CheckBox6.TabIndex = 0
        Me.CheckBox6.Text = "¿Se mantendrán todos los elementos con órganos móviles en perfecto estado de cons" & _
            "ervación, principalmente en lo referente a la suavidad de sus rodamientos?"
        '
        'WinLabel12
        '
        Me.WinLabel12.BackColor = System.Drawing.Color.White
        Me.WinLabel12.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinLabel12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.WinLabel12.Location = New System.Drawing.Point(24, 312)
        Me.WinLabel12.Name = "WinLabel12"
        Me.WinLabel12.Size = New System.Drawing.Size(264, 16)
        Me.WinLabel12.TabIndex = 95
        Me.WinLabel12.Text = "Regulación del ruído en la edificación"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.CheckBox3)
        Me.GroupBox2.Controls.Add(Me.CheckBox2)
        Me.GroupBox2.Controls.Add(Me.CheckBox1)
        Me.GroupBox2.Location = New System.Drawing.Point(32, 144)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(712, 160)
        Me.GroupBox2.TabIndex = 94
        Me.GroupBox2.TabStop = False
        '
        'CheckBox3
        '
        Me.CheckBox3.Location = New System.Drawing.Point(16, 88)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(680, 64)
        Me.CheckBox3.TabIndex = 2
        Me.CheckBox3.Text = "Los aparatos elevadores, instalaciones de ventilación y acondicionamientos de air" & _
            "e y sus torres de refrigeración, la distribución y evacuación de aguas, la trans" & _
            "formación de energía eléctrica y los demás servicios de los edificios.      ¿Están" & _
            " instalados con las precauciones de localización y aislamiento que garanticen un" & _
            " nivel de trasmisión sonora a los locales y ambientes próximos que cumplan lo di" & _
            "spuesto en el Título II del anexo a esta Ley?"
        '
        'CheckBox2
        '
        Me.CheckBox2.Location = New System.Drawing.Point(16, 48)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(680, 48)
        Me.CheckBox2.TabIndex = 1
        Me.CheckBox2.Text = "Excepto en forjados constitutivos de primera planta de edificación, cuando sea de " & _
            "uso residencial y en la planta baja puedan localizarse, con arreglo al planeamie" & _
            "nto, usos susceptibles de producir molestias por ruidos o vibraciones. ¿El aisla" & _
            "miento bruto a ruido aéreo exigible es, al menos de 55 dB (A)?"
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New System.Drawing.Point(16, 16)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(680, 32)
        Me.CheckBox1.TabIndex = 0
        Me.CheckBox1.Text = "¿Las condiciones exigibles a elementos constructivos que componen la edificación " & _
            "son las determinadas en la norma básica sobre condiciones acústicas (NBE-CA-88)?" & _
            vbTab
        '
        'WinLabel11
        '
        Me.WinLabel11.BackColor = System.Drawing.Color.White
        Me.WinLabel11.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinLabel11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.WinLabel11.Location = New System.Drawing.Point(24, 128)
        Me.WinLabel11.Name = "WinLabel11"
        Me.WinLabel11.Size = New System.Drawing.Size(264, 16)
        Me.WinLabel11.TabIndex = 93
        Me.WinLabel11.Text = "Regulación del ruído en la edificación"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.rbtn_4)
        Me.GroupBox1.Controls.Add(Me.rbtn_3)
        Me.GroupBox1.Controls.Add(Me.rbtn_2)
        Me.GroupBox1.Controls.Add(Me.rbtn_1)
        Me.GroupBox1.Location = New System.Drawing.Point(32, 32)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(712, 88)
        Me.GroupBox1.TabIndex = 92
        Me.GroupBox1.TabStop = False
        '
        'rbtn_4
        '
        Me.rbtn_4.Location = New System.Drawing.Point(16, 64)
        Me.rbtn_4.Name = "rbtn_4"
        Me.rbtn_4.Size = New System.Drawing.Size(688, 16)
        Me.rbtn_4.TabIndex = 3
        Me.rbtn_4.Text = "Zona de servidumbre: Sectores del territorio afectados por servidumbres sonoras e" & _
            "n favor de sist. generales de infraestructuras"
        '
        'rbtn_3
        '
        Me.rbtn_3.Location = New System.Drawing.Point(16, 48)
        Me.rbtn_3.Name = "rbtn_3"
        Me.rbtn_3.Size = New System.Drawing.Size(688, 16)
        Me.rbtn_3.TabIndex = 2
        Me.rbtn_3.Text = "Baja sensibilidad: Restaurantes, bares, locales o centros comerciales"
        '
        'rbtn_2
        '
        Me.rbtn_2.Location = New System.Drawing.Point(16, 32)
        Me.rbtn_2.Name = "rbtn_2"
        Me.rbtn_2.Size = New System.Drawing.Size(688, 16)
        Me.rbtn_2.TabIndex = 1
        Me.rbtn_2.Text = "Moderada sensibilidad : Viviendas, hoteles o zonas de especial protección como lo" & _
            "s centros históricos"
        '
        'rbtn_1
        '
        Me.rbtn_1.Location = New System.Drawing.Point(16, 16)
        Me.rbtn_1.Name = "rbtn_1"
        Me.rbtn_1.Size = New System.Drawing.Size(688, 16)
        Me.rbtn_1.TabIndex = 0
        Me.rbtn_1.Text = "Alta sensibilidad: Areas sanitarias, docentes, culturales o espacios protegidos"
        '
        'WinLabel13
        '
        Me.WinLabel13.BackColor = System.Drawing.Color.White
        Me.WinLabel13.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinLabel13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.WinLabel13.Location = New System.Drawing.Point(24, 16)
        Me.WinLabel13.Name = "WinLabel13"
        Me.WinLabel13.Size = New System.Drawing.Size(264, 16)
        Me.WinLabel13.TabIndex = 91
        Me.WinLabel13.Text = "Zonas de sensibilidad acústica"
        '
        'Button1
        '
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Location = New System.Drawing.Point(624, 584)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(128, 24)
        Me.Button1.TabIndex = 117
        Me.Button1.Text = "Generar documento"
        '
        'frm_contaminacion_acus_regulacion
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(833, 632)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Panel4)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Id_Form = 40
        Me.Location = New System.Drawing.Point(100, 193)
        Me.Name = "frm_contaminacion_acus_regulacion"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "frm_contaminacion_acus_regulacion"
        Me.Panel4.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
