<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Control_agentes_importar
    Inherits System.Windows.Forms.UserControl

    'Descartar invalidaciones de formulario para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents Lbl_nome_zona_de_risco_especial As System.Windows.Forms.Label
    Friend WithEvents Panel_01 As System.Windows.Forms.Panel
    Friend WithEvents pnl_principal As System.Windows.Forms.Panel
    Friend WithEvents TPanel_tipos_axentes As controles.TransPanel
    Friend WithEvents TextCP As System.Windows.Forms.TextBox
    Friend WithEvents TextDireccion As System.Windows.Forms.TextBox
    Friend WithEvents TextApellido As System.Windows.Forms.TextBox
    Friend WithEvents TextNombre As System.Windows.Forms.TextBox
    Friend WithEvents TextNIF As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LabelApellidos As System.Windows.Forms.Label
    Friend WithEvents LabelNombre As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextTelefono As System.Windows.Forms.TextBox
    Friend WithEvents TextCorreoE As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextOtroTelefono As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Ckb_04 As System.Windows.Forms.CheckBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextMovil As System.Windows.Forms.TextBox
    Friend WithEvents TextFax As System.Windows.Forms.TextBox
    Friend WithEvents TextColegiado_Cod As System.Windows.Forms.TextBox
    Friend WithEvents TextColegio As System.Windows.Forms.TextBox
    Friend WithEvents TextCCC As System.Windows.Forms.TextBox
    Friend WithEvents LabelColegiado_Cod As System.Windows.Forms.Label
    Friend WithEvents LabelColegio As System.Windows.Forms.Label
    Friend WithEvents TextObservaciones As System.Windows.Forms.TextBox
    Friend WithEvents Ckb_05 As System.Windows.Forms.CheckBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Ckb_07 As System.Windows.Forms.CheckBox
    Friend WithEvents Ckb_08 As System.Windows.Forms.CheckBox
    Friend WithEvents Ckb_03 As System.Windows.Forms.CheckBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Ckb_06 As System.Windows.Forms.CheckBox
    Friend WithEvents Ckb_01 As System.Windows.Forms.CheckBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextProvincia As System.Windows.Forms.TextBox
    Friend WithEvents TextMunicipio As System.Windows.Forms.TextBox
    Friend WithEvents Groupb1 As controles.Groupb
    Friend WithEvents Ckb_09 As System.Windows.Forms.CheckBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Txt_titulacion As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Ckb_02 As System.Windows.Forms.CheckBox
    Friend WithEvents Label12 As System.Windows.Forms.Label

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.Lbl_nome_zona_de_risco_especial = New System.Windows.Forms.Label
        Me.pnl_principal = New System.Windows.Forms.Panel
        Me.Panel_01 = New System.Windows.Forms.Panel
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.TPanel_tipos_axentes = New controles.TransPanel(Me.components)
        Me.TextCP = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.Txt_titulacion = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Groupb1 = New controles.Groupb
        Me.Ckb_06 = New System.Windows.Forms.CheckBox
        Me.Ckb_03 = New System.Windows.Forms.CheckBox
        Me.Ckb_08 = New System.Windows.Forms.CheckBox
        Me.Ckb_07 = New System.Windows.Forms.CheckBox
        Me.Ckb_05 = New System.Windows.Forms.CheckBox
        Me.Ckb_04 = New System.Windows.Forms.CheckBox
        Me.Ckb_02 = New System.Windows.Forms.CheckBox
        Me.Ckb_01 = New System.Windows.Forms.CheckBox
        Me.Ckb_09 = New System.Windows.Forms.CheckBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.TextMunicipio = New System.Windows.Forms.TextBox
        Me.TextProvincia = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.TextObservaciones = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.TextTelefono = New System.Windows.Forms.TextBox
        Me.TextCorreoE = New System.Windows.Forms.TextBox
        Me.TextOtroTelefono = New System.Windows.Forms.TextBox
        Me.TextMovil = New System.Windows.Forms.TextBox
        Me.TextFax = New System.Windows.Forms.TextBox
        Me.TextColegiado_Cod = New System.Windows.Forms.TextBox
        Me.TextColegio = New System.Windows.Forms.TextBox
        Me.TextCCC = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.LabelColegiado_Cod = New System.Windows.Forms.Label
        Me.LabelColegio = New System.Windows.Forms.Label
        Me.TextDireccion = New System.Windows.Forms.TextBox
        Me.TextApellido = New System.Windows.Forms.TextBox
        Me.TextNombre = New System.Windows.Forms.TextBox
        Me.TextNIF = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.LabelApellidos = New System.Windows.Forms.Label
        Me.LabelNombre = New System.Windows.Forms.Label
        Me.Panel_01.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.TPanel_tipos_axentes.SuspendLayout()
        Me.Groupb1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Lbl_nome_zona_de_risco_especial
        '
        Me.Lbl_nome_zona_de_risco_especial.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_nome_zona_de_risco_especial.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_nome_zona_de_risco_especial.ForeColor = System.Drawing.Color.Black
        Me.Lbl_nome_zona_de_risco_especial.Location = New System.Drawing.Point(-1, -1)
        Me.Lbl_nome_zona_de_risco_especial.Name = "Lbl_nome_zona_de_risco_especial"
        Me.Lbl_nome_zona_de_risco_especial.Size = New System.Drawing.Size(363, 30)
        Me.Lbl_nome_zona_de_risco_especial.TabIndex = 0
        Me.Lbl_nome_zona_de_risco_especial.Text = "Agente"
        Me.Lbl_nome_zona_de_risco_especial.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnl_principal
        '
        Me.pnl_principal.AutoScroll = True
        Me.pnl_principal.Location = New System.Drawing.Point(-1, 34)
        Me.pnl_principal.Name = "pnl_principal"
        Me.pnl_principal.Size = New System.Drawing.Size(361, 438)
        Me.pnl_principal.TabIndex = 2
        '
        'Panel_01
        '
        Me.Panel_01.BackColor = System.Drawing.Color.White
        Me.Panel_01.Controls.Add(Me.Panel1)
        Me.Panel_01.Controls.Add(Me.TPanel_tipos_axentes)
        Me.Panel_01.Location = New System.Drawing.Point(0, 0)
        Me.Panel_01.Name = "Panel_01"
        Me.Panel_01.Size = New System.Drawing.Size(792, 480)
        Me.Panel_01.TabIndex = 99
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Lbl_nome_zona_de_risco_especial)
        Me.Panel1.Controls.Add(Me.pnl_principal)
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(362, 474)
        Me.Panel1.TabIndex = 101
        '
        'TPanel_tipos_axentes
        '
        Me.TPanel_tipos_axentes.Alto_fijo = 474
        Me.TPanel_tipos_axentes.Ancho_fijo = 418
        Me.TPanel_tipos_axentes.BackColor = System.Drawing.Color.FromArgb(CType(226, Byte), CType(236, Byte), CType(242, Byte))
        Me.TPanel_tipos_axentes.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TPanel_tipos_axentes.Controls.Add(Me.TextCP)
        Me.TPanel_tipos_axentes.Controls.Add(Me.Label13)
        Me.TPanel_tipos_axentes.Controls.Add(Me.Txt_titulacion)
        Me.TPanel_tipos_axentes.Controls.Add(Me.Label6)
        Me.TPanel_tipos_axentes.Controls.Add(Me.Groupb1)
        Me.TPanel_tipos_axentes.Controls.Add(Me.Label5)
        Me.TPanel_tipos_axentes.Controls.Add(Me.TextMunicipio)
        Me.TPanel_tipos_axentes.Controls.Add(Me.TextProvincia)
        Me.TPanel_tipos_axentes.Controls.Add(Me.Label3)
        Me.TPanel_tipos_axentes.Controls.Add(Me.Label4)
        Me.TPanel_tipos_axentes.Controls.Add(Me.TextObservaciones)
        Me.TPanel_tipos_axentes.Controls.Add(Me.Label19)
        Me.TPanel_tipos_axentes.Controls.Add(Me.Label2)
        Me.TPanel_tipos_axentes.Controls.Add(Me.TextTelefono)
        Me.TPanel_tipos_axentes.Controls.Add(Me.TextCorreoE)
        Me.TPanel_tipos_axentes.Controls.Add(Me.TextOtroTelefono)
        Me.TPanel_tipos_axentes.Controls.Add(Me.TextMovil)
        Me.TPanel_tipos_axentes.Controls.Add(Me.TextFax)
        Me.TPanel_tipos_axentes.Controls.Add(Me.TextColegiado_Cod)
        Me.TPanel_tipos_axentes.Controls.Add(Me.TextColegio)
        Me.TPanel_tipos_axentes.Controls.Add(Me.TextCCC)
        Me.TPanel_tipos_axentes.Controls.Add(Me.Label18)
        Me.TPanel_tipos_axentes.Controls.Add(Me.Label20)
        Me.TPanel_tipos_axentes.Controls.Add(Me.Label10)
        Me.TPanel_tipos_axentes.Controls.Add(Me.Label12)
        Me.TPanel_tipos_axentes.Controls.Add(Me.Label14)
        Me.TPanel_tipos_axentes.Controls.Add(Me.LabelColegiado_Cod)
        Me.TPanel_tipos_axentes.Controls.Add(Me.LabelColegio)
        Me.TPanel_tipos_axentes.Controls.Add(Me.TextDireccion)
        Me.TPanel_tipos_axentes.Controls.Add(Me.TextApellido)
        Me.TPanel_tipos_axentes.Controls.Add(Me.TextNombre)
        Me.TPanel_tipos_axentes.Controls.Add(Me.TextNIF)
        Me.TPanel_tipos_axentes.Controls.Add(Me.Label15)
        Me.TPanel_tipos_axentes.Controls.Add(Me.Label1)
        Me.TPanel_tipos_axentes.Controls.Add(Me.LabelApellidos)
        Me.TPanel_tipos_axentes.Controls.Add(Me.LabelNombre)
        Me.TPanel_tipos_axentes.DATO10 = Nothing
        Me.TPanel_tipos_axentes.DATO11 = Nothing
        Me.TPanel_tipos_axentes.DATO11a = Nothing
        Me.TPanel_tipos_axentes.DATO12 = Nothing
        Me.TPanel_tipos_axentes.DATO3 = Nothing
        Me.TPanel_tipos_axentes.DATO8 = Nothing
        Me.TPanel_tipos_axentes.DATO9 = Nothing
        Me.TPanel_tipos_axentes.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_tipos_axentes.Location = New System.Drawing.Point(374, 0)
        Me.TPanel_tipos_axentes.Name = "TPanel_tipos_axentes"
        Me.TPanel_tipos_axentes.Size = New System.Drawing.Size(418, 474)
        Me.TPanel_tipos_axentes.TabIndex = 100
        Me.TPanel_tipos_axentes.Visible = False
        '
        'TextCP
        '
        Me.TextCP.AutoSize = False
        Me.TextCP.BackColor = System.Drawing.Color.FromArgb(CType(226, Byte), CType(236, Byte), CType(242, Byte))
        Me.TextCP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextCP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextCP.Location = New System.Drawing.Point(342, 222)
        Me.TextCP.MaxLength = 5
        Me.TextCP.Name = "TextCP"
        Me.TextCP.ReadOnly = True
        Me.TextCP.Size = New System.Drawing.Size(68, 18)
        Me.TextCP.TabIndex = 6
        Me.TextCP.Text = ""
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(250, 222)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(90, 18)
        Me.Label13.TabIndex = 157
        Me.Label13.Text = "CP"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Txt_titulacion
        '
        Me.Txt_titulacion.AutoSize = False
        Me.Txt_titulacion.BackColor = System.Drawing.Color.FromArgb(CType(226, Byte), CType(236, Byte), CType(242, Byte))
        Me.Txt_titulacion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_titulacion.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_titulacion.Location = New System.Drawing.Point(98, 262)
        Me.Txt_titulacion.MaxLength = 15
        Me.Txt_titulacion.Name = "Txt_titulacion"
        Me.Txt_titulacion.ReadOnly = True
        Me.Txt_titulacion.Size = New System.Drawing.Size(312, 18)
        Me.Txt_titulacion.TabIndex = 8
        Me.Txt_titulacion.Text = ""
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(6, 262)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(90, 18)
        Me.Label6.TabIndex = 196
        Me.Label6.Text = "Titulación"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Groupb1
        '
        Me.Groupb1.BorderColor = System.Drawing.Color.Black
        Me.Groupb1.Controls.Add(Me.Ckb_06)
        Me.Groupb1.Controls.Add(Me.Ckb_03)
        Me.Groupb1.Controls.Add(Me.Ckb_08)
        Me.Groupb1.Controls.Add(Me.Ckb_07)
        Me.Groupb1.Controls.Add(Me.Ckb_05)
        Me.Groupb1.Controls.Add(Me.Ckb_04)
        Me.Groupb1.Controls.Add(Me.Ckb_02)
        Me.Groupb1.Controls.Add(Me.Ckb_01)
        Me.Groupb1.Controls.Add(Me.Ckb_09)
        Me.Groupb1.Location = New System.Drawing.Point(5, 32)
        Me.Groupb1.Name = "Groupb1"
        Me.Groupb1.Size = New System.Drawing.Size(406, 102)
        Me.Groupb1.TabIndex = 194
        Me.Groupb1.TabStop = False
        Me.Groupb1.Text = "Tipo de agente"
        '
        'Ckb_06
        '
        Me.Ckb_06.Enabled = False
        Me.Ckb_06.ForeColor = System.Drawing.Color.Black
        Me.Ckb_06.Location = New System.Drawing.Point(132, 70)
        Me.Ckb_06.Name = "Ckb_06"
        Me.Ckb_06.Size = New System.Drawing.Size(132, 28)
        Me.Ckb_06.TabIndex = 192
        Me.Ckb_06.Text = "Entidad o laboratorio de control de calidad"
        '
        'Ckb_03
        '
        Me.Ckb_03.Enabled = False
        Me.Ckb_03.ForeColor = System.Drawing.Color.Black
        Me.Ckb_03.Location = New System.Drawing.Point(6, 70)
        Me.Ckb_03.Name = "Ckb_03"
        Me.Ckb_03.Size = New System.Drawing.Size(120, 28)
        Me.Ckb_03.TabIndex = 191
        Me.Ckb_03.Text = "Constructor"
        '
        'Ckb_08
        '
        Me.Ckb_08.Enabled = False
        Me.Ckb_08.ForeColor = System.Drawing.Color.Black
        Me.Ckb_08.Location = New System.Drawing.Point(268, 42)
        Me.Ckb_08.Name = "Ckb_08"
        Me.Ckb_08.Size = New System.Drawing.Size(122, 28)
        Me.Ckb_08.TabIndex = 190
        Me.Ckb_08.Text = "Propietario o usuario"
        '
        'Ckb_07
        '
        Me.Ckb_07.Enabled = False
        Me.Ckb_07.ForeColor = System.Drawing.Color.Black
        Me.Ckb_07.Location = New System.Drawing.Point(268, 14)
        Me.Ckb_07.Name = "Ckb_07"
        Me.Ckb_07.Size = New System.Drawing.Size(122, 28)
        Me.Ckb_07.TabIndex = 189
        Me.Ckb_07.Text = "Suministrador de productos"
        '
        'Ckb_05
        '
        Me.Ckb_05.Enabled = False
        Me.Ckb_05.ForeColor = System.Drawing.Color.Black
        Me.Ckb_05.Location = New System.Drawing.Point(132, 42)
        Me.Ckb_05.Name = "Ckb_05"
        Me.Ckb_05.Size = New System.Drawing.Size(132, 28)
        Me.Ckb_05.TabIndex = 188
        Me.Ckb_05.Text = "Director de ejecución de la obra"
        '
        'Ckb_04
        '
        Me.Ckb_04.Enabled = False
        Me.Ckb_04.ForeColor = System.Drawing.Color.Black
        Me.Ckb_04.Location = New System.Drawing.Point(132, 14)
        Me.Ckb_04.Name = "Ckb_04"
        Me.Ckb_04.Size = New System.Drawing.Size(132, 28)
        Me.Ckb_04.TabIndex = 187
        Me.Ckb_04.Text = "Director de obra"
        '
        'Ckb_02
        '
        Me.Ckb_02.Enabled = False
        Me.Ckb_02.ForeColor = System.Drawing.Color.Black
        Me.Ckb_02.Location = New System.Drawing.Point(6, 42)
        Me.Ckb_02.Name = "Ckb_02"
        Me.Ckb_02.Size = New System.Drawing.Size(120, 28)
        Me.Ckb_02.TabIndex = 186
        Me.Ckb_02.Text = "Proyectista"
        '
        'Ckb_01
        '
        Me.Ckb_01.Enabled = False
        Me.Ckb_01.ForeColor = System.Drawing.Color.Black
        Me.Ckb_01.Location = New System.Drawing.Point(6, 14)
        Me.Ckb_01.Name = "Ckb_01"
        Me.Ckb_01.Size = New System.Drawing.Size(120, 28)
        Me.Ckb_01.TabIndex = 185
        Me.Ckb_01.Text = "Promotor"
        '
        'Ckb_09
        '
        Me.Ckb_09.Enabled = False
        Me.Ckb_09.ForeColor = System.Drawing.Color.Black
        Me.Ckb_09.Location = New System.Drawing.Point(268, 70)
        Me.Ckb_09.Name = "Ckb_09"
        Me.Ckb_09.Size = New System.Drawing.Size(122, 28)
        Me.Ckb_09.TabIndex = 193
        Me.Ckb_09.Text = "Otro tipo de agente"
        '
        'Label5
        '
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(-1, -1)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(418, 30)
        Me.Label5.TabIndex = 184
        Me.Label5.Text = "Datos agente"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextMunicipio
        '
        Me.TextMunicipio.AutoSize = False
        Me.TextMunicipio.BackColor = System.Drawing.Color.FromArgb(CType(226, Byte), CType(236, Byte), CType(242, Byte))
        Me.TextMunicipio.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextMunicipio.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextMunicipio.Location = New System.Drawing.Point(98, 242)
        Me.TextMunicipio.MaxLength = 15
        Me.TextMunicipio.Name = "TextMunicipio"
        Me.TextMunicipio.ReadOnly = True
        Me.TextMunicipio.Size = New System.Drawing.Size(312, 18)
        Me.TextMunicipio.TabIndex = 7
        Me.TextMunicipio.Text = ""
        '
        'TextProvincia
        '
        Me.TextProvincia.AutoSize = False
        Me.TextProvincia.BackColor = System.Drawing.Color.FromArgb(CType(226, Byte), CType(236, Byte), CType(242, Byte))
        Me.TextProvincia.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextProvincia.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextProvincia.Location = New System.Drawing.Point(98, 222)
        Me.TextProvincia.MaxLength = 255
        Me.TextProvincia.Name = "TextProvincia"
        Me.TextProvincia.ReadOnly = True
        Me.TextProvincia.Size = New System.Drawing.Size(146, 18)
        Me.TextProvincia.TabIndex = 5
        Me.TextProvincia.Text = ""
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(6, 242)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(90, 18)
        Me.Label3.TabIndex = 183
        Me.Label3.Text = "Municipio"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(6, 222)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(90, 18)
        Me.Label4.TabIndex = 182
        Me.Label4.Text = "Provincia:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextObservaciones
        '
        Me.TextObservaciones.AcceptsReturn = True
        Me.TextObservaciones.AcceptsTab = True
        Me.TextObservaciones.BackColor = System.Drawing.Color.FromArgb(CType(226, Byte), CType(236, Byte), CType(242, Byte))
        Me.TextObservaciones.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextObservaciones.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextObservaciones.Location = New System.Drawing.Point(98, 412)
        Me.TextObservaciones.Multiline = True
        Me.TextObservaciones.Name = "TextObservaciones"
        Me.TextObservaciones.ReadOnly = True
        Me.TextObservaciones.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextObservaciones.Size = New System.Drawing.Size(312, 54)
        Me.TextObservaciones.TabIndex = 17
        Me.TextObservaciones.Text = ""
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(6, 412)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(90, 18)
        Me.Label19.TabIndex = 179
        Me.Label19.Text = "Observaciones"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(6, 283)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(90, 26)
        Me.Label2.TabIndex = 170
        Me.Label2.Text = "Código Cuenta Cliente (CCC)"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextTelefono
        '
        Me.TextTelefono.AutoSize = False
        Me.TextTelefono.BackColor = System.Drawing.Color.FromArgb(CType(226, Byte), CType(236, Byte), CType(242, Byte))
        Me.TextTelefono.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextTelefono.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextTelefono.Location = New System.Drawing.Point(98, 352)
        Me.TextTelefono.MaxLength = 63
        Me.TextTelefono.Name = "TextTelefono"
        Me.TextTelefono.ReadOnly = True
        Me.TextTelefono.Size = New System.Drawing.Size(100, 18)
        Me.TextTelefono.TabIndex = 12
        Me.TextTelefono.Text = ""
        '
        'TextCorreoE
        '
        Me.TextCorreoE.AutoSize = False
        Me.TextCorreoE.BackColor = System.Drawing.Color.FromArgb(CType(226, Byte), CType(236, Byte), CType(242, Byte))
        Me.TextCorreoE.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextCorreoE.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextCorreoE.Location = New System.Drawing.Point(98, 392)
        Me.TextCorreoE.MaxLength = 63
        Me.TextCorreoE.Name = "TextCorreoE"
        Me.TextCorreoE.ReadOnly = True
        Me.TextCorreoE.Size = New System.Drawing.Size(312, 18)
        Me.TextCorreoE.TabIndex = 16
        Me.TextCorreoE.Text = ""
        '
        'TextOtroTelefono
        '
        Me.TextOtroTelefono.AutoSize = False
        Me.TextOtroTelefono.BackColor = System.Drawing.Color.FromArgb(CType(226, Byte), CType(236, Byte), CType(242, Byte))
        Me.TextOtroTelefono.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextOtroTelefono.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextOtroTelefono.Location = New System.Drawing.Point(310, 372)
        Me.TextOtroTelefono.MaxLength = 63
        Me.TextOtroTelefono.Name = "TextOtroTelefono"
        Me.TextOtroTelefono.ReadOnly = True
        Me.TextOtroTelefono.Size = New System.Drawing.Size(100, 18)
        Me.TextOtroTelefono.TabIndex = 15
        Me.TextOtroTelefono.Text = ""
        '
        'TextMovil
        '
        Me.TextMovil.AutoSize = False
        Me.TextMovil.BackColor = System.Drawing.Color.FromArgb(CType(226, Byte), CType(236, Byte), CType(242, Byte))
        Me.TextMovil.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextMovil.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextMovil.Location = New System.Drawing.Point(98, 372)
        Me.TextMovil.MaxLength = 63
        Me.TextMovil.Name = "TextMovil"
        Me.TextMovil.ReadOnly = True
        Me.TextMovil.Size = New System.Drawing.Size(100, 18)
        Me.TextMovil.TabIndex = 14
        Me.TextMovil.Text = ""
        '
        'TextFax
        '
        Me.TextFax.AutoSize = False
        Me.TextFax.BackColor = System.Drawing.Color.FromArgb(CType(226, Byte), CType(236, Byte), CType(242, Byte))
        Me.TextFax.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextFax.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextFax.Location = New System.Drawing.Point(310, 352)
        Me.TextFax.MaxLength = 63
        Me.TextFax.Name = "TextFax"
        Me.TextFax.ReadOnly = True
        Me.TextFax.Size = New System.Drawing.Size(100, 18)
        Me.TextFax.TabIndex = 13
        Me.TextFax.Text = ""
        '
        'TextColegiado_Cod
        '
        Me.TextColegiado_Cod.AutoSize = False
        Me.TextColegiado_Cod.BackColor = System.Drawing.Color.FromArgb(CType(226, Byte), CType(236, Byte), CType(242, Byte))
        Me.TextColegiado_Cod.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextColegiado_Cod.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextColegiado_Cod.Location = New System.Drawing.Point(98, 332)
        Me.TextColegiado_Cod.MaxLength = 15
        Me.TextColegiado_Cod.Name = "TextColegiado_Cod"
        Me.TextColegiado_Cod.ReadOnly = True
        Me.TextColegiado_Cod.Size = New System.Drawing.Size(312, 18)
        Me.TextColegiado_Cod.TabIndex = 11
        Me.TextColegiado_Cod.Text = ""
        '
        'TextColegio
        '
        Me.TextColegio.AutoSize = False
        Me.TextColegio.BackColor = System.Drawing.Color.FromArgb(CType(226, Byte), CType(236, Byte), CType(242, Byte))
        Me.TextColegio.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextColegio.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextColegio.Location = New System.Drawing.Point(98, 312)
        Me.TextColegio.MaxLength = 255
        Me.TextColegio.Name = "TextColegio"
        Me.TextColegio.ReadOnly = True
        Me.TextColegio.Size = New System.Drawing.Size(312, 18)
        Me.TextColegio.TabIndex = 10
        Me.TextColegio.Text = ""
        '
        'TextCCC
        '
        Me.TextCCC.AutoSize = False
        Me.TextCCC.BackColor = System.Drawing.Color.FromArgb(CType(226, Byte), CType(236, Byte), CType(242, Byte))
        Me.TextCCC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextCCC.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextCCC.Location = New System.Drawing.Point(98, 288)
        Me.TextCCC.MaxLength = 63
        Me.TextCCC.Name = "TextCCC"
        Me.TextCCC.ReadOnly = True
        Me.TextCCC.Size = New System.Drawing.Size(312, 18)
        Me.TextCCC.TabIndex = 9
        Me.TextCCC.Text = ""
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(6, 392)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(90, 18)
        Me.Label18.TabIndex = 177
        Me.Label18.Text = "correo-e"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(218, 371)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(90, 18)
        Me.Label20.TabIndex = 176
        Me.Label20.Text = "Otros teléfonos"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(6, 371)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(90, 18)
        Me.Label10.TabIndex = 175
        Me.Label10.Text = "Móvil"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(218, 351)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(90, 18)
        Me.Label12.TabIndex = 174
        Me.Label12.Text = "Fax"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(6, 351)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(90, 18)
        Me.Label14.TabIndex = 173
        Me.Label14.Text = "Teléfono"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelColegiado_Cod
        '
        Me.LabelColegiado_Cod.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelColegiado_Cod.Location = New System.Drawing.Point(6, 331)
        Me.LabelColegiado_Cod.Name = "LabelColegiado_Cod"
        Me.LabelColegiado_Cod.Size = New System.Drawing.Size(90, 18)
        Me.LabelColegiado_Cod.TabIndex = 172
        Me.LabelColegiado_Cod.Text = "Cod. Colegiado"
        Me.LabelColegiado_Cod.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelColegio
        '
        Me.LabelColegio.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelColegio.Location = New System.Drawing.Point(6, 311)
        Me.LabelColegio.Name = "LabelColegio"
        Me.LabelColegio.Size = New System.Drawing.Size(90, 18)
        Me.LabelColegio.TabIndex = 171
        Me.LabelColegio.Text = "Colegio"
        Me.LabelColegio.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextDireccion
        '
        Me.TextDireccion.AutoSize = False
        Me.TextDireccion.BackColor = System.Drawing.Color.FromArgb(CType(226, Byte), CType(236, Byte), CType(242, Byte))
        Me.TextDireccion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextDireccion.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextDireccion.Location = New System.Drawing.Point(98, 202)
        Me.TextDireccion.MaxLength = 255
        Me.TextDireccion.Name = "TextDireccion"
        Me.TextDireccion.ReadOnly = True
        Me.TextDireccion.Size = New System.Drawing.Size(312, 18)
        Me.TextDireccion.TabIndex = 4
        Me.TextDireccion.Text = ""
        '
        'TextApellido
        '
        Me.TextApellido.AutoSize = False
        Me.TextApellido.BackColor = System.Drawing.Color.FromArgb(CType(226, Byte), CType(236, Byte), CType(242, Byte))
        Me.TextApellido.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextApellido.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextApellido.Location = New System.Drawing.Point(98, 178)
        Me.TextApellido.MaxLength = 255
        Me.TextApellido.Name = "TextApellido"
        Me.TextApellido.ReadOnly = True
        Me.TextApellido.Size = New System.Drawing.Size(312, 18)
        Me.TextApellido.TabIndex = 3
        Me.TextApellido.Text = ""
        '
        'TextNombre
        '
        Me.TextNombre.AutoSize = False
        Me.TextNombre.BackColor = System.Drawing.Color.FromArgb(CType(226, Byte), CType(236, Byte), CType(242, Byte))
        Me.TextNombre.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextNombre.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextNombre.Location = New System.Drawing.Point(98, 158)
        Me.TextNombre.MaxLength = 255
        Me.TextNombre.Name = "TextNombre"
        Me.TextNombre.ReadOnly = True
        Me.TextNombre.Size = New System.Drawing.Size(312, 18)
        Me.TextNombre.TabIndex = 2
        Me.TextNombre.Text = ""
        '
        'TextNIF
        '
        Me.TextNIF.AutoSize = False
        Me.TextNIF.BackColor = System.Drawing.Color.FromArgb(CType(226, Byte), CType(236, Byte), CType(242, Byte))
        Me.TextNIF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextNIF.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextNIF.Location = New System.Drawing.Point(98, 138)
        Me.TextNIF.MaxLength = 15
        Me.TextNIF.Name = "TextNIF"
        Me.TextNIF.ReadOnly = True
        Me.TextNIF.Size = New System.Drawing.Size(124, 18)
        Me.TextNIF.TabIndex = 1
        Me.TextNIF.Text = ""
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(6, 202)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(90, 18)
        Me.Label15.TabIndex = 156
        Me.Label15.Text = "Dirección"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(6, 137)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(90, 18)
        Me.Label1.TabIndex = 153
        Me.Label1.Text = "NIF/CIF"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelApellidos
        '
        Me.LabelApellidos.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelApellidos.Location = New System.Drawing.Point(6, 178)
        Me.LabelApellidos.Name = "LabelApellidos"
        Me.LabelApellidos.Size = New System.Drawing.Size(90, 18)
        Me.LabelApellidos.TabIndex = 155
        Me.LabelApellidos.Text = "Apellidos"
        Me.LabelApellidos.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelNombre
        '
        Me.LabelNombre.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelNombre.Location = New System.Drawing.Point(6, 158)
        Me.LabelNombre.Name = "LabelNombre"
        Me.LabelNombre.Size = New System.Drawing.Size(90, 18)
        Me.LabelNombre.TabIndex = 154
        Me.LabelNombre.Text = "Nombre"
        Me.LabelNombre.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Control_agentes_importar
        '
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.Panel_01)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "Control_agentes_importar"
        Me.Size = New System.Drawing.Size(792, 476)
        Me.Panel_01.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.TPanel_tipos_axentes.ResumeLayout(False)
        Me.Groupb1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
