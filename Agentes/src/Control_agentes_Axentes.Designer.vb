<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Control_agentes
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

    Friend WithEvents Lbl_nome_zona_de_risco_especial As System.Windows.Forms.Label
    Friend WithEvents Panel_01 As System.Windows.Forms.Panel
    Friend WithEvents pnl_principal As System.Windows.Forms.Panel
    Friend WithEvents TPanel_tipos_axentes As controles.TransPanel
    Friend WithEvents ck_AxenteLOE_9 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_AxenteLOE_8 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_AxenteLOE_7 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_AxenteLOE_6 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_AxenteLOE_5 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_AxenteLOE_4 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_AxenteLOE_3 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_AxenteLOE_2 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_AxenteLOE_1 As System.Windows.Forms.CheckBox
    Friend WithEvents WinRoundPanel1 As controles.PanelRedondeado
    Friend WithEvents Btn_importar As System.Windows.Forms.Button
    Friend WithEvents Btn_eliminar As System.Windows.Forms.Button
    Friend WithEvents Btn_editar As System.Windows.Forms.Button
    Friend WithEvents Btn_crear As System.Windows.Forms.Button
    Friend WithEvents Control_info_imagen_08 As controles.Control_info_imagen
    Friend WithEvents Control_info_imagen_07 As controles.Control_info_imagen
    Friend WithEvents Control_info_imagen_09 As controles.Control_info_imagen
    Friend WithEvents Control_info_imagen_05 As controles.Control_info_imagen
    Friend WithEvents Control_info_imagen_03 As controles.Control_info_imagen
    Friend WithEvents Control_info_imagen_02 As controles.Control_info_imagen
    Friend WithEvents Control_info_imagen_06 As controles.Control_info_imagen
    Friend WithEvents Control_info_imagen_04 As controles.Control_info_imagen
    Friend WithEvents Control_info_imagen_01 As controles.Control_info_imagen
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Puede modificarse usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Control_agentes))
        Me.Lbl_nome_zona_de_risco_especial = New System.Windows.Forms.Label
        Me.pnl_principal = New System.Windows.Forms.Panel
        Me.Panel_01 = New System.Windows.Forms.Panel
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.WinRoundPanel1 = New controles.PanelRedondeado
        Me.Btn_importar = New System.Windows.Forms.Button
        Me.Btn_eliminar = New System.Windows.Forms.Button
        Me.Btn_editar = New System.Windows.Forms.Button
        Me.Btn_crear = New System.Windows.Forms.Button
        Me.TPanel_tipos_axentes = New controles.TransPanel(Me.components)
        Me.Label2 = New System.Windows.Forms.Label
        Me.Control_info_imagen_07 = New controles.Control_info_imagen
        Me.Control_info_imagen_08 = New controles.Control_info_imagen
        Me.Control_info_imagen_09 = New controles.Control_info_imagen
        Me.Control_info_imagen_05 = New controles.Control_info_imagen
        Me.Control_info_imagen_03 = New controles.Control_info_imagen
        Me.Control_info_imagen_02 = New controles.Control_info_imagen
        Me.Control_info_imagen_06 = New controles.Control_info_imagen
        Me.Control_info_imagen_04 = New controles.Control_info_imagen
        Me.Control_info_imagen_01 = New controles.Control_info_imagen
        Me.ck_AxenteLOE_9 = New System.Windows.Forms.CheckBox
        Me.ck_AxenteLOE_8 = New System.Windows.Forms.CheckBox
        Me.ck_AxenteLOE_7 = New System.Windows.Forms.CheckBox
        Me.ck_AxenteLOE_6 = New System.Windows.Forms.CheckBox
        Me.ck_AxenteLOE_5 = New System.Windows.Forms.CheckBox
        Me.ck_AxenteLOE_4 = New System.Windows.Forms.CheckBox
        Me.ck_AxenteLOE_3 = New System.Windows.Forms.CheckBox
        Me.ck_AxenteLOE_2 = New System.Windows.Forms.CheckBox
        Me.ck_AxenteLOE_1 = New System.Windows.Forms.CheckBox
        Me.Panel_01.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.WinRoundPanel1.SuspendLayout()
        Me.TPanel_tipos_axentes.SuspendLayout()
        Me.SuspendLayout()
        '
        'Lbl_nome_zona_de_risco_especial
        '
        Me.Lbl_nome_zona_de_risco_especial.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_nome_zona_de_risco_especial.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_nome_zona_de_risco_especial.ForeColor = System.Drawing.Color.Black
        Me.Lbl_nome_zona_de_risco_especial.Location = New System.Drawing.Point(0, 0)
        Me.Lbl_nome_zona_de_risco_especial.Name = "Lbl_nome_zona_de_risco_especial"
        Me.Lbl_nome_zona_de_risco_especial.Size = New System.Drawing.Size(392, 30)
        Me.Lbl_nome_zona_de_risco_especial.TabIndex = 0
        Me.Lbl_nome_zona_de_risco_especial.Text = "Agente"
        Me.Lbl_nome_zona_de_risco_especial.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnl_principal
        '
        Me.pnl_principal.AutoScroll = True
        Me.pnl_principal.Location = New System.Drawing.Point(0, 34)
        Me.pnl_principal.Name = "pnl_principal"
        Me.pnl_principal.Size = New System.Drawing.Size(408, 331)
        Me.pnl_principal.TabIndex = 2
        '
        'Panel_01
        '
        Me.Panel_01.BackColor = System.Drawing.Color.White
        Me.Panel_01.Controls.Add(Me.Panel1)
        Me.Panel_01.Controls.Add(Me.WinRoundPanel1)
        Me.Panel_01.Controls.Add(Me.TPanel_tipos_axentes)
        Me.Panel_01.Location = New System.Drawing.Point(2, 0)
        Me.Panel_01.Name = "Panel_01"
        Me.Panel_01.Size = New System.Drawing.Size(802, 436)
        Me.Panel_01.TabIndex = 99
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.Controls.Add(Me.Lbl_nome_zona_de_risco_especial)
        Me.Panel1.Controls.Add(Me.pnl_principal)
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(412, 367)
        Me.Panel1.TabIndex = 102
        '
        'WinRoundPanel1
        '
        Me.WinRoundPanel1.AnchoBorde = 1
        Me.WinRoundPanel1.BackColor = System.Drawing.Color.Transparent
        Me.WinRoundPanel1.Controls.Add(Me.Btn_importar)
        Me.WinRoundPanel1.Controls.Add(Me.Btn_eliminar)
        Me.WinRoundPanel1.Controls.Add(Me.Btn_editar)
        Me.WinRoundPanel1.Controls.Add(Me.Btn_crear)
        Me.WinRoundPanel1.CorBorde = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.WinRoundPanel1.CorFondo = System.Drawing.Color.FromArgb(CType(CType(162, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.WinRoundPanel1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinRoundPanel1.Location = New System.Drawing.Point(0, 390)
        Me.WinRoundPanel1.Name = "WinRoundPanel1"
        Me.WinRoundPanel1.RadioOO = 4
        Me.WinRoundPanel1.RadioOY = 4
        Me.WinRoundPanel1.RadioXO = 4
        Me.WinRoundPanel1.RadioXY = 4
        Me.WinRoundPanel1.Size = New System.Drawing.Size(786, 36)
        Me.WinRoundPanel1.TabIndex = 101
        '
        'Btn_importar
        '
        Me.Btn_importar.BackColor = System.Drawing.Color.White
        Me.Btn_importar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_importar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_importar.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_importar.Location = New System.Drawing.Point(414, 6)
        Me.Btn_importar.Name = "Btn_importar"
        Me.Btn_importar.Size = New System.Drawing.Size(366, 24)
        Me.Btn_importar.TabIndex = 17
        Me.Btn_importar.Text = "Importa agente para la obra de la base de datos del estudio"
        '
        'Btn_eliminar
        '
        Me.Btn_eliminar.BackColor = System.Drawing.Color.White
        Me.Btn_eliminar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_eliminar.Enabled = False
        Me.Btn_eliminar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_eliminar.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_eliminar.Location = New System.Drawing.Point(278, 6)
        Me.Btn_eliminar.Name = "Btn_eliminar"
        Me.Btn_eliminar.Size = New System.Drawing.Size(130, 24)
        Me.Btn_eliminar.TabIndex = 11
        Me.Btn_eliminar.Text = "Eliminar agente"
        '
        'Btn_editar
        '
        Me.Btn_editar.BackColor = System.Drawing.Color.White
        Me.Btn_editar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_editar.Enabled = False
        Me.Btn_editar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_editar.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_editar.Location = New System.Drawing.Point(142, 6)
        Me.Btn_editar.Name = "Btn_editar"
        Me.Btn_editar.Size = New System.Drawing.Size(130, 24)
        Me.Btn_editar.TabIndex = 16
        Me.Btn_editar.Text = "Editar agente"
        '
        'Btn_crear
        '
        Me.Btn_crear.BackColor = System.Drawing.Color.White
        Me.Btn_crear.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_crear.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_crear.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_crear.Location = New System.Drawing.Point(6, 6)
        Me.Btn_crear.Name = "Btn_crear"
        Me.Btn_crear.Size = New System.Drawing.Size(130, 24)
        Me.Btn_crear.TabIndex = 15
        Me.Btn_crear.Text = "Crear agente"
        '
        'TPanel_tipos_axentes
        '
        Me.TPanel_tipos_axentes.Alto_fijo = 367
        Me.TPanel_tipos_axentes.Ancho_fijo = 328
        Me.TPanel_tipos_axentes.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_tipos_axentes.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TPanel_tipos_axentes.Controls.Add(Me.Label2)
        Me.TPanel_tipos_axentes.Controls.Add(Me.Control_info_imagen_07)
        Me.TPanel_tipos_axentes.Controls.Add(Me.Control_info_imagen_08)
        Me.TPanel_tipos_axentes.Controls.Add(Me.Control_info_imagen_09)
        Me.TPanel_tipos_axentes.Controls.Add(Me.Control_info_imagen_05)
        Me.TPanel_tipos_axentes.Controls.Add(Me.Control_info_imagen_03)
        Me.TPanel_tipos_axentes.Controls.Add(Me.Control_info_imagen_02)
        Me.TPanel_tipos_axentes.Controls.Add(Me.Control_info_imagen_06)
        Me.TPanel_tipos_axentes.Controls.Add(Me.Control_info_imagen_04)
        Me.TPanel_tipos_axentes.Controls.Add(Me.Control_info_imagen_01)
        Me.TPanel_tipos_axentes.Controls.Add(Me.ck_AxenteLOE_9)
        Me.TPanel_tipos_axentes.Controls.Add(Me.ck_AxenteLOE_8)
        Me.TPanel_tipos_axentes.Controls.Add(Me.ck_AxenteLOE_7)
        Me.TPanel_tipos_axentes.Controls.Add(Me.ck_AxenteLOE_6)
        Me.TPanel_tipos_axentes.Controls.Add(Me.ck_AxenteLOE_5)
        Me.TPanel_tipos_axentes.Controls.Add(Me.ck_AxenteLOE_4)
        Me.TPanel_tipos_axentes.Controls.Add(Me.ck_AxenteLOE_3)
        Me.TPanel_tipos_axentes.Controls.Add(Me.ck_AxenteLOE_2)
        Me.TPanel_tipos_axentes.Controls.Add(Me.ck_AxenteLOE_1)
        Me.TPanel_tipos_axentes.DATO10 = Nothing
        Me.TPanel_tipos_axentes.DATO11 = Nothing
        Me.TPanel_tipos_axentes.DATO11a = Nothing
        Me.TPanel_tipos_axentes.DATO12 = Nothing
        Me.TPanel_tipos_axentes.DATO3 = Nothing
        Me.TPanel_tipos_axentes.DATO8 = Nothing
        Me.TPanel_tipos_axentes.DATO9 = Nothing
        Me.TPanel_tipos_axentes.Location = New System.Drawing.Point(458, 0)
        Me.TPanel_tipos_axentes.Name = "TPanel_tipos_axentes"
        Me.TPanel_tipos_axentes.Size = New System.Drawing.Size(328, 367)
        Me.TPanel_tipos_axentes.TabIndex = 100
        Me.TPanel_tipos_axentes.Visible = False
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(-1, -1)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(330, 30)
        Me.Label2.TabIndex = 389
        Me.Label2.Text = "Tipo de agente"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Control_info_imagen_07
        '
        Me.Control_info_imagen_07.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_info_imagen_07.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_info_imagen_07.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_info_imagen_07.Imaxe = CType(resources.GetObject("Control_info_imagen_07.Imaxe"), System.Drawing.Image)
        Me.Control_info_imagen_07.Imaxe_informacion = CType(resources.GetObject("Control_info_imagen_07.Imaxe_informacion"), System.Drawing.Image)
        Me.Control_info_imagen_07.Imaxe_sobre = CType(resources.GetObject("Control_info_imagen_07.Imaxe_sobre"), System.Drawing.Image)
        Me.Control_info_imagen_07.Location = New System.Drawing.Point(296, 252)
        Me.Control_info_imagen_07.Name = "Control_info_imagen_07"
        Me.Control_info_imagen_07.Size = New System.Drawing.Size(26, 26)
        Me.Control_info_imagen_07.TabIndex = 387
        '
        'Control_info_imagen_08
        '
        Me.Control_info_imagen_08.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_info_imagen_08.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_info_imagen_08.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_info_imagen_08.Imaxe = CType(resources.GetObject("Control_info_imagen_08.Imaxe"), System.Drawing.Image)
        Me.Control_info_imagen_08.Imaxe_informacion = CType(resources.GetObject("Control_info_imagen_08.Imaxe_informacion"), System.Drawing.Image)
        Me.Control_info_imagen_08.Imaxe_sobre = CType(resources.GetObject("Control_info_imagen_08.Imaxe_sobre"), System.Drawing.Image)
        Me.Control_info_imagen_08.Location = New System.Drawing.Point(296, 286)
        Me.Control_info_imagen_08.Name = "Control_info_imagen_08"
        Me.Control_info_imagen_08.Size = New System.Drawing.Size(26, 26)
        Me.Control_info_imagen_08.TabIndex = 388
        '
        'Control_info_imagen_09
        '
        Me.Control_info_imagen_09.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_info_imagen_09.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_info_imagen_09.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_info_imagen_09.Imaxe = CType(resources.GetObject("Control_info_imagen_09.Imaxe"), System.Drawing.Image)
        Me.Control_info_imagen_09.Imaxe_informacion = CType(resources.GetObject("Control_info_imagen_09.Imaxe_informacion"), System.Drawing.Image)
        Me.Control_info_imagen_09.Imaxe_sobre = CType(resources.GetObject("Control_info_imagen_09.Imaxe_sobre"), System.Drawing.Image)
        Me.Control_info_imagen_09.Location = New System.Drawing.Point(296, 320)
        Me.Control_info_imagen_09.Name = "Control_info_imagen_09"
        Me.Control_info_imagen_09.Size = New System.Drawing.Size(26, 26)
        Me.Control_info_imagen_09.TabIndex = 386
        '
        'Control_info_imagen_05
        '
        Me.Control_info_imagen_05.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_info_imagen_05.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_info_imagen_05.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_info_imagen_05.Imaxe = CType(resources.GetObject("Control_info_imagen_05.Imaxe"), System.Drawing.Image)
        Me.Control_info_imagen_05.Imaxe_informacion = CType(resources.GetObject("Control_info_imagen_05.Imaxe_informacion"), System.Drawing.Image)
        Me.Control_info_imagen_05.Imaxe_sobre = CType(resources.GetObject("Control_info_imagen_05.Imaxe_sobre"), System.Drawing.Image)
        Me.Control_info_imagen_05.Location = New System.Drawing.Point(296, 184)
        Me.Control_info_imagen_05.Name = "Control_info_imagen_05"
        Me.Control_info_imagen_05.Size = New System.Drawing.Size(26, 26)
        Me.Control_info_imagen_05.TabIndex = 384
        '
        'Control_info_imagen_03
        '
        Me.Control_info_imagen_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_info_imagen_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_info_imagen_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_info_imagen_03.Imaxe = CType(resources.GetObject("Control_info_imagen_03.Imaxe"), System.Drawing.Image)
        Me.Control_info_imagen_03.Imaxe_informacion = CType(resources.GetObject("Control_info_imagen_03.Imaxe_informacion"), System.Drawing.Image)
        Me.Control_info_imagen_03.Imaxe_sobre = CType(resources.GetObject("Control_info_imagen_03.Imaxe_sobre"), System.Drawing.Image)
        Me.Control_info_imagen_03.Location = New System.Drawing.Point(296, 116)
        Me.Control_info_imagen_03.Name = "Control_info_imagen_03"
        Me.Control_info_imagen_03.Size = New System.Drawing.Size(26, 26)
        Me.Control_info_imagen_03.TabIndex = 383
        '
        'Control_info_imagen_02
        '
        Me.Control_info_imagen_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_info_imagen_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_info_imagen_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_info_imagen_02.Imaxe = CType(resources.GetObject("Control_info_imagen_02.Imaxe"), System.Drawing.Image)
        Me.Control_info_imagen_02.Imaxe_informacion = CType(resources.GetObject("Control_info_imagen_02.Imaxe_informacion"), System.Drawing.Image)
        Me.Control_info_imagen_02.Imaxe_sobre = CType(resources.GetObject("Control_info_imagen_02.Imaxe_sobre"), System.Drawing.Image)
        Me.Control_info_imagen_02.Location = New System.Drawing.Point(296, 82)
        Me.Control_info_imagen_02.Name = "Control_info_imagen_02"
        Me.Control_info_imagen_02.Size = New System.Drawing.Size(26, 26)
        Me.Control_info_imagen_02.TabIndex = 382
        '
        'Control_info_imagen_06
        '
        Me.Control_info_imagen_06.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_info_imagen_06.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_info_imagen_06.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_info_imagen_06.Imaxe = CType(resources.GetObject("Control_info_imagen_06.Imaxe"), System.Drawing.Image)
        Me.Control_info_imagen_06.Imaxe_informacion = CType(resources.GetObject("Control_info_imagen_06.Imaxe_informacion"), System.Drawing.Image)
        Me.Control_info_imagen_06.Imaxe_sobre = CType(resources.GetObject("Control_info_imagen_06.Imaxe_sobre"), System.Drawing.Image)
        Me.Control_info_imagen_06.Location = New System.Drawing.Point(296, 218)
        Me.Control_info_imagen_06.Name = "Control_info_imagen_06"
        Me.Control_info_imagen_06.Size = New System.Drawing.Size(26, 26)
        Me.Control_info_imagen_06.TabIndex = 381
        '
        'Control_info_imagen_04
        '
        Me.Control_info_imagen_04.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_info_imagen_04.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_info_imagen_04.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_info_imagen_04.Imaxe = CType(resources.GetObject("Control_info_imagen_04.Imaxe"), System.Drawing.Image)
        Me.Control_info_imagen_04.Imaxe_informacion = CType(resources.GetObject("Control_info_imagen_04.Imaxe_informacion"), System.Drawing.Image)
        Me.Control_info_imagen_04.Imaxe_sobre = CType(resources.GetObject("Control_info_imagen_04.Imaxe_sobre"), System.Drawing.Image)
        Me.Control_info_imagen_04.Location = New System.Drawing.Point(296, 150)
        Me.Control_info_imagen_04.Name = "Control_info_imagen_04"
        Me.Control_info_imagen_04.Size = New System.Drawing.Size(26, 26)
        Me.Control_info_imagen_04.TabIndex = 380
        '
        'Control_info_imagen_01
        '
        Me.Control_info_imagen_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_info_imagen_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_info_imagen_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_info_imagen_01.Imaxe = CType(resources.GetObject("Control_info_imagen_01.Imaxe"), System.Drawing.Image)
        Me.Control_info_imagen_01.Imaxe_informacion = CType(resources.GetObject("Control_info_imagen_01.Imaxe_informacion"), System.Drawing.Image)
        Me.Control_info_imagen_01.Imaxe_sobre = CType(resources.GetObject("Control_info_imagen_01.Imaxe_sobre"), System.Drawing.Image)
        Me.Control_info_imagen_01.Location = New System.Drawing.Point(296, 48)
        Me.Control_info_imagen_01.Name = "Control_info_imagen_01"
        Me.Control_info_imagen_01.Size = New System.Drawing.Size(26, 26)
        Me.Control_info_imagen_01.TabIndex = 379
        '
        'ck_AxenteLOE_9
        '
        Me.ck_AxenteLOE_9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ck_AxenteLOE_9.Location = New System.Drawing.Point(8, 320)
        Me.ck_AxenteLOE_9.Name = "ck_AxenteLOE_9"
        Me.ck_AxenteLOE_9.Size = New System.Drawing.Size(290, 26)
        Me.ck_AxenteLOE_9.TabIndex = 369
        Me.ck_AxenteLOE_9.Text = "Otro tipo de agente"
        '
        'ck_AxenteLOE_8
        '
        Me.ck_AxenteLOE_8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ck_AxenteLOE_8.Location = New System.Drawing.Point(8, 286)
        Me.ck_AxenteLOE_8.Name = "ck_AxenteLOE_8"
        Me.ck_AxenteLOE_8.Size = New System.Drawing.Size(290, 26)
        Me.ck_AxenteLOE_8.TabIndex = 368
        Me.ck_AxenteLOE_8.Text = "Propietario o usuario"
        '
        'ck_AxenteLOE_7
        '
        Me.ck_AxenteLOE_7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ck_AxenteLOE_7.Location = New System.Drawing.Point(8, 252)
        Me.ck_AxenteLOE_7.Name = "ck_AxenteLOE_7"
        Me.ck_AxenteLOE_7.Size = New System.Drawing.Size(290, 26)
        Me.ck_AxenteLOE_7.TabIndex = 367
        Me.ck_AxenteLOE_7.Text = "Suministrador de productos"
        '
        'ck_AxenteLOE_6
        '
        Me.ck_AxenteLOE_6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ck_AxenteLOE_6.Location = New System.Drawing.Point(8, 218)
        Me.ck_AxenteLOE_6.Name = "ck_AxenteLOE_6"
        Me.ck_AxenteLOE_6.Size = New System.Drawing.Size(290, 26)
        Me.ck_AxenteLOE_6.TabIndex = 366
        Me.ck_AxenteLOE_6.Text = "Entidad o laboratorio de control de calidad"
        '
        'ck_AxenteLOE_5
        '
        Me.ck_AxenteLOE_5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ck_AxenteLOE_5.Location = New System.Drawing.Point(8, 184)
        Me.ck_AxenteLOE_5.Name = "ck_AxenteLOE_5"
        Me.ck_AxenteLOE_5.Size = New System.Drawing.Size(290, 26)
        Me.ck_AxenteLOE_5.TabIndex = 365
        Me.ck_AxenteLOE_5.Text = "Director de ejecución de la obra"
        '
        'ck_AxenteLOE_4
        '
        Me.ck_AxenteLOE_4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ck_AxenteLOE_4.Location = New System.Drawing.Point(8, 150)
        Me.ck_AxenteLOE_4.Name = "ck_AxenteLOE_4"
        Me.ck_AxenteLOE_4.Size = New System.Drawing.Size(290, 26)
        Me.ck_AxenteLOE_4.TabIndex = 364
        Me.ck_AxenteLOE_4.Text = "Director de Obra"
        '
        'ck_AxenteLOE_3
        '
        Me.ck_AxenteLOE_3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ck_AxenteLOE_3.Location = New System.Drawing.Point(8, 116)
        Me.ck_AxenteLOE_3.Name = "ck_AxenteLOE_3"
        Me.ck_AxenteLOE_3.Size = New System.Drawing.Size(290, 26)
        Me.ck_AxenteLOE_3.TabIndex = 363
        Me.ck_AxenteLOE_3.Text = "Constructor"
        '
        'ck_AxenteLOE_2
        '
        Me.ck_AxenteLOE_2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ck_AxenteLOE_2.Location = New System.Drawing.Point(8, 82)
        Me.ck_AxenteLOE_2.Name = "ck_AxenteLOE_2"
        Me.ck_AxenteLOE_2.Size = New System.Drawing.Size(290, 26)
        Me.ck_AxenteLOE_2.TabIndex = 362
        Me.ck_AxenteLOE_2.Text = "Proyectista"
        '
        'ck_AxenteLOE_1
        '
        Me.ck_AxenteLOE_1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ck_AxenteLOE_1.Location = New System.Drawing.Point(8, 48)
        Me.ck_AxenteLOE_1.Name = "ck_AxenteLOE_1"
        Me.ck_AxenteLOE_1.Size = New System.Drawing.Size(290, 26)
        Me.ck_AxenteLOE_1.TabIndex = 361
        Me.ck_AxenteLOE_1.Text = "Promotor"
        '
        'Control_agentes
        '
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.Panel_01)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "Control_agentes"
        Me.Size = New System.Drawing.Size(812, 452)
        Me.Panel_01.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.WinRoundPanel1.ResumeLayout(False)
        Me.TPanel_tipos_axentes.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
