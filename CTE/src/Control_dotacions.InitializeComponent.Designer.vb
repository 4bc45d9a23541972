Partial Class Control_dotacions
    Inherits System.Windows.Forms.UserControl

    'NOTA: o seguinte procedemento é necesario para o Deseñador de Windows Forms
    'Pódese modificar utilizando o Deseñador de Windows Forms.  
    'Non o modifique mediante o editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Control_dotacions))
        Me.pnl_elementos = New System.Windows.Forms.Panel()
        Me.Lkl_Eliminar = New System.Windows.Forms.LinkLabel()
        Me.Lkl_Engadir = New System.Windows.Forms.LinkLabel()
        Me.Panel_01 = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lkl_usos_previstos = New System.Windows.Forms.LinkLabel()
        Me.Lkl_engadir_recintos_locais = New System.Windows.Forms.LinkLabel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TransPanel_02 = New controles.TransPanel(Me.components)
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Pnl_08_ResidencialPublico = New System.Windows.Forms.Panel()
        Me.Control_advertencia_P08_05 = New controles.control_advertencia()
        Me.Control_interrogacion_P08_05 = New controles.Control_interrogacion()
        Me.Ccf_P08_05 = New controles.control_combo_flat()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.Control_advertencia_P08_04 = New controles.control_advertencia()
        Me.Control_interrogacion6 = New controles.Control_interrogacion()
        Me.Control_advertencia_P08_03 = New controles.control_advertencia()
        Me.Control_advertencia_P08_02 = New controles.control_advertencia()
        Me.Control_interrogacion7 = New controles.Control_interrogacion()
        Me.Control_interrogacion8 = New controles.Control_interrogacion()
        Me.Control_interrogacion9 = New controles.Control_interrogacion()
        Me.Control_advertencia_P08_01 = New controles.control_advertencia()
        Me.Control_informacion_P08_03 = New controles.Control_informacion()
        Me.Ccf_P08_04 = New controles.control_combo_flat()
        Me.LinkLabel11 = New System.Windows.Forms.LinkLabel()
        Me.Ccf_P08_03 = New controles.control_combo_flat()
        Me.LinkLabel25 = New System.Windows.Forms.LinkLabel()
        Me.Ccf_P08_02 = New controles.control_combo_flat()
        Me.LinkLabel26 = New System.Windows.Forms.LinkLabel()
        Me.Control_informacion_P08_02 = New controles.Control_informacion()
        Me.Ccf_P08_01 = New controles.control_combo_flat()
        Me.LinkLabel27 = New System.Windows.Forms.LinkLabel()
        Me.Control_informacion_P08_01 = New controles.Control_informacion()
        Me.Pnl_07_Hospitalario = New System.Windows.Forms.Panel()
        Me.Control_interrogacion10 = New controles.Control_interrogacion()
        Me.Control_advertencia_P07_04 = New controles.control_advertencia()
        Me.Control_interrogacion5 = New controles.Control_interrogacion()
        Me.Control_advertencia_P07_03 = New controles.control_advertencia()
        Me.Control_interrogacion1 = New controles.Control_interrogacion()
        Me.Control_advertencia_P07_02 = New controles.control_advertencia()
        Me.Control_advertencia_P07_01 = New controles.control_advertencia()
        Me.Control_interrogacion2 = New controles.Control_interrogacion()
        Me.Control_interrogacion3 = New controles.Control_interrogacion()
        Me.Control_interrogacion4 = New controles.Control_interrogacion()
        Me.Ccf_P07_06 = New controles.control_combo_flat()
        Me.LinkLabel9 = New System.Windows.Forms.LinkLabel()
        Me.Control_informacion_P07_04 = New controles.Control_informacion()
        Me.Ccf_P07_05 = New controles.control_combo_flat()
        Me.LinkLabel3 = New System.Windows.Forms.LinkLabel()
        Me.Control_informacion_P07_03 = New controles.Control_informacion()
        Me.Ccf_P07_04 = New controles.control_combo_flat()
        Me.LinkLabel4 = New System.Windows.Forms.LinkLabel()
        Me.Ccf_P07_03 = New controles.control_combo_flat()
        Me.LinkLabel5 = New System.Windows.Forms.LinkLabel()
        Me.Ccf_P07_02 = New controles.control_combo_flat()
        Me.LinkLabel6 = New System.Windows.Forms.LinkLabel()
        Me.Control_informacion_P07_01 = New controles.Control_informacion()
        Me.Ccf_P07_01 = New controles.control_combo_flat()
        Me.LinkLabel7 = New System.Windows.Forms.LinkLabel()
        Me.Control_informacion_P07_02 = New controles.Control_informacion()
        Me.Pnl_05_Administrativo_Docente_PublicaConcurrencia = New System.Windows.Forms.Panel()
        Me.Control_advertencia_P05_05 = New controles.control_advertencia()
        Me.Control_advertencia_P05_04 = New controles.control_advertencia()
        Me.Control_interrogacion_P05_05 = New controles.Control_interrogacion()
        Me.Control_interrogacion_P05_04 = New controles.Control_interrogacion()
        Me.Control_advertencia_P05_03 = New controles.control_advertencia()
        Me.Control_advertencia_P05_02 = New controles.control_advertencia()
        Me.Control_interrogacion_P05_03 = New controles.Control_interrogacion()
        Me.Control_interrogacion_P05_02 = New controles.Control_interrogacion()
        Me.Control_interrogacion_P05_01 = New controles.Control_interrogacion()
        Me.Control_advertencia_P05_01 = New controles.control_advertencia()
        Me.Ccf_P05_05 = New controles.control_combo_flat()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.Control_informacion_P05_03 = New controles.Control_informacion()
        Me.Ccf_P05_04 = New controles.control_combo_flat()
        Me.LinkLabel17 = New System.Windows.Forms.LinkLabel()
        Me.Ccf_P05_03 = New controles.control_combo_flat()
        Me.LinkLabel18 = New System.Windows.Forms.LinkLabel()
        Me.Ccf_P05_02 = New controles.control_combo_flat()
        Me.LinkLabel19 = New System.Windows.Forms.LinkLabel()
        Me.Control_informacion_P05_02 = New controles.Control_informacion()
        Me.Ccf_P05_01 = New controles.control_combo_flat()
        Me.LinkLabel20 = New System.Windows.Forms.LinkLabel()
        Me.Control_informacion_P05_01 = New controles.Control_informacion()
        Me.Pnl_04_ResidencialVivenda = New System.Windows.Forms.Panel()
        Me.Control_advertencia_P04_01 = New controles.control_advertencia()
        Me.Control_advertencia_P04_04 = New controles.control_advertencia()
        Me.Control_advertencia_P04_03 = New controles.control_advertencia()
        Me.Control_interrogacion_P04_04 = New controles.Control_interrogacion()
        Me.Control_interrogacion_P04_03 = New controles.Control_interrogacion()
        Me.Control_interrogacion_P04_02 = New controles.Control_interrogacion()
        Me.Control_interrogacion_P04_01 = New controles.Control_interrogacion()
        Me.Control_advertencia_P04_02 = New controles.control_advertencia()
        Me.Ccf_P04_04 = New controles.control_combo_flat()
        Me.LinkLabel13 = New System.Windows.Forms.LinkLabel()
        Me.Control_informacion_P04_03 = New controles.Control_informacion()
        Me.Ccf_P04_03 = New controles.control_combo_flat()
        Me.LinkLabel14 = New System.Windows.Forms.LinkLabel()
        Me.Control_informacion_P04_02 = New controles.Control_informacion()
        Me.Ccf_P04_02 = New controles.control_combo_flat()
        Me.LinkLabel15 = New System.Windows.Forms.LinkLabel()
        Me.Ccf_P04_01 = New controles.control_combo_flat()
        Me.LinkLabel16 = New System.Windows.Forms.LinkLabel()
        Me.Control_informacion_P04_01 = New controles.Control_informacion()
        Me.Pnl_03_LocaisRiscoAlto = New System.Windows.Forms.Panel()
        Me.Control_advertencia_P03_01 = New controles.control_advertencia()
        Me.Ccf_P03_01 = New controles.control_combo_flat()
        Me.LinkLabel12 = New System.Windows.Forms.LinkLabel()
        Me.Pnl_09_Comercial = New System.Windows.Forms.Panel()
        Me.Control_interrogacion17 = New controles.Control_interrogacion()
        Me.Control_advertencia_P09_06 = New controles.control_advertencia()
        Me.Control_advertencia_P09_04 = New controles.control_advertencia()
        Me.Control_interrogacion11 = New controles.Control_interrogacion()
        Me.Control_advertencia_P09_05 = New controles.control_advertencia()
        Me.Control_interrogacion12 = New controles.Control_interrogacion()
        Me.Control_advertencia_P09_03 = New controles.control_advertencia()
        Me.Control_interrogacion13 = New controles.Control_interrogacion()
        Me.Control_advertencia_P09_02 = New controles.control_advertencia()
        Me.Control_advertencia_P09_01 = New controles.control_advertencia()
        Me.Control_interrogacion14 = New controles.Control_interrogacion()
        Me.Control_interrogacion15 = New controles.Control_interrogacion()
        Me.Control_interrogacion16 = New controles.Control_interrogacion()
        Me.Ccf_P09_07 = New controles.control_combo_flat()
        Me.LinkLabel42 = New System.Windows.Forms.LinkLabel()
        Me.Control_informacion_P09_04 = New controles.Control_informacion()
        Me.Ccf_P09_06 = New controles.control_combo_flat()
        Me.LinkLabel28 = New System.Windows.Forms.LinkLabel()
        Me.Ccf_P09_05 = New controles.control_combo_flat()
        Me.LinkLabel37 = New System.Windows.Forms.LinkLabel()
        Me.Control_informacion_P09_03 = New controles.Control_informacion()
        Me.Ccf_P09_04 = New controles.control_combo_flat()
        Me.LinkLabel38 = New System.Windows.Forms.LinkLabel()
        Me.Ccf_P09_03 = New controles.control_combo_flat()
        Me.LinkLabel39 = New System.Windows.Forms.LinkLabel()
        Me.Ccf_P09_02 = New controles.control_combo_flat()
        Me.LinkLabel40 = New System.Windows.Forms.LinkLabel()
        Me.Control_informacion_P09_01 = New controles.Control_informacion()
        Me.Ccf_P09_01 = New controles.control_combo_flat()
        Me.LinkLabel41 = New System.Windows.Forms.LinkLabel()
        Me.Control_informacion_P09_02 = New controles.Control_informacion()
        Me.Pnl_02_LocaisRiscoBaixoMedio = New System.Windows.Forms.Panel()
        Me.Control_advertencia_P02_01 = New controles.control_advertencia()
        Me.Ccf_P02_01 = New controles.control_combo_flat()
        Me.LinkLabel8 = New System.Windows.Forms.LinkLabel()
        Me.Pnl_01_Xeral = New System.Windows.Forms.Panel()
        Me.Control_informacion_P01_01 = New controles.Control_informacion()
        Me.Control_advertencia_P01_03 = New controles.control_advertencia()
        Me.Control_advertencia_P01_02 = New controles.control_advertencia()
        Me.Ctrl_interrogacion_P01_04 = New controles.Control_interrogacion()
        Me.Ctrl_interrogacion_P01_03 = New controles.Control_interrogacion()
        Me.Ctrl_interrogacion_P01_02 = New controles.Control_interrogacion()
        Me.Ctrl_interrogacion_P01_01 = New controles.Control_interrogacion()
        Me.Control_advertencia_P01_01 = New controles.control_advertencia()
        Me.Ccf_P01_04 = New controles.control_combo_flat()
        Me.Lkl_P01_04 = New System.Windows.Forms.LinkLabel()
        Me.Ccf_P01_03 = New controles.control_combo_flat()
        Me.Lkl_P01_03 = New System.Windows.Forms.LinkLabel()
        Me.Ccf_P01_02 = New controles.control_combo_flat()
        Me.Lkl_P01_02 = New System.Windows.Forms.LinkLabel()
        Me.Ccf_P01_01 = New controles.control_combo_flat()
        Me.Lkl_P01_01 = New System.Windows.Forms.LinkLabel()
        Me.Pnl_P10_aparcamiento = New System.Windows.Forms.Panel()
        Me.Control_advertencia_P10_03 = New controles.control_advertencia()
        Me.Control_advertencia_P10_01 = New controles.control_advertencia()
        Me.Control_interrogacion_P10_06 = New controles.Control_interrogacion()
        Me.Control_interrogacion_P10_05 = New controles.Control_interrogacion()
        Me.Control_advertencia_P10_02 = New controles.control_advertencia()
        Me.Control_interrogacion_P10_04 = New controles.Control_interrogacion()
        Me.Control_interrogacion_P10_02 = New controles.Control_interrogacion()
        Me.Control_interrogacion_P10_01 = New controles.Control_interrogacion()
        Me.Ccf_P10_05 = New controles.control_combo_flat()
        Me.LinkLabel34 = New System.Windows.Forms.LinkLabel()
        Me.Ccf_P10_04 = New controles.control_combo_flat()
        Me.LinkLabel29 = New System.Windows.Forms.LinkLabel()
        Me.Control_informacion_P10_03 = New controles.Control_informacion()
        Me.Ccf_P10_03 = New controles.control_combo_flat()
        Me.LinkLabel30 = New System.Windows.Forms.LinkLabel()
        Me.Ccf_P10_02 = New controles.control_combo_flat()
        Me.LinkLabel32 = New System.Windows.Forms.LinkLabel()
        Me.Control_informacion_P10_02 = New controles.Control_informacion()
        Me.Ccf_P10_01 = New controles.control_combo_flat()
        Me.LinkLabel33 = New System.Windows.Forms.LinkLabel()
        Me.Control_informacion_P10_01 = New controles.Control_informacion()
        Me.Panel_01.SuspendLayout()
        Me.TransPanel_02.SuspendLayout()
        Me.Pnl_08_ResidencialPublico.SuspendLayout()
        Me.Pnl_07_Hospitalario.SuspendLayout()
        Me.Pnl_05_Administrativo_Docente_PublicaConcurrencia.SuspendLayout()
        Me.Pnl_04_ResidencialVivenda.SuspendLayout()
        Me.Pnl_03_LocaisRiscoAlto.SuspendLayout()
        Me.Pnl_09_Comercial.SuspendLayout()
        Me.Pnl_02_LocaisRiscoBaixoMedio.SuspendLayout()
        Me.Pnl_01_Xeral.SuspendLayout()
        Me.Pnl_P10_aparcamiento.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnl_elementos
        '
        Me.pnl_elementos.AutoScroll = True
        Me.pnl_elementos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnl_elementos.Location = New System.Drawing.Point(0, 60)
        Me.pnl_elementos.Name = "pnl_elementos"
        Me.pnl_elementos.Size = New System.Drawing.Size(558, 320)
        Me.pnl_elementos.TabIndex = 2
        '
        'Lkl_Eliminar
        '
        Me.Lkl_Eliminar.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_Eliminar.ForeColor = System.Drawing.Color.Black
        Me.Lkl_Eliminar.Image = CType(resources.GetObject("Lkl_Eliminar.Image"), System.Drawing.Image)
        Me.Lkl_Eliminar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lkl_Eliminar.LinkColor = System.Drawing.Color.Black
        Me.Lkl_Eliminar.Location = New System.Drawing.Point(480, 390)
        Me.Lkl_Eliminar.Name = "Lkl_Eliminar"
        Me.Lkl_Eliminar.Size = New System.Drawing.Size(72, 16)
        Me.Lkl_Eliminar.TabIndex = 82
        Me.Lkl_Eliminar.TabStop = True
        Me.Lkl_Eliminar.Text = "Eliminar"
        Me.Lkl_Eliminar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Lkl_Engadir
        '
        Me.Lkl_Engadir.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_Engadir.ForeColor = System.Drawing.Color.Black
        Me.Lkl_Engadir.Image = CType(resources.GetObject("Lkl_Engadir.Image"), System.Drawing.Image)
        Me.Lkl_Engadir.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lkl_Engadir.LinkColor = System.Drawing.Color.Black
        Me.Lkl_Engadir.Location = New System.Drawing.Point(368, 390)
        Me.Lkl_Engadir.Name = "Lkl_Engadir"
        Me.Lkl_Engadir.Size = New System.Drawing.Size(96, 16)
        Me.Lkl_Engadir.TabIndex = 81
        Me.Lkl_Engadir.TabStop = True
        Me.Lkl_Engadir.Text = "Añadir nuevo"
        Me.Lkl_Engadir.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_01
        '
        Me.Panel_01.BackColor = System.Drawing.Color.White
        Me.Panel_01.Controls.Add(Me.Label4)
        Me.Panel_01.Controls.Add(Me.Label6)
        Me.Panel_01.Controls.Add(Me.Label2)
        Me.Panel_01.Controls.Add(Me.lkl_usos_previstos)
        Me.Panel_01.Controls.Add(Me.Lkl_engadir_recintos_locais)
        Me.Panel_01.Controls.Add(Me.Label1)
        Me.Panel_01.Controls.Add(Me.Lkl_Engadir)
        Me.Panel_01.Controls.Add(Me.pnl_elementos)
        Me.Panel_01.Controls.Add(Me.Lkl_Eliminar)
        Me.Panel_01.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_01.Location = New System.Drawing.Point(0, 0)
        Me.Panel_01.Name = "Panel_01"
        Me.Panel_01.Size = New System.Drawing.Size(560, 416)
        Me.Panel_01.TabIndex = 99
        '
        'Label4
        '
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(446, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(62, 54)
        Me.Label4.TabIndex = 89
        Me.Label4.Text = "Superficie (m²)"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(384, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(63, 54)
        Me.Label6.TabIndex = 90
        Me.Label6.Text = "Altura de evacuación descendente (m)"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(322, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(63, 54)
        Me.Label2.TabIndex = 88
        Me.Label2.Text = "Altura de evacuación ascendente (m)"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lkl_usos_previstos
        '
        Me.lkl_usos_previstos.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.lkl_usos_previstos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lkl_usos_previstos.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lkl_usos_previstos.ForeColor = System.Drawing.Color.Black
        Me.lkl_usos_previstos.LinkArea = New System.Windows.Forms.LinkArea(0, 14)
        Me.lkl_usos_previstos.LinkColor = System.Drawing.Color.Black
        Me.lkl_usos_previstos.Location = New System.Drawing.Point(152, 0)
        Me.lkl_usos_previstos.Name = "lkl_usos_previstos"
        Me.lkl_usos_previstos.Size = New System.Drawing.Size(171, 54)
        Me.lkl_usos_previstos.TabIndex = 91
        Me.lkl_usos_previstos.TabStop = True
        Me.lkl_usos_previstos.Text = "Usos previstos"
        Me.lkl_usos_previstos.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lkl_engadir_recintos_locais
        '
        Me.Lkl_engadir_recintos_locais.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_engadir_recintos_locais.ForeColor = System.Drawing.Color.Black
        Me.Lkl_engadir_recintos_locais.Image = CType(resources.GetObject("Lkl_engadir_recintos_locais.Image"), System.Drawing.Image)
        Me.Lkl_engadir_recintos_locais.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lkl_engadir_recintos_locais.LinkColor = System.Drawing.Color.Black
        Me.Lkl_engadir_recintos_locais.Location = New System.Drawing.Point(4, 390)
        Me.Lkl_engadir_recintos_locais.Name = "Lkl_engadir_recintos_locais"
        Me.Lkl_engadir_recintos_locais.Size = New System.Drawing.Size(224, 16)
        Me.Lkl_engadir_recintos_locais.TabIndex = 87
        Me.Lkl_engadir_recintos_locais.TabStop = True
        Me.Lkl_engadir_recintos_locais.Text = "Añadir recintos o locales existentes"
        Me.Lkl_engadir_recintos_locais.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(153, 54)
        Me.Label1.TabIndex = 85
        Me.Label1.Text = "Edificio o establecimiento"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TransPanel_02
        '
        Me.TransPanel_02.Alto_fijo = 416
        Me.TransPanel_02.Ancho_fijo = 224
        Me.TransPanel_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TransPanel_02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TransPanel_02.Controls.Add(Me.Label5)
        Me.TransPanel_02.Controls.Add(Me.Pnl_08_ResidencialPublico)
        Me.TransPanel_02.Controls.Add(Me.Pnl_07_Hospitalario)
        Me.TransPanel_02.Controls.Add(Me.Pnl_05_Administrativo_Docente_PublicaConcurrencia)
        Me.TransPanel_02.Controls.Add(Me.Pnl_04_ResidencialVivenda)
        Me.TransPanel_02.Controls.Add(Me.Pnl_03_LocaisRiscoAlto)
        Me.TransPanel_02.Controls.Add(Me.Pnl_09_Comercial)
        Me.TransPanel_02.Controls.Add(Me.Pnl_02_LocaisRiscoBaixoMedio)
        Me.TransPanel_02.Controls.Add(Me.Pnl_01_Xeral)
        Me.TransPanel_02.Controls.Add(Me.Pnl_P10_aparcamiento)
        Me.TransPanel_02.DATO10 = Nothing
        Me.TransPanel_02.DATO11 = Nothing
        Me.TransPanel_02.DATO11a = Nothing
        Me.TransPanel_02.DATO12 = Nothing
        Me.TransPanel_02.DATO3 = Nothing
        Me.TransPanel_02.DATO8 = Nothing
        Me.TransPanel_02.DATO9 = Nothing
        Me.TransPanel_02.Location = New System.Drawing.Point(568, 0)
        Me.TransPanel_02.Name = "TransPanel_02"
        Me.TransPanel_02.Size = New System.Drawing.Size(224, 416)
        Me.TransPanel_02.TabIndex = 100
        '
        'Label5
        '
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(0, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(222, 38)
        Me.Label5.TabIndex = 122
        Me.Label5.Text = "Seleccione las dotaciones que desea instalar"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Pnl_08_ResidencialPublico
        '
        Me.Pnl_08_ResidencialPublico.Controls.Add(Me.Control_advertencia_P08_05)
        Me.Pnl_08_ResidencialPublico.Controls.Add(Me.Control_interrogacion_P08_05)
        Me.Pnl_08_ResidencialPublico.Controls.Add(Me.Ccf_P08_05)
        Me.Pnl_08_ResidencialPublico.Controls.Add(Me.LinkLabel1)
        Me.Pnl_08_ResidencialPublico.Controls.Add(Me.Control_advertencia_P08_04)
        Me.Pnl_08_ResidencialPublico.Controls.Add(Me.Control_interrogacion6)
        Me.Pnl_08_ResidencialPublico.Controls.Add(Me.Control_advertencia_P08_03)
        Me.Pnl_08_ResidencialPublico.Controls.Add(Me.Control_advertencia_P08_02)
        Me.Pnl_08_ResidencialPublico.Controls.Add(Me.Control_interrogacion7)
        Me.Pnl_08_ResidencialPublico.Controls.Add(Me.Control_interrogacion8)
        Me.Pnl_08_ResidencialPublico.Controls.Add(Me.Control_interrogacion9)
        Me.Pnl_08_ResidencialPublico.Controls.Add(Me.Control_advertencia_P08_01)
        Me.Pnl_08_ResidencialPublico.Controls.Add(Me.Control_informacion_P08_03)
        Me.Pnl_08_ResidencialPublico.Controls.Add(Me.Ccf_P08_04)
        Me.Pnl_08_ResidencialPublico.Controls.Add(Me.LinkLabel11)
        Me.Pnl_08_ResidencialPublico.Controls.Add(Me.Ccf_P08_03)
        Me.Pnl_08_ResidencialPublico.Controls.Add(Me.LinkLabel25)
        Me.Pnl_08_ResidencialPublico.Controls.Add(Me.Ccf_P08_02)
        Me.Pnl_08_ResidencialPublico.Controls.Add(Me.LinkLabel26)
        Me.Pnl_08_ResidencialPublico.Controls.Add(Me.Control_informacion_P08_02)
        Me.Pnl_08_ResidencialPublico.Controls.Add(Me.Ccf_P08_01)
        Me.Pnl_08_ResidencialPublico.Controls.Add(Me.LinkLabel27)
        Me.Pnl_08_ResidencialPublico.Controls.Add(Me.Control_informacion_P08_01)
        Me.Pnl_08_ResidencialPublico.Location = New System.Drawing.Point(-1, 40)
        Me.Pnl_08_ResidencialPublico.Name = "Pnl_08_ResidencialPublico"
        Me.Pnl_08_ResidencialPublico.Size = New System.Drawing.Size(225, 376)
        Me.Pnl_08_ResidencialPublico.TabIndex = 119
        Me.Pnl_08_ResidencialPublico.Visible = False
        '
        'Control_advertencia_P08_05
        '
        Me.Control_advertencia_P08_05.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P08_05.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P08_05.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P08_05.Location = New System.Drawing.Point(146, 202)
        Me.Control_advertencia_P08_05.mensaxe = "ADVERTENCIA: ""La instalación automática de extinción es necesaria, si la altura de" & _
            " evacuación excede de 28 m o la superficie construida del establecimiento excede" & _
            " de 5.000 m²""."
        Me.Control_advertencia_P08_05.Name = "Control_advertencia_P08_05"
        Me.Control_advertencia_P08_05.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P08_05.TabIndex = 149
        Me.Control_advertencia_P08_05.Visible = False
        '
        'Control_interrogacion_P08_05
        '
        Me.Control_interrogacion_P08_05.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion_P08_05.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion_P08_05.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_interrogacion_P08_05.Location = New System.Drawing.Point(194, 196)
        Me.Control_interrogacion_P08_05.mensaxe = "Si, si la altura de evacuación excede de 28 m o la superficie construida del estab" & _
            "lecimiento excede de 5 000 m²."
        Me.Control_interrogacion_P08_05.Name = "Control_interrogacion_P08_05"
        Me.Control_interrogacion_P08_05.Size = New System.Drawing.Size(26, 26)
        Me.Control_interrogacion_P08_05.TabIndex = 148
        '
        'Ccf_P08_05
        '
        Me.Ccf_P08_05.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Ccf_P08_05.ButtonColor = System.Drawing.SystemColors.Control
        Me.Ccf_P08_05.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ccf_P08_05.Items.AddRange(New Object() {"Si", "No"})
        Me.Ccf_P08_05.Location = New System.Drawing.Point(32, 198)
        Me.Ccf_P08_05.Name = "Ccf_P08_05"
        Me.Ccf_P08_05.Size = New System.Drawing.Size(110, 22)
        Me.Ccf_P08_05.TabIndex = 147
        Me.Ccf_P08_05.Text = "Si"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.LinkLabel1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.LinkLabel1.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.LinkLabel1.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel1.Location = New System.Drawing.Point(32, 166)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(188, 30)
        Me.LinkLabel1.TabIndex = 146
        Me.LinkLabel1.Text = "Instalación automática de extinción"
        Me.LinkLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Control_advertencia_P08_04
        '
        Me.Control_advertencia_P08_04.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P08_04.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P08_04.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P08_04.Location = New System.Drawing.Point(146, 247)
        Me.Control_advertencia_P08_04.mensaxe = "ADVERTENCIA: ""Es necesario hidrantes exteriores de incendios, si la superficie " & _
            "construida excede de 2.000 m²"""
        Me.Control_advertencia_P08_04.Name = "Control_advertencia_P08_04"
        Me.Control_advertencia_P08_04.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P08_04.TabIndex = 145
        Me.Control_advertencia_P08_04.Visible = False
        '
        'Control_interrogacion6
        '
        Me.Control_interrogacion6.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion6.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_interrogacion6.Location = New System.Drawing.Point(194, 245)
        Me.Control_interrogacion6.mensaxe = "Uno si la superficie total construida está comprendida entre 2.000 y 10.000 m².Un" & _
            "o más por cada 10.000 m² adicionales o fracción. "
        Me.Control_interrogacion6.Name = "Control_interrogacion6"
        Me.Control_interrogacion6.Size = New System.Drawing.Size(26, 26)
        Me.Control_interrogacion6.TabIndex = 143
        '
        'Control_advertencia_P08_03
        '
        Me.Control_advertencia_P08_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P08_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P08_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P08_03.Location = New System.Drawing.Point(146, 138)
        Me.Control_advertencia_P08_03.mensaxe = "ADVERTENCIA: ""Es necesario un sistema de detección y alarma de incendio, si la su" & _
            "perficie construida excede de 500 m²""."
        Me.Control_advertencia_P08_03.Name = "Control_advertencia_P08_03"
        Me.Control_advertencia_P08_03.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P08_03.TabIndex = 142
        Me.Control_advertencia_P08_03.Visible = False
        '
        'Control_advertencia_P08_02
        '
        Me.Control_advertencia_P08_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P08_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P08_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P08_02.Location = New System.Drawing.Point(146, 78)
        Me.Control_advertencia_P08_02.mensaxe = "ADVERTENCIA: ""Es necesaria al menos una columna seca si la altura de evacuación e" & _
            "xcede de 24 m"""
        Me.Control_advertencia_P08_02.Name = "Control_advertencia_P08_02"
        Me.Control_advertencia_P08_02.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P08_02.TabIndex = 141
        Me.Control_advertencia_P08_02.Visible = False
        '
        'Control_interrogacion7
        '
        Me.Control_interrogacion7.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion7.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_interrogacion7.Location = New System.Drawing.Point(194, 136)
        Me.Control_interrogacion7.mensaxe = "Si, si la superficie construida excede de 500 m², el sistema dispondrá al menos d" & _
            "e detectores de incendio."
        Me.Control_interrogacion7.Name = "Control_interrogacion7"
        Me.Control_interrogacion7.Size = New System.Drawing.Size(26, 26)
        Me.Control_interrogacion7.TabIndex = 140
        '
        'Control_interrogacion8
        '
        Me.Control_interrogacion8.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion8.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_interrogacion8.Location = New System.Drawing.Point(194, 76)
        Me.Control_interrogacion8.mensaxe = "Si, si la altura de evacuación excede de 24 m."
        Me.Control_interrogacion8.Name = "Control_interrogacion8"
        Me.Control_interrogacion8.Size = New System.Drawing.Size(26, 26)
        Me.Control_interrogacion8.TabIndex = 139
        '
        'Control_interrogacion9
        '
        Me.Control_interrogacion9.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion9.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_interrogacion9.Location = New System.Drawing.Point(194, 26)
        Me.Control_interrogacion9.mensaxe = "Si, si la superficie construida excede de 1.000 m² o el establecimiento está previ" & _
            "sto para dar alojamiento a más de 50 personas."
        Me.Control_interrogacion9.Name = "Control_interrogacion9"
        Me.Control_interrogacion9.Size = New System.Drawing.Size(26, 26)
        Me.Control_interrogacion9.TabIndex = 138
        '
        'Control_advertencia_P08_01
        '
        Me.Control_advertencia_P08_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P08_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P08_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P08_01.Location = New System.Drawing.Point(146, 26)
        Me.Control_advertencia_P08_01.mensaxe = "ADVERTENCIA: ""Es necesaria al menos una boca de incendio, si la superficie constr" & _
            "uida excede de 1.000 m²"""
        Me.Control_advertencia_P08_01.Name = "Control_advertencia_P08_01"
        Me.Control_advertencia_P08_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P08_01.TabIndex = 137
        Me.Control_advertencia_P08_01.Visible = False
        '
        'Control_informacion_P08_03
        '
        Me.Control_informacion_P08_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P08_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P08_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P08_03.Location = New System.Drawing.Point(4, 223)
        Me.Control_informacion_P08_03.Name = "Control_informacion_P08_03"
        Me.Control_informacion_P08_03.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P08_03.TabIndex = 120
        '
        'Ccf_P08_04
        '
        Me.Ccf_P08_04.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Ccf_P08_04.ButtonColor = System.Drawing.SystemColors.Control
        Me.Ccf_P08_04.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ccf_P08_04.Items.AddRange(New Object() {"Si", "No"})
        Me.Ccf_P08_04.Location = New System.Drawing.Point(32, 247)
        Me.Ccf_P08_04.Name = "Ccf_P08_04"
        Me.Ccf_P08_04.Size = New System.Drawing.Size(110, 22)
        Me.Ccf_P08_04.TabIndex = 118
        '
        'LinkLabel11
        '
        Me.LinkLabel11.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.LinkLabel11.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.LinkLabel11.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.LinkLabel11.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel11.Location = New System.Drawing.Point(32, 225)
        Me.LinkLabel11.Name = "LinkLabel11"
        Me.LinkLabel11.Size = New System.Drawing.Size(188, 20)
        Me.LinkLabel11.TabIndex = 117
        Me.LinkLabel11.Text = "Hidrantes exteriores"
        Me.LinkLabel11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Ccf_P08_03
        '
        Me.Ccf_P08_03.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Ccf_P08_03.ButtonColor = System.Drawing.SystemColors.Control
        Me.Ccf_P08_03.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ccf_P08_03.Items.AddRange(New Object() {"Si", "No"})
        Me.Ccf_P08_03.Location = New System.Drawing.Point(32, 138)
        Me.Ccf_P08_03.Name = "Ccf_P08_03"
        Me.Ccf_P08_03.Size = New System.Drawing.Size(110, 22)
        Me.Ccf_P08_03.TabIndex = 114
        '
        'LinkLabel25
        '
        Me.LinkLabel25.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.LinkLabel25.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.LinkLabel25.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.LinkLabel25.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel25.Location = New System.Drawing.Point(32, 106)
        Me.LinkLabel25.Name = "LinkLabel25"
        Me.LinkLabel25.Size = New System.Drawing.Size(188, 30)
        Me.LinkLabel25.TabIndex = 113
        Me.LinkLabel25.Text = "Sistema de detección y alarma de incendio"
        Me.LinkLabel25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Ccf_P08_02
        '
        Me.Ccf_P08_02.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Ccf_P08_02.ButtonColor = System.Drawing.SystemColors.Control
        Me.Ccf_P08_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ccf_P08_02.Items.AddRange(New Object() {"Si", "No"})
        Me.Ccf_P08_02.Location = New System.Drawing.Point(32, 78)
        Me.Ccf_P08_02.Name = "Ccf_P08_02"
        Me.Ccf_P08_02.Size = New System.Drawing.Size(110, 22)
        Me.Ccf_P08_02.TabIndex = 110
        '
        'LinkLabel26
        '
        Me.LinkLabel26.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.LinkLabel26.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.LinkLabel26.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.LinkLabel26.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel26.Location = New System.Drawing.Point(32, 56)
        Me.LinkLabel26.Name = "LinkLabel26"
        Me.LinkLabel26.Size = New System.Drawing.Size(188, 20)
        Me.LinkLabel26.TabIndex = 109
        Me.LinkLabel26.Text = "Columna seca"
        Me.LinkLabel26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Control_informacion_P08_02
        '
        Me.Control_informacion_P08_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P08_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P08_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P08_02.Location = New System.Drawing.Point(4, 52)
        Me.Control_informacion_P08_02.Name = "Control_informacion_P08_02"
        Me.Control_informacion_P08_02.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P08_02.TabIndex = 108
        '
        'Ccf_P08_01
        '
        Me.Ccf_P08_01.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Ccf_P08_01.ButtonColor = System.Drawing.SystemColors.Control
        Me.Ccf_P08_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ccf_P08_01.Items.AddRange(New Object() {"Si", "No"})
        Me.Ccf_P08_01.Location = New System.Drawing.Point(32, 26)
        Me.Ccf_P08_01.Name = "Ccf_P08_01"
        Me.Ccf_P08_01.Size = New System.Drawing.Size(110, 22)
        Me.Ccf_P08_01.TabIndex = 106
        '
        'LinkLabel27
        '
        Me.LinkLabel27.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.LinkLabel27.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.LinkLabel27.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.LinkLabel27.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel27.Location = New System.Drawing.Point(32, 5)
        Me.LinkLabel27.Name = "LinkLabel27"
        Me.LinkLabel27.Size = New System.Drawing.Size(188, 20)
        Me.LinkLabel27.TabIndex = 105
        Me.LinkLabel27.Text = "Bocas de incendio"
        Me.LinkLabel27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Control_informacion_P08_01
        '
        Me.Control_informacion_P08_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P08_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P08_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P08_01.Location = New System.Drawing.Point(4, 2)
        Me.Control_informacion_P08_01.Name = "Control_informacion_P08_01"
        Me.Control_informacion_P08_01.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P08_01.TabIndex = 104
        '
        'Pnl_07_Hospitalario
        '
        Me.Pnl_07_Hospitalario.Controls.Add(Me.Control_interrogacion10)
        Me.Pnl_07_Hospitalario.Controls.Add(Me.Control_advertencia_P07_04)
        Me.Pnl_07_Hospitalario.Controls.Add(Me.Control_interrogacion5)
        Me.Pnl_07_Hospitalario.Controls.Add(Me.Control_advertencia_P07_03)
        Me.Pnl_07_Hospitalario.Controls.Add(Me.Control_interrogacion1)
        Me.Pnl_07_Hospitalario.Controls.Add(Me.Control_advertencia_P07_02)
        Me.Pnl_07_Hospitalario.Controls.Add(Me.Control_advertencia_P07_01)
        Me.Pnl_07_Hospitalario.Controls.Add(Me.Control_interrogacion2)
        Me.Pnl_07_Hospitalario.Controls.Add(Me.Control_interrogacion3)
        Me.Pnl_07_Hospitalario.Controls.Add(Me.Control_interrogacion4)
        Me.Pnl_07_Hospitalario.Controls.Add(Me.Ccf_P07_06)
        Me.Pnl_07_Hospitalario.Controls.Add(Me.LinkLabel9)
        Me.Pnl_07_Hospitalario.Controls.Add(Me.Control_informacion_P07_04)
        Me.Pnl_07_Hospitalario.Controls.Add(Me.Ccf_P07_05)
        Me.Pnl_07_Hospitalario.Controls.Add(Me.LinkLabel3)
        Me.Pnl_07_Hospitalario.Controls.Add(Me.Control_informacion_P07_03)
        Me.Pnl_07_Hospitalario.Controls.Add(Me.Ccf_P07_04)
        Me.Pnl_07_Hospitalario.Controls.Add(Me.LinkLabel4)
        Me.Pnl_07_Hospitalario.Controls.Add(Me.Ccf_P07_03)
        Me.Pnl_07_Hospitalario.Controls.Add(Me.LinkLabel5)
        Me.Pnl_07_Hospitalario.Controls.Add(Me.Ccf_P07_02)
        Me.Pnl_07_Hospitalario.Controls.Add(Me.LinkLabel6)
        Me.Pnl_07_Hospitalario.Controls.Add(Me.Control_informacion_P07_01)
        Me.Pnl_07_Hospitalario.Controls.Add(Me.Ccf_P07_01)
        Me.Pnl_07_Hospitalario.Controls.Add(Me.LinkLabel7)
        Me.Pnl_07_Hospitalario.Controls.Add(Me.Control_informacion_P07_02)
        Me.Pnl_07_Hospitalario.Location = New System.Drawing.Point(-1, 40)
        Me.Pnl_07_Hospitalario.Name = "Pnl_07_Hospitalario"
        Me.Pnl_07_Hospitalario.Size = New System.Drawing.Size(225, 376)
        Me.Pnl_07_Hospitalario.TabIndex = 118
        Me.Pnl_07_Hospitalario.Visible = False
        '
        'Control_interrogacion10
        '
        Me.Control_interrogacion10.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion10.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_interrogacion10.Location = New System.Drawing.Point(194, 284)
        Me.Control_interrogacion10.mensaxe = "Uno si la superficie total construida está comprendida entre 2.000 y 10.000 m².Un" & _
            "o más por cada 10.000 m² adicionales o fracción. "
        Me.Control_interrogacion10.Name = "Control_interrogacion10"
        Me.Control_interrogacion10.Size = New System.Drawing.Size(26, 26)
        Me.Control_interrogacion10.TabIndex = 157
        '
        'Control_advertencia_P07_04
        '
        Me.Control_advertencia_P07_04.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P07_04.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P07_04.Cursor = System.Windows.Forms.Cursors.Hand
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
    End Sub

End Class
