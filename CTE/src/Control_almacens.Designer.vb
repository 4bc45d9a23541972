<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Control_almacens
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

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Ccf_P_01 = New controles.control_combo_flat()
        Me.Lkl_tipo_terreo = New System.Windows.Forms.LinkLabel()
        Me.TPanel_01 = New controles.TransPanel(Me.components)
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Txt_Nome_almacen = New System.Windows.Forms.TextBox()
        Me.LinkLabel7 = New System.Windows.Forms.LinkLabel()
        Me.Control_informacion = New controles.Control_informacion()
        Me.Control_advertencia_P_05 = New controles.control_advertencia()
        Me.Ccf_P_05 = New controles.control_combo_flat()
        Me.LinkLabel6 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel3 = New System.Windows.Forms.LinkLabel()
        Me.Control_advertencia_P_04 = New controles.control_advertencia()
        Me.Ccf_P_04 = New controles.control_combo_flat()
        Me.LinkLabel5 = New System.Windows.Forms.LinkLabel()
        Me.Control_advertencia_P_03 = New controles.control_advertencia()
        Me.Ccf_P_03 = New controles.control_combo_flat()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.Ccf_P_03_01 = New controles.control_combo_flat()
        Me.LinkLabel4 = New System.Windows.Forms.LinkLabel()
        Me.Control_advertencia_P_01 = New controles.control_advertencia()
        Me.Ccf_P_02 = New controles.control_combo_flat()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.Txt_situacion_almacen = New System.Windows.Forms.TextBox()
        Me.Ccf_P_01_01 = New controles.control_combo_flat()
        Me.Lkl_zona_eolica = New System.Windows.Forms.LinkLabel()
        Me.Lkl_situacion_almacen = New System.Windows.Forms.LinkLabel()
        Me.Control_advertencia_P_02 = New controles.control_advertencia()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.TPanel_02 = New controles.TransPanel(Me.components)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Lkl_existe = New System.Windows.Forms.LinkLabel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Lkl_SUt = New System.Windows.Forms.LinkLabel()
        Me.Lkl_SU = New System.Windows.Forms.LinkLabel()
        Me.Lbl_Numero_Personas = New System.Windows.Forms.Label()
        Me.Lkl_Mf = New System.Windows.Forms.LinkLabel()
        Me.Lkl_Cf = New System.Windows.Forms.LinkLabel()
        Me.Lbl_Superficie = New System.Windows.Forms.Label()
        Me.Lkl_fraccion = New System.Windows.Forms.LinkLabel()
        Me.Control_advertencia_F_01 = New controles.control_advertencia()
        Me.Txt_SUt_P = New System.Windows.Forms.TextBox()
        Me.Lbl_SUt_HS = New System.Windows.Forms.Label()
        Me.Control_fraccion_item_05 = New CTE.Control_almacen_fraccion_item()
        Me.Control_fraccion_item_04 = New CTE.Control_almacen_fraccion_item()
        Me.Control_fraccion_item_03 = New CTE.Control_almacen_fraccion_item()
        Me.Control_fraccion_item_02 = New CTE.Control_almacen_fraccion_item()
        Me.Control_fraccion_item_01 = New CTE.Control_almacen_fraccion_item()
        Me.Lkl_2_2_1 = New System.Windows.Forms.LinkLabel()
        Me.TPanel_01.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.TPanel_02.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Ccf_P_01
        '
        Me.Ccf_P_01.BorderColor = System.Drawing.Color.FromArgb(92, 120, 143)
        Me.Ccf_P_01.ButtonColor = System.Drawing.SystemColors.Control
        Me.Ccf_P_01.DropDownWidth = 82
        Me.Ccf_P_01.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ccf_P_01.ImeMode = System.Windows.Forms.ImeMode.Katakana
        Me.Ccf_P_01.Items.AddRange(New Object() {"Si", "No"})
        Me.Ccf_P_01.Location = New System.Drawing.Point(676, 68)
        Me.Ccf_P_01.Name = "Ccf_P_01"
        Me.Ccf_P_01.Size = New System.Drawing.Size(84, 19)
        Me.Ccf_P_01.TabIndex = 88
        '
        'Lkl_tipo_terreo
        '
        Me.Lkl_tipo_terreo.ActiveLinkColor = System.Drawing.Color.FromArgb(92, 120, 143)
        Me.Lkl_tipo_terreo.Cursor = System.Windows.Forms.Cursors.Default
        Me.Lkl_tipo_terreo.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_tipo_terreo.LinkArea = New System.Windows.Forms.LinkArea(15, 0)
        Me.Lkl_tipo_terreo.LinkColor = System.Drawing.Color.Black
        Me.Lkl_tipo_terreo.Location = New System.Drawing.Point(4, 68)
        Me.Lkl_tipo_terreo.Name = "Lkl_tipo_terreo"
        Me.Lkl_tipo_terreo.Size = New System.Drawing.Size(668, 19)
        Me.Lkl_tipo_terreo.TabIndex = 87
        Me.Lkl_tipo_terreo.Text = "¿El almacén y el espacio de reserva  están fuera del edificio? (apartado 2.1.1.1)"
        Me.Lkl_tipo_terreo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TPanel_01
        '
        Me.TPanel_01.Alto_fijo = 247
        Me.TPanel_01.Ancho_fijo = 533
        Me.TPanel_01.BackColor = System.Drawing.Color.FromArgb(226, 236, 242)
        Me.TPanel_01.Controls.Add(Me.GroupBox2)
        Me.TPanel_01.DATO10 = Nothing
        Me.TPanel_01.DATO11 = Nothing
        Me.TPanel_01.DATO11a = Nothing
        Me.TPanel_01.DATO12 = Nothing
        Me.TPanel_01.DATO3 = Nothing
        Me.TPanel_01.DATO8 = Nothing
        Me.TPanel_01.DATO9 = Nothing
        Me.TPanel_01.Location = New System.Drawing.Point(0, 0)
        Me.TPanel_01.Name = "TPanel_01"
        Me.TPanel_01.Size = New System.Drawing.Size(790, 247)
        Me.TPanel_01.TabIndex = 100
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Txt_Nome_almacen)
        Me.GroupBox2.Controls.Add(Me.LinkLabel7)
        Me.GroupBox2.Controls.Add(Me.Control_informacion)
        Me.GroupBox2.Controls.Add(Me.Control_advertencia_P_05)
        Me.GroupBox2.Controls.Add(Me.Ccf_P_05)
        Me.GroupBox2.Controls.Add(Me.LinkLabel6)
        Me.GroupBox2.Controls.Add(Me.LinkLabel3)
        Me.GroupBox2.Controls.Add(Me.Control_advertencia_P_04)
        Me.GroupBox2.Controls.Add(Me.Ccf_P_04)
        Me.GroupBox2.Controls.Add(Me.LinkLabel5)
        Me.GroupBox2.Controls.Add(Me.Control_advertencia_P_03)
        Me.GroupBox2.Controls.Add(Me.Ccf_P_03)
        Me.GroupBox2.Controls.Add(Me.LinkLabel1)
        Me.GroupBox2.Controls.Add(Me.Ccf_P_03_01)
        Me.GroupBox2.Controls.Add(Me.LinkLabel4)
        Me.GroupBox2.Controls.Add(Me.Control_advertencia_P_01)
        Me.GroupBox2.Controls.Add(Me.Ccf_P_02)
        Me.GroupBox2.Controls.Add(Me.LinkLabel2)
        Me.GroupBox2.Controls.Add(Me.Txt_situacion_almacen)
        Me.GroupBox2.Controls.Add(Me.Ccf_P_01)
        Me.GroupBox2.Controls.Add(Me.Lkl_tipo_terreo)
        Me.GroupBox2.Controls.Add(Me.Ccf_P_01_01)
        Me.GroupBox2.Controls.Add(Me.Lkl_zona_eolica)
        Me.GroupBox2.Controls.Add(Me.Lkl_situacion_almacen)
        Me.GroupBox2.Controls.Add(Me.Control_advertencia_P_02)
        Me.GroupBox2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(0, -2)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(791, 250)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        '
        'Txt_Nome_almacen
        '
        Me.Txt_Nome_almacen.AutoSize = False
        Me.Txt_Nome_almacen.BackColor = System.Drawing.Color.White
        Me.Txt_Nome_almacen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_Nome_almacen.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Nome_almacen.Location = New System.Drawing.Point(128, 24)
        Me.Txt_Nome_almacen.Name = "Txt_Nome_almacen"
        Me.Txt_Nome_almacen.Size = New System.Drawing.Size(630, 18)
        Me.Txt_Nome_almacen.TabIndex = 169
        Me.Txt_Nome_almacen.Text = ""
        '
        'LinkLabel7
        '
        Me.LinkLabel7.ActiveLinkColor = System.Drawing.Color.FromArgb(92, 120, 143)
        Me.LinkLabel7.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.LinkLabel7.DisabledLinkColor = System.Drawing.Color.White
        Me.LinkLabel7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel7.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.LinkLabel7.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel7.Location = New System.Drawing.Point(4, 24)
        Me.LinkLabel7.Name = "LinkLabel7"
        Me.LinkLabel7.Size = New System.Drawing.Size(124, 18)
        Me.LinkLabel7.TabIndex = 170
        Me.LinkLabel7.Text = "Nombre del almacen:"
        Me.LinkLabel7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Control_informacion
        '
        Me.Control_informacion.BackColor = System.Drawing.Color.FromArgb(226, 236, 242)
        Me.Control_informacion.CorDeFondo = System.Drawing.Color.FromArgb(226, 236, 242)
        Me.Control_informacion.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion.Location = New System.Drawing.Point(646, 222)
        Me.Control_informacion.Name = "Control_informacion"
        Me.Control_informacion.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion.TabIndex = 168
        '
        'Control_advertencia_P_05
        '
        Me.Control_advertencia_P_05.BackColor = System.Drawing.Color.FromArgb(226, 236, 242)
        Me.Control_advertencia_P_05.CorDeFondo = System.Drawing.Color.FromArgb(226, 236, 242)
        Me.Control_advertencia_P_05.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P_05.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_advertencia_P_05.Location = New System.Drawing.Point(762, 224)
        Me.Control_advertencia_P_05.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P_05.Name = "Control_advertencia_P_05"
        Me.Control_advertencia_P_05.Size = New System.Drawing.Size(24, 22)
        Me.Control_advertencia_P_05.TabIndex = 167
        Me.Control_advertencia_P_05.Visible = False
        '
        'Ccf_P_05
        '
        Me.Ccf_P_05.BorderColor = System.Drawing.Color.FromArgb(92, 120, 143)
        Me.Ccf_P_05.ButtonColor = System.Drawing.SystemColors.Control
        Me.Ccf_P_05.DropDownWidth = 82
        Me.Ccf_P_05.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ccf_P_05.ImeMode = System.Windows.Forms.ImeMode.Katakana
        Me.Ccf_P_05.Items.AddRange(New Object() {"Si", "No"})
        Me.Ccf_P_05.Location = New System.Drawing.Point(676, 226)
        Me.Ccf_P_05.Name = "Ccf_P_05"
        Me.Ccf_P_05.Size = New System.Drawing.Size(84, 19)
        Me.Ccf_P_05.TabIndex = 166
        '
        'LinkLabel6
        '
        Me.LinkLabel6.ActiveLinkColor = System.Drawing.Color.FromArgb(92, 120, 143)
        Me.LinkLabel6.Cursor = System.Windows.Forms.Cursors.Default
        Me.LinkLabel6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel6.LinkArea = New System.Windows.Forms.LinkArea(15, 0)
        Me.LinkLabel6.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel6.Location = New System.Drawing.Point(4, 226)
        Me.LinkLabel6.Name = "LinkLabel6"
        Me.LinkLabel6.Size = New System.Drawing.Size(642, 19)
        Me.LinkLabel6.TabIndex = 165
        Me.LinkLabel6.Text = "¿El almacén de contenedores tendrá las siguientes características? (Ver info) (apartado 2.1.3) "
        Me.LinkLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LinkLabel3
        '
        Me.LinkLabel3.ActiveLinkColor = System.Drawing.Color.FromArgb(92, 120, 143)
        Me.LinkLabel3.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.LinkLabel3.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel3.Location = New System.Drawing.Point(8, 2)
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.Size = New System.Drawing.Size(112, 14)
        Me.LinkLabel3.TabIndex = 164
        Me.LinkLabel3.Text = "Situación 2.1.1"
        Me.LinkLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Control_advertencia_P_04
        '
        Me.Control_advertencia_P_04.BackColor = System.Drawing.Color.FromArgb(226, 236, 242)
        Me.Control_advertencia_P_04.CorDeFondo = System.Drawing.Color.FromArgb(226, 236, 242)
        Me.Control_advertencia_P_04.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P_04.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_advertencia_P_04.Location = New System.Drawing.Point(762, 196)
        Me.Control_advertencia_P_04.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P_04.Name = "Control_advertencia_P_04"
        Me.Control_advertencia_P_04.Size = New System.Drawing.Size(24, 22)
        Me.Control_advertencia_P_04.TabIndex = 163
        Me.Control_advertencia_P_04.Visible = False
        '
        'Ccf_P_04
        '
        Me.Ccf_P_04.BorderColor = System.Drawing.Color.FromArgb(92, 120, 143)
        Me.Ccf_P_04.ButtonColor = System.Drawing.SystemColors.Control
        Me.Ccf_P_04.DropDownWidth = 82
        Me.Ccf_P_04.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ccf_P_04.ItemHeight = 11
        Me.Ccf_P_04.Items.AddRange(New Object() {"Si", "No"})
        Me.Ccf_P_04.Location = New System.Drawing.Point(676, 198)
        Me.Ccf_P_04.Name = "Ccf_P_04"
        Me.Ccf_P_04.Size = New System.Drawing.Size(84, 19)
        Me.Ccf_P_04.TabIndex = 162
        '
        'LinkLabel5
        '
        Me.LinkLabel5.ActiveLinkColor = System.Drawing.Color.FromArgb(92, 120, 143)
        Me.LinkLabel5.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.LinkLabel5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel5.LinkArea = New System.Windows.Forms.LinkArea(41, 0)
        Me.LinkLabel5.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel5.Location = New System.Drawing.Point(4, 196)
        Me.LinkLabel5.Name = "LinkLabel5"
        Me.LinkLabel5.Size = New System.Drawing.Size(668, 26)
        Me.LinkLabel5.TabIndex = 161
        Me.LinkLabel5.Text = "¿La pendiente del recorrido entre el almacén y el punto de recogida exterior será del 12 % como máximo y no se dispondrán escalones?"
        Me.LinkLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Control_advertencia_P_03
        '
        Me.Control_advertencia_P_03.BackColor = System.Drawing.Color.FromArgb(226, 236, 242)
        Me.Control_advertencia_P_03.CorDeFondo = System.Drawing.Color.FromArgb(226, 236, 242)
        Me.Control_advertencia_P_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P_03.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_advertencia_P_03.Location = New System.Drawing.Point(762, 170)
        Me.Control_advertencia_P_03.mensaxe = "ADVERTENCIA: ""Las puertas de apertura manual se deben abrir en el sentido de la salida""."
        Me.Control_advertencia_P_03.Name = "Control_advertencia_P_03"
        Me.Control_advertencia_P_03.Size = New System.Drawing.Size(24, 22)
        Me.Control_advertencia_P_03.TabIndex = 160
        Me.Control_advertencia_P_03.Visible = False
        '
        'Ccf_P_03
        '
        Me.Ccf_P_03.BorderColor = System.Drawing.Color.FromArgb(92, 120, 143)
        Me.Ccf_P_03.ButtonColor = System.Drawing.SystemColors.Control
        Me.Ccf_P_03.DropDownWidth = 82
        Me.Ccf_P_03.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ccf_P_03.ImeMode = System.Windows.Forms.ImeMode.Katakana
        Me.Ccf_P_03.Items.AddRange(New Object() {"Si", "No"})
        Me.Ccf_P_03.Location = New System.Drawing.Point(676, 148)
        Me.Ccf_P_03.Name = "Ccf_P_03"
        Me.Ccf_P_03.Size = New System.Drawing.Size(84, 19)
        Me.Ccf_P_03.TabIndex = 157
        '
        'LinkLabel1
        '
        Me.LinkLabel1.ActiveLinkColor = System.Drawing.Color.FromArgb(92, 120, 143)
        Me.LinkLabel1.Cursor = System.Windows.Forms.Cursors.Default
        Me.LinkLabel1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel1.LinkArea = New System.Windows.Forms.LinkArea(15, 0)
        Me.LinkLabel1.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel1.Location = New System.Drawing.Point(4, 148)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(668, 19)
        Me.LinkLabel1.TabIndex = 156
        Me.LinkLabel1.Text = "¿En el recorrido entre el almacén y el punto de recogida exterior existen puertas de apertura manual?"
        Me.LinkLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Ccf_P_03_01
        '
        Me.Ccf_P_03_01.BorderColor = System.Drawing.Color.FromArgb(92, 120, 143)
        Me.Ccf_P_03_01.ButtonColor = System.Drawing.SystemColors.Control
        Me.Ccf_P_03_01.DropDownWidth = 82
        Me.Ccf_P_03_01.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ccf_P_03_01.ItemHeight = 11
        Me.Ccf_P_03_01.Items.AddRange(New Object() {"Si", "No"})
        Me.Ccf_P_03_01.Location = New System.Drawing.Point(676, 172)
        Me.Ccf_P_03_01.Name = "Ccf_P_03_01"
        Me.Ccf_P_03_01.Size = New System.Drawing.Size(84, 19)
        Me.Ccf_P_03_01.TabIndex = 159
        '
        'LinkLabel4
        '
        Me.LinkLabel4.ActiveLinkColor = System.Drawing.Color.FromArgb(92, 120, 143)
        Me.LinkLabel4.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.LinkLabel4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel4.LinkArea = New System.Windows.Forms.LinkArea(41, 0)
        Me.LinkLabel4.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel4.Location = New System.Drawing.Point(4, 172)
        Me.LinkLabel4.Name = "LinkLabel4"
        Me.LinkLabel4.Size = New System.Drawing.Size(668, 19)
        Me.LinkLabel4.TabIndex = 158
        Me.LinkLabel4.Text = "¿Las puertas de apertura manual se abren en el sentido de la salida?"
        Me.LinkLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Control_advertencia_P_01
        '
        Me.Control_advertencia_P_01.BackColor = System.Drawing.Color.FromArgb(226, 236, 242)
        Me.Control_advertencia_P_01.CorDeFondo = System.Drawing.Color.FromArgb(226, 236, 242)
        Me.Control_advertencia_P_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P_01.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_advertencia_P_01.Location = New System.Drawing.Point(762, 90)
        Me.Control_advertencia_P_01.mensaxe = "ADVERTENCIA: ""Debe estar situado a menor distancia""."
        Me.Control_advertencia_P_01.Name = "Control_advertencia_P_01"
        Me.Control_advertencia_P_01.Size = New System.Drawing.Size(24, 22)
        Me.Control_advertencia_P_01.TabIndex = 155
        Me.Control_advertencia_P_01.Visible = False
        '
        'Ccf_P_02
        '
        Me.Ccf_P_02.BorderColor = System.Drawing.Color.FromArgb(92, 120, 143)
        Me.Ccf_P_02.ButtonColor = System.Drawing.SystemColors.Control
        Me.Ccf_P_02.DropDownWidth = 82
        Me.Ccf_P_02.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ccf_P_02.ItemHeight = 11
        Me.Ccf_P_02.Items.AddRange(New Object() {"Si", "No"})
        Me.Ccf_P_02.Location = New System.Drawing.Point(676, 120)
        Me.Ccf_P_02.Name = "Ccf_P_02"
        Me.Ccf_P_02.Size = New System.Drawing.Size(84, 19)
        Me.Ccf_P_02.TabIndex = 148
        '
        'LinkLabel2
        '
        Me.LinkLabel2.ActiveLinkColor = System.Drawing.Color.FromArgb(92, 120, 143)
        Me.LinkLabel2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.LinkLabel2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel2.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.LinkLabel2.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel2.Location = New System.Drawing.Point(4, 116)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(668, 27)
        Me.LinkLabel2.TabIndex = 147
        Me.LinkLabel2.Text = "¿El recorrido entre el almacén y el punto de recogida exterior tendrá una anchura libre de 1,20 m como mínimo admitiendo estrechamientos localizados de anchura libre al menos de 1 m con longitud no mayor que 45 cm?"
        Me.LinkLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Txt_situacion_almacen
        '
        Me.Txt_situacion_almacen.AutoSize = False
        Me.Txt_situacion_almacen.BackColor = System.Drawing.Color.White
        Me.Txt_situacion_almacen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_situacion_almacen.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_situacion_almacen.Location = New System.Drawing.Point(128, 46)
        Me.Txt_situacion_almacen.Name = "Txt_situacion_almacen"
        Me.Txt_situacion_almacen.Size = New System.Drawing.Size(630, 18)
        Me.Txt_situacion_almacen.TabIndex = 104
        Me.Txt_situacion_almacen.Text = ""
        '
        'Ccf_P_01_01
        '
        Me.Ccf_P_01_01.BorderColor = System.Drawing.Color.FromArgb(92, 120, 143)
        Me.Ccf_P_01_01.ButtonColor = System.Drawing.SystemColors.Control
        Me.Ccf_P_01_01.DropDownWidth = 82
        Me.Ccf_P_01_01.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ccf_P_01_01.ItemHeight = 11
        Me.Ccf_P_01_01.Items.AddRange(New Object() {"Si", "No"})
        Me.Ccf_P_01_01.Location = New System.Drawing.Point(676, 92)
        Me.Ccf_P_01_01.Name = "Ccf_P_01_01"
        Me.Ccf_P_01_01.Size = New System.Drawing.Size(84, 19)
        Me.Ccf_P_01_01.TabIndex = 146
        '
        'Lkl_zona_eolica
        '
        Me.Lkl_zona_eolica.ActiveLinkColor = System.Drawing.Color.FromArgb(92, 120, 143)
        Me.Lkl_zona_eolica.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Lkl_zona_eolica.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_zona_eolica.LinkArea = New System.Windows.Forms.LinkArea(41, 0)
        Me.Lkl_zona_eolica.LinkColor = System.Drawing.Color.Black
        Me.Lkl_zona_eolica.Location = New System.Drawing.Point(4, 92)
        Me.Lkl_zona_eolica.Name = "Lkl_zona_eolica"
        Me.Lkl_zona_eolica.Size = New System.Drawing.Size(668, 19)
        Me.Lkl_zona_eolica.TabIndex = 112
        Me.Lkl_zona_eolica.Text = "¿El almacén y el espacio de reserva están situados a una distancia del acceso al edificio menor que 25 m?"
        Me.Lkl_zona_eolica.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lkl_situacion_almacen
        '
        Me.Lkl_situacion_almacen.ActiveLinkColor = System.Drawing.Color.FromArgb(92, 120, 143)
        Me.Lkl_situacion_almacen.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Lkl_situacion_almacen.DisabledLinkColor = System.Drawing.Color.White
        Me.Lkl_situacion_almacen.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_situacion_almacen.LinkArea = New System.Windows.Forms.LinkArea(0, 31)
        Me.Lkl_situacion_almacen.LinkColor = System.Drawing.Color.Black
        Me.Lkl_situacion_almacen.Location = New System.Drawing.Point(4, 46)
        Me.Lkl_situacion_almacen.Name = "Lkl_situacion_almacen"
        Me.Lkl_situacion_almacen.Size = New System.Drawing.Size(124, 18)
        Me.Lkl_situacion_almacen.TabIndex = 108
        Me.Lkl_situacion_almacen.TabStop = True
        Me.Lkl_situacion_almacen.Text = "Situación del almacen:"
        Me.Lkl_situacion_almacen.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Control_advertencia_P_02
        '
        Me.Control_advertencia_P_02.BackColor = System.Drawing.Color.FromArgb(226, 236, 242)
        Me.Control_advertencia_P_02.CorDeFondo = System.Drawing.Color.FromArgb(226, 236, 242)
        Me.Control_advertencia_P_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P_02.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_advertencia_P_02.Location = New System.Drawing.Point(762, 118)
        Me.Control_advertencia_P_02.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P_02.Name = "Control_advertencia_P_02"
        Me.Control_advertencia_P_02.Size = New System.Drawing.Size(24, 22)
        Me.Control_advertencia_P_02.TabIndex = 139
        Me.Control_advertencia_P_02.Visible = False
        '
        'TPanel_02
        '
        Me.TPanel_02.Alto_fijo = 175
        Me.TPanel_02.Ancho_fijo = 788
        Me.TPanel_02.BackColor = System.Drawing.Color.FromArgb(226, 236, 242)
        Me.TPanel_02.Controls.Add(Me.GroupBox1)
        Me.TPanel_02.DATO10 = Nothing
        Me.TPanel_02.DATO11 = Nothing
        Me.TPanel_02.DATO11a = Nothing
        Me.TPanel_02.DATO12 = Nothing
        Me.TPanel_02.DATO3 = Nothing
        Me.TPanel_02.DATO8 = Nothing
        Me.TPanel_02.DATO9 = Nothing
        Me.TPanel_02.Location = New System.Drawing.Point(0, 254)
        Me.TPanel_02.Name = "TPanel_02"
        Me.TPanel_02.Size = New System.Drawing.Size(790, 177)
        Me.TPanel_02.TabIndex = 103
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Lkl_existe)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Lkl_SUt)
        Me.GroupBox1.Controls.Add(Me.Lkl_SU)
        Me.GroupBox1.Controls.Add(Me.Lbl_Numero_Personas)
        Me.GroupBox1.Controls.Add(Me.Lkl_Mf)
        Me.GroupBox1.Controls.Add(Me.Lkl_Cf)
        Me.GroupBox1.Controls.Add(Me.Lbl_Superficie)
        Me.GroupBox1.Controls.Add(Me.Lkl_fraccion)
        Me.GroupBox1.Controls.Add(Me.Control_advertencia_F_01)
        Me.GroupBox1.Controls.Add(Me.Txt_SUt_P)
        Me.GroupBox1.Controls.Add(Me.Lbl_SUt_HS)
        Me.GroupBox1.Controls.Add(Me.Control_fraccion_item_05)
        Me.GroupBox1.Controls.Add(Me.Control_fraccion_item_04)
        Me.GroupBox1.Controls.Add(Me.Control_fraccion_item_03)
        Me.GroupBox1.Controls.Add(Me.Control_fraccion_item_02)
        Me.GroupBox1.Controls.Add(Me.Control_fraccion_item_01)
        Me.GroupBox1.Controls.Add(Me.Lkl_2_2_1)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(791, 178)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'Lkl_existe
        '
        Me.Lkl_existe.ActiveLinkColor = System.Drawing.Color.FromArgb(92, 120, 143)
        Me.Lkl_existe.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lkl_existe.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lkl_existe.DisabledLinkColor = System.Drawing.Color.White
        Me.Lkl_existe.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_existe.LinkArea = New System.Windows.Forms.LinkArea(0, 41)
        Me.Lkl_existe.LinkColor = System.Drawing.Color.Black
        Me.Lkl_existe.Location = New System.Drawing.Point(2, 16)
        Me.Lkl_existe.Name = "Lkl_existe"
        Me.Lkl_existe.Size = New System.Drawing.Size(63, 48)
        Me.Lkl_existe.TabIndex = 228
        Me.Lkl_existe.TabStop = True
        Me.Lkl_existe.Text = "Marque las fracciones del almacén"
        Me.Lkl_existe.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(632, 98)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(126, 48)
        Me.Label3.TabIndex = 170
        Me.Label3.Text = "Superficie útil de almacén de proyecto (m²)"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lkl_SUt
        '
        Me.Lkl_SUt.ActiveLinkColor = System.Drawing.Color.FromArgb(92, 120, 143)
        Me.Lkl_SUt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lkl_SUt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lkl_SUt.DisabledLinkColor = System.Drawing.Color.White
        Me.Lkl_SUt.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold)
        Me.Lkl_SUt.LinkArea = New System.Windows.Forms.LinkArea(0, 50)
        Me.Lkl_SUt.LinkColor = System.Drawing.Color.Black
        Me.Lkl_SUt.Location = New System.Drawing.Point(632, 16)
        Me.Lkl_SUt.Name = "Lkl_SUt"
        Me.Lkl_SUt.Size = New System.Drawing.Size(126, 48)
        Me.Lkl_SUt.TabIndex = 224
        Me.Lkl_SUt.TabStop = True
        Me.Lkl_SUt.Text = "Superficie útil mínima de almacén según DB-HS (m²)"
        Me.Lkl_SUt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lkl_SU
        '
        Me.Lkl_SU.ActiveLinkColor = System.Drawing.Color.FromArgb(92, 120, 143)
        Me.Lkl_SU.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lkl_SU.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lkl_SU.DisabledLinkColor = System.Drawing.Color.White
        Me.Lkl_SU.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold)
        Me.Lkl_SU.LinkArea = New System.Windows.Forms.LinkArea(0, 48)
        Me.Lkl_SU.LinkColor = System.Drawing.Color.Black
        Me.Lkl_SU.Location = New System.Drawing.Point(492, 16)
        Me.Lkl_SU.Name = "Lkl_SU"
        Me.Lkl_SU.Size = New System.Drawing.Size(91, 48)
        Me.Lkl_SU.TabIndex = 223
        Me.Lkl_SU.TabStop = True
        Me.Lkl_SU.Text = "Superficie unitaria (por persona y por fracción)"
        Me.Lkl_SU.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_Numero_Personas
        '
        Me.Lbl_Numero_Personas.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_Numero_Personas.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Numero_Personas.Location = New System.Drawing.Point(398, 16)
        Me.Lbl_Numero_Personas.Name = "Lbl_Numero_Personas"
        Me.Lbl_Numero_Personas.Size = New System.Drawing.Size(95, 48)
        Me.Lbl_Numero_Personas.TabIndex = 164
        Me.Lbl_Numero_Personas.Text = "Volumen generado (Gf) [dm³/(persona•día)]"
        Me.Lbl_Numero_Personas.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lkl_Mf
        '
        Me.Lkl_Mf.ActiveLinkColor = System.Drawing.Color.FromArgb(92, 120, 143)
        Me.Lkl_Mf.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lkl_Mf.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lkl_Mf.DisabledLinkColor = System.Drawing.Color.White
        Me.Lkl_Mf.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold)
        Me.Lkl_Mf.LinkArea = New System.Windows.Forms.LinkArea(0, 36)
        Me.Lkl_Mf.LinkColor = System.Drawing.Color.Black
        Me.Lkl_Mf.Location = New System.Drawing.Point(326, 16)
        Me.Lkl_Mf.Name = "Lkl_Mf"
        Me.Lkl_Mf.Size = New System.Drawing.Size(73, 48)
        Me.Lkl_Mf.TabIndex = 222
        Me.Lkl_Mf.TabStop = True
        Me.Lkl_Mf.Text = "Factor de mayoración (Mf)"
        Me.Lkl_Mf.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lkl_Cf
        '
        Me.Lkl_Cf.ActiveLinkColor = System.Drawing.Color.FromArgb(92, 120, 143)
        Me.Lkl_Cf.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lkl_Cf.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lkl_Cf.DisabledLinkColor = System.Drawing.Color.White
        Me.Lkl_Cf.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold)
        Me.Lkl_Cf.LinkArea = New System.Windows.Forms.LinkArea(0, 36)
        Me.Lkl_Cf.LinkColor = System.Drawing.Color.Black
        Me.Lkl_Cf.Location = New System.Drawing.Point(256, 16)
        Me.Lkl_Cf.Name = "Lkl_Cf"
        Me.Lkl_Cf.Size = New System.Drawing.Size(71, 48)
        Me.Lkl_Cf.TabIndex = 221
        Me.Lkl_Cf.TabStop = True
        Me.Lkl_Cf.Text = "Factor de contenedor  [m² / l]  (Cf)"
        Me.Lkl_Cf.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_Superficie
        '
        Me.Lbl_Superficie.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_Superficie.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Superficie.Location = New System.Drawing.Point(168, 16)
        Me.Lbl_Superficie.Name = "Lbl_Superficie"
        Me.Lbl_Superficie.Size = New System.Drawing.Size(89, 48)
        Me.Lbl_Superficie.TabIndex = 162
        Me.Lbl_Superficie.Text = "Período de recogida de la fracción [días] (Tf)"
        Me.Lbl_Superficie.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lkl_fraccion
        '
        Me.Lkl_fraccion.ActiveLinkColor = System.Drawing.Color.FromArgb(92, 120, 143)
        Me.Lkl_fraccion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lkl_fraccion.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lkl_fraccion.DisabledLinkColor = System.Drawing.Color.White
        Me.Lkl_fraccion.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold)
        Me.Lkl_fraccion.LinkArea = New System.Windows.Forms.LinkArea(0, 31)
        Me.Lkl_fraccion.LinkColor = System.Drawing.Color.Black
        Me.Lkl_fraccion.Location = New System.Drawing.Point(64, 16)
        Me.Lkl_fraccion.Name = "Lkl_fraccion"
        Me.Lkl_fraccion.Size = New System.Drawing.Size(105, 48)
        Me.Lkl_fraccion.TabIndex = 220
        Me.Lkl_fraccion.TabStop = True
        Me.Lkl_fraccion.Text = "Fracción"
        Me.Lkl_fraccion.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Control_advertencia_F_01
        '
        Me.Control_advertencia_F_01.BackColor = System.Drawing.Color.FromArgb(226, 236, 242)
        Me.Control_advertencia_F_01.CorDeFondo = System.Drawing.Color.FromArgb(226, 236, 242)
        Me.Control_advertencia_F_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_F_01.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_advertencia_F_01.Location = New System.Drawing.Point(762, 148)
        Me.Control_advertencia_F_01.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_F_01.Name = "Control_advertencia_F_01"
        Me.Control_advertencia_F_01.Size = New System.Drawing.Size(24, 22)
        Me.Control_advertencia_F_01.TabIndex = 219
        Me.Control_advertencia_F_01.Visible = False
        '
        'Txt_SUt_P
        '
        Me.Txt_SUt_P.AutoSize = False
        Me.Txt_SUt_P.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_SUt_P.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_SUt_P.Location = New System.Drawing.Point(632, 148)
        Me.Txt_SUt_P.Name = "Txt_SUt_P"
        Me.Txt_SUt_P.Size = New System.Drawing.Size(126, 22)
        Me.Txt_SUt_P.TabIndex = 218
        Me.Txt_SUt_P.Text = ""
        Me.Txt_SUt_P.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_SUt_HS
        '
        Me.Lbl_SUt_HS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_SUt_HS.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_SUt_HS.Location = New System.Drawing.Point(632, 66)
        Me.Lbl_SUt_HS.Name = "Lbl_SUt_HS"
        Me.Lbl_SUt_HS.Size = New System.Drawing.Size(126, 22)
        Me.Lbl_SUt_HS.TabIndex = 217
        Me.Lbl_SUt_HS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Control_fraccion_item_05
        '
        Me.Control_fraccion_item_05.BackColor = System.Drawing.Color.FromArgb(226, 236, 242)
        Me.Control_fraccion_item_05.Color_No_Seleccionado = System.Drawing.Color.FromArgb(226, 236, 242)
        Me.Control_fraccion_item_05.Color_Seleccionado = System.Drawing.Color.FromArgb(92, 120, 143)
        Me.Control_fraccion_item_05.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_fraccion_item_05.Identificador_do_mensaxe = Nothing
        Me.Control_fraccion_item_05.Location = New System.Drawing.Point(2, 152)
        Me.Control_fraccion_item_05.Modificado = True
        Me.Control_fraccion_item_05.Mostrar_advertencia = False
        Me.Control_fraccion_item_05.Name = "Control_fraccion_item_05"
        Me.Control_fraccion_item_05.Posicion = 4
        Me.Control_fraccion_item_05.Seleccionado = False
        Me.Control_fraccion_item_05.Size = New System.Drawing.Size(608, 22)
        Me.Control_fraccion_item_05.TabIndex = 215
        Me.Control_fraccion_item_05.V_Cf = 0.0R
        Me.Control_fraccion_item_05.V_Checkeado = False
        Me.Control_fraccion_item_05.V_Gf = 1.5R
        Me.Control_fraccion_item_05.V_Mf = 4.0R
        Me.Control_fraccion_item_05.V_Nome_fraccion = "Varios"
        Me.Control_fraccion_item_05.V_Superficie_unitaria = 0.0R
        Me.Control_fraccion_item_05.V_Tf = 7.0R
        '
        'Control_fraccion_item_04
        '
        Me.Control_fraccion_item_04.BackColor = System.Drawing.Color.FromArgb(226, 236, 242)
        Me.Control_fraccion_item_04.Color_No_Seleccionado = System.Drawing.Color.FromArgb(226, 236, 242)
        Me.Control_fraccion_item_04.Color_Seleccionado = System.Drawing.Color.FromArgb(92, 120, 143)
        Me.Control_fraccion_item_04.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_fraccion_item_04.Identificador_do_mensaxe = Nothing
        Me.Control_fraccion_item_04.Location = New System.Drawing.Point(2, 130)
        Me.Control_fraccion_item_04.Modificado = True
        Me.Control_fraccion_item_04.Mostrar_advertencia = False
        Me.Control_fraccion_item_04.Name = "Control_fraccion_item_04"
        Me.Control_fraccion_item_04.Posicion = 3
        Me.Control_fraccion_item_04.Seleccionado = False
        Me.Control_fraccion_item_04.Size = New System.Drawing.Size(608, 22)
        Me.Control_fraccion_item_04.TabIndex = 214
        Me.Control_fraccion_item_04.V_Cf = 0.0R
        Me.Control_fraccion_item_04.V_Checkeado = False
        Me.Control_fraccion_item_04.V_Gf = 0.48R
        Me.Control_fraccion_item_04.V_Mf = 1.0R
        Me.Control_fraccion_item_04.V_Nome_fraccion = "Vidrio"
        Me.Control_fraccion_item_04.V_Superficie_unitaria = 0.0R
        Me.Control_fraccion_item_04.V_Tf = 7.0R
        '
        'Control_fraccion_item_03
        '
        Me.Control_fraccion_item_03.BackColor = System.Drawing.Color.FromArgb(226, 236, 242)
        Me.Control_fraccion_item_03.Color_No_Seleccionado = System.Drawing.Color.FromArgb(226, 236, 242)
        Me.Control_fraccion_item_03.Color_Seleccionado = System.Drawing.Color.FromArgb(92, 120, 143)
        Me.Control_fraccion_item_03.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_fraccion_item_03.Identificador_do_mensaxe = Nothing
        Me.Control_fraccion_item_03.Location = New System.Drawing.Point(2, 108)
        Me.Control_fraccion_item_03.Modificado = True
        Me.Control_fraccion_item_03.Mostrar_advertencia = False
        Me.Control_fraccion_item_03.Name = "Control_fraccion_item_03"
        Me.Control_fraccion_item_03.Posicion = 2
        Me.Control_fraccion_item_03.Seleccionado = False
        Me.Control_fraccion_item_03.Size = New System.Drawing.Size(608, 22)
        Me.Control_fraccion_item_03.TabIndex = 213
        Me.Control_fraccion_item_03.V_Cf = 0.0R
        Me.Control_fraccion_item_03.V_Checkeado = False
        Me.Control_fraccion_item_03.V_Gf = 1.5R
        Me.Control_fraccion_item_03.V_Mf = 1.0R
        Me.Control_fraccion_item_03.V_Nome_fraccion = "Materia orgánica"
        Me.Control_fraccion_item_03.V_Superficie_unitaria = 0.0R
        Me.Control_fraccion_item_03.V_Tf = 1.0R
        '
        'Control_fraccion_item_02
        '
        Me.Control_fraccion_item_02.BackColor = System.Drawing.Color.FromArgb(226, 236, 242)
        Me.Control_fraccion_item_02.Color_No_Seleccionado = System.Drawing.Color.FromArgb(226, 236, 242)
        Me.Control_fraccion_item_02.Color_Seleccionado = System.Drawing.Color.FromArgb(92, 120, 143)
        Me.Control_fraccion_item_02.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_fraccion_item_02.Identificador_do_mensaxe = Nothing
        Me.Control_fraccion_item_02.Location = New System.Drawing.Point(2, 86)
        Me.Control_fraccion_item_02.Modificado = True
        Me.Control_fraccion_item_02.Mostrar_advertencia = False
        Me.Control_fraccion_item_02.Name = "Control_fraccion_item_02"
        Me.Control_fraccion_item_02.Posicion = 1
        Me.Control_fraccion_item_02.Seleccionado = False
        Me.Control_fraccion_item_02.Size = New System.Drawing.Size(608, 22)
        Me.Control_fraccion_item_02.TabIndex = 212
        Me.Control_fraccion_item_02.V_Cf = 0.0R
        Me.Control_fraccion_item_02.V_Checkeado = False
        Me.Control_fraccion_item_02.V_Gf = 8.4R
        Me.Control_fraccion_item_02.V_Mf = 1.0R
        Me.Control_fraccion_item_02.V_Nome_fraccion = "Envases ligeros"
        Me.Control_fraccion_item_02.V_Superficie_unitaria = 0.0R
        Me.Control_fraccion_item_02.V_Tf = 2.0R
        '
        'Control_fraccion_item_01
        '
        Me.Control_fraccion_item_01.BackColor = System.Drawing.Color.FromArgb(226, 236, 242)
        Me.Control_fraccion_item_01.Color_No_Seleccionado = System.Drawing.Color.FromArgb(226, 236, 242)
        Me.Control_fraccion_item_01.Color_Seleccionado = System.Drawing.Color.FromArgb(92, 120, 143)
        Me.Control_fraccion_item_01.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_fraccion_item_01.Identificador_do_mensaxe = Nothing
        Me.Control_fraccion_item_01.Location = New System.Drawing.Point(2, 64)
        Me.Control_fraccion_item_01.Modificado = True
        Me.Control_fraccion_item_01.Mostrar_advertencia = False
        Me.Control_fraccion_item_01.Name = "Control_fraccion_item_01"
        Me.Control_fraccion_item_01.Posicion = 0
        Me.Control_fraccion_item_01.Seleccionado = False
        Me.Control_fraccion_item_01.Size = New System.Drawing.Size(608, 22)
        Me.Control_fraccion_item_01.TabIndex = 211
        Me.Control_fraccion_item_01.V_Cf = 0.0R
        Me.Control_fraccion_item_01.V_Checkeado = False
        Me.Control_fraccion_item_01.V_Gf = 1.55R
        Me.Control_fraccion_item_01.V_Mf = 1.0R
        Me.Control_fraccion_item_01.V_Nome_fraccion = "Papel / cartón"
        Me.Control_fraccion_item_01.V_Superficie_unitaria = 0.0R
        Me.Control_fraccion_item_01.V_Tf = 7.0R
        '
        'Lkl_2_2_1
        '
        Me.Lkl_2_2_1.ActiveLinkColor = System.Drawing.Color.FromArgb(92, 120, 143)
        Me.Lkl_2_2_1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_2_2_1.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.Lkl_2_2_1.LinkColor = System.Drawing.Color.Black
        Me.Lkl_2_2_1.Location = New System.Drawing.Point(8, -2)
        Me.Lkl_2_2_1.Name = "Lkl_2_2_1"
        Me.Lkl_2_2_1.Size = New System.Drawing.Size(236, 19)
        Me.Lkl_2_2_1.TabIndex = 157
        Me.Lkl_2_2_1.Text = "Superficie útil del almacén 2.1.2.1"
        Me.Lkl_2_2_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Control_almacens
        '
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.TPanel_02)
        Me.Controls.Add(Me.TPanel_01)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "Control_almacens"
        Me.Size = New System.Drawing.Size(792, 432)
        Me.TPanel_01.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.TPanel_02.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents Lkl_zona_eolica As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_tipo_terreo As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel4 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel5 As System.Windows.Forms.LinkLabel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Lkl_2_2_1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Lbl_Numero_Personas As System.Windows.Forms.Label
    Friend WithEvents Lbl_Superficie As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TPanel_01 As controles.TransPanel
    Friend WithEvents Txt_situacion_almacen As System.Windows.Forms.TextBox
    Friend WithEvents TPanel_02 As controles.TransPanel
    Friend WithEvents Control_fraccion_item_01 As CTE.Control_almacen_fraccion_item
    Friend WithEvents Control_fraccion_item_02 As CTE.Control_almacen_fraccion_item
    Friend WithEvents Control_fraccion_item_03 As CTE.Control_almacen_fraccion_item
    Friend WithEvents Control_fraccion_item_04 As CTE.Control_almacen_fraccion_item
    Friend WithEvents Control_fraccion_item_05 As CTE.Control_almacen_fraccion_item
    Friend WithEvents Lkl_situacion_almacen As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_existe As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_Cf As System.Windows.Forms.LinkLabel
    Friend WithEvents Ccf_P_01 As controles.control_combo_flat
    Friend WithEvents Control_advertencia_P_04 As controles.control_advertencia
    Friend WithEvents Ccf_P_04 As controles.control_combo_flat
    Friend WithEvents Control_advertencia_P_03 As controles.control_advertencia
    Friend WithEvents Ccf_P_03 As controles.control_combo_flat
    Friend WithEvents Ccf_P_03_01 As controles.control_combo_flat
    Friend WithEvents Control_advertencia_P_01 As controles.control_advertencia
    Friend WithEvents Lkl_SUt As System.Windows.Forms.LinkLabel
    Friend WithEvents Ccf_P_02 As controles.control_combo_flat
    Friend WithEvents Ccf_P_01_01 As controles.control_combo_flat
    Friend WithEvents Control_informacion As controles.Control_informacion
    Friend WithEvents Control_advertencia_P_02 As controles.control_advertencia
    Friend WithEvents Control_advertencia_F_01 As controles.control_advertencia
    Friend WithEvents LinkLabel7 As System.Windows.Forms.LinkLabel
    Friend WithEvents Txt_SUt_P As System.Windows.Forms.TextBox
    Friend WithEvents LinkLabel3 As System.Windows.Forms.LinkLabel
    Friend WithEvents Lbl_SUt_HS As System.Windows.Forms.Label
    Friend WithEvents Lkl_Mf As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_SU As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_fraccion As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel6 As System.Windows.Forms.LinkLabel
    Friend WithEvents Txt_Nome_almacen As System.Windows.Forms.TextBox
    Friend WithEvents Control_advertencia_P_05 As controles.control_advertencia
    Friend WithEvents Ccf_P_05 As controles.control_combo_flat
End Class
