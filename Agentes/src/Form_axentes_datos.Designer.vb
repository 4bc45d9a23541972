<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_axentes_datos
    Inherits formulario_resx.form_resx

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents TextNIF As System.Windows.Forms.TextBox
    Friend WithEvents WinRoundPanel2 As controles.PanelRedondeado
    Friend WithEvents TextNombre As System.Windows.Forms.TextBox
    Friend WithEvents TextCCC As System.Windows.Forms.TextBox
    Friend WithEvents TextColegiado_Cod As System.Windows.Forms.TextBox
    Friend WithEvents TextColegio As System.Windows.Forms.TextBox
    Friend WithEvents TextCP As System.Windows.Forms.TextBox
    Friend WithEvents TextDireccion As System.Windows.Forms.TextBox
    Friend WithEvents TextCorreoE As System.Windows.Forms.TextBox
    Friend WithEvents TextObservaciones As System.Windows.Forms.TextBox
    Friend WithEvents TextMovil As System.Windows.Forms.TextBox
    Friend WithEvents TextFax As System.Windows.Forms.TextBox
    Friend WithEvents TextTelefono As System.Windows.Forms.TextBox
    Friend WithEvents TextApellido As System.Windows.Forms.TextBox
    Friend WithEvents TextOtroTelefono As System.Windows.Forms.TextBox
    Friend WithEvents LabelColegiado_Cod As System.Windows.Forms.Label
    Friend WithEvents LabelApellidos As System.Windows.Forms.Label
    Friend WithEvents LabelColegio As System.Windows.Forms.Label
    Friend WithEvents LabelNombre As System.Windows.Forms.Label
    Friend WithEvents cbMunicipios As controles.control_combo_flat
    Friend WithEvents cbProvincias As controles.control_combo_flat
    Friend WithEvents Btn_aceptar As System.Windows.Forms.Button
    Friend WithEvents Btn_cancelar As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Txt_titulacion As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_axentes_datos))
        Me.Label3 = New System.Windows.Forms.Label
        Me.TextNIF = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.TextCCC = New System.Windows.Forms.TextBox
        Me.LabelColegiado_Cod = New System.Windows.Forms.Label
        Me.TextColegiado_Cod = New System.Windows.Forms.TextBox
        Me.LabelApellidos = New System.Windows.Forms.Label
        Me.TextApellido = New System.Windows.Forms.TextBox
        Me.LabelColegio = New System.Windows.Forms.Label
        Me.TextColegio = New System.Windows.Forms.TextBox
        Me.LabelNombre = New System.Windows.Forms.Label
        Me.TextNombre = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.TextMovil = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.TextFax = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.TextCP = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.TextDireccion = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.TextCorreoE = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.TextObservaciones = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.TextOtroTelefono = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.Btn_aceptar = New System.Windows.Forms.Button
        Me.Btn_cancelar = New System.Windows.Forms.Button
        Me.TextTelefono = New System.Windows.Forms.TextBox
        Me.cbMunicipios = New controles.control_combo_flat
        Me.cbProvincias = New controles.control_combo_flat
        Me.WinRoundPanel2 = New controles.PanelRedondeado
        Me.Label4 = New System.Windows.Forms.Label
        Me.Txt_titulacion = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.WinRoundPanel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(8, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(800, 26)
        Me.Label3.TabIndex = 83
        Me.Label3.Text = "Datos Agente"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextNIF
        '
        Me.TextNIF.BackColor = System.Drawing.Color.White
        Me.TextNIF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextNIF.Location = New System.Drawing.Point(112, 40)
        Me.TextNIF.MaxLength = 15
        Me.TextNIF.Name = "TextNIF"
        Me.TextNIF.Size = New System.Drawing.Size(112, 20)
        Me.TextNIF.TabIndex = 1
        Me.TextNIF.Text = ""
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(8, 40)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 20)
        Me.Label1.TabIndex = 89
        Me.Label1.Text = "NIF/CIF (*)"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(432, 60)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 26)
        Me.Label2.TabIndex = 91
        Me.Label2.Text = "Código Cuenta Cliente (CCC)"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextCCC
        '
        Me.TextCCC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextCCC.Location = New System.Drawing.Point(536, 64)
        Me.TextCCC.MaxLength = 63
        Me.TextCCC.Name = "TextCCC"
        Me.TextCCC.Size = New System.Drawing.Size(272, 20)
        Me.TextCCC.TabIndex = 12
        Me.TextCCC.Text = ""
        '
        'LabelColegiado_Cod
        '
        Me.LabelColegiado_Cod.Location = New System.Drawing.Point(432, 112)
        Me.LabelColegiado_Cod.Name = "LabelColegiado_Cod"
        Me.LabelColegiado_Cod.Size = New System.Drawing.Size(100, 20)
        Me.LabelColegiado_Cod.TabIndex = 111
        Me.LabelColegiado_Cod.Text = "Cod. Colegiado"
        Me.LabelColegiado_Cod.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextColegiado_Cod
        '
        Me.TextColegiado_Cod.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextColegiado_Cod.Location = New System.Drawing.Point(536, 112)
        Me.TextColegiado_Cod.MaxLength = 15
        Me.TextColegiado_Cod.Name = "TextColegiado_Cod"
        Me.TextColegiado_Cod.Size = New System.Drawing.Size(272, 20)
        Me.TextColegiado_Cod.TabIndex = 14
        Me.TextColegiado_Cod.Text = ""
        '
        'LabelApellidos
        '
        Me.LabelApellidos.Location = New System.Drawing.Point(8, 88)
        Me.LabelApellidos.Name = "LabelApellidos"
        Me.LabelApellidos.Size = New System.Drawing.Size(100, 20)
        Me.LabelApellidos.TabIndex = 109
        Me.LabelApellidos.Text = "Apellidos"
        Me.LabelApellidos.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextApellido
        '
        Me.TextApellido.BackColor = System.Drawing.Color.White
        Me.TextApellido.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextApellido.Location = New System.Drawing.Point(112, 88)
        Me.TextApellido.MaxLength = 255
        Me.TextApellido.Name = "TextApellido"
        Me.TextApellido.Size = New System.Drawing.Size(300, 20)
        Me.TextApellido.TabIndex = 3
        Me.TextApellido.Text = ""
        '
        'LabelColegio
        '
        Me.LabelColegio.Location = New System.Drawing.Point(432, 90)
        Me.LabelColegio.Name = "LabelColegio"
        Me.LabelColegio.Size = New System.Drawing.Size(100, 20)
        Me.LabelColegio.TabIndex = 107
        Me.LabelColegio.Text = "Colegio"
        Me.LabelColegio.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextColegio
        '
        Me.TextColegio.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextColegio.Location = New System.Drawing.Point(536, 88)
        Me.TextColegio.MaxLength = 255
        Me.TextColegio.Name = "TextColegio"
        Me.TextColegio.Size = New System.Drawing.Size(272, 20)
        Me.TextColegio.TabIndex = 13
        Me.TextColegio.Text = ""
        '
        'LabelNombre
        '
        Me.LabelNombre.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelNombre.Location = New System.Drawing.Point(8, 64)
        Me.LabelNombre.Name = "LabelNombre"
        Me.LabelNombre.Size = New System.Drawing.Size(100, 20)
        Me.LabelNombre.TabIndex = 105
        Me.LabelNombre.Text = "Nombre (*)"
        Me.LabelNombre.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextNombre
        '
        Me.TextNombre.BackColor = System.Drawing.Color.White
        Me.TextNombre.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextNombre.Location = New System.Drawing.Point(112, 64)
        Me.TextNombre.MaxLength = 255
        Me.TextNombre.Name = "TextNombre"
        Me.TextNombre.Size = New System.Drawing.Size(300, 20)
        Me.TextNombre.TabIndex = 2
        Me.TextNombre.Text = ""
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(432, 136)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(100, 20)
        Me.Label10.TabIndex = 127
        Me.Label10.Text = "Móvil"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextMovil
        '
        Me.TextMovil.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextMovil.Location = New System.Drawing.Point(536, 136)
        Me.TextMovil.MaxLength = 63
        Me.TextMovil.Name = "TextMovil"
        Me.TextMovil.Size = New System.Drawing.Size(272, 20)
        Me.TextMovil.TabIndex = 15
        Me.TextMovil.Text = ""
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(8, 160)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(100, 20)
        Me.Label11.TabIndex = 125
        Me.Label11.Text = "Municipio"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(8, 232)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(100, 20)
        Me.Label12.TabIndex = 123
        Me.Label12.Text = "Fax"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextFax
        '
        Me.TextFax.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextFax.Location = New System.Drawing.Point(112, 232)
        Me.TextFax.MaxLength = 63
        Me.TextFax.Name = "TextFax"
        Me.TextFax.Size = New System.Drawing.Size(300, 20)
        Me.TextFax.TabIndex = 10
        Me.TextFax.Text = ""
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(8, 136)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(100, 20)
        Me.Label13.TabIndex = 121
        Me.Label13.Text = "CP"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextCP
        '
        Me.TextCP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextCP.Location = New System.Drawing.Point(112, 136)
        Me.TextCP.MaxLength = 5
        Me.TextCP.Name = "TextCP"
        Me.TextCP.Size = New System.Drawing.Size(56, 20)
        Me.TextCP.TabIndex = 5
        Me.TextCP.Text = ""
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(8, 208)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(100, 20)
        Me.Label14.TabIndex = 119
        Me.Label14.Text = "Teléfono"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(8, 112)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(100, 20)
        Me.Label15.TabIndex = 117
        Me.Label15.Text = "Dirección"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextDireccion
        '
        Me.TextDireccion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextDireccion.Location = New System.Drawing.Point(112, 112)
        Me.TextDireccion.MaxLength = 255
        Me.TextDireccion.Name = "TextDireccion"
        Me.TextDireccion.Size = New System.Drawing.Size(300, 20)
        Me.TextDireccion.TabIndex = 4
        Me.TextDireccion.Text = ""
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(8, 256)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(100, 20)
        Me.Label18.TabIndex = 135
        Me.Label18.Text = "correo-e"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextCorreoE
        '
        Me.TextCorreoE.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextCorreoE.Location = New System.Drawing.Point(112, 256)
        Me.TextCorreoE.MaxLength = 63
        Me.TextCorreoE.Name = "TextCorreoE"
        Me.TextCorreoE.Size = New System.Drawing.Size(300, 20)
        Me.TextCorreoE.TabIndex = 11
        Me.TextCorreoE.Text = ""
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(432, 184)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(100, 20)
        Me.Label19.TabIndex = 133
        Me.Label19.Text = "Observaciones"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextObservaciones
        '
        Me.TextObservaciones.AcceptsReturn = True
        Me.TextObservaciones.AcceptsTab = True
        Me.TextObservaciones.AutoSize = False
        Me.TextObservaciones.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextObservaciones.Location = New System.Drawing.Point(536, 184)
        Me.TextObservaciones.Multiline = True
        Me.TextObservaciones.Name = "TextObservaciones"
        Me.TextObservaciones.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextObservaciones.Size = New System.Drawing.Size(272, 92)
        Me.TextObservaciones.TabIndex = 17
        Me.TextObservaciones.Text = ""
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(432, 160)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(100, 20)
        Me.Label20.TabIndex = 131
        Me.Label20.Text = "Otros teléfonos"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextOtroTelefono
        '
        Me.TextOtroTelefono.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextOtroTelefono.Location = New System.Drawing.Point(536, 160)
        Me.TextOtroTelefono.MaxLength = 63
        Me.TextOtroTelefono.Name = "TextOtroTelefono"
        Me.TextOtroTelefono.Size = New System.Drawing.Size(272, 20)
        Me.TextOtroTelefono.TabIndex = 16
        Me.TextOtroTelefono.Text = ""
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(172, 136)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(100, 20)
        Me.Label21.TabIndex = 129
        Me.Label21.Text = "Provincia"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Btn_aceptar
        '
        Me.Btn_aceptar.BackColor = System.Drawing.Color.White
        Me.Btn_aceptar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_aceptar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_aceptar.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_aceptar.Location = New System.Drawing.Point(6, 6)
        Me.Btn_aceptar.Name = "Btn_aceptar"
        Me.Btn_aceptar.Size = New System.Drawing.Size(120, 24)
        Me.Btn_aceptar.TabIndex = 18
        Me.Btn_aceptar.Text = "Aceptar"
        '
        'Btn_cancelar
        '
        Me.Btn_cancelar.BackColor = System.Drawing.Color.White
        Me.Btn_cancelar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_cancelar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_cancelar.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_cancelar.Location = New System.Drawing.Point(146, 6)
        Me.Btn_cancelar.Name = "Btn_cancelar"
        Me.Btn_cancelar.Size = New System.Drawing.Size(120, 24)
        Me.Btn_cancelar.TabIndex = 19
        Me.Btn_cancelar.Text = "Cancelar"
        '
        'TextTelefono
        '
        Me.TextTelefono.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextTelefono.Location = New System.Drawing.Point(112, 208)
        Me.TextTelefono.MaxLength = 63
        Me.TextTelefono.Name = "TextTelefono"
        Me.TextTelefono.Size = New System.Drawing.Size(300, 20)
        Me.TextTelefono.TabIndex = 9
        Me.TextTelefono.Text = ""
        '
        'cbMunicipios
        '
        Me.cbMunicipios.BorderColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.cbMunicipios.ButtonColor = System.Drawing.SystemColors.Control
        Me.cbMunicipios.Location = New System.Drawing.Point(112, 160)
        Me.cbMunicipios.Name = "cbMunicipios"
        Me.cbMunicipios.Size = New System.Drawing.Size(300, 21)
        Me.cbMunicipios.TabIndex = 7
        '
        'cbProvincias
        '
        Me.cbProvincias.BorderColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.cbProvincias.ButtonColor = System.Drawing.SystemColors.Control
        Me.cbProvincias.Location = New System.Drawing.Point(264, 136)
        Me.cbProvincias.Name = "cbProvincias"
        Me.cbProvincias.Size = New System.Drawing.Size(148, 21)
        Me.cbProvincias.TabIndex = 6
        '
        'WinRoundPanel2
        '
        Me.WinRoundPanel2.AnchoBorde = 1
        Me.WinRoundPanel2.BackColor = System.Drawing.Color.Transparent
        Me.WinRoundPanel2.Controls.Add(Me.Btn_aceptar)
        Me.WinRoundPanel2.Controls.Add(Me.Btn_cancelar)
        Me.WinRoundPanel2.CorBorde = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.WinRoundPanel2.CorFondo = System.Drawing.Color.FromArgb(CType(CType(162, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.WinRoundPanel2.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinRoundPanel2.Location = New System.Drawing.Point(536, 290)
        Me.WinRoundPanel2.Name = "WinRoundPanel2"
        Me.WinRoundPanel2.RadioOO = 4
        Me.WinRoundPanel2.RadioOY = 4
        Me.WinRoundPanel2.RadioXO = 4
        Me.WinRoundPanel2.RadioXY = 4
        Me.WinRoundPanel2.Size = New System.Drawing.Size(272, 36)
        Me.WinRoundPanel2.TabIndex = 136
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(8, 298)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(506, 22)
        Me.Label4.TabIndex = 148
        Me.Label4.Text = "Nota: Los campos marcados con un asterístico (*) son de cumplimentación obligator" & _
            "ia"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Txt_titulacion
        '
        Me.Txt_titulacion.BackColor = System.Drawing.Color.White
        Me.Txt_titulacion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_titulacion.Location = New System.Drawing.Point(112, 184)
        Me.Txt_titulacion.MaxLength = 255
        Me.Txt_titulacion.Name = "Txt_titulacion"
        Me.Txt_titulacion.Size = New System.Drawing.Size(300, 20)
        Me.Txt_titulacion.TabIndex = 8
        Me.Txt_titulacion.Text = ""
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(8, 184)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(100, 20)
        Me.Label5.TabIndex = 150
        Me.Label5.Text = "Titulación"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Form_axentes_datos
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(816, 334)
        Me.Controls.Add(Me.Txt_titulacion)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.cbProvincias)
        Me.Controls.Add(Me.cbMunicipios)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextTelefono)
        Me.Controls.Add(Me.TextCorreoE)
        Me.Controls.Add(Me.TextObservaciones)
        Me.Controls.Add(Me.TextOtroTelefono)
        Me.Controls.Add(Me.TextMovil)
        Me.Controls.Add(Me.TextFax)
        Me.Controls.Add(Me.TextCP)
        Me.Controls.Add(Me.TextDireccion)
        Me.Controls.Add(Me.TextColegiado_Cod)
        Me.Controls.Add(Me.TextApellido)
        Me.Controls.Add(Me.TextColegio)
        Me.Controls.Add(Me.TextNombre)
        Me.Controls.Add(Me.TextCCC)
        Me.Controls.Add(Me.TextNIF)
        Me.Controls.Add(Me.WinRoundPanel2)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.LabelColegiado_Cod)
        Me.Controls.Add(Me.LabelColegio)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.LabelApellidos)
        Me.Controls.Add(Me.LabelNombre)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(0, 86)
        Me.Name = "Form_axentes_datos"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.WinRoundPanel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
