Partial Class Form_Codigo_Tecnico_DB_SE
    Inherits formulario_resx.form_resx

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_Codigo_Tecnico_DB_SE))
        Me.Panel_DB_SE_1 = New System.Windows.Forms.Panel
        Me.Groupb2 = New controles.Groupb
        Me.TPanel_P01_04 = New controles.TransPanel(Me.components)
        Me.Groupb83 = New controles.Groupb
        Me.CAdvertencia_P01_04 = New controles.control_advertencia
        Me.Label141 = New System.Windows.Forms.Label
        Me.Radio_P01_04_si = New controles.control_radio_flat
        Me.Radio_P01_04_no = New controles.control_radio_flat
        Me.Groupb1_panel1 = New controles.Groupb
        Me.TPanel_P01_03 = New controles.TransPanel(Me.components)
        Me.Groupb7 = New controles.Groupb
        Me.Control_informacion_pnl01_03 = New controles.Control_informacion
        Me.Label5 = New System.Windows.Forms.Label
        Me.Radio_P01_03_Si = New controles.control_radio_flat
        Me.Radio_P01_03_no = New controles.control_radio_flat
        Me.CAdvertencia_P01_03 = New controles.control_advertencia
        Me.TPanel_P01_02 = New controles.TransPanel(Me.components)
        Me.Groupb6 = New controles.Groupb
        Me.Control_informacion_pnl01_02 = New controles.Control_informacion
        Me.Label4 = New System.Windows.Forms.Label
        Me.Radio_P01_02_Si = New controles.control_radio_flat
        Me.Radio_P01_02_no = New controles.control_radio_flat
        Me.CAdvertencia_P01_02 = New controles.control_advertencia
        Me.TPanel_P01_01 = New controles.TransPanel(Me.components)
        Me.Groupb80 = New controles.Groupb
        Me.Control_informacion_pnl01_01 = New controles.Control_informacion
        Me.Label138 = New System.Windows.Forms.Label
        Me.Radio_P01_01_Si = New controles.control_radio_flat
        Me.Radio_P01_01_no = New controles.control_radio_flat
        Me.CAdvertencia_P01_01 = New controles.control_advertencia
        Me.WinRoundPanel1 = New controles.PanelRedondeado
        Me.btn_Rematar = New System.Windows.Forms.Button
        Me.btn_Visualizar = New System.Windows.Forms.Button
        Me.btn_Grabar = New System.Windows.Forms.Button
        Me.Lkl_seguinte = New System.Windows.Forms.LinkLabel
        Me.Lkl_anterior = New System.Windows.Forms.LinkLabel
        Me.Lbl_pecha_DB_SE = New System.Windows.Forms.Label
        Me.lb_titulo = New System.Windows.Forms.Label
        Me.progressCaracteristicas = New controles.BarraProgreso
        Me.Groupb3 = New controles.Groupb
        Me.TPanel_P02_01_03 = New controles.TransPanel(Me.components)
        Me.GB_P02_01_03 = New controles.Groupb
        Me.TPanel_P02_01_03_01 = New controles.TransPanel(Me.components)
        Me.Groupb19 = New controles.Groupb
        Me.Radio_P02_01_Si_03_si_01_si = New controles.control_radio_flat
        Me.Radio_P02_01_Si_03_si_01_no = New controles.control_radio_flat
        Me.Label30 = New System.Windows.Forms.Label
        Me.Control_informacion_pnl02_04 = New controles.Control_informacion
        Me.CAdvertencia_P02_04 = New controles.control_advertencia
        Me.Radio_P02_01_Si_03_si = New controles.control_radio_flat
        Me.Radio_P02_01_Si_03_no = New controles.control_radio_flat
        Me.Label31 = New System.Windows.Forms.Label
        Me.TPanel_P02_01_01 = New controles.TransPanel(Me.components)
        Me.Groupb1 = New controles.Groupb
        Me.Radio_P02_01_Si_01_si = New controles.control_radio_flat
        Me.Radio_P02_01_Si_01_no = New controles.control_radio_flat
        Me.Label2 = New System.Windows.Forms.Label
        Me.Control_informacion_pnl02_02 = New controles.Control_informacion
        Me.CAdvertencia_P02_01 = New controles.control_advertencia
        Me.TPanel_P02_01 = New controles.TransPanel(Me.components)
        Me.Groupb4 = New controles.Groupb
        Me.Label3 = New System.Windows.Forms.Label
        Me.Radio_P02_01_Si = New controles.control_radio_flat
        Me.Radio_P02_01_no = New controles.control_radio_flat
        Me.Control_informacion_pnl02_01 = New controles.Control_informacion
        Me.TPanel_P02_01_02 = New controles.TransPanel(Me.components)
        Me.GB_P02_01_02 = New controles.Groupb
        Me.TPanel_P02_01_02_01 = New controles.TransPanel(Me.components)
        Me.Groupb17 = New controles.Groupb
        Me.Radio_P02_01_Si_02_si_01_si = New controles.control_radio_flat
        Me.Radio_P02_01_Si_02_si_01_no = New controles.control_radio_flat
        Me.Label28 = New System.Windows.Forms.Label
        Me.Control_informacion_pnl02_03 = New controles.Control_informacion
        Me.CAdvertencia_P02_03 = New controles.control_advertencia
        Me.Radio_P02_01_Si_02_si = New controles.control_radio_flat
        Me.Radio_P02_01_Si_02_no = New controles.control_radio_flat
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Panel_DB_SE_2 = New System.Windows.Forms.Panel
        Me.Panel_DB_SE_3 = New System.Windows.Forms.Panel
        Me.Groupb11 = New controles.Groupb
        Me.TPanel_P3_02 = New controles.TransPanel(Me.components)
        Me.GB_P3_02 = New controles.Groupb
        Me.TPanel_P3_02_01 = New controles.TransPanel(Me.components)
        Me.Groupb15 = New controles.Groupb
        Me.Radio_P03_02_Si_01_si = New controles.control_radio_flat
        Me.Radio_P03_02_Si_01_no = New controles.control_radio_flat
        Me.Label26 = New System.Windows.Forms.Label
        Me.Control_informacion_pnl03_02 = New controles.Control_informacion
        Me.CAdvertencia_P03_02 = New controles.control_advertencia
        Me.Radio_P03_02_Si = New controles.control_radio_flat
        Me.Radio_P03_02_no = New controles.control_radio_flat
        Me.Label27 = New System.Windows.Forms.Label
        Me.TPanel_P3_01 = New controles.TransPanel(Me.components)
        Me.GB_P3_01 = New controles.Groupb
        Me.TPanel_P3_01_01 = New controles.TransPanel(Me.components)
        Me.Groupb12 = New controles.Groupb
        Me.Radio_P03_01_Si_01_si = New controles.control_radio_flat
        Me.Radio_P03_01_Si_01_no = New controles.control_radio_flat
        Me.Label25 = New System.Windows.Forms.Label
        Me.Control_informacion_pnl03_01 = New controles.Control_informacion
        Me.CAdvertencia_P03_01 = New controles.control_advertencia
        Me.Radio_P03_01_Si = New controles.control_radio_flat
        Me.Radio_P03_01_no = New controles.control_radio_flat
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Panel_DB_SE_4 = New System.Windows.Forms.Panel
        Me.Groupb14 = New controles.Groupb
        Me.TPanel_P4_02 = New controles.TransPanel(Me.components)
        Me.GB_P4_02 = New controles.Groupb
        Me.Radio_P04_02_si = New controles.control_radio_flat
        Me.Radio_P04_02_no = New controles.control_radio_flat
        Me.Label11 = New System.Windows.Forms.Label
        Me.TPanel_P4_02_01 = New controles.TransPanel(Me.components)
        Me.GB_P4_02_01 = New controles.Groupb
        Me.Radio_P04_02_si_01_si = New controles.control_radio_flat
        Me.Radio_P04_02_si_01_no = New controles.control_radio_flat
        Me.Label12 = New System.Windows.Forms.Label
        Me.Control_informacion_pnl04_02 = New controles.Control_informacion
        Me.CAdvertencia_P04_02 = New controles.control_advertencia
        Me.TPanel_P4_01 = New controles.TransPanel(Me.components)
        Me.GB_P4_01 = New controles.Groupb
        Me.Radio_P04_01_si = New controles.control_radio_flat
        Me.Radio_P04_01_no = New controles.control_radio_flat
        Me.Label15 = New System.Windows.Forms.Label
        Me.TPanel_P4_01_01 = New controles.TransPanel(Me.components)
        Me.GB_P4_01_01 = New controles.Groupb
        Me.Control_informacion_pnl04_01 = New controles.Control_informacion
        Me.Radio_P04_01_si_01_si = New controles.control_radio_flat
        Me.Radio_P04_01_si_01_no = New controles.control_radio_flat
        Me.Label16 = New System.Windows.Forms.Label
        Me.CAdvertencia_P04_01 = New controles.control_advertencia
        Me.Panel_DB_SE_5 = New System.Windows.Forms.Panel
        Me.Groupb22 = New controles.Groupb
        Me.TPanel_P5_02_01 = New controles.TransPanel(Me.components)
        Me.Groupb23 = New controles.Groupb
        Me.Radio_P05_02_si_01_si = New controles.control_radio_flat
        Me.Radio_P05_02_si_01_no = New controles.control_radio_flat
        Me.Label17 = New System.Windows.Forms.Label
        Me.CAdvertencia_P05_02 = New controles.control_advertencia
        Me.Control_informacion_pnl05_02 = New controles.Control_informacion
        Me.TPanel_P5_02 = New controles.TransPanel(Me.components)
        Me.Groupb26 = New controles.Groupb
        Me.Label18 = New System.Windows.Forms.Label
        Me.Radio_P05_02_si = New controles.control_radio_flat
        Me.Radio_P05_02_no = New controles.control_radio_flat
        Me.Groupb21 = New controles.Groupb
        Me.TPanel_P5_01_01 = New controles.TransPanel(Me.components)
        Me.Groupb24 = New controles.Groupb
        Me.Radio_P05_01_si_01_si = New controles.control_radio_flat
        Me.Radio_P05_01_si_01_no = New controles.control_radio_flat
        Me.Label19 = New System.Windows.Forms.Label
        Me.CAdvertencia_P05_01 = New controles.control_advertencia
        Me.Control_informacion_pnl05_01 = New controles.Control_informacion
        Me.TPanel_P5_01 = New controles.TransPanel(Me.components)
        Me.Groupb25 = New controles.Groupb
        Me.Label20 = New System.Windows.Forms.Label
        Me.Radio_P05_01_si = New controles.control_radio_flat
        Me.Radio_P05_01_no = New controles.control_radio_flat
        Me.Groupb27 = New controles.Groupb
        Me.TPanel_P5_03_01 = New controles.TransPanel(Me.components)
        Me.Groupb5 = New controles.Groupb
        Me.Radio_P05_03_si_01_si = New controles.control_radio_flat
        Me.Radio_P05_03_si_01_no = New controles.control_radio_flat
        Me.Label23 = New System.Windows.Forms.Label
        Me.CAdvertencia_P05_03 = New controles.control_advertencia
        Me.Control_informacion_pnl05_03 = New controles.Control_informacion
        Me.TPanel_P5_03 = New controles.TransPanel(Me.components)
        Me.Groupb9 = New controles.Groupb
        Me.Label24 = New System.Windows.Forms.Label
        Me.Radio_P05_03_si = New controles.control_radio_flat
        Me.Radio_P05_03_no = New controles.control_radio_flat
        Me.Label21 = New System.Windows.Forms.Label
        Me.Control_informacion15 = New controles.Control_informacion
        Me.Label22 = New System.Windows.Forms.Label
        Me.Panel_DB_SE_00 = New System.Windows.Forms.Panel
        Me.Groupb162 = New controles.Groupb
        Me.Rtb_P00_01 = New System.Windows.Forms.RichTextBox
        Me.Panel_01 = New System.Windows.Forms.Panel
        Me.Groupb164 = New controles.Groupb
        Me.Groupb165 = New controles.Groupb
        Me.Control_informacion_P01_01 = New controles.Control_informacion
        Me.Label337 = New System.Windows.Forms.Label
        Me.Radio_P01_No = New controles.control_radio_flat
        Me.Radio_P01_Si = New controles.control_radio_flat
        Me.Panel0 = New System.Windows.Forms.Panel
        Me.Lbl_P06_01 = New System.Windows.Forms.Label
        Me.Gbx_tipo_justificacion = New controles.Groupb
        Me.Label32 = New System.Windows.Forms.Label
        Me.Radio_01_asistencia = New controles.control_radio_flat
        Me.Radio_01_texto = New controles.control_radio_flat
        Me.TPanel = New controles.TransPanel(Me.components)
        Me.TextControl_011 = New controles.TextControl_01
        Me.Pnl_08_invisible = New System.Windows.Forms.Panel
        Me.TextControl_08_invisible = New controles.TextControl_01
        Me.Panel_DB_SE_1.SuspendLayout()
        Me.Groupb2.SuspendLayout()
        Me.TPanel_P01_04.SuspendLayout()
        Me.Groupb83.SuspendLayout()
        Me.Groupb1_panel1.SuspendLayout()
        Me.TPanel_P01_03.SuspendLayout()
        Me.Groupb7.SuspendLayout()
        Me.TPanel_P01_02.SuspendLayout()
        Me.Groupb6.SuspendLayout()
        Me.TPanel_P01_01.SuspendLayout()
        Me.Groupb80.SuspendLayout()
        Me.WinRoundPanel1.SuspendLayout()
        Me.Groupb3.SuspendLayout()
        Me.TPanel_P02_01_03.SuspendLayout()
        Me.GB_P02_01_03.SuspendLayout()
        Me.TPanel_P02_01_03_01.SuspendLayout()
        Me.Groupb19.SuspendLayout()
        Me.TPanel_P02_01_01.SuspendLayout()
        Me.Groupb1.SuspendLayout()
        Me.TPanel_P02_01.SuspendLayout()
        Me.Groupb4.SuspendLayout()
        Me.TPanel_P02_01_02.SuspendLayout()
        Me.GB_P02_01_02.SuspendLayout()
        Me.TPanel_P02_01_02_01.SuspendLayout()
        Me.Groupb17.SuspendLayout()
        Me.Panel_DB_SE_2.SuspendLayout()
        Me.Panel_DB_SE_3.SuspendLayout()
        Me.Groupb11.SuspendLayout()
        Me.TPanel_P3_02.SuspendLayout()
        Me.GB_P3_02.SuspendLayout()
        Me.TPanel_P3_02_01.SuspendLayout()
        Me.Groupb15.SuspendLayout()
        Me.TPanel_P3_01.SuspendLayout()
        Me.GB_P3_01.SuspendLayout()
        Me.TPanel_P3_01_01.SuspendLayout()
        Me.Groupb12.SuspendLayout()
        Me.Panel_DB_SE_4.SuspendLayout()
        Me.Groupb14.SuspendLayout()
        Me.TPanel_P4_02.SuspendLayout()
        Me.GB_P4_02.SuspendLayout()
        Me.TPanel_P4_02_01.SuspendLayout()
        Me.GB_P4_02_01.SuspendLayout()
        Me.TPanel_P4_01.SuspendLayout()
        Me.GB_P4_01.SuspendLayout()
        Me.TPanel_P4_01_01.SuspendLayout()
        Me.GB_P4_01_01.SuspendLayout()
        Me.Panel_DB_SE_5.SuspendLayout()
        Me.Groupb22.SuspendLayout()
        Me.TPanel_P5_02_01.SuspendLayout()
        Me.Groupb23.SuspendLayout()
        Me.TPanel_P5_02.SuspendLayout()
        Me.Groupb26.SuspendLayout()
        Me.Groupb21.SuspendLayout()
        Me.TPanel_P5_01_01.SuspendLayout()
        Me.Groupb24.SuspendLayout()
        Me.TPanel_P5_01.SuspendLayout()
        Me.Groupb25.SuspendLayout()
        Me.Groupb27.SuspendLayout()
        Me.TPanel_P5_03_01.SuspendLayout()
        Me.Groupb5.SuspendLayout()
        Me.TPanel_P5_03.SuspendLayout()
        Me.Groupb9.SuspendLayout()
        Me.Panel_DB_SE_00.SuspendLayout()
        Me.Groupb162.SuspendLayout()
        Me.Panel_01.SuspendLayout()
        Me.Groupb164.SuspendLayout()
        Me.Groupb165.SuspendLayout()
        Me.Panel0.SuspendLayout()
        Me.Gbx_tipo_justificacion.SuspendLayout()
        Me.TPanel.SuspendLayout()
        Me.Pnl_08_invisible.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel_DB_SE_1
        '
        Me.Panel_DB_SE_1.Controls.Add(Me.Groupb2)
        Me.Panel_DB_SE_1.Controls.Add(Me.Groupb1_panel1)
        Me.Panel_DB_SE_1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_SE_1.Location = New System.Drawing.Point(8, 36)
        Me.Panel_DB_SE_1.Name = "Panel_DB_SE_1"
        Me.Panel_DB_SE_1.Size = New System.Drawing.Size(817, 516)
        Me.Panel_DB_SE_1.TabIndex = 376
        '
        'Groupb2
        '
        Me.Groupb2.BackColor = System.Drawing.Color.White
        Me.Groupb2.BorderColor = System.Drawing.Color.Black
        Me.Groupb2.Controls.Add(Me.TPanel_P01_04)
        Me.Groupb2.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb2.Location = New System.Drawing.Point(8, 340)
        Me.Groupb2.Name = "Groupb2"
        Me.Groupb2.Size = New System.Drawing.Size(809, 172)
        Me.Groupb2.TabIndex = 378
        Me.Groupb2.TabStop = False
        Me.Groupb2.Tag = "1"
        Me.Groupb2.Text = "Cumplimiento del  DB-SE-AE. Acciones en la edificación."
        '
        'TPanel_P01_04
        '
        Me.TPanel_P01_04.Alto_fijo = 76
        Me.TPanel_P01_04.Ancho_fijo = 379
        Me.TPanel_P01_04.BackColor = System.Drawing.Color.White
        Me.TPanel_P01_04.Controls.Add(Me.Groupb83)
        Me.TPanel_P01_04.DATO10 = Nothing
        Me.TPanel_P01_04.DATO11 = Nothing
        Me.TPanel_P01_04.DATO11a = Nothing
        Me.TPanel_P01_04.DATO12 = Nothing
        Me.TPanel_P01_04.DATO3 = Nothing
        Me.TPanel_P01_04.DATO8 = Nothing
        Me.TPanel_P01_04.DATO9 = Nothing
        Me.TPanel_P01_04.Location = New System.Drawing.Point(8, 32)
        Me.TPanel_P01_04.Name = "TPanel_P01_04"
        Me.TPanel_P01_04.Size = New System.Drawing.Size(379, 132)
        Me.TPanel_P01_04.TabIndex = 54
        '
        'Groupb83
        '
        Me.Groupb83.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb83.Controls.Add(Me.CAdvertencia_P01_04)
        Me.Groupb83.Controls.Add(Me.Label141)
        Me.Groupb83.Controls.Add(Me.Radio_P01_04_si)
        Me.Groupb83.Controls.Add(Me.Radio_P01_04_no)
        Me.Groupb83.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb83.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb83.Name = "Groupb83"
        Me.Groupb83.Size = New System.Drawing.Size(380, 136)
        Me.Groupb83.TabIndex = 136
        Me.Groupb83.TabStop = False
        Me.Groupb83.Text = Nothing
        '
        'CAdvertencia_P01_04
        '
        Me.CAdvertencia_P01_04.BackColor = System.Drawing.Color.White
        Me.CAdvertencia_P01_04.CorDeFondo = System.Drawing.Color.White
        Me.CAdvertencia_P01_04.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CAdvertencia_P01_04.Location = New System.Drawing.Point(344, 104)
        Me.CAdvertencia_P01_04.mensaxe = "ADVERTENCIA: ""Se deben cumplir los criterios ""."
        Me.CAdvertencia_P01_04.Name = "CAdvertencia_P01_04"
        Me.CAdvertencia_P01_04.Size = New System.Drawing.Size(24, 24)
        Me.CAdvertencia_P01_04.TabIndex = 4
        Me.CAdvertencia_P01_04.Visible = False
        '
        'Label141
        '
        Me.Label141.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label141.Location = New System.Drawing.Point(8, 16)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(352, 76)
        Me.Label141.TabIndex = 0
        Me.Label141.Text = "¿Las acciones sobre la estructura para verificar el cumplimiento de los requisito" & _
            "s de seguridad estructural, capacidad portante (resistencia y estabilidad) y apt" & _
            "itud al servicio, establecidos en el DB-SE se han determinado con los valores da" & _
            "dos en el DB-SE-AE.?"
        '
        'Radio_P01_04_si
        '
        Me.Radio_P01_04_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P01_04_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P01_04_si.Checked = True
        Me.Radio_P01_04_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P01_04_si.Location = New System.Drawing.Point(16, 96)
        Me.Radio_P01_04_si.Name = "Radio_P01_04_si"
        Me.Radio_P01_04_si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P01_04_si.TabIndex = 3
        Me.Radio_P01_04_si.TabStop = True
        Me.Radio_P01_04_si.Tag = "1"
        Me.Radio_P01_04_si.Text = "Si"
        '
        'Radio_P01_04_no
        '
        Me.Radio_P01_04_no.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P01_04_no.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P01_04_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P01_04_no.Location = New System.Drawing.Point(16, 112)
        Me.Radio_P01_04_no.Name = "Radio_P01_04_no"
        Me.Radio_P01_04_no.sAdvertencia = "CAdvertencia_P01_04"
        Me.Radio_P01_04_no.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P01_04_no.TabIndex = 2
        Me.Radio_P01_04_no.Tag = "2"
        Me.Radio_P01_04_no.Text = "No"
        '
        'Groupb1_panel1
        '
        Me.Groupb1_panel1.BackColor = System.Drawing.Color.White
        Me.Groupb1_panel1.BorderColor = System.Drawing.Color.Black
        Me.Groupb1_panel1.Controls.Add(Me.TPanel_P01_03)
        Me.Groupb1_panel1.Controls.Add(Me.TPanel_P01_02)
        Me.Groupb1_panel1.Controls.Add(Me.TPanel_P01_01)
        Me.Groupb1_panel1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb1_panel1.Location = New System.Drawing.Point(4, 8)
        Me.Groupb1_panel1.Name = "Groupb1_panel1"
        Me.Groupb1_panel1.Size = New System.Drawing.Size(809, 324)
        Me.Groupb1_panel1.TabIndex = 168
        Me.Groupb1_panel1.TabStop = False
        Me.Groupb1_panel1.Tag = "1"
        Me.Groupb1_panel1.Text = "Cumplimiento del  DB-SE. Bases de cálculo."
        '
        'TPanel_P01_03
        '
        Me.TPanel_P01_03.Alto_fijo = 76
        Me.TPanel_P01_03.Ancho_fijo = 379
        Me.TPanel_P01_03.BackColor = System.Drawing.Color.White
        Me.TPanel_P01_03.Controls.Add(Me.Groupb7)
        Me.TPanel_P01_03.DATO10 = Nothing
        Me.TPanel_P01_03.DATO11 = Nothing
        Me.TPanel_P01_03.DATO11a = Nothing
        Me.TPanel_P01_03.DATO12 = Nothing
        Me.TPanel_P01_03.DATO3 = Nothing
        Me.TPanel_P01_03.DATO8 = Nothing
        Me.TPanel_P01_03.DATO9 = Nothing
        Me.TPanel_P01_03.Location = New System.Drawing.Point(8, 224)
        Me.TPanel_P01_03.Name = "TPanel_P01_03"
        Me.TPanel_P01_03.Size = New System.Drawing.Size(379, 76)
        Me.TPanel_P01_03.TabIndex = 60
        Me.TPanel_P01_03.Tag = "1"
        '
        'Groupb7
        '
        Me.Groupb7.BackColor = System.Drawing.Color.White
        Me.Groupb7.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb7.Controls.Add(Me.Control_informacion_pnl01_03)
        Me.Groupb7.Controls.Add(Me.Label5)
        Me.Groupb7.Controls.Add(Me.Radio_P01_03_Si)
        Me.Groupb7.Controls.Add(Me.Radio_P01_03_no)
        Me.Groupb7.Controls.Add(Me.CAdvertencia_P01_03)
        Me.Groupb7.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb7.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb7.Name = "Groupb7"
        Me.Groupb7.Size = New System.Drawing.Size(380, 84)
        Me.Groupb7.TabIndex = 130
        Me.Groupb7.TabStop = False
        Me.Groupb7.Tag = "1"
        Me.Groupb7.Text = Nothing
        '
        'Control_informacion_pnl01_03
        '
        Me.Control_informacion_pnl01_03.BackColor = System.Drawing.Color.White
        Me.Control_informacion_pnl01_03.CorDeFondo = System.Drawing.Color.White
        Me.Control_informacion_pnl01_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_pnl01_03.Location = New System.Drawing.Point(344, 16)
        Me.Control_informacion_pnl01_03.Name = "Control_informacion_pnl01_03"
        Me.Control_informacion_pnl01_03.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_pnl01_03.TabIndex = 6
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.White
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(8, 12)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(332, 30)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "¿Se cumplen los criterios de aptitud al servicio (SE2)?"
        '
        'Radio_P01_03_Si
        '
        Me.Radio_P01_03_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P01_03_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P01_03_Si.Checked = True
        Me.Radio_P01_03_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P01_03_Si.Location = New System.Drawing.Point(16, 42)
        Me.Radio_P01_03_Si.Name = "Radio_P01_03_Si"
        Me.Radio_P01_03_Si.Size = New System.Drawing.Size(328, 17)
        Me.Radio_P01_03_Si.sPanel = "TPanel_P01_01_01"
        Me.Radio_P01_03_Si.TabIndex = 3
        Me.Radio_P01_03_Si.TabStop = True
        Me.Radio_P01_03_Si.Tag = "1"
        Me.Radio_P01_03_Si.Text = "Si"
        '
        'Radio_P01_03_no
        '
        Me.Radio_P01_03_no.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P01_03_no.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P01_03_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P01_03_no.Location = New System.Drawing.Point(16, 59)
        Me.Radio_P01_03_no.Name = "Radio_P01_03_no"
        Me.Radio_P01_03_no.sAdvertencia = "CAdvertencia_P01_03"
        Me.Radio_P01_03_no.Size = New System.Drawing.Size(328, 17)
        Me.Radio_P01_03_no.TabIndex = 2
        Me.Radio_P01_03_no.Tag = "2"
        Me.Radio_P01_03_no.Text = "No"
        '
        'CAdvertencia_P01_03
        '
        Me.CAdvertencia_P01_03.BackColor = System.Drawing.Color.White
        Me.CAdvertencia_P01_03.CorDeFondo = System.Drawing.Color.White
        Me.CAdvertencia_P01_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CAdvertencia_P01_03.Location = New System.Drawing.Point(344, 55)
        Me.CAdvertencia_P01_03.mensaxe = "ADVERTENCIA: ""Se deben cumplir los criterios ""."
        Me.CAdvertencia_P01_03.Name = "CAdvertencia_P01_03"
        Me.CAdvertencia_P01_03.Size = New System.Drawing.Size(24, 24)
        Me.CAdvertencia_P01_03.TabIndex = 4
        Me.CAdvertencia_P01_03.Visible = False
        '
        'TPanel_P01_02
        '
        Me.TPanel_P01_02.Alto_fijo = 76
        Me.TPanel_P01_02.Ancho_fijo = 379
        Me.TPanel_P01_02.BackColor = System.Drawing.Color.White
        Me.TPanel_P01_02.Controls.Add(Me.Groupb6)
        Me.TPanel_P01_02.DATO10 = Nothing
        Me.TPanel_P01_02.DATO11 = Nothing
        Me.TPanel_P01_02.DATO11a = Nothing
        Me.TPanel_P01_02.DATO12 = Nothing
        Me.TPanel_P01_02.DATO3 = Nothing
        Me.TPanel_P01_02.DATO8 = Nothing
        Me.TPanel_P01_02.DATO9 = Nothing
        Me.TPanel_P01_02.Location = New System.Drawing.Point(8, 128)
        Me.TPanel_P01_02.Name = "TPanel_P01_02"
        Me.TPanel_P01_02.Size = New System.Drawing.Size(379, 76)
        Me.TPanel_P01_02.TabIndex = 59
        Me.TPanel_P01_02.Tag = "1"
        '
        'Groupb6
        '
        Me.Groupb6.BackColor = System.Drawing.Color.White
        Me.Groupb6.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb6.Controls.Add(Me.Control_informacion_pnl01_02)
        Me.Groupb6.Controls.Add(Me.Label4)
        Me.Groupb6.Controls.Add(Me.Radio_P01_02_Si)
        Me.Groupb6.Controls.Add(Me.Radio_P01_02_no)
        Me.Groupb6.Controls.Add(Me.CAdvertencia_P01_02)
        Me.Groupb6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb6.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb6.Name = "Groupb6"
        Me.Groupb6.Size = New System.Drawing.Size(380, 84)
        Me.Groupb6.TabIndex = 130
        Me.Groupb6.TabStop = False
        Me.Groupb6.Tag = "1"
        Me.Groupb6.Text = Nothing
        '
        'Control_informacion_pnl01_02
        '
        Me.Control_informacion_pnl01_02.BackColor = System.Drawing.Color.White
        Me.Control_informacion_pnl01_02.CorDeFondo = System.Drawing.Color.White
        Me.Control_informacion_pnl01_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_pnl01_02.Location = New System.Drawing.Point(344, 16)
        Me.Control_informacion_pnl01_02.Name = "Control_informacion_pnl01_02"
        Me.Control_informacion_pnl01_02.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_pnl01_02.TabIndex = 6
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.White
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(8, 12)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(332, 30)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "¿Se cumplen los criterios de resistencia y estabilidad (SE1)?"
        '
        'Radio_P01_02_Si
        '
        Me.Radio_P01_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P01_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P01_02_Si.Checked = True
        Me.Radio_P01_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P01_02_Si.Location = New System.Drawing.Point(16, 42)
        Me.Radio_P01_02_Si.Name = "Radio_P01_02_Si"
        Me.Radio_P01_02_Si.Size = New System.Drawing.Size(328, 17)
        Me.Radio_P01_02_Si.sPanel = "TPanel_P01_01_01"
        Me.Radio_P01_02_Si.TabIndex = 3
        Me.Radio_P01_02_Si.TabStop = True
        Me.Radio_P01_02_Si.Tag = "1"
        Me.Radio_P01_02_Si.Text = "Si"
        '
        'Radio_P01_02_no
        '
        Me.Radio_P01_02_no.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P01_02_no.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P01_02_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P01_02_no.Location = New System.Drawing.Point(16, 59)
        Me.Radio_P01_02_no.Name = "Radio_P01_02_no"
        Me.Radio_P01_02_no.sAdvertencia = "CAdvertencia_P01_02"
        Me.Radio_P01_02_no.Size = New System.Drawing.Size(328, 17)
        Me.Radio_P01_02_no.TabIndex = 2
        Me.Radio_P01_02_no.Tag = "2"
        Me.Radio_P01_02_no.Text = "No"
        '
        'CAdvertencia_P01_02
        '
        Me.CAdvertencia_P01_02.BackColor = System.Drawing.Color.White
        Me.CAdvertencia_P01_02.CorDeFondo = System.Drawing.Color.White
        Me.CAdvertencia_P01_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CAdvertencia_P01_02.Location = New System.Drawing.Point(344, 55)
        Me.CAdvertencia_P01_02.mensaxe = "ADVERTENCIA: ""Se deben cumplir los criterios ""."
        Me.CAdvertencia_P01_02.Name = "CAdvertencia_P01_02"
        Me.CAdvertencia_P01_02.Size = New System.Drawing.Size(24, 24)
        Me.CAdvertencia_P01_02.TabIndex = 4
        Me.CAdvertencia_P01_02.Visible = False
        '
        'TPanel_P01_01
        '
        Me.TPanel_P01_01.Alto_fijo = 76
        Me.TPanel_P01_01.Ancho_fijo = 379
        Me.TPanel_P01_01.BackColor = System.Drawing.Color.White
        Me.TPanel_P01_01.Controls.Add(Me.Groupb80)
        Me.TPanel_P01_01.DATO10 = Nothing
        Me.TPanel_P01_01.DATO11 = Nothing
        Me.TPanel_P01_01.DATO11a = Nothing
        Me.TPanel_P01_01.DATO12 = Nothing
        Me.TPanel_P01_01.DATO3 = Nothing
        Me.TPanel_P01_01.DATO8 = Nothing
        Me.TPanel_P01_01.DATO9 = Nothing
        Me.TPanel_P01_01.Location = New System.Drawing.Point(8, 32)
        Me.TPanel_P01_01.Name = "TPanel_P01_01"
        Me.TPanel_P01_01.Size = New System.Drawing.Size(379, 76)
        Me.TPanel_P01_01.TabIndex = 53
        Me.TPanel_P01_01.Tag = "1"
        '
        'Groupb80
        '
        Me.Groupb80.BackColor = System.Drawing.Color.White
        Me.Groupb80.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb80.Controls.Add(Me.Control_informacion_pnl01_01)
        Me.Groupb80.Controls.Add(Me.Label138)
        Me.Groupb80.Controls.Add(Me.Radio_P01_01_Si)
        Me.Groupb80.Controls.Add(Me.Radio_P01_01_no)
        Me.Groupb80.Controls.Add(Me.CAdvertencia_P01_01)
        Me.Groupb80.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb80.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb80.Name = "Groupb80"
        Me.Groupb80.Size = New System.Drawing.Size(380, 84)
        Me.Groupb80.TabIndex = 130
        Me.Groupb80.TabStop = False
        Me.Groupb80.Tag = "1"
        Me.Groupb80.Text = Nothing
        '
        'Control_informacion_pnl01_01
        '
        Me.Control_informacion_pnl01_01.BackColor = System.Drawing.Color.White
        Me.Control_informacion_pnl01_01.CorDeFondo = System.Drawing.Color.White
        Me.Control_informacion_pnl01_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_pnl01_01.Location = New System.Drawing.Point(344, 16)
        Me.Control_informacion_pnl01_01.Name = "Control_informacion_pnl01_01"
        Me.Control_informacion_pnl01_01.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_pnl01_01.TabIndex = 6
        '
        'Label138
        '
        Me.Label138.BackColor = System.Drawing.Color.White
        Me.Label138.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label138.Location = New System.Drawing.Point(8, 12)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(332, 30)
        Me.Label138.TabIndex = 0
        Me.Label138.Text = "¿La estructura se ha analizado y dimensionado frente a los estados límite?"
        '
        'Radio_P01_01_Si
        '
        Me.Radio_P01_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P01_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P01_01_Si.Checked = True
        Me.Radio_P01_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P01_01_Si.Location = New System.Drawing.Point(16, 42)
        Me.Radio_P01_01_Si.Name = "Radio_P01_01_Si"
        Me.Radio_P01_01_Si.Size = New System.Drawing.Size(328, 17)
        Me.Radio_P01_01_Si.sPanel = "TPanel_P01_01_01"
        Me.Radio_P01_01_Si.TabIndex = 3
        Me.Radio_P01_01_Si.TabStop = True
        Me.Radio_P01_01_Si.Tag = "1"
        Me.Radio_P01_01_Si.Text = "Si"
        '
        'Radio_P01_01_no
        '
        Me.Radio_P01_01_no.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P01_01_no.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P01_01_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P01_01_no.Location = New System.Drawing.Point(16, 59)
        Me.Radio_P01_01_no.Name = "Radio_P01_01_no"
        Me.Radio_P01_01_no.sAdvertencia = "CAdvertencia_P01_01"
        Me.Radio_P01_01_no.Size = New System.Drawing.Size(328, 17)
        Me.Radio_P01_01_no.TabIndex = 2
        Me.Radio_P01_01_no.Tag = "2"
        Me.Radio_P01_01_no.Text = "No"
        '
        'CAdvertencia_P01_01
        '
        Me.CAdvertencia_P01_01.BackColor = System.Drawing.Color.White
        Me.CAdvertencia_P01_01.CorDeFondo = System.Drawing.Color.White
        Me.CAdvertencia_P01_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CAdvertencia_P01_01.Location = New System.Drawing.Point(344, 55)
        Me.CAdvertencia_P01_01.mensaxe = "ADVERTENCIA: ""Se deben cumplir los criterios ""."
        Me.CAdvertencia_P01_01.Name = "CAdvertencia_P01_01"
        Me.CAdvertencia_P01_01.Size = New System.Drawing.Size(24, 24)
        Me.CAdvertencia_P01_01.TabIndex = 4
        Me.CAdvertencia_P01_01.Visible = False
        '
        'WinRoundPanel1
        '
        Me.WinRoundPanel1.AnchoBorde = 1
        Me.WinRoundPanel1.BackColor = System.Drawing.Color.Transparent
        Me.WinRoundPanel1.Controls.Add(Me.btn_Rematar)
        Me.WinRoundPanel1.Controls.Add(Me.btn_Visualizar)
        Me.WinRoundPanel1.Controls.Add(Me.btn_Grabar)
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
        Me.WinRoundPanel1.TabIndex = 375
        '
        'btn_Rematar
        '
        Me.btn_Rematar.BackColor = System.Drawing.Color.White
        Me.btn_Rematar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_Rematar.Location = New System.Drawing.Point(6, 6)
        Me.btn_Rematar.Name = "btn_Rematar"
        Me.btn_Rematar.Size = New System.Drawing.Size(120, 24)
        Me.btn_Rematar.TabIndex = 401
        Me.btn_Rematar.Text = "Finalizar"
        '
        'btn_Visualizar
        '
        Me.btn_Visualizar.BackColor = System.Drawing.Color.White
        Me.btn_Visualizar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_Visualizar.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Visualizar.Location = New System.Drawing.Point(130, 6)
        Me.btn_Visualizar.Name = "btn_Visualizar"
        Me.btn_Visualizar.Size = New System.Drawing.Size(120, 24)
        Me.btn_Visualizar.TabIndex = 400
        Me.btn_Visualizar.Text = "Visualizar"
        '
        'btn_Grabar
        '
        Me.btn_Grabar.BackColor = System.Drawing.Color.White
        Me.btn_Grabar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_Grabar.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Grabar.Location = New System.Drawing.Point(254, 6)
        Me.btn_Grabar.Name = "btn_Grabar"
        Me.btn_Grabar.Size = New System.Drawing.Size(120, 24)
        Me.btn_Grabar.TabIndex = 456
        Me.btn_Grabar.Text = "Grabar"
        '
        'Lkl_seguinte
        '
        Me.Lkl_seguinte.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Lkl_seguinte.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Lkl_seguinte.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Lkl_seguinte.Location = New System.Drawing.Point(150, 596)
        Me.Lkl_seguinte.Name = "Lkl_seguinte"
        Me.Lkl_seguinte.Size = New System.Drawing.Size(112, 16)
        Me.Lkl_seguinte.TabIndex = 374
        Me.Lkl_seguinte.TabStop = True
        Me.Lkl_seguinte.Text = "Siguiente"
        Me.Lkl_seguinte.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lkl_anterior
        '
        Me.Lkl_anterior.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Lkl_anterior.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Lkl_anterior.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Lkl_anterior.Location = New System.Drawing.Point(14, 596)
        Me.Lkl_anterior.Name = "Lkl_anterior"
        Me.Lkl_anterior.Size = New System.Drawing.Size(112, 16)
        Me.Lkl_anterior.TabIndex = 373
        Me.Lkl_anterior.TabStop = True
        Me.Lkl_anterior.Text = "Anterior"
        Me.Lkl_anterior.Visible = False
        '
        'Lbl_pecha_DB_SE
        '
        Me.Lbl_pecha_DB_SE.Image = CType(resources.GetObject("Lbl_pecha_DB_SE.Image"), System.Drawing.Image)
        Me.Lbl_pecha_DB_SE.Location = New System.Drawing.Point(705, 12)
        Me.Lbl_pecha_DB_SE.Name = "Lbl_pecha_DB_SE"
        Me.Lbl_pecha_DB_SE.Size = New System.Drawing.Size(120, 16)
        Me.Lbl_pecha_DB_SE.TabIndex = 371
        '
        'lb_titulo
        '
        Me.lb_titulo.BackColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.lb_titulo.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_titulo.ForeColor = System.Drawing.Color.White
        Me.lb_titulo.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lb_titulo.Location = New System.Drawing.Point(4, 8)
        Me.lb_titulo.Name = "lb_titulo"
        Me.lb_titulo.Size = New System.Drawing.Size(825, 24)
        Me.lb_titulo.TabIndex = 370
        Me.lb_titulo.Text = "CUMPLIMIENTO DB-SE (SEGURIDAD ESTRUCTURAL)"
        Me.lb_titulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.progressCaracteristicas.PasosTotales = 2
        Me.progressCaracteristicas.PosicionActual = 1
        Me.progressCaracteristicas.RadioDeLaEsquina = CType(4, Byte)
        Me.progressCaracteristicas.Size = New System.Drawing.Size(809, 20)
        Me.progressCaracteristicas.TabIndex = 372
        '
        'Groupb3
        '
        Me.Groupb3.BackColor = System.Drawing.Color.White
        Me.Groupb3.BorderColor = System.Drawing.Color.Black
        Me.Groupb3.Controls.Add(Me.TPanel_P02_01_03)
        Me.Groupb3.Controls.Add(Me.TPanel_P02_01_01)
        Me.Groupb3.Controls.Add(Me.TPanel_P02_01)
        Me.Groupb3.Controls.Add(Me.TPanel_P02_01_02)
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        End Sub
    End Class
