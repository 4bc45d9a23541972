Partial Class Form_Calculo_Termico_Dos_Peches
    Inherits formulario_resx.form_resx

    'Descripción: Dispose invalida al componente formulario.  Utilice Dispose para desechar con claridad todos los recursos que ocupa al componente.  
    'Dispose también debe llamar a Dispose en la clase base.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents WinLabel1 As System.Windows.Forms.Label
    Friend WithEvents WinLabel2 As System.Windows.Forms.Label
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents WinLabel3 As System.Windows.Forms.Label
    Friend WithEvents WinLabel4 As System.Windows.Forms.Label
    Friend WithEvents WinLabel5 As System.Windows.Forms.Label
    Friend WithEvents WinLabel_mat As System.Windows.Forms.Label
    Friend WithEvents txt_nom_mat As System.Windows.Forms.TextBox
    Friend WithEvents WinLabel8 As System.Windows.Forms.Label
    Friend WithEvents WinPanel1 As System.Windows.Forms.Panel
    Friend WithEvents WinLabel10 As System.Windows.Forms.Label
    Friend WithEvents WinLabel11 As System.Windows.Forms.Label
    Friend WithEvents WinPanel2 As System.Windows.Forms.Panel
    Friend WithEvents WinLabel6 As System.Windows.Forms.Label
    Friend WithEvents WinLabel7 As System.Windows.Forms.Label
    Friend WithEvents Control_radio_flat2 As controles.control_radio_flat
    Friend WithEvents Control_radio_flat3 As controles.control_radio_flat
    Friend WithEvents Control_radio_flat4 As controles.control_radio_flat
    Friend WithEvents Control_radio_flat5 As controles.control_radio_flat
    Friend WithEvents Control_combo_flat1 As controles.control_combo_flat
    Friend WithEvents Groupb5 As controles.Groupb
    Friend WithEvents btn_Aceptar As controles.boton_color
    Friend WithEvents btn_textura As controles.boton_color
    Friend WithEvents btn_gardar_material As controles.boton_color
    Friend WithEvents btn_cargar_material As controles.boton_color
    Friend WithEvents btn_cargar_peche As controles.boton_color
    Friend WithEvents btn_gardar_peche As controles.boton_color
    Private WithEvents pnl_Grafico_Dos_Peches As controles.PanelGraficoPeches
    Friend WithEvents gbx_Posicion_del_Cerramiento As controles.Groupb
    Friend WithEvents gbx_Material As controles.Groupb
    Friend WithEvents Control_radio_flat1 As controles.control_radio_flat
    Friend WithEvents pnl_color As System.Windows.Forms.Panel
    Friend WithEvents gbx_Situacion_del_Cerramiento As controles.Groupb
    Friend WithEvents lbl_nome_peche As System.Windows.Forms.TextBox
    Friend WithEvents txt_espesor As System.Windows.Forms.TextBox
    Friend WithEvents txt_conductividad_material As System.Windows.Forms.TextBox
    Friend WithEvents txt_resistividad_material As System.Windows.Forms.TextBox
    Friend WithEvents lb_info_resistividad As System.Windows.Forms.Label
    Friend WithEvents img_info_resistividad As System.Windows.Forms.PictureBox
    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_Calculo_Termico_Dos_Peches))
        Me.pnl_Grafico_Dos_Peches = New controles.PanelGraficoPeches
        Me.btn_textura = New controles.boton_color
        Me.btn_cargar_material = New controles.boton_color
        Me.btn_gardar_material = New controles.boton_color
        Me.txt_espesor = New System.Windows.Forms.TextBox
        Me.WinLabel1 = New System.Windows.Forms.Label
        Me.WinLabel2 = New System.Windows.Forms.Label
        Me.txt_conductividad_material = New System.Windows.Forms.TextBox
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog
        Me.txt_resistividad_material = New System.Windows.Forms.TextBox
        Me.WinLabel3 = New System.Windows.Forms.Label
        Me.WinLabel4 = New System.Windows.Forms.Label
        Me.WinLabel5 = New System.Windows.Forms.Label
        Me.WinLabel_mat = New System.Windows.Forms.Label
        Me.txt_nom_mat = New System.Windows.Forms.TextBox
        Me.lbl_nome_peche = New System.Windows.Forms.TextBox
        Me.WinLabel8 = New System.Windows.Forms.Label
        Me.WinPanel2 = New System.Windows.Forms.Panel
        Me.pnl_color = New System.Windows.Forms.Panel
        Me.WinPanel1 = New System.Windows.Forms.Panel
        Me.WinLabel10 = New System.Windows.Forms.Label
        Me.WinLabel11 = New System.Windows.Forms.Label
        Me.gbx_Material = New controles.Groupb
        Me.btn_Aceptar = New controles.boton_color
        Me.WinLabel6 = New System.Windows.Forms.Label
        Me.WinLabel7 = New System.Windows.Forms.Label
        Me.gbx_Posicion_del_Cerramiento = New controles.Groupb
        Me.Control_radio_flat3 = New controles.control_radio_flat
        Me.Control_radio_flat2 = New controles.control_radio_flat
        Me.Control_radio_flat1 = New controles.control_radio_flat
        Me.gbx_Situacion_del_Cerramiento = New controles.Groupb
        Me.Control_radio_flat5 = New controles.control_radio_flat
        Me.Control_radio_flat4 = New controles.control_radio_flat
        Me.Control_combo_flat1 = New controles.control_combo_flat
        Me.Groupb5 = New controles.Groupb
        Me.btn_cargar_peche = New controles.boton_color
        Me.btn_gardar_peche = New controles.boton_color
        Me.lb_info_resistividad = New System.Windows.Forms.Label
        Me.img_info_resistividad = New System.Windows.Forms.PictureBox
        Me.WinPanel2.SuspendLayout()
        Me.WinPanel1.SuspendLayout()
        Me.gbx_Material.SuspendLayout()
        Me.gbx_Posicion_del_Cerramiento.SuspendLayout()
        Me.gbx_Situacion_del_Cerramiento.SuspendLayout()
        Me.Groupb5.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnl_Grafico_Dos_Peches
        '
        Me.pnl_Grafico_Dos_Peches.BackColor = System.Drawing.Color.White
        Me.pnl_Grafico_Dos_Peches.Hr_int = CType(0, Double)
        Me.pnl_Grafico_Dos_Peches.Location = New System.Drawing.Point(0, 0)
        Me.pnl_Grafico_Dos_Peches.Name = "pnl_Grafico_Dos_Peches"
        Me.pnl_Grafico_Dos_Peches.PanelVacio = True
        Me.pnl_Grafico_Dos_Peches.Size = New System.Drawing.Size(620, 420)
        Me.pnl_Grafico_Dos_Peches.TabIndex = 51
        Me.pnl_Grafico_Dos_Peches.UnidadeTermica = Tipos_de_datos.Enumerados.unidades_termicas.Imperial
        '
        'btn_textura
        '
        Me.btn_textura.ActiveBackColor = System.Drawing.Color.LightGray
        Me.btn_textura.ActiveBorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.btn_textura.ActiveFontColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.btn_textura.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.btn_textura.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_textura.CursorDesenabled = System.Windows.Forms.Cursors.Default
        Me.btn_textura.CursorEnabled = System.Windows.Forms.Cursors.Hand
        Me.btn_textura.DesanebledBackColor = System.Drawing.Color.White
        Me.btn_textura.DesanebledFontColor = System.Drawing.Color.LightGray
        Me.btn_textura.DesenabledBorderColor = System.Drawing.Color.LightGray
        Me.btn_textura.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_textura.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.btn_textura.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.btn_textura.InactiveBackColor = System.Drawing.Color.White
        Me.btn_textura.InactiveBorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.btn_textura.InactiveFontColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.btn_textura.Location = New System.Drawing.Point(4, 158)
        Me.btn_textura.Name = "btn_textura"
        Me.btn_textura.Size = New System.Drawing.Size(168, 20)
        Me.btn_textura.TabIndex = 3
        Me.btn_textura.Text = "Textura"
        Me.btn_textura.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btn_cargar_material
        '
        Me.btn_cargar_material.ActiveBackColor = System.Drawing.Color.LightGray
        Me.btn_cargar_material.ActiveBorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.btn_cargar_material.ActiveFontColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.btn_cargar_material.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.btn_cargar_material.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_cargar_material.CursorDesenabled = System.Windows.Forms.Cursors.Default
        Me.btn_cargar_material.CursorEnabled = System.Windows.Forms.Cursors.Hand
        Me.btn_cargar_material.DesanebledBackColor = System.Drawing.Color.White
        Me.btn_cargar_material.DesanebledFontColor = System.Drawing.Color.LightGray
        Me.btn_cargar_material.DesenabledBorderColor = System.Drawing.Color.LightGray
        Me.btn_cargar_material.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_cargar_material.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.btn_cargar_material.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.btn_cargar_material.InactiveBackColor = System.Drawing.Color.White
        Me.btn_cargar_material.InactiveBorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.btn_cargar_material.InactiveFontColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.btn_cargar_material.Location = New System.Drawing.Point(93, 276)
        Me.btn_cargar_material.Name = "btn_cargar_material"
        Me.btn_cargar_material.Size = New System.Drawing.Size(92, 20)
        Me.btn_cargar_material.TabIndex = 4
        Me.btn_cargar_material.Text = "Cargar "
        Me.btn_cargar_material.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btn_gardar_material
        '
        Me.btn_gardar_material.ActiveBackColor = System.Drawing.Color.LightGray
        Me.btn_gardar_material.ActiveBorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.btn_gardar_material.ActiveFontColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.btn_gardar_material.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.btn_gardar_material.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_gardar_material.CursorDesenabled = System.Windows.Forms.Cursors.Default
        Me.btn_gardar_material.CursorEnabled = System.Windows.Forms.Cursors.Hand
        Me.btn_gardar_material.DesanebledBackColor = System.Drawing.Color.White
        Me.btn_gardar_material.DesanebledFontColor = System.Drawing.Color.LightGray
        Me.btn_gardar_material.DesenabledBorderColor = System.Drawing.Color.LightGray
        Me.btn_gardar_material.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_gardar_material.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.btn_gardar_material.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.btn_gardar_material.InactiveBackColor = System.Drawing.Color.White
        Me.btn_gardar_material.InactiveBorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.btn_gardar_material.InactiveFontColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.btn_gardar_material.Location = New System.Drawing.Point(4, 276)
        Me.btn_gardar_material.Name = "btn_gardar_material"
        Me.btn_gardar_material.Size = New System.Drawing.Size(88, 20)
        Me.btn_gardar_material.TabIndex = 5
        Me.btn_gardar_material.Text = "Gardar"
        Me.btn_gardar_material.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt_espesor
        '
        Me.txt_espesor.BackColor = System.Drawing.Color.White
        Me.txt_espesor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_espesor.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txt_espesor.ForeColor = System.Drawing.Color.Black
        Me.txt_espesor.Location = New System.Drawing.Point(128, 48)
        Me.txt_espesor.Name = "txt_espesor"
        Me.txt_espesor.Size = New System.Drawing.Size(40, 24)
        Me.txt_espesor.TabIndex = 6
        Me.txt_espesor.Text = "0"
        Me.txt_espesor.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'WinLabel1
        '
        Me.WinLabel1.BackColor = System.Drawing.SystemColors.Control
        Me.WinLabel1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinLabel1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.WinLabel1.Location = New System.Drawing.Point(8, 216)
        Me.WinLabel1.Name = "WinLabel1"
        Me.WinLabel1.Size = New System.Drawing.Size(172, 24)
        Me.WinLabel1.TabIndex = 7
        '
        'WinLabel2
        '
        Me.WinLabel2.BackColor = System.Drawing.Color.White
        Me.WinLabel2.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinLabel2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.WinLabel2.Location = New System.Drawing.Point(232, 432)
        Me.WinLabel2.Name = "WinLabel2"
        Me.WinLabel2.Size = New System.Drawing.Size(112, 20)
        Me.WinLabel2.TabIndex = 9
        Me.WinLabel2.Text = "Número de capas"
        '
        'txt_conductividad_material
        '
        Me.txt_conductividad_material.BackColor = System.Drawing.Color.White
        Me.txt_conductividad_material.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_conductividad_material.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txt_conductividad_material.ForeColor = System.Drawing.Color.Black
        Me.txt_conductividad_material.Location = New System.Drawing.Point(128, 85)
        Me.txt_conductividad_material.Name = "txt_conductividad_material"
        Me.txt_conductividad_material.Size = New System.Drawing.Size(40, 24)
        Me.txt_conductividad_material.TabIndex = 20
        Me.txt_conductividad_material.Text = "0"
        Me.txt_conductividad_material.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_resistividad_material
        '
        Me.txt_resistividad_material.BackColor = System.Drawing.Color.White
        Me.txt_resistividad_material.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_resistividad_material.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txt_resistividad_material.ForeColor = System.Drawing.Color.Black
        Me.txt_resistividad_material.Location = New System.Drawing.Point(128, 122)
        Me.txt_resistividad_material.Name = "txt_resistividad_material"
        Me.txt_resistividad_material.Size = New System.Drawing.Size(40, 24)
        Me.txt_resistividad_material.TabIndex = 21
        Me.txt_resistividad_material.Text = ""
        Me.txt_resistividad_material.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'WinLabel3
        '
        Me.WinLabel3.BackColor = System.Drawing.Color.White
        Me.WinLabel3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinLabel3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.WinLabel3.Location = New System.Drawing.Point(8, 55)
        Me.WinLabel3.Name = "WinLabel3"
        Me.WinLabel3.Size = New System.Drawing.Size(112, 24)
        Me.WinLabel3.TabIndex = 22
        Me.WinLabel3.Text = "Espesor:"
        '
        'WinLabel4
        '
        Me.WinLabel4.BackColor = System.Drawing.Color.White
        Me.WinLabel4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinLabel4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.WinLabel4.Location = New System.Drawing.Point(8, 83)
        Me.WinLabel4.Name = "WinLabel4"
        Me.WinLabel4.Size = New System.Drawing.Size(112, 29)
        Me.WinLabel4.TabIndex = 23
        Me.WinLabel4.Text = "Coef. Conductividad:"
        '
        'WinLabel5
        '
        Me.WinLabel5.BackColor = System.Drawing.Color.White
        Me.WinLabel5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinLabel5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.WinLabel5.Location = New System.Drawing.Point(8, 120)
        Me.WinLabel5.Name = "WinLabel5"
        Me.WinLabel5.Size = New System.Drawing.Size(120, 29)
        Me.WinLabel5.TabIndex = 24
        Me.WinLabel5.Text = "Coef. Resistividad:"
        '
        'WinLabel_mat
        '
        Me.WinLabel_mat.BackColor = System.Drawing.Color.White
        Me.WinLabel_mat.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinLabel_mat.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.WinLabel_mat.Location = New System.Drawing.Point(8, 15)
        Me.WinLabel_mat.Name = "WinLabel_mat"
        Me.WinLabel_mat.Size = New System.Drawing.Size(64, 24)
        Me.WinLabel_mat.TabIndex = 25
        Me.WinLabel_mat.Text = "Nombre:"
        '
        'txt_nom_mat
        '
        Me.txt_nom_mat.BackColor = System.Drawing.Color.White
        Me.txt_nom_mat.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_nom_mat.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_nom_mat.ForeColor = System.Drawing.Color.Black
        Me.txt_nom_mat.Location = New System.Drawing.Point(64, 8)
        Me.txt_nom_mat.Multiline = True
        Me.txt_nom_mat.Name = "txt_nom_mat"
        Me.txt_nom_mat.Size = New System.Drawing.Size(110, 24)
        Me.txt_nom_mat.TabIndex = 26
        Me.txt_nom_mat.TabStop = False
        Me.txt_nom_mat.Text = ""
        '
        'lbl_nome_peche
        '
        Me.lbl_nome_peche.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.lbl_nome_peche.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_nome_peche.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.lbl_nome_peche.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl_nome_peche.Location = New System.Drawing.Point(140, 14)
        Me.lbl_nome_peche.Multiline = True
        Me.lbl_nome_peche.Name = "lbl_nome_peche"
        Me.lbl_nome_peche.Size = New System.Drawing.Size(348, 20)
        Me.lbl_nome_peche.TabIndex = 32
        Me.lbl_nome_peche.TabStop = False
        Me.lbl_nome_peche.Text = ""
        '
        'WinLabel8
        '
        Me.WinLabel8.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.WinLabel8.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinLabel8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.WinLabel8.Location = New System.Drawing.Point(8, 16)
        Me.WinLabel8.Name = "WinLabel8"
        Me.WinLabel8.Size = New System.Drawing.Size(136, 20)
        Me.WinLabel8.TabIndex = 31
        Me.WinLabel8.Text = "Cerramiento actual:"
        '
        'WinPanel2
        '
        Me.WinPanel2.Controls.Add(Me.pnl_color)
        Me.WinPanel2.Controls.Add(Me.btn_textura)
        Me.WinPanel2.Controls.Add(Me.WinLabel1)
        Me.WinPanel2.Controls.Add(Me.txt_resistividad_material)
        Me.WinPanel2.Controls.Add(Me.txt_espesor)
        Me.WinPanel2.Controls.Add(Me.WinLabel3)
        Me.WinPanel2.Controls.Add(Me.txt_conductividad_material)
        Me.WinPanel2.Controls.Add(Me.WinLabel4)
        Me.WinPanel2.Controls.Add(Me.WinLabel5)
        Me.WinPanel2.Controls.Add(Me.txt_nom_mat)
        Me.WinPanel2.Controls.Add(Me.WinLabel_mat)
        Me.WinPanel2.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinPanel2.ForeColor = System.Drawing.Color.Black
        Me.WinPanel2.Location = New System.Drawing.Point(4, 24)
        Me.WinPanel2.Name = "WinPanel2"
        Me.WinPanel2.Size = New System.Drawing.Size(180, 248)
        Me.WinPanel2.TabIndex = 27
        '
        'pnl_color
        '
        Me.pnl_color.Location = New System.Drawing.Point(12, 180)
        Me.pnl_color.Name = "pnl_color"
        Me.pnl_color.Size = New System.Drawing.Size(156, 24)
        Me.pnl_color.TabIndex = 27
        '
        'WinPanel1
        '
        Me.WinPanel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.WinPanel1.Controls.Add(Me.WinLabel10)
        Me.WinPanel1.Controls.Add(Me.WinLabel11)
        Me.WinPanel1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinPanel1.ForeColor = System.Drawing.Color.White
        Me.WinPanel1.Location = New System.Drawing.Point(656, 464)
        Me.WinPanel1.Name = "WinPanel1"
        Me.WinPanel1.Size = New System.Drawing.Size(208, 72)
        Me.WinPanel1.TabIndex = 35
        '
        'WinLabel10
        '
        Me.WinLabel10.BackColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.WinLabel10.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinLabel10.ForeColor = System.Drawing.Color.White
        Me.WinLabel10.Location = New System.Drawing.Point(8, 8)
        Me.WinLabel10.Name = "WinLabel10"
        Me.WinLabel10.Size = New System.Drawing.Size(88, 64)
        Me.WinLabel10.TabIndex = 2
        Me.WinLabel10.Text = "Kc :"
        Me.WinLabel10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'WinLabel11
        '
        Me.WinLabel11.BackColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.WinLabel11.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinLabel11.ForeColor = System.Drawing.Color.White
        Me.WinLabel11.Location = New System.Drawing.Point(96, 8)
        Me.WinLabel11.Name = "WinLabel11"
        Me.WinLabel11.Size = New System.Drawing.Size(104, 28)
        Me.WinLabel11.TabIndex = 3
        Me.WinLabel11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'gbx_Material
        '
        Me.gbx_Material.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.gbx_Material.Controls.Add(Me.WinPanel2)
        Me.gbx_Material.Controls.Add(Me.btn_cargar_material)
        Me.gbx_Material.Controls.Add(Me.btn_gardar_material)
        Me.gbx_Material.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.gbx_Material.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.gbx_Material.Location = New System.Drawing.Point(664, 72)
        Me.gbx_Material.Name = "gbx_Material"
        Me.gbx_Material.Size = New System.Drawing.Size(188, 312)
        Me.gbx_Material.TabIndex = 33
        Me.gbx_Material.TabStop = False
        Me.gbx_Material.Text = "material"
        '
        'btn_Aceptar
        '
        Me.btn_Aceptar.ActiveBackColor = System.Drawing.Color.LightGray
        Me.btn_Aceptar.ActiveBorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.btn_Aceptar.ActiveFontColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.btn_Aceptar.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.btn_Aceptar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Aceptar.CursorDesenabled = System.Windows.Forms.Cursors.Default
        Me.btn_Aceptar.CursorEnabled = System.Windows.Forms.Cursors.Hand
        Me.btn_Aceptar.DesanebledBackColor = System.Drawing.Color.White
        Me.btn_Aceptar.DesanebledFontColor = System.Drawing.Color.LightGray
        Me.btn_Aceptar.DesenabledBorderColor = System.Drawing.Color.LightGray
        Me.btn_Aceptar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_Aceptar.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Aceptar.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.btn_Aceptar.InactiveBackColor = System.Drawing.Color.White
        Me.btn_Aceptar.InactiveBorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.btn_Aceptar.InactiveFontColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.btn_Aceptar.Location = New System.Drawing.Point(720, 584)
        Me.btn_Aceptar.Name = "btn_Aceptar"
        Me.btn_Aceptar.Size = New System.Drawing.Size(112, 28)
        Me.btn_Aceptar.TabIndex = 7
        Me.btn_Aceptar.Text = "aceptar"
        Me.btn_Aceptar.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'WinLabel6
        '
        Me.WinLabel6.BackColor = System.Drawing.Color.White
        Me.WinLabel6.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinLabel6.ForeColor = System.Drawing.Color.LightGray
        Me.WinLabel6.Location = New System.Drawing.Point(4, 400)
        Me.WinLabel6.Name = "WinLabel6"
        Me.WinLabel6.Size = New System.Drawing.Size(48, 24)
        Me.WinLabel6.TabIndex = 27
        Me.WinLabel6.Text = "EXT."
        Me.WinLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.WinLabel6.Visible = False
        '
        'WinLabel7
        '
        Me.WinLabel7.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.WinLabel7.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinLabel7.ForeColor = System.Drawing.Color.LightGray
        Me.WinLabel7.Location = New System.Drawing.Point(570, 400)
        Me.WinLabel7.Name = "WinLabel7"
        Me.WinLabel7.Size = New System.Drawing.Size(40, 24)
        Me.WinLabel7.TabIndex = 28
        Me.WinLabel7.Text = "INT."
        Me.WinLabel7.Visible = False
        '
        'gbx_Posicion_del_Cerramiento
        '
        Me.gbx_Posicion_del_Cerramiento.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.gbx_Posicion_del_Cerramiento.Controls.Add(Me.Control_radio_flat3)
        Me.gbx_Posicion_del_Cerramiento.Controls.Add(Me.Control_radio_flat2)
        Me.gbx_Posicion_del_Cerramiento.Controls.Add(Me.Control_radio_flat1)
        Me.gbx_Posicion_del_Cerramiento.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.gbx_Posicion_del_Cerramiento.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbx_Posicion_del_Cerramiento.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.gbx_Posicion_del_Cerramiento.Location = New System.Drawing.Point(24, 456)
        Me.gbx_Posicion_del_Cerramiento.Name = "gbx_Posicion_del_Cerramiento"
        Me.gbx_Posicion_del_Cerramiento.Size = New System.Drawing.Size(600, 88)
        Me.gbx_Posicion_del_Cerramiento.TabIndex = 43
        Me.gbx_Posicion_del_Cerramiento.TabStop = False
        Me.gbx_Posicion_del_Cerramiento.Text = "posición del cerramiento"
        '
        'Control_radio_flat3
        '
        Me.Control_radio_flat3.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Control_radio_flat3.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_radio_flat3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Control_radio_flat3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_radio_flat3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Control_radio_flat3.Location = New System.Drawing.Point(12, 56)
        Me.Control_radio_flat3.Name = "Control_radio_flat3"
        Me.Control_radio_flat3.Size = New System.Drawing.Size(400, 20)
        Me.Control_radio_flat3.TabIndex = 5
        Me.Control_radio_flat3.Text = "Horizontales"
        '
        'Control_radio_flat2
        '
        Me.Control_radio_flat2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Control_radio_flat2.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_radio_flat2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Control_radio_flat2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_radio_flat2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Control_radio_flat2.Location = New System.Drawing.Point(12, 40)
        Me.Control_radio_flat2.Name = "Control_radio_flat2"
        Me.Control_radio_flat2.Size = New System.Drawing.Size(400, 20)
        Me.Control_radio_flat2.TabIndex = 4
        Me.Control_radio_flat2.Text = "Horizontales  o con pendiente horizontal < 60º"
        '
        'Control_radio_flat1
        '
        Me.Control_radio_flat1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Control_radio_flat1.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_radio_flat1.Enabled = False
        Me.Control_radio_flat1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Control_radio_flat1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_radio_flat1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Control_radio_flat1.Location = New System.Drawing.Point(12, 24)
        Me.Control_radio_flat1.Name = "Control_radio_flat1"
        Me.Control_radio_flat1.Size = New System.Drawing.Size(400, 20)
        Me.Control_radio_flat1.TabIndex = 3
        Me.Control_radio_flat1.Text = "Verticales o con pendiente horizontal >60º"
        '
        'gbx_Situacion_del_Cerramiento
        '
        Me.gbx_Situacion_del_Cerramiento.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.gbx_Situacion_del_Cerramiento.Controls.Add(Me.Control_radio_flat5)
        Me.gbx_Situacion_del_Cerramiento.Controls.Add(Me.Control_radio_flat4)
        Me.gbx_Situacion_del_Cerramiento.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.gbx_Situacion_del_Cerramiento.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbx_Situacion_del_Cerramiento.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.gbx_Situacion_del_Cerramiento.Location = New System.Drawing.Point(24, 544)
        Me.gbx_Situacion_del_Cerramiento.Name = "gbx_Situacion_del_Cerramiento"
        Me.gbx_Situacion_del_Cerramiento.Size = New System.Drawing.Size(600, 68)
        Me.gbx_Situacion_del_Cerramiento.TabIndex = 44
        Me.gbx_Situacion_del_Cerramiento.TabStop = False
        Me.gbx_Situacion_del_Cerramiento.Text = "situación del cerramiento"
        '
        'Control_radio_flat5
        '
        Me.Control_radio_flat5.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Control_radio_flat5.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_radio_flat5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Control_radio_flat5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_radio_flat5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Control_radio_flat5.Location = New System.Drawing.Point(12, 40)
        Me.Control_radio_flat5.Name = "Control_radio_flat5"
        Me.Control_radio_flat5.Size = New System.Drawing.Size(400, 20)
        Me.Control_radio_flat5.TabIndex = 3
        Me.Control_radio_flat5.Text = "De separación con otro local, desván o cámara de aire"
        '
        'Control_radio_flat4
        '
        Me.Control_radio_flat4.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Control_radio_flat4.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_radio_flat4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Control_radio_flat4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_radio_flat4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Control_radio_flat4.Location = New System.Drawing.Point(12, 24)
        Me.Control_radio_flat4.Name = "Control_radio_flat4"
        Me.Control_radio_flat4.Size = New System.Drawing.Size(400, 20)
        Me.Control_radio_flat4.TabIndex = 2
        Me.Control_radio_flat4.Text = "De separación con el exterior o local abierto"
        '
        'Control_combo_flat1
        '
        Me.Control_combo_flat1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Control_combo_flat1.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_combo_flat1.Location = New System.Drawing.Point(344, 432)
        Me.Control_combo_flat1.Name = "Control_combo_flat1"
        Me.Control_combo_flat1.Size = New System.Drawing.Size(68, 21)
        Me.Control_combo_flat1.TabIndex = 47
        '
        'Groupb5
        '
        Me.Groupb5.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb5.Controls.Add(Me.lbl_nome_peche)
        Me.Groupb5.Controls.Add(Me.WinLabel8)
        Me.Groupb5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb5.Location = New System.Drawing.Point(12, 0)
        Me.Groupb5.Name = "Groupb5"
        Me.Groupb5.Size = New System.Drawing.Size(496, 40)
        Me.Groupb5.TabIndex = 48
        Me.Groupb5.TabStop = False
        Me.Groupb5.Text = "peche"
        '
        'btn_cargar_peche
        '
        Me.btn_cargar_peche.ActiveBackColor = System.Drawing.Color.LightGray
        Me.btn_cargar_peche.ActiveBorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.btn_cargar_peche.ActiveFontColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.btn_cargar_peche.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.btn_cargar_peche.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_cargar_peche.CursorDesenabled = System.Windows.Forms.Cursors.Default
        Me.btn_cargar_peche.CursorEnabled = System.Windows.Forms.Cursors.Hand
        Me.btn_cargar_peche.DesanebledBackColor = System.Drawing.Color.White
        Me.btn_cargar_peche.DesanebledFontColor = System.Drawing.Color.LightGray
        Me.btn_cargar_peche.DesenabledBorderColor = System.Drawing.Color.LightGray
        Me.btn_cargar_peche.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_cargar_peche.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_cargar_peche.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.btn_cargar_peche.InactiveBackColor = System.Drawing.Color.White
        Me.btn_cargar_peche.InactiveBorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.btn_cargar_peche.InactiveFontColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.btn_cargar_peche.Location = New System.Drawing.Point(512, 8)
        Me.btn_cargar_peche.Name = "btn_cargar_peche"
        Me.btn_cargar_peche.Size = New System.Drawing.Size(84, 32)
        Me.btn_cargar_peche.TabIndex = 49
        Me.btn_cargar_peche.Text = "Cargar"
        Me.btn_cargar_peche.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'btn_gardar_peche
        '
        Me.btn_gardar_peche.ActiveBackColor = System.Drawing.Color.LightGray
        Me.btn_gardar_peche.ActiveBorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.btn_gardar_peche.ActiveFontColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.btn_gardar_peche.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.btn_gardar_peche.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_gardar_peche.CursorDesenabled = System.Windows.Forms.Cursors.Default
        Me.btn_gardar_peche.CursorEnabled = System.Windows.Forms.Cursors.Hand
        Me.btn_gardar_peche.DesanebledBackColor = System.Drawing.Color.White
        Me.btn_gardar_peche.DesanebledFontColor = System.Drawing.Color.LightGray
        Me.btn_gardar_peche.DesenabledBorderColor = System.Drawing.Color.LightGray
        Me.btn_gardar_peche.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_gardar_peche.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_gardar_peche.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.btn_gardar_peche.InactiveBackColor = System.Drawing.Color.White
        Me.btn_gardar_peche.InactiveBorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.btn_gardar_peche.InactiveFontColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.btn_gardar_peche.Location = New System.Drawing.Point(600, 8)
        Me.btn_gardar_peche.Name = "btn_gardar_peche"
        Me.btn_gardar_peche.Size = New System.Drawing.Size(84, 32)
        Me.btn_gardar_peche.TabIndex = 50
        Me.btn_gardar_peche.Text = "Gardar"
        Me.btn_gardar_peche.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'lb_info_resistividad
        '
        Me.lb_info_resistividad.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_info_resistividad.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.lb_info_resistividad.Location = New System.Drawing.Point(696, 402)
        Me.lb_info_resistividad.Name = "lb_info_resistividad"
        Me.lb_info_resistividad.Size = New System.Drawing.Size(176, 32)
        Me.lb_info_resistividad.TabIndex = 115
        Me.lb_info_resistividad.Text = "Resistividades al vapor de agua (s. Norma CT-79)"
        '
        'img_info_resistividad
        '
        Me.img_info_resistividad.Cursor = System.Windows.Forms.Cursors.Hand
        Me.img_info_resistividad.Image = CType(resources.GetObject("img_info_resistividad.Image"), System.Drawing.Image)
        Me.img_info_resistividad.Location = New System.Drawing.Point(664, 404)
        Me.img_info_resistividad.Name = "img_info_resistividad"
        Me.img_info_resistividad.Size = New System.Drawing.Size(24, 24)
        Me.img_info_resistividad.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.img_info_resistividad.TabIndex = 114
        Me.img_info_resistividad.TabStop = False
        '
        'Form_Calculo_Termico_Dos_Peches
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(880, 622)
        Me.Controls.Add(Me.lb_info_resistividad)
        Me.Controls.Add(Me.img_info_resistividad)
        Me.Controls.Add(Me.btn_gardar_peche)
        Me.Controls.Add(Me.btn_cargar_peche)
        Me.Controls.Add(Me.Groupb5)
        Me.Controls.Add(Me.Control_combo_flat1)
        Me.Controls.Add(Me.gbx_Situacion_del_Cerramiento)
        Me.Controls.Add(Me.gbx_Posicion_del_Cerramiento)
        Me.Controls.Add(Me.WinLabel2)
        Me.Controls.Add(Me.WinLabel6)
        Me.Controls.Add(Me.WinLabel7)
        Me.Controls.Add(Me.pnl_Grafico_Dos_Peches)
        Me.Controls.Add(Me.WinPanel1)
        Me.Controls.Add(Me.gbx_Material)
        Me.Controls.Add(Me.btn_Aceptar)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(888, 656)
        Me.Name = "Form_Calculo_Termico_Dos_Peches"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cálculo Térmico de los cerramientos"
        Me.WinPanel2.ResumeLayout(False)
        Me.WinPanel1.ResumeLayout(False)
        Me.gbx_Material.ResumeLayout(False)
        Me.gbx_Posicion_del_Cerramiento.ResumeLayout(False)
        Me.gbx_Situacion_del_Cerramiento.ResumeLayout(False)
        Me.Groupb5.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
