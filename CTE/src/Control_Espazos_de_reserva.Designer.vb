<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Control_Espazos_de_reserva
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Lkl_2_2_1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Lbl_Superficie As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TPanel_02 As controles.TransPanel
    Friend WithEvents Control_fraccion_item_01 As Control_espazo_reserva_fraccion_item
    Friend WithEvents Control_fraccion_item_02 As Control_espazo_reserva_fraccion_item
    Friend WithEvents Control_fraccion_item_03 As Control_espazo_reserva_fraccion_item
    Friend WithEvents Control_fraccion_item_04 As Control_espazo_reserva_fraccion_item
    Friend WithEvents Control_fraccion_item_05 As Control_espazo_reserva_fraccion_item
    Friend WithEvents Control_advertencia_F_01 As controles.control_advertencia
    Friend WithEvents Lkl_fraccion As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_Cf As System.Windows.Forms.LinkLabel
    Friend WithEvents Txt_Sr_P As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Sr_HS As System.Windows.Forms.Label
    Friend WithEvents Lkl_Sr_HS As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_Ff As System.Windows.Forms.LinkLabel
    Friend WithEvents Lbl_Gf As System.Windows.Forms.Label
    Friend WithEvents Lkl_existe As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_Mf As System.Windows.Forms.LinkLabel

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.TPanel_02 = New controles.TransPanel(Me.components)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Lkl_Mf = New System.Windows.Forms.LinkLabel
        Me.Lkl_existe = New System.Windows.Forms.LinkLabel
        Me.Label3 = New System.Windows.Forms.Label
        Me.Lkl_Sr_HS = New System.Windows.Forms.LinkLabel
        Me.Lkl_Ff = New System.Windows.Forms.LinkLabel
        Me.Lbl_Gf = New System.Windows.Forms.Label
        Me.Lkl_Cf = New System.Windows.Forms.LinkLabel
        Me.Lbl_Superficie = New System.Windows.Forms.Label
        Me.Lkl_fraccion = New System.Windows.Forms.LinkLabel
        Me.Control_advertencia_F_01 = New controles.control_advertencia
        Me.Txt_Sr_P = New System.Windows.Forms.TextBox
        Me.Lbl_Sr_HS = New System.Windows.Forms.Label
        Me.Control_fraccion_item_05 = New Control_espazo_reserva_fraccion_item
        Me.Control_fraccion_item_04 = New Control_espazo_reserva_fraccion_item
        Me.Control_fraccion_item_03 = New Control_espazo_reserva_fraccion_item
        Me.Control_fraccion_item_02 = New Control_espazo_reserva_fraccion_item
        Me.Control_fraccion_item_01 = New Control_espazo_reserva_fraccion_item
        Me.Lkl_2_2_1 = New System.Windows.Forms.LinkLabel
        Me.TPanel_02.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TPanel_02
        '
        Me.TPanel_02.Alto_fijo = 181
        Me.TPanel_02.Ancho_fijo = 792
        Me.TPanel_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_02.Controls.Add(Me.GroupBox1)
        Me.TPanel_02.DATO10 = Nothing
        Me.TPanel_02.DATO11 = Nothing
        Me.TPanel_02.DATO11a = Nothing
        Me.TPanel_02.DATO12 = Nothing
        Me.TPanel_02.DATO3 = Nothing
        Me.TPanel_02.DATO8 = Nothing
        Me.TPanel_02.DATO9 = Nothing
        Me.TPanel_02.Location = New System.Drawing.Point(0, 0)
        Me.TPanel_02.Name = "TPanel_02"
        Me.TPanel_02.Size = New System.Drawing.Size(792, 181)
        Me.TPanel_02.TabIndex = 103
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Lkl_Mf)
        Me.GroupBox1.Controls.Add(Me.Lkl_existe)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Lkl_Sr_HS)
        Me.GroupBox1.Controls.Add(Me.Lkl_Ff)
        Me.GroupBox1.Controls.Add(Me.Lbl_Gf)
        Me.GroupBox1.Controls.Add(Me.Lkl_Cf)
        Me.GroupBox1.Controls.Add(Me.Lbl_Superficie)
        Me.GroupBox1.Controls.Add(Me.Lkl_fraccion)
        Me.GroupBox1.Controls.Add(Me.Control_advertencia_F_01)
        Me.GroupBox1.Controls.Add(Me.Txt_Sr_P)
        Me.GroupBox1.Controls.Add(Me.Lbl_Sr_HS)
        Me.GroupBox1.Controls.Add(Me.Control_fraccion_item_05)
        Me.GroupBox1.Controls.Add(Me.Control_fraccion_item_04)
        Me.GroupBox1.Controls.Add(Me.Control_fraccion_item_03)
        Me.GroupBox1.Controls.Add(Me.Control_fraccion_item_02)
        Me.GroupBox1.Controls.Add(Me.Control_fraccion_item_01)
        Me.GroupBox1.Controls.Add(Me.Lkl_2_2_1)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(793, 182)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'Lkl_Mf
        '
        Me.Lkl_Mf.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_Mf.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lkl_Mf.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lkl_Mf.DisabledLinkColor = System.Drawing.Color.White
        Me.Lkl_Mf.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_Mf.LinkArea = New System.Windows.Forms.LinkArea(0, 48)
        Me.Lkl_Mf.LinkColor = System.Drawing.Color.Black
        Me.Lkl_Mf.Location = New System.Drawing.Point(500, 20)
        Me.Lkl_Mf.Name = "Lkl_Mf"
        Me.Lkl_Mf.Size = New System.Drawing.Size(81, 48)
        Me.Lkl_Mf.TabIndex = 228
        Me.Lkl_Mf.TabStop = True
        Me.Lkl_Mf.Text = "Factor de mayoración (Mf)"
        Me.Lkl_Mf.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lkl_existe
        '
        Me.Lkl_existe.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_existe.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lkl_existe.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lkl_existe.DisabledLinkColor = System.Drawing.Color.White
        Me.Lkl_existe.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_existe.LinkArea = New System.Windows.Forms.LinkArea(0, 44)
        Me.Lkl_existe.LinkColor = System.Drawing.Color.Black
        Me.Lkl_existe.Location = New System.Drawing.Point(2, 20)
        Me.Lkl_existe.Name = "Lkl_existe"
        Me.Lkl_existe.Size = New System.Drawing.Size(67, 48)
        Me.Lkl_existe.TabIndex = 227
        Me.Lkl_existe.TabStop = True
        Me.Lkl_existe.Text = "Marque las fracciones del espacio de reserva"
        Me.Lkl_existe.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(636, 104)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(124, 48)
        Me.Label3.TabIndex = 170
        Me.Label3.Text = "Superficie del Espacio de reserva del proyecto (m²)"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lkl_Sr_HS
        '
        Me.Lkl_Sr_HS.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_Sr_HS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lkl_Sr_HS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lkl_Sr_HS.DisabledLinkColor = System.Drawing.Color.White
        Me.Lkl_Sr_HS.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_Sr_HS.LinkArea = New System.Windows.Forms.LinkArea(0, 57)
        Me.Lkl_Sr_HS.LinkColor = System.Drawing.Color.Black
        Me.Lkl_Sr_HS.Location = New System.Drawing.Point(636, 20)
        Me.Lkl_Sr_HS.Name = "Lkl_Sr_HS"
        Me.Lkl_Sr_HS.Size = New System.Drawing.Size(124, 48)
        Me.Lkl_Sr_HS.TabIndex = 224
        Me.Lkl_Sr_HS.TabStop = True
        Me.Lkl_Sr_HS.Text = "Superficie mínima del Espacio de reserva según DB-HS (m²)"
        Me.Lkl_Sr_HS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lkl_Ff
        '
        Me.Lkl_Ff.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_Ff.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lkl_Ff.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lkl_Ff.DisabledLinkColor = System.Drawing.Color.White
        Me.Lkl_Ff.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_Ff.LinkArea = New System.Windows.Forms.LinkArea(0, 48)
        Me.Lkl_Ff.LinkColor = System.Drawing.Color.Black
        Me.Lkl_Ff.Location = New System.Drawing.Point(420, 20)
        Me.Lkl_Ff.Name = "Lkl_Ff"
        Me.Lkl_Ff.Size = New System.Drawing.Size(81, 48)
        Me.Lkl_Ff.TabIndex = 223
        Me.Lkl_Ff.TabStop = True
        Me.Lkl_Ff.Text = "Factor de fracción (Ff)"
        Me.Lkl_Ff.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_Gf
        '
        Me.Lbl_Gf.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_Gf.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Gf.Location = New System.Drawing.Point(340, 20)
        Me.Lbl_Gf.Name = "Lbl_Gf"
        Me.Lbl_Gf.Size = New System.Drawing.Size(81, 48)
        Me.Lbl_Gf.TabIndex = 164
        Me.Lbl_Gf.Text = "Volumen generado (Gf) [dm³/(persona • día)]"
        Me.Lbl_Gf.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lkl_Cf
        '
        Me.Lkl_Cf.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_Cf.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lkl_Cf.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lkl_Cf.DisabledLinkColor = System.Drawing.Color.White
        Me.Lkl_Cf.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_Cf.LinkArea = New System.Windows.Forms.LinkArea(0, 36)
        Me.Lkl_Cf.LinkColor = System.Drawing.Color.Black
        Me.Lkl_Cf.Location = New System.Drawing.Point(260, 20)
        Me.Lkl_Cf.Name = "Lkl_Cf"
        Me.Lkl_Cf.Size = New System.Drawing.Size(81, 48)
        Me.Lkl_Cf.TabIndex = 221
        Me.Lkl_Cf.TabStop = True
        Me.Lkl_Cf.Text = "Factor de contenedor  [m² / l]  (Cf)"
        Me.Lkl_Cf.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_Superficie
        '
        Me.Lbl_Superficie.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_Superficie.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Superficie.Location = New System.Drawing.Point(180, 20)
        Me.Lbl_Superficie.Name = "Lbl_Superficie"
        Me.Lbl_Superficie.Size = New System.Drawing.Size(81, 48)
        Me.Lbl_Superficie.TabIndex = 162
        Me.Lbl_Superficie.Text = "Período de recogida de la fracción [días] (Tf)"
        Me.Lbl_Superficie.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lkl_fraccion
        '
        Me.Lkl_fraccion.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_fraccion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lkl_fraccion.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lkl_fraccion.DisabledLinkColor = System.Drawing.Color.White
        Me.Lkl_fraccion.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_fraccion.LinkArea = New System.Windows.Forms.LinkArea(0, 31)
        Me.Lkl_fraccion.LinkColor = System.Drawing.Color.Black
        Me.Lkl_fraccion.Location = New System.Drawing.Point(68, 20)
        Me.Lkl_fraccion.Name = "Lkl_fraccion"
        Me.Lkl_fraccion.Size = New System.Drawing.Size(113, 48)
        Me.Lkl_fraccion.TabIndex = 220
        Me.Lkl_fraccion.TabStop = True
        Me.Lkl_fraccion.Text = "Fracción"
        Me.Lkl_fraccion.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Control_advertencia_F_01
        '
        Me.Control_advertencia_F_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_F_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_F_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_F_01.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_advertencia_F_01.Location = New System.Drawing.Point(764, 154)
        Me.Control_advertencia_F_01.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_F_01.Name = "Control_advertencia_F_01"
        Me.Control_advertencia_F_01.Size = New System.Drawing.Size(24, 22)
        Me.Control_advertencia_F_01.TabIndex = 219
        Me.Control_advertencia_F_01.Visible = False
        '
        'Txt_Sr_P
        '
        Me.Txt_Sr_P.AutoSize = False
        Me.Txt_Sr_P.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_Sr_P.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sr_P.Location = New System.Drawing.Point(636, 154)
        Me.Txt_Sr_P.Name = "Txt_Sr_P"
        Me.Txt_Sr_P.Size = New System.Drawing.Size(124, 22)
        Me.Txt_Sr_P.TabIndex = 218
        Me.Txt_Sr_P.Text = ""
        Me.Txt_Sr_P.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Sr_HS
        '
        Me.Lbl_Sr_HS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_Sr_HS.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Sr_HS.Location = New System.Drawing.Point(636, 70)
        Me.Lbl_Sr_HS.Name = "Lbl_Sr_HS"
        Me.Lbl_Sr_HS.Size = New System.Drawing.Size(124, 22)
        Me.Lbl_Sr_HS.TabIndex = 217
        Me.Lbl_Sr_HS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Control_fraccion_item_05
        '
        Me.Control_fraccion_item_05.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_fraccion_item_05.Color_No_Seleccionado = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_fraccion_item_05.Color_Seleccionado = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Control_fraccion_item_05.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_fraccion_item_05.Identificador_do_mensaxe = Nothing
        Me.Control_fraccion_item_05.Location = New System.Drawing.Point(2, 156)
        Me.Control_fraccion_item_05.Modificado = True
        Me.Control_fraccion_item_05.Mostrar_advertencia = False
        Me.Control_fraccion_item_05.Name = "Control_fraccion_item_05"
        Me.Control_fraccion_item_05.Posicion = 4
        Me.Control_fraccion_item_05.Seleccionado = False
        Me.Control_fraccion_item_05.Size = New System.Drawing.Size(606, 22)
        Me.Control_fraccion_item_05.TabIndex = 215
        Me.Control_fraccion_item_05.V_Cf = 0.0036
        Me.Control_fraccion_item_05.V_Checkeado = False
        Me.Control_fraccion_item_05.V_Ff = 0.0378
        Me.Control_fraccion_item_05.V_Gf = 1.5
        Me.Control_fraccion_item_05.V_Nome_fraccion = "Varios"
        Me.Control_fraccion_item_05.V_Tf = 7.0R
        '
        'Control_fraccion_item_04
        '
        Me.Control_fraccion_item_04.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_fraccion_item_04.Color_No_Seleccionado = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_fraccion_item_04.Color_Seleccionado = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Control_fraccion_item_04.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_fraccion_item_04.Identificador_do_mensaxe = Nothing
        Me.Control_fraccion_item_04.Location = New System.Drawing.Point(2, 134)
        Me.Control_fraccion_item_04.Modificado = True
        Me.Control_fraccion_item_04.Mostrar_advertencia = False
        Me.Control_fraccion_item_04.Name = "Control_fraccion_item_04"
        Me.Control_fraccion_item_04.Posicion = 3
        Me.Control_fraccion_item_04.Seleccionado = False
        Me.Control_fraccion_item_04.Size = New System.Drawing.Size(606, 22)
        Me.Control_fraccion_item_04.TabIndex = 214
        Me.Control_fraccion_item_04.V_Cf = 0.0036
        Me.Control_fraccion_item_04.V_Checkeado = False
        Me.Control_fraccion_item_04.V_Ff = 0.012095999999999999
        Me.Control_fraccion_item_04.V_Gf = 0.48
        Me.Control_fraccion_item_04.V_Nome_fraccion = "Vidrio"
        Me.Control_fraccion_item_04.V_Tf = 7.0R
        '
        'Control_fraccion_item_03
        '
        Me.Control_fraccion_item_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_fraccion_item_03.Color_No_Seleccionado = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_fraccion_item_03.Color_Seleccionado = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Control_fraccion_item_03.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_fraccion_item_03.Identificador_do_mensaxe = Nothing
        Me.Control_fraccion_item_03.Location = New System.Drawing.Point(2, 112)
        Me.Control_fraccion_item_03.Modificado = True
        Me.Control_fraccion_item_03.Mostrar_advertencia = False
        Me.Control_fraccion_item_03.Name = "Control_fraccion_item_03"
        Me.Control_fraccion_item_03.Posicion = 2
        Me.Control_fraccion_item_03.Seleccionado = False
        Me.Control_fraccion_item_03.Size = New System.Drawing.Size(606, 22)
        Me.Control_fraccion_item_03.TabIndex = 213
        Me.Control_fraccion_item_03.V_Cf = 0.0036
        Me.Control_fraccion_item_03.V_Checkeado = False
        Me.Control_fraccion_item_03.V_Ff = 0.0054
        Me.Control_fraccion_item_03.V_Gf = 1.5
        Me.Control_fraccion_item_03.V_Nome_fraccion = "Materia orgánica"
        Me.Control_fraccion_item_03.V_Tf = 1.0R
        '
        'Control_fraccion_item_02
        '
        Me.Control_fraccion_item_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_fraccion_item_02.Color_No_Seleccionado = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_fraccion_item_02.Color_Seleccionado = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Control_fraccion_item_02.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_fraccion_item_02.Identificador_do_mensaxe = Nothing
        Me.Control_fraccion_item_02.Location = New System.Drawing.Point(2, 90)
        Me.Control_fraccion_item_02.Modificado = True
        Me.Control_fraccion_item_02.Mostrar_advertencia = False
        Me.Control_fraccion_item_02.Name = "Control_fraccion_item_02"
        Me.Control_fraccion_item_02.Posicion = 1
        Me.Control_fraccion_item_02.Seleccionado = False
        Me.Control_fraccion_item_02.Size = New System.Drawing.Size(606, 22)
        Me.Control_fraccion_item_02.TabIndex = 212
        Me.Control_fraccion_item_02.V_Cf = 0.0036
        Me.Control_fraccion_item_02.V_Checkeado = False
        Me.Control_fraccion_item_02.V_Ff = 0.06048
        Me.Control_fraccion_item_02.V_Gf = 8.4
        Me.Control_fraccion_item_02.V_Nome_fraccion = "Envases ligeros"
        Me.Control_fraccion_item_02.V_Tf = 2.0R
        '
        'Control_fraccion_item_01
        '
        Me.Control_fraccion_item_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_fraccion_item_01.Color_No_Seleccionado = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_fraccion_item_01.Color_Seleccionado = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Control_fraccion_item_01.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_fraccion_item_01.Identificador_do_mensaxe = Nothing
        Me.Control_fraccion_item_01.Location = New System.Drawing.Point(2, 68)
        Me.Control_fraccion_item_01.Modificado = True
        Me.Control_fraccion_item_01.Mostrar_advertencia = False
        Me.Control_fraccion_item_01.Name = "Control_fraccion_item_01"
        Me.Control_fraccion_item_01.Posicion = 0
        Me.Control_fraccion_item_01.Seleccionado = False
        Me.Control_fraccion_item_01.Size = New System.Drawing.Size(606, 22)
        Me.Control_fraccion_item_01.TabIndex = 211
        Me.Control_fraccion_item_01.V_Cf = 0.0036
        Me.Control_fraccion_item_01.V_Checkeado = False
        Me.Control_fraccion_item_01.V_Ff = 0.03906
        Me.Control_fraccion_item_01.V_Gf = 1.55
        Me.Control_fraccion_item_01.V_Nome_fraccion = "Papel / cartón"
        Me.Control_fraccion_item_01.V_Tf = 7.0R
        '
        'Lkl_2_2_1
        '
        Me.Lkl_2_2_1.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_2_2_1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_2_2_1.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.Lkl_2_2_1.LinkColor = System.Drawing.Color.Black
        Me.Lkl_2_2_1.Location = New System.Drawing.Point(8, -2)
        Me.Lkl_2_2_1.Name = "Lkl_2_2_1"
        Me.Lkl_2_2_1.Size = New System.Drawing.Size(262, 19)
        Me.Lkl_2_2_1.TabIndex = 157
        Me.Lkl_2_2_1.Text = "Superficie del Espacio de reserva 2.1.2.2"
        Me.Lkl_2_2_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Control_Espazos_de_reserva
        '
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.TPanel_02)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "Control_Espazos_de_reserva"
        Me.Size = New System.Drawing.Size(794, 181)
        Me.TPanel_02.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
