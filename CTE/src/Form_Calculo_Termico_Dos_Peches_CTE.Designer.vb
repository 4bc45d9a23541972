Partial Public Class Form_Calculo_Termico_Dos_Peches_CTE
    Inherits formulario_resx.form_resx
#Region " código xerado por Windows Form Designer "

        Friend WithEvents btn_cargar_peche As controles.boton_color
        Friend WithEvents WinPanel2 As System.Windows.Forms.Panel
        Friend WithEvents Control_radio_flat2 As controles.control_radio_flat
        Friend WithEvents Control_radio_flat3 As controles.control_radio_flat
        Friend WithEvents Control_combo_flat1 As controles.control_combo_flat
        Friend WithEvents Groupb5 As controles.Groupb
        Friend WithEvents WinLabel11 As System.Windows.Forms.Label
        Friend WithEvents Label8 As System.Windows.Forms.Label
        Friend WithEvents WinLabel10 As System.Windows.Forms.Label
        Friend WithEvents TransPanel1 As controles.TransPanel
        Friend WithEvents Label7 As System.Windows.Forms.Label
        Friend WithEvents btn_textura As controles.boton_color
        Friend WithEvents Panel2 As System.Windows.Forms.Panel
        Friend WithEvents btn_gardar_material As controles.boton_color
        Friend WithEvents btn_cargar_material As controles.boton_color
        Friend WithEvents WinLabel2 As System.Windows.Forms.Label
        Friend WithEvents btn_gardar_peche As controles.boton_color
        Friend WithEvents gbx_Posicion_del_Cerramiento As controles.Groupb
        Friend WithEvents gbx_Material As controles.Groupb
        Friend WithEvents Panel1 As System.Windows.Forms.Panel
        Friend WithEvents Control_radio_flat1 As controles.control_radio_flat
        Friend WithEvents WinLabel8 As System.Windows.Forms.Label
        Friend WithEvents txt_nom_mat As System.Windows.Forms.TextBox
        Friend WithEvents WinLabel_mat As System.Windows.Forms.Label
        Friend WithEvents pnl_color As System.Windows.Forms.Panel
        Friend WithEvents Label1 As System.Windows.Forms.Label
        Friend WithEvents lbl_nome_peche As System.Windows.Forms.TextBox
        Friend WithEvents TPanel_Caracteristicas1 As controles.TransPanel
        Friend WithEvents txt_espesor As System.Windows.Forms.TextBox
        Friend WithEvents Lb_resistencia_peche As System.Windows.Forms.Label
        Friend WithEvents txt_conductividad_material As System.Windows.Forms.TextBox
        Friend WithEvents WinLabel12 As System.Windows.Forms.Label
        Friend WithEvents txt_resistividad_material As System.Windows.Forms.TextBox
        Friend WithEvents lb_material_anterior As System.Windows.Forms.Label
        Friend WithEvents lb_material_siguiente As System.Windows.Forms.Label
        Friend WithEvents Boton_color1 As controles.boton_color
        Friend WithEvents tb_t_localidad As System.Windows.Forms.TextBox
        Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
        Friend WithEvents tb_hr_localidad As System.Windows.Forms.TextBox
        Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
        Friend WithEvents tb_t_interior As System.Windows.Forms.TextBox
        Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
        Friend WithEvents ccf_higrotermia As controles.control_combo_flat
        Friend WithEvents lb_hr_localidad As System.Windows.Forms.Label
        Friend WithEvents lb_t_interior As System.Windows.Forms.Label
        Friend WithEvents lb_t_localidad As System.Windows.Forms.Label
        Friend WithEvents lb_clase_higrometria As System.Windows.Forms.Label
        Friend WithEvents lb_text_higrometria As System.Windows.Forms.Label
        Friend WithEvents WinLabel5 As System.Windows.Forms.Label
        Friend WithEvents Label2 As System.Windows.Forms.Label
        Friend WithEvents WinLabel4 As System.Windows.Forms.Label
        Friend WithEvents WinLabel3 As System.Windows.Forms.Label
        Friend WithEvents Groupb1 As controles.Groupb
        Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
        Friend WithEvents WinLabel1 As System.Windows.Forms.Label
        Private WithEvents pnl_Grafico_Dos_Peches As controles.PanelGraficoPeches
        Friend WithEvents btn_Aceptar As controles.boton_color
        Friend WithEvents WinLabel7 As System.Windows.Forms.Label
        Friend WithEvents WinLabel6 As System.Windows.Forms.Label
        Friend WithEvents Control_informacion1 As controles.Control_informacion
        Friend WithEvents Label9 As System.Windows.Forms.Label

        Private components As System.ComponentModel.IContainer

        'Descarga do formulario
        Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then
                If Not (components Is Nothing) Then
                    components.Dispose()
                End If
            End If
            MyBase.Dispose(disposing)
        End Sub

        'NOTE: The following procedure is required by the Windows Form Designer
        'It can be modified using the Windows Form Designer.  
        'Do not modify it using the code editor.
        <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
            Me.components = New System.ComponentModel.Container
            Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_Calculo_Termico_Dos_Peches_CTE))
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
            Me.WinLabel10 = New System.Windows.Forms.Label
            Me.WinLabel11 = New System.Windows.Forms.Label
            Me.gbx_Material = New controles.Groupb
            Me.lb_material_siguiente = New System.Windows.Forms.Label
            Me.lb_material_anterior = New System.Windows.Forms.Label
            Me.btn_Aceptar = New controles.boton_color
            Me.WinLabel6 = New System.Windows.Forms.Label
            Me.WinLabel7 = New System.Windows.Forms.Label
            Me.gbx_Posicion_del_Cerramiento = New controles.Groupb
            Me.PictureBox3 = New System.Windows.Forms.PictureBox
            Me.PictureBox2 = New System.Windows.Forms.PictureBox
            Me.PictureBox1 = New System.Windows.Forms.PictureBox
            Me.Control_radio_flat3 = New controles.control_radio_flat
            Me.Control_radio_flat2 = New controles.control_radio_flat
            Me.Control_radio_flat1 = New controles.control_radio_flat
            Me.Control_combo_flat1 = New controles.control_combo_flat
            Me.Groupb5 = New controles.Groupb
            Me.btn_cargar_peche = New controles.boton_color
            Me.btn_gardar_peche = New controles.boton_color
            Me.TPanel_Caracteristicas1 = New controles.TransPanel(Me.components)
            Me.Label1 = New System.Windows.Forms.Label
            Me.Panel1 = New System.Windows.Forms.Panel
            Me.Panel2 = New System.Windows.Forms.Panel
            Me.WinLabel12 = New System.Windows.Forms.Label
            Me.Lb_resistencia_peche = New System.Windows.Forms.Label
            Me.Label2 = New System.Windows.Forms.Label
            Me.TransPanel1 = New controles.TransPanel(Me.components)
            Me.Boton_color1 = New controles.boton_color
            Me.Groupb1 = New controles.Groupb
            Me.tb_t_localidad = New System.Windows.Forms.TextBox
            Me.tb_hr_localidad = New System.Windows.Forms.TextBox
            Me.tb_t_interior = New System.Windows.Forms.TextBox
            Me.ccf_higrotermia = New controles.control_combo_flat
            Me.lb_text_higrometria = New System.Windows.Forms.Label
            Me.Label7 = New System.Windows.Forms.Label
            Me.Label8 = New System.Windows.Forms.Label
            Me.Label9 = New System.Windows.Forms.Label
            Me.lb_hr_localidad = New System.Windows.Forms.Label
            Me.lb_t_interior = New System.Windows.Forms.Label
            Me.lb_t_localidad = New System.Windows.Forms.Label
            Me.lb_clase_higrometria = New System.Windows.Forms.Label
            Me.Control_informacion1 = New controles.Control_informacion
            Me.WinPanel2.SuspendLayout()
            Me.gbx_Material.SuspendLayout()
            Me.gbx_Posicion_del_Cerramiento.SuspendLayout()
            Me.Groupb5.SuspendLayout()
            Me.TPanel_Caracteristicas1.SuspendLayout()
            Me.Panel1.SuspendLayout()
            Me.Panel2.SuspendLayout()
            Me.Groupb1.SuspendLayout()
            Me.SuspendLayout()
            '
            'pnl_Grafico_Dos_Peches
            '
            Me.pnl_Grafico_Dos_Peches.BackColor = System.Drawing.Color.White
            Me.pnl_Grafico_Dos_Peches.Hr_int = 0
            Me.pnl_Grafico_Dos_Peches.Location = New System.Drawing.Point(8, 36)
            Me.pnl_Grafico_Dos_Peches.Name = "pnl_Grafico_Dos_Peches"
            Me.pnl_Grafico_Dos_Peches.PanelVacio = True
            Me.pnl_Grafico_Dos_Peches.Size = New System.Drawing.Size(620, 420)
            Me.pnl_Grafico_Dos_Peches.TabIndex = 51
            Me.pnl_Grafico_Dos_Peches.UnidadeTermica = Tipos_de_datos.Enumerados.unidades_termicas.kCal_H_M_C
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
            Me.btn_textura.Location = New System.Drawing.Point(4, 180)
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
            Me.btn_cargar_material.Location = New System.Drawing.Point(93, 296)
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
            Me.btn_gardar_material.Location = New System.Drawing.Point(4, 296)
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
            Me.txt_espesor.Location = New System.Drawing.Point(132, 60)
            Me.txt_espesor.Name = "txt_espesor"
            Me.txt_espesor.Size = New System.Drawing.Size(40, 24)
            Me.txt_espesor.TabIndex = 6
            Me.txt_espesor.Text = "0"
            Me.txt_espesor.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
            '
            'WinLabel1
            '
            Me.WinLabel1.BackColor = System.Drawing.SystemColors.Control
            Me.WinLabel1.BorderStyle = System.Windows.Forms.BorderStyle.None
            Me.WinLabel1.Font = New System.Drawing.Font("Tahoma", 10.0!)
            Me.WinLabel1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
            Me.WinLabel1.Location = New System.Drawing.Point(8, 232)
            Me.WinLabel1.Name = "WinLabel1"
            Me.WinLabel1.Size = New System.Drawing.Size(172, 24)
            Me.WinLabel1.TabIndex = 7
            Me.WinLabel1.TabStop = False
            Me.WinLabel1.Text = ""
            '
            'WinLabel2
            '
            Me.WinLabel2.BackColor = System.Drawing.Color.White
            Me.WinLabel2.BorderStyle = System.Windows.Forms.BorderStyle.None
            Me.WinLabel2.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.WinLabel2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
            Me.WinLabel2.Location = New System.Drawing.Point(656, 8)
            Me.WinLabel2.Name = "WinLabel2"
            Me.WinLabel2.Size = New System.Drawing.Size(112, 48)
            Me.WinLabel2.TabIndex = 9
            Me.WinLabel2.TabStop = False
            Me.WinLabel2.Text = "Número de capas"
            '
            'txt_conductividad_material
            '
            Me.txt_conductividad_material.BackColor = System.Drawing.Color.White
            Me.txt_conductividad_material.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Me.txt_conductividad_material.Font = New System.Drawing.Font("Tahoma", 10.0!)
            Me.txt_conductividad_material.ForeColor = System.Drawing.Color.Black
            Me.txt_conductividad_material.Location = New System.Drawing.Point(132, 92)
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
            Me.txt_resistividad_material.Location = New System.Drawing.Point(132, 128)
            Me.txt_resistividad_material.Name = "txt_resistividad_material"
            Me.txt_resistividad_material.Size = New System.Drawing.Size(40, 24)
            Me.txt_resistividad_material.TabIndex = 21
            Me.txt_resistividad_material.Text = "0"
            Me.txt_resistividad_material.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
            '
            'WinLabel3
            '
            Me.WinLabel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
            Me.WinLabel3.BorderStyle = System.Windows.Forms.BorderStyle.None
            Me.WinLabel3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.WinLabel3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
            Me.WinLabel3.Location = New System.Drawing.Point(8, 64)
            Me.WinLabel3.Name = "WinLabel3"
            Me.WinLabel3.Size = New System.Drawing.Size(112, 24)
            Me.WinLabel3.TabIndex = 22
            Me.WinLabel3.TabStop = False
            Me.WinLabel3.Text = "Espesor (cm) :"
            '
            'WinLabel4
            '
            Me.WinLabel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
            Me.WinLabel4.BorderStyle = System.Windows.Forms.BorderStyle.None
            Me.WinLabel4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.WinLabel4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
            Me.WinLabel4.Location = New System.Drawing.Point(8, 92)
            Me.WinLabel4.Name = "WinLabel4"
            Me.WinLabel4.Size = New System.Drawing.Size(124, 29)
            Me.WinLabel4.TabIndex = 23
            Me.WinLabel4.TabStop = False
            Me.WinLabel4.Text = "Coef. Conductividad: ?  (W/mºK)"
            '
            'WinLabel5
            '
            Me.WinLabel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
            Me.WinLabel5.BorderStyle = System.Windows.Forms.BorderStyle.None
            Me.WinLabel5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.WinLabel5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
            Me.WinLabel5.Location = New System.Drawing.Point(8, 128)
            Me.WinLabel5.Name = "WinLabel5"
            Me.WinLabel5.Size = New System.Drawing.Size(120, 52)
            Me.WinLabel5.TabIndex = 24
            Me.WinLabel5.TabStop = False
            Me.WinLabel5.Text = "Factor de resistencia a la difusión del vapor de agua:  µ                      (adim" & _
                "ensional)"
            '
            'WinLabel_mat
            '
            Me.WinLabel_mat.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
            Me.WinLabel_mat.BorderStyle = System.Windows.Forms.BorderStyle.None
            Me.WinLabel_mat.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.WinLabel_mat.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
            Me.WinLabel_mat.Location = New System.Drawing.Point(8, 8)
            Me.WinLabel_mat.Name = "WinLabel_mat"
            Me.WinLabel_mat.Size = New System.Drawing.Size(64, 24)
            Me.WinLabel_mat.TabIndex = 25
            Me.WinLabel_mat.TabStop = False
            Me.WinLabel_mat.Text = "Nombre:"
            '
            'txt_nom_mat
            '
            Me.txt_nom_mat.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
            Me.txt_nom_mat.BorderStyle = System.Windows.Forms.BorderStyle.None
            Me.txt_nom_mat.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.txt_nom_mat.ForeColor = System.Drawing.Color.Black
            Me.txt_nom_mat.Location = New System.Drawing.Point(64, 8)
            Me.txt_nom_mat.Multiline = True
            Me.txt_nom_mat.Name = "txt_nom_mat"
            Me.txt_nom_mat.Size = New System.Drawing.Size(108, 48)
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
            Me.lbl_nome_peche.Size = New System.Drawing.Size(148, 20)
            Me.lbl_nome_peche.TabIndex = 32
            Me.lbl_nome_peche.TabStop = False
            Me.lbl_nome_peche.Text = ""
            '
            'WinLabel8
            '
            Me.WinLabel8.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(253, Byte), Integer))
            Me.WinLabel8.BorderStyle = System.Windows.Forms.BorderStyle.None
            Me.WinLabel8.Font = New System.Drawing.Font("Tahoma", 10.0!)
            Me.WinLabel8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
            Me.WinLabel8.Location = New System.Drawing.Point(8, 16)
            Me.WinLabel8.Name = "WinLabel8"
            Me.WinLabel8.Size = New System.Drawing.Size(136, 20)
            Me.WinLabel8.TabIndex = 31
            Me.WinLabel8.TabStop = False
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
            Me.WinPanel2.Location = New System.Drawing.Point(4, 36)
            Me.WinPanel2.Name = "WinPanel2"
            Me.WinPanel2.Size = New System.Drawing.Size(180, 256)
            Me.WinPanel2.TabIndex = 27
            '
            'pnl_color
            '
            Me.pnl_color.Location = New System.Drawing.Point(12, 204)
            Me.pnl_color.Name = "pnl_color"
            Me.pnl_color.Size = New System.Drawing.Size(156, 24)
            Me.pnl_color.TabIndex = 27
            '
            'WinLabel10
            '
            Me.WinLabel10.BackColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
            Me.WinLabel10.BorderStyle = System.Windows.Forms.BorderStyle.None
            Me.WinLabel10.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.WinLabel10.ForeColor = System.Drawing.Color.White
            Me.WinLabel10.Location = New System.Drawing.Point(0, 0)
            Me.WinLabel10.Name = "WinLabel10"
            Me.WinLabel10.Size = New System.Drawing.Size(36, 36)
            Me.WinLabel10.TabIndex = 2
            Me.WinLabel10.TabStop = False
            Me.WinLabel10.Text = "U "
            Me.WinLabel10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
            '
            'WinLabel11
            '
            Me.WinLabel11.BackColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
            Me.WinLabel11.BorderStyle = System.Windows.Forms.BorderStyle.None
            Me.WinLabel11.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.WinLabel11.ForeColor = System.Drawing.Color.White
            Me.WinLabel11.Location = New System.Drawing.Point(124, 0)
            Me.WinLabel11.Name = "WinLabel11"
            Me.WinLabel11.Size = New System.Drawing.Size(104, 28)
            Me.WinLabel11.TabIndex = 3
            Me.WinLabel11.TabStop = False
            Me.WinLabel11.Text = ""
            Me.WinLabel11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
            '
            'gbx_Material
            '
            Me.gbx_Material.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
            Me.gbx_Material.Controls.Add(Me.lb_material_siguiente)
            Me.gbx_Material.Controls.Add(Me.lb_material_anterior)
            Me.gbx_Material.Controls.Add(Me.WinPanel2)
            Me.gbx_Material.Controls.Add(Me.btn_cargar_material)
            Me.gbx_Material.Controls.Add(Me.btn_gardar_material)
            Me.gbx_Material.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
            Me.gbx_Material.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
            Me.gbx_Material.Location = New System.Drawing.Point(0, 4)
            Me.gbx_Material.Name = "gbx_Material"
            Me.gbx_Material.Size = New System.Drawing.Size(188, 324)
            Me.gbx_Material.TabIndex = 33
            Me.gbx_Material.TabStop = False
            Me.gbx_Material.Text = "material"
            '
            'lb_material_siguiente
            '
            Me.lb_material_siguiente.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.lb_material_siguiente.Location = New System.Drawing.Point(120, 16)
            Me.lb_material_siguiente.Name = "lb_material_siguiente"
            Me.lb_material_siguiente.Size = New System.Drawing.Size(64, 16)
            Me.lb_material_siguiente.TabIndex = 29
            Me.lb_material_siguiente.Text = "Siguiente"
            '
            'lb_material_anterior
            '
            Me.lb_material_anterior.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.lb_material_anterior.Location = New System.Drawing.Point(8, 16)
            Me.lb_material_anterior.Name = "lb_material_anterior"
            Me.lb_material_anterior.Size = New System.Drawing.Size(64, 16)
            Me.lb_material_anterior.TabIndex = 28
            Me.lb_material_anterior.Text = "Anterior"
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
            Me.btn_Aceptar.Location = New System.Drawing.Point(748, 556)
            Me.btn_Aceptar.Name = "btn_Aceptar"
            Me.btn_Aceptar.Size = New System.Drawing.Size(112, 28)
            Me.btn_Aceptar.TabIndex = 7
            Me.btn_Aceptar.Text = "aceptar"
            Me.btn_Aceptar.TextAlign = System.Drawing.ContentAlignment.TopRight
            Me.btn_Aceptar.Visible = False
            '
            'WinLabel6
            '
            Me.WinLabel6.BackColor = System.Drawing.Color.White
            Me.WinLabel6.BorderStyle = System.Windows.Forms.BorderStyle.None
            Me.WinLabel6.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.WinLabel6.ForeColor = System.Drawing.Color.DarkGray
            Me.WinLabel6.Location = New System.Drawing.Point(16, 428)
            Me.WinLabel6.Name = "WinLabel6"
            Me.WinLabel6.Size = New System.Drawing.Size(48, 24)
            Me.WinLabel6.TabIndex = 27
            Me.WinLabel6.TabStop = False
            Me.WinLabel6.Text = "EXT."
            Me.WinLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
            Me.WinLabel6.Visible = False
            '
            'WinLabel7
            '
            Me.WinLabel7.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(253, Byte), Integer))
            Me.WinLabel7.BorderStyle = System.Windows.Forms.BorderStyle.None
            Me.WinLabel7.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.WinLabel7.ForeColor = System.Drawing.Color.DarkGray
            Me.WinLabel7.Location = New System.Drawing.Point(584, 428)
            Me.WinLabel7.Name = "WinLabel7"
            Me.WinLabel7.Size = New System.Drawing.Size(40, 24)
            Me.WinLabel7.TabIndex = 28
            Me.WinLabel7.TabStop = False
            Me.WinLabel7.Text = "INT."
            Me.WinLabel7.Visible = False
            '
            'gbx_Posicion_del_Cerramiento
            '
            Me.gbx_Posicion_del_Cerramiento.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
            Me.gbx_Posicion_del_Cerramiento.Controls.Add(Me.PictureBox3)
            Me.gbx_Posicion_del_Cerramiento.Controls.Add(Me.PictureBox2)
            Me.gbx_Posicion_del_Cerramiento.Controls.Add(Me.PictureBox1)
            Me.gbx_Posicion_del_Cerramiento.Controls.Add(Me.Control_radio_flat3)
            Me.gbx_Posicion_del_Cerramiento.Controls.Add(Me.Control_radio_flat2)
            Me.gbx_Posicion_del_Cerramiento.Controls.Add(Me.Control_radio_flat1)
            Me.gbx_Posicion_del_Cerramiento.FlatStyle = System.Windows.Forms.FlatStyle.Flat
            Me.gbx_Posicion_del_Cerramiento.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.gbx_Posicion_del_Cerramiento.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
            Me.gbx_Posicion_del_Cerramiento.Location = New System.Drawing.Point(56, 448)
            Me.gbx_Posicion_del_Cerramiento.Name = "gbx_Posicion_del_Cerramiento"
            Me.gbx_Posicion_del_Cerramiento.Size = New System.Drawing.Size(412, 120)
            Me.gbx_Posicion_del_Cerramiento.TabIndex = 43
            Me.gbx_Posicion_del_Cerramiento.TabStop = False
            Me.gbx_Posicion_del_Cerramiento.Text = "posición del cerramiento"
            '
            'PictureBox3
            '
            Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
            Me.PictureBox3.Location = New System.Drawing.Point(320, 80)
            Me.PictureBox3.Name = "PictureBox3"
            Me.PictureBox3.Size = New System.Drawing.Size(48, 38)
            Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
            Me.PictureBox3.TabIndex = 8
            Me.PictureBox3.TabStop = False
            '
            'PictureBox2
            '
            Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
            Me.PictureBox2.Location = New System.Drawing.Point(322, 46)
            Me.PictureBox2.Name = "PictureBox2"
            Me.PictureBox2.Size = New System.Drawing.Size(48, 36)
            Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
            Me.PictureBox2.TabIndex = 7
            Me.PictureBox2.TabStop = False
            '
            'PictureBox1
            '
            Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
            Me.PictureBox1.Location = New System.Drawing.Point(322, 18)
            Me.PictureBox1.Name = "PictureBox1"
            Me.PictureBox1.Size = New System.Drawing.Size(48, 34)
            Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
            Me.PictureBox1.TabIndex = 6
            Me.PictureBox1.TabStop = False
            '
            'Control_radio_flat3
            '
            Me.Control_radio_flat3.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
            Me.Control_radio_flat3.ButtonColor = System.Drawing.SystemColors.Control
            Me.Control_radio_flat3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
            Me.Control_radio_flat3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Control_radio_flat3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
            Me.Control_radio_flat3.Location = New System.Drawing.Point(12, 88)
            Me.Control_radio_flat3.Name = "Control_radio_flat3"
            Me.Control_radio_flat3.Size = New System.Drawing.Size(300, 20)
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
            Me.Control_radio_flat2.Location = New System.Drawing.Point(12, 56)
            Me.Control_radio_flat2.Name = "Control_radio_flat2"
            Me.Control_radio_flat2.Size = New System.Drawing.Size(300, 20)
            Me.Control_radio_flat2.TabIndex = 4
            Me.Control_radio_flat2.Text = "Horizontales  o con pendiente horizontal < 60º"
            '
            'Control_radio_flat1
            '
            Me.Control_radio_flat1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
            Me.Control_radio_flat1.ButtonColor = System.Drawing.SystemColors.Control
            Me.Control_radio_flat1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
            Me.Control_radio_flat1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Control_radio_flat1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
            Me.Control_radio_flat1.Location = New System.Drawing.Point(12, 24)
            Me.Control_radio_flat1.Name = "Control_radio_flat1"
            Me.Control_radio_flat1.Size = New System.Drawing.Size(300, 20)
            Me.Control_radio_flat1.TabIndex = 3
            Me.Control_radio_flat1.Text = "Verticales o con pendiente horizontal >60º"
            '
            'Control_combo_flat1
            '
            Me.Control_combo_flat1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
            Me.Control_combo_flat1.ButtonColor = System.Drawing.SystemColors.Control
            Me.Control_combo_flat1.Location = New System.Drawing.Point(768, 12)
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
            Me.Groupb5.Size = New System.Drawing.Size(308, 40)
            Me.Groupb5.TabIndex = 48
            Me.Groupb5.TabStop = False
            Me.Groupb5.Text = "Cerramiento"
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
            Me.btn_cargar_peche.Location = New System.Drawing.Point(488, 572)
            Me.btn_cargar_peche.Name = "btn_cargar_peche"
            Me.btn_cargar_peche.Size = New System.Drawing.Size(164, 40)
            Me.btn_cargar_peche.TabIndex = 49
            Me.btn_cargar_peche.Text = "Cargar cerramiento"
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
            Me.btn_gardar_peche.Location = New System.Drawing.Point(660, 572)
            Me.btn_gardar_peche.Name = "btn_gardar_peche"
            Me.btn_gardar_peche.Size = New System.Drawing.Size(176, 40)
            Me.btn_gardar_peche.TabIndex = 50
            Me.btn_gardar_peche.Text = "Guardar cerramiento"
            Me.btn_gardar_peche.TextAlign = System.Drawing.ContentAlignment.BottomRight
            '
            'TPanel_Caracteristicas1
            '
            Me.TPanel_Caracteristicas1.Alto_fijo = 332
            Me.TPanel_Caracteristicas1.Ancho_fijo = 194
            Me.TPanel_Caracteristicas1.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
            Me.TPanel_Caracteristicas1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Me.TPanel_Caracteristicas1.Controls.Add(Me.gbx_Material)
            Me.TPanel_Caracteristicas1.DATO10 = Nothing
            Me.TPanel_Caracteristicas1.DATO11 = Nothing
            Me.TPanel_Caracteristicas1.DATO11a = Nothing
            Me.TPanel_Caracteristicas1.DATO12 = Nothing
            Me.TPanel_Caracteristicas1.DATO3 = Nothing
            Me.TPanel_Caracteristicas1.DATO8 = Nothing
            Me.TPanel_Caracteristicas1.DATO9 = Nothing
            Me.TPanel_Caracteristicas1.Location = New System.Drawing.Point(640, 92)
            Me.TPanel_Caracteristicas1.Name = "TPanel_Caracteristicas1"
            Me.TPanel_Caracteristicas1.Size = New System.Drawing.Size(194, 332)
            Me.TPanel_Caracteristicas1.TabIndex = 162
            '
            'Label1
            '
            Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
            Me.Label1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label1.ForeColor = System.Drawing.Color.White
            Me.Label1.Location = New System.Drawing.Point(32, 0)
            Me.Label1.Name = "Label1"
            Me.Label1.Size = New System.Drawing.Size(92, 28)
            Me.Label1.TabIndex = 163
            Me.Label1.Text = "(W/m²K):"
            Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
            '
            'Panel1
            '
            Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
            Me.Panel1.Controls.Add(Me.WinLabel10)
            Me.Panel1.Controls.Add(Me.WinLabel11)
            Me.Panel1.Controls.Add(Me.Label1)
            Me.Panel1.Location = New System.Drawing.Point(400, 4)
            Me.Panel1.Name = "Panel1"
            Me.Panel1.Size = New System.Drawing.Size(228, 24)
            Me.Panel1.TabIndex = 164
            '
            'Panel2
            '
            Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
            Me.Panel2.Controls.Add(Me.WinLabel12)
            Me.Panel2.Controls.Add(Me.Lb_resistencia_peche)
            Me.Panel2.Controls.Add(Me.Label2)
            Me.Panel2.Location = New System.Drawing.Point(400, 32)
            Me.Panel2.Name = "Panel2"
            Me.Panel2.Size = New System.Drawing.Size(228, 28)
            Me.Panel2.TabIndex = 165
            '
            'WinLabel12
            '
            Me.WinLabel12.BackColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
            Me.WinLabel12.BorderStyle = System.Windows.Forms.BorderStyle.None
            Me.WinLabel12.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.WinLabel12.ForeColor = System.Drawing.Color.White
            Me.WinLabel12.Location = New System.Drawing.Point(0, 0)
            Me.WinLabel12.Name = "WinLabel12"
            Me.WinLabel12.Size = New System.Drawing.Size(36, 36)
            Me.WinLabel12.TabIndex = 2
            Me.WinLabel12.TabStop = False
            Me.WinLabel12.Text = "R "
            Me.WinLabel12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
            '
            'Lb_resistencia_peche
            '
            Me.Lb_resistencia_peche.BackColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
            Me.Lb_resistencia_peche.BorderStyle = System.Windows.Forms.BorderStyle.None
            Me.Lb_resistencia_peche.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Lb_resistencia_peche.ForeColor = System.Drawing.Color.White
            Me.Lb_resistencia_peche.Location = New System.Drawing.Point(124, 0)
            Me.Lb_resistencia_peche.Name = "Lb_resistencia_peche"
            Me.Lb_resistencia_peche.Size = New System.Drawing.Size(104, 28)
            Me.Lb_resistencia_peche.TabIndex = 3
            Me.Lb_resistencia_peche.TabStop = False
            Me.Lb_resistencia_peche.Text = ""
            Me.Lb_resistencia_peche.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
            '
            'Label2
            '
            Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
            Me.Label2.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label2.ForeColor = System.Drawing.Color.White
            Me.Label2.Location = New System.Drawing.Point(30, 2)
            Me.Label2.Name = "Label2"
            Me.Label2.Size = New System.Drawing.Size(96, 28)
            Me.Label2.TabIndex = 163
            Me.Label2.Text = "t(m²K/W):"
            Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
            '
            'TransPanel1
            '
            Me.TransPanel1.Alto_fijo = 184
            Me.TransPanel1.Ancho_fijo = 604
            Me.TransPanel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
            Me.TransPanel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Me.TransPanel1.DATO10 = Nothing
            Me.TransPanel1.DATO11 = Nothing
            Me.TransPanel1.DATO11a = Nothing
            Me.TransPanel1.DATO12 = Nothing
            Me.TransPanel1.DATO3 = Nothing
            Me.TransPanel1.DATO8 = Nothing
            Me.TransPanel1.DATO9 = Nothing
            Me.TransPanel1.Location = New System.Drawing.Point(28, 144)
            Me.TransPanel1.Name = "TransPanel1"
            Me.TransPanel1.Size = New System.Drawing.Size(0, 0)
            Me.TransPanel1.TabIndex = 166
            '
            'Boton_color1
            '
            Me.Boton_color1.ActiveBackColor = System.Drawing.Color.LightGray
            Me.Boton_color1.ActiveBorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
            Me.Boton_color1.ActiveFontColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
            Me.Boton_color1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
            Me.Boton_color1.Cursor = System.Windows.Forms.Cursors.Hand
            Me.Boton_color1.CursorDesenabled = System.Windows.Forms.Cursors.Default
            Me.Boton_color1.CursorEnabled = System.Windows.Forms.Cursors.Hand
            Me.Boton_color1.DesanebledBackColor = System.Drawing.Color.White
            Me.Boton_color1.DesanebledFontColor = System.Drawing.Color.LightGray
            Me.Boton_color1.DesenabledBorderColor = System.Drawing.Color.LightGray
            Me.Boton_color1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
            Me.Boton_color1.Font = New System.Drawing.Font("Tahoma", 8.0!)
            Me.Boton_color1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
            Me.Boton_color1.InactiveBackColor = System.Drawing.Color.White
            Me.Boton_color1.InactiveBorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
            Me.Boton_color1.InactiveFontColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
            Me.Boton_color1.Location = New System.Drawing.Point(252, 580)
            Me.Boton_color1.Name = "Boton_color1"
            Me.Boton_color1.Size = New System.Drawing.Size(164, 20)
            Me.Boton_color1.TabIndex = 167
            Me.Boton_color1.Text = "Ensayo condensaciones"
            Me.Boton_color1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
            Me.Boton_color1.Visible = False
            '
            'Groupb1
            '
            Me.Groupb1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
            Me.Groupb1.Controls.Add(Me.tb_t_localidad)
            Me.Groupb1.Controls.Add(Me.tb_hr_localidad)
            Me.Groupb1.Controls.Add(Me.tb_t_interior)
            Me.Groupb1.Controls.Add(Me.ccf_higrotermia)
            Me.Groupb1.Controls.Add(Me.lb_text_higrometria)
            Me.Groupb1.Controls.Add(Me.Label7)
            Me.Groupb1.Controls.Add(Me.Label8)
            Me.Groupb1.Controls.Add(Me.Label9)
            Me.Groupb1.Controls.Add(Me.lb_hr_localidad)
            Me.Groupb1.Controls.Add(Me.lb_t_interior)
            Me.Groupb1.Controls.Add(Me.lb_t_localidad)
            Me.Groupb1.Controls.Add(Me.lb_clase_higrometria)
            Me.Groupb1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
            Me.Groupb1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Groupb1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
            Me.Groupb1.Location = New System.Drawing.Point(488, 448)
            Me.Groupb1.Name = "Groupb1"
            Me.Groupb1.Size = New System.Drawing.Size(348, 120)
            Me.Groupb1.TabIndex = 168
            Me.Groupb1.TabStop = False
            Me.Groupb1.Text = "ensayo condensaciones"
            '
            'tb_t_localidad
            '
            Me.tb_t_localidad.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Me.tb_t_localidad.Font = New System.Drawing.Font("Verdana", 9.75!)
            Me.tb_t_localidad.Location = New System.Drawing.Point(274, 12)
            Me.tb_t_localidad.Name = "tb_t_localidad"
            Me.tb_t_localidad.Size = New System.Drawing.Size(56, 23)
            Me.tb_t_localidad.TabIndex = 181
            Me.tb_t_localidad.Text = ""
            '
            'tb_hr_localidad
            '
            Me.tb_hr_localidad.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Me.tb_hr_localidad.Font = New System.Drawing.Font("Verdana", 9.75!)
            Me.tb_hr_localidad.Location = New System.Drawing.Point(274, 36)
            Me.tb_hr_localidad.Name = "tb_hr_localidad"
            Me.tb_hr_localidad.Size = New System.Drawing.Size(56, 23)
            Me.tb_hr_localidad.TabIndex = 180
            Me.tb_hr_localidad.Text = ""
            '
            'tb_t_interior
            '
            Me.tb_t_interior.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Me.tb_t_interior.Font = New System.Drawing.Font("Verdana", 9.75!)
            Me.tb_t_interior.Location = New System.Drawing.Point(274, 60)
            Me.tb_t_interior.Name = "tb_t_interior"
            Me.tb_t_interior.Size = New System.Drawing.Size(56, 23)
            Me.tb_t_interior.TabIndex = 179
            Me.tb_t_interior.Text = ""
            '
            'ccf_higrotermia
            '
            Me.ccf_higrotermia.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
            Me.ccf_higrotermia.ButtonColor = System.Drawing.SystemColors.Control
            Me.ccf_higrotermia.Items.AddRange(New Object() {"3", "4", "5"})
            Me.ccf_higrotermia.Location = New System.Drawing.Point(274, 84)
            Me.ccf_higrotermia.Name = "ccf_higrotermia"
            Me.ccf_higrotermia.Size = New System.Drawing.Size(56, 24)
            Me.ccf_higrotermia.TabIndex = 178
            '
            'lb_text_higrometria
            '
            Me.lb_text_higrometria.Cursor = System.Windows.Forms.Cursors.Hand
            Me.lb_text_higrometria.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.lb_text_higrometria.Location = New System.Drawing.Point(4, 88)
            Me.lb_text_higrometria.Name = "lb_text_higrometria"
            Me.lb_text_higrometria.Size = New System.Drawing.Size(166, 23)
            Me.lb_text_higrometria.TabIndex = 12
            Me.lb_text_higrometria.Text = "Clase de Higrometría:"
            Me.lb_text_higrometria.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
            '
            'Label7
            '
            Me.Label7.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label7.Location = New System.Drawing.Point(4, 18)
            Me.Label7.Name = "Label7"
            Me.Label7.Size = New System.Drawing.Size(224, 23)
            Me.Label7.TabIndex = 9
            Me.Label7.Text = "Temperatura localidad (ºC):"
            Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
            '
            'Label8
            '
            Me.Label8.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label8.Location = New System.Drawing.Point(4, 42)
            Me.Label8.Name = "Label8"
            Me.Label8.Size = New System.Drawing.Size(224, 23)
            Me.Label8.TabIndex = 10
            Me.Label8.Text = "Humedad relativa exterior (%):"
            Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
            '
            'Label9
            '
            Me.Label9.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label9.Location = New System.Drawing.Point(4, 66)
            Me.Label9.Name = "Label9"
            Me.Label9.Size = New System.Drawing.Size(224, 23)
            Me.Label9.TabIndex = 11
            Me.Label9.Text = "Temperatura interior (ºC):"
            Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
            '
            'lb_hr_localidad
            '
            Me.lb_hr_localidad.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
            Me.lb_hr_localidad.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Me.lb_hr_localidad.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.lb_hr_localidad.Location = New System.Drawing.Point(274, 36)
            Me.lb_hr_localidad.Name = "lb_hr_localidad"
            Me.lb_hr_localidad.Size = New System.Drawing.Size(56, 23)
            Me.lb_hr_localidad.TabIndex = 184
            Me.lb_hr_localidad.TextAlign = System.Drawing.ContentAlignment.MiddleRight
            '
            'lb_t_interior
            '
            Me.lb_t_interior.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
            Me.lb_t_interior.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Me.lb_t_interior.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.lb_t_interior.Location = New System.Drawing.Point(274, 60)
            Me.lb_t_interior.Name = "lb_t_interior"
            Me.lb_t_interior.Size = New System.Drawing.Size(56, 23)
            Me.lb_t_interior.TabIndex = 183
            Me.lb_t_interior.TextAlign = System.Drawing.ContentAlignment.MiddleRight
            '
            'lb_t_localidad
            '
            Me.lb_t_localidad.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
            Me.lb_t_localidad.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Me.lb_t_localidad.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.lb_t_localidad.Location = New System.Drawing.Point(274, 12)
            Me.lb_t_localidad.Name = "lb_t_localidad"
            Me.lb_t_localidad.Size = New System.Drawing.Size(56, 23)
            Me.lb_t_localidad.TabIndex = 182
            Me.lb_t_localidad.TextAlign = System.Drawing.ContentAlignment.MiddleRight
            '
            'lb_clase_higrometria
            '
            Me.lb_clase_higrometria.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
            Me.lb_clase_higrometria.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Me.lb_clase_higrometria.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.lb_clase_higrometria.Location = New System.Drawing.Point(274, 84)
            Me.lb_clase_higrometria.Name = "lb_clase_higrometria"
            Me.lb_clase_higrometria.Size = New System.Drawing.Size(56, 23)
            Me.lb_clase_higrometria.TabIndex = 185
            Me.lb_clase_higrometria.TextAlign = System.Drawing.ContentAlignment.MiddleRight
            '
            'Control_informacion1
            '
            Me.Control_informacion1.BackColor = System.Drawing.Color.White
            Me.Control_informacion1.CorDeFondo = System.Drawing.Color.White
            Me.Control_informacion1.Cursor = System.Windows.Forms.Cursors.Hand
            Me.Control_informacion1.Location = New System.Drawing.Point(704, 440)
            Me.Control_informacion1.Name = "Control_informacion1"
            Me.Control_informacion1.Size = New System.Drawing.Size(26, 26)
            Me.Control_informacion1.TabIndex = 169
            '
            'Form_Calculo_Termico_Dos_Peches_CTE
            '
            Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
            Me.BackColor = System.Drawing.Color.White
            Me.ClientSize = New System.Drawing.Size(880, 617)
            Me.Controls.Add(Me.Control_informacion1)
            Me.Controls.Add(Me.Groupb1)
            Me.Controls.Add(Me.Boton_color1)
            Me.Controls.Add(Me.TransPanel1)
            Me.Controls.Add(Me.Panel2)
            Me.Controls.Add(Me.WinLabel2)
            Me.Controls.Add(Me.WinLabel6)
            Me.Controls.Add(Me.WinLabel7)
            Me.Controls.Add(Me.TPanel_Caracteristicas1)
            Me.Controls.Add(Me.btn_gardar_peche)
            Me.Controls.Add(Me.btn_cargar_peche)
            Me.Controls.Add(Me.Groupb5)
            Me.Controls.Add(Me.Control_combo_flat1)
            Me.Controls.Add(Me.gbx_Posicion_del_Cerramiento)
            Me.Controls.Add(Me.pnl_Grafico_Dos_Peches)
            Me.Controls.Add(Me.btn_Aceptar)
            Me.Controls.Add(Me.Panel1)
            Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
            Me.MaximizeBox = False
            Me.MaximumSize = New System.Drawing.Size(888, 656)
            Me.Name = "Form_Calculo_Termico_Dos_Peches_CTE"
            Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
            Me.Text = "Cálculo Térmico de los cerramientos"
            Me.Controls.SetChildIndex(Me.Panel1, 0)
            Me.Controls.SetChildIndex(Me.btn_Aceptar, 0)
            Me.Controls.SetChildIndex(Me.pnl_Grafico_Dos_Peches, 0)
            Me.Controls.SetChildIndex(Me.gbx_Posicion_del_Cerramiento, 0)
            Me.Controls.SetChildIndex(Me.Control_combo_flat1, 0)
            Me.Controls.SetChildIndex(Me.Groupb5, 0)
            Me.Controls.SetChildIndex(Me.btn_cargar_peche, 0)
            Me.Controls.SetChildIndex(Me.btn_gardar_peche, 0)
            Me.Controls.SetChildIndex(Me.TPanel_Caracteristicas1, 0)
            Me.Controls.SetChildIndex(Me.WinLabel7, 0)
            Me.Controls.SetChildIndex(Me.WinLabel6, 0)
            Me.Controls.SetChildIndex(Me.WinLabel2, 0)
            Me.Controls.SetChildIndex(Me.Panel2, 0)
            Me.Controls.SetChildIndex(Me.TransPanel1, 0)
            Me.Controls.SetChildIndex(Me.Boton_color1, 0)
            Me.Controls.SetChildIndex(Me.Groupb1, 0)
            Me.Controls.SetChildIndex(Me.Control_informacion1, 0)
            Me.WinPanel2.ResumeLayout(False)
            Me.gbx_Material.ResumeLayout(False)
            Me.gbx_Posicion_del_Cerramiento.ResumeLayout(False)
            Me.Groupb5.ResumeLayout(False)
            Me.TPanel_Caracteristicas1.ResumeLayout(False)
            Me.Panel1.ResumeLayout(False)
            Me.Panel2.ResumeLayout(False)
            Me.Groupb1.ResumeLayout(False)
            Me.ResumeLayout(False)

        End Sub

#End Region
End Class
