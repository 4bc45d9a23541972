Imports formulario_resx.form_resx

Partial Class inicio
    Inherits formulario_resx.form_resx

	'Descripción general de Dispose
	Protected Overrides Sub Dispose(ByVal disposing As Boolean)
		If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
		End If
        MyBase.Dispose(disposing)
	End Sub
	Friend WithEvents WinGroupBoxDColegiales As System.Windows.Forms.GroupBox
	Friend WithEvents WinComboBoxDelegacion As System.Windows.Forms.ComboBox
	Friend WithEvents WinComboBoxEstado As System.Windows.Forms.ComboBox
	Friend WithEvents WinLabelDelegacion As System.Windows.Forms.Label
	Friend WithEvents WinLabelEstado As System.Windows.Forms.Label
	Friend WithEvents WinLabelAlta As System.Windows.Forms.Label
	Friend WithEvents WinComboBoxColOrigen As System.Windows.Forms.ComboBox
	Friend WithEvents WinLabelColOrigen As System.Windows.Forms.Label
	Friend WithEvents WinTextBoxNumConSup As System.Windows.Forms.TextBox
	Friend WithEvents WinLabelNumConSuperior As System.Windows.Forms.Label
	Friend WithEvents WinComboBoxTipoColegiado As System.Windows.Forms.ComboBox
	Friend WithEvents WinLabelTipColegiado As System.Windows.Forms.Label
	Friend WithEvents WinTextBoxNumColegiado As System.Windows.Forms.TextBox
	Friend WithEvents WinLabelNumColegiado As System.Windows.Forms.Label
	Friend WithEvents WinLabelCodOrigen As System.Windows.Forms.Label
	Friend WithEvents WinTextBoxCodOrigen As System.Windows.Forms.TextBox
	Friend WithEvents WinLabelGestionCobro As System.Windows.Forms.Label
	Friend WithEvents WinComboBoxGesCobro As System.Windows.Forms.ComboBox
	Friend WithEvents WinComboBoxSituacion As System.Windows.Forms.ComboBox
	Friend WithEvents WinRoundPanel2 As controles.PanelRedondeado
	Friend WithEvents WinLabelBajas As System.Windows.Forms.Label
	Friend WithEvents WinLabelSituacion As System.Windows.Forms.Label
	Friend WithEvents WinCheckBoxExtranjero As System.Windows.Forms.CheckBox
	Friend WithEvents WinCheckBoxHabilitado As System.Windows.Forms.CheckBox
	Friend WithEvents WinComboBoxBajas As System.Windows.Forms.ComboBox
	Friend WithEvents WinListView1 As System.Windows.Forms.ListView
    Friend WithEvents Descripcion As System.Windows.Forms.ColumnHeader
	Friend WithEvents WinButton1 As System.Windows.Forms.Button
    Friend WithEvents WinButtonCancelar As System.Windows.Forms.Button
    Friend WithEvents WinButtonAceptar As System.Windows.Forms.Button
    Friend WithEvents Nome As System.Windows.Forms.ColumnHeader
    Friend WithEvents Data As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label

	'Requerido por el Diseñador de Windows Forms
	Private components As System.ComponentModel.IContainer

	'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
	'Se puede modificar usando el Diseñador de Windows Forms. 
	'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(inicio))
        Me.WinButtonCancelar = New System.Windows.Forms.Button
        Me.WinButtonAceptar = New System.Windows.Forms.Button
        Me.WinGroupBoxDColegiales = New System.Windows.Forms.GroupBox
        Me.WinComboBoxBajas = New System.Windows.Forms.ComboBox
        Me.WinLabelBajas = New System.Windows.Forms.Label
        Me.WinCheckBoxHabilitado = New System.Windows.Forms.CheckBox
        Me.WinCheckBoxExtranjero = New System.Windows.Forms.CheckBox
        Me.WinComboBoxSituacion = New System.Windows.Forms.ComboBox
        Me.WinLabelSituacion = New System.Windows.Forms.Label
        Me.WinComboBoxGesCobro = New System.Windows.Forms.ComboBox
        Me.WinLabelGestionCobro = New System.Windows.Forms.Label
        Me.WinTextBoxCodOrigen = New System.Windows.Forms.TextBox
        Me.WinLabelCodOrigen = New System.Windows.Forms.Label
        Me.WinComboBoxDelegacion = New System.Windows.Forms.ComboBox
        Me.WinComboBoxEstado = New System.Windows.Forms.ComboBox
        Me.WinLabelDelegacion = New System.Windows.Forms.Label
        Me.WinLabelEstado = New System.Windows.Forms.Label
        Me.WinLabelAlta = New System.Windows.Forms.Label
        Me.WinComboBoxColOrigen = New System.Windows.Forms.ComboBox
        Me.WinLabelColOrigen = New System.Windows.Forms.Label
        Me.WinTextBoxNumConSup = New System.Windows.Forms.TextBox
        Me.WinLabelNumConSuperior = New System.Windows.Forms.Label
        Me.WinComboBoxTipoColegiado = New System.Windows.Forms.ComboBox
        Me.WinLabelTipColegiado = New System.Windows.Forms.Label
        Me.WinTextBoxNumColegiado = New System.Windows.Forms.TextBox
        Me.WinLabelNumColegiado = New System.Windows.Forms.Label
        Me.WinListView1 = New System.Windows.Forms.ListView
        Me.Nome = New System.Windows.Forms.ColumnHeader
        Me.Descripcion = New System.Windows.Forms.ColumnHeader
        Me.Data = New System.Windows.Forms.ColumnHeader
        Me.WinRoundPanel2 = New controles.PanelRedondeado
        Me.WinButton1 = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.WinGroupBoxDColegiales.SuspendLayout()
        Me.WinRoundPanel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'WinButtonCancelar
        '
        Me.WinButtonCancelar.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.WinButtonCancelar.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.WinButtonCancelar.Location = New System.Drawing.Point(110, 10)
        Me.WinButtonCancelar.Name = "WinButtonCancelar"
        Me.WinButtonCancelar.Size = New System.Drawing.Size(90, 22)
        Me.WinButtonCancelar.TabIndex = 2
        Me.WinButtonCancelar.Text = "Cancelar"
        '
        'WinButtonAceptar
        '
        Me.WinButtonAceptar.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.WinButtonAceptar.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.WinButtonAceptar.Location = New System.Drawing.Point(10, 10)
        Me.WinButtonAceptar.Name = "WinButtonAceptar"
        Me.WinButtonAceptar.Size = New System.Drawing.Size(90, 22)
        Me.WinButtonAceptar.TabIndex = 1
        Me.WinButtonAceptar.Text = "Aceptar"
        '
        'WinGroupBoxDColegiales
        '
        Me.WinGroupBoxDColegiales.Controls.Add(Me.WinComboBoxBajas)
        Me.WinGroupBoxDColegiales.Controls.Add(Me.WinLabelBajas)
        Me.WinGroupBoxDColegiales.Controls.Add(Me.WinCheckBoxHabilitado)
        Me.WinGroupBoxDColegiales.Controls.Add(Me.WinCheckBoxExtranjero)
        Me.WinGroupBoxDColegiales.Controls.Add(Me.WinComboBoxSituacion)
        Me.WinGroupBoxDColegiales.Controls.Add(Me.WinLabelSituacion)
        Me.WinGroupBoxDColegiales.Controls.Add(Me.WinComboBoxGesCobro)
        Me.WinGroupBoxDColegiales.Controls.Add(Me.WinLabelGestionCobro)
        Me.WinGroupBoxDColegiales.Controls.Add(Me.WinTextBoxCodOrigen)
        Me.WinGroupBoxDColegiales.Controls.Add(Me.WinLabelCodOrigen)
        Me.WinGroupBoxDColegiales.Controls.Add(Me.WinComboBoxDelegacion)
        Me.WinGroupBoxDColegiales.Controls.Add(Me.WinComboBoxEstado)
        Me.WinGroupBoxDColegiales.Controls.Add(Me.WinLabelDelegacion)
        Me.WinGroupBoxDColegiales.Controls.Add(Me.WinLabelEstado)
        Me.WinGroupBoxDColegiales.Controls.Add(Me.WinLabelAlta)
        Me.WinGroupBoxDColegiales.Controls.Add(Me.WinComboBoxColOrigen)
        Me.WinGroupBoxDColegiales.Controls.Add(Me.WinLabelColOrigen)
        Me.WinGroupBoxDColegiales.Controls.Add(Me.WinTextBoxNumConSup)
        Me.WinGroupBoxDColegiales.Controls.Add(Me.WinLabelNumConSuperior)
        Me.WinGroupBoxDColegiales.Controls.Add(Me.WinComboBoxTipoColegiado)
        Me.WinGroupBoxDColegiales.Controls.Add(Me.WinLabelTipColegiado)
        Me.WinGroupBoxDColegiales.Controls.Add(Me.WinTextBoxNumColegiado)
        Me.WinGroupBoxDColegiales.Controls.Add(Me.WinLabelNumColegiado)
        Me.WinGroupBoxDColegiales.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.WinGroupBoxDColegiales.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinGroupBoxDColegiales.Location = New System.Drawing.Point(10, 172)
        Me.WinGroupBoxDColegiales.Name = "WinGroupBoxDColegiales"
        Me.WinGroupBoxDColegiales.Size = New System.Drawing.Size(715, 176)
        Me.WinGroupBoxDColegiales.TabIndex = 9
        Me.WinGroupBoxDColegiales.TabStop = False
        Me.WinGroupBoxDColegiales.Text = "Datos Colegiales "
        '
        'WinComboBoxBajas
        '
        Me.WinComboBoxBajas.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.WinComboBoxBajas.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.WinComboBoxBajas.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinComboBoxBajas.Location = New System.Drawing.Point(485, 145)
        Me.WinComboBoxBajas.Name = "WinComboBoxBajas"
        Me.WinComboBoxBajas.Size = New System.Drawing.Size(203, 24)
        Me.WinComboBoxBajas.TabIndex = 13
        '
        'WinLabelBajas
        '
        Me.WinLabelBajas.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.WinLabelBajas.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinLabelBajas.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.WinLabelBajas.Location = New System.Drawing.Point(381, 145)
        Me.WinLabelBajas.Name = "WinLabelBajas"
        Me.WinLabelBajas.Size = New System.Drawing.Size(74, 24)
        Me.WinLabelBajas.TabIndex = 23
        Me.WinLabelBajas.Text = "Bajas:"
        '
        'WinCheckBoxHabilitado
        '
        Me.WinCheckBoxHabilitado.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.WinCheckBoxHabilitado.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinCheckBoxHabilitado.Location = New System.Drawing.Point(485, 22)
        Me.WinCheckBoxHabilitado.Name = "WinCheckBoxHabilitado"
        Me.WinCheckBoxHabilitado.Size = New System.Drawing.Size(120, 16)
        Me.WinCheckBoxHabilitado.TabIndex = 8
        Me.WinCheckBoxHabilitado.Text = "Habilitado"
        '
        'WinCheckBoxExtranjero
        '
        Me.WinCheckBoxExtranjero.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.WinCheckBoxExtranjero.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinCheckBoxExtranjero.Location = New System.Drawing.Point(381, 22)
        Me.WinCheckBoxExtranjero.Name = "WinCheckBoxExtranjero"
        Me.WinCheckBoxExtranjero.Size = New System.Drawing.Size(96, 16)
        Me.WinCheckBoxExtranjero.TabIndex = 7
        Me.WinCheckBoxExtranjero.Text = " Extranjero"
        '
        'WinComboBoxSituacion
        '
        Me.WinComboBoxSituacion.BackColor = System.Drawing.Color.FromArgb(CType(CType(252, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.WinComboBoxSituacion.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.WinComboBoxSituacion.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinComboBoxSituacion.Location = New System.Drawing.Point(485, 69)
        Me.WinComboBoxSituacion.Name = "WinComboBoxSituacion"
        Me.WinComboBoxSituacion.Size = New System.Drawing.Size(203, 24)
        Me.WinComboBoxSituacion.TabIndex = 10
        '
        'WinLabelSituacion
        '
        Me.WinLabelSituacion.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.WinLabelSituacion.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinLabelSituacion.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.WinLabelSituacion.Location = New System.Drawing.Point(381, 69)
        Me.WinLabelSituacion.Name = "WinLabelSituacion"
        Me.WinLabelSituacion.Size = New System.Drawing.Size(63, 24)
        Me.WinLabelSituacion.TabIndex = 19
        Me.WinLabelSituacion.Text = "Situación:"
        '
        'WinComboBoxGesCobro
        '
        Me.WinComboBoxGesCobro.BackColor = System.Drawing.Color.FromArgb(CType(CType(252, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.WinComboBoxGesCobro.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.WinComboBoxGesCobro.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinComboBoxGesCobro.Location = New System.Drawing.Point(485, 43)
        Me.WinComboBoxGesCobro.Name = "WinComboBoxGesCobro"
        Me.WinComboBoxGesCobro.Size = New System.Drawing.Size(203, 24)
        Me.WinComboBoxGesCobro.TabIndex = 9
        '
        'WinLabelGestionCobro
        '
        Me.WinLabelGestionCobro.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.WinLabelGestionCobro.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinLabelGestionCobro.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.WinLabelGestionCobro.Location = New System.Drawing.Point(381, 43)
        Me.WinLabelGestionCobro.Name = "WinLabelGestionCobro"
        Me.WinLabelGestionCobro.Size = New System.Drawing.Size(80, 24)
        Me.WinLabelGestionCobro.TabIndex = 17
        Me.WinLabelGestionCobro.Text = "Ges. Cobro:"
        '
        'WinTextBoxCodOrigen
        '
        Me.WinTextBoxCodOrigen.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.WinTextBoxCodOrigen.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinTextBoxCodOrigen.Location = New System.Drawing.Point(132, 144)
        Me.WinTextBoxCodOrigen.Name = "WinTextBoxCodOrigen"
        Me.WinTextBoxCodOrigen.Size = New System.Drawing.Size(203, 24)
        Me.WinTextBoxCodOrigen.TabIndex = 6
        Me.WinTextBoxCodOrigen.Text = ""
        '
        'WinLabelCodOrigen
        '
        Me.WinLabelCodOrigen.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.WinLabelCodOrigen.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinLabelCodOrigen.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.WinLabelCodOrigen.Location = New System.Drawing.Point(8, 144)
        Me.WinLabelCodOrigen.Name = "WinLabelCodOrigen"
        Me.WinLabelCodOrigen.Size = New System.Drawing.Size(88, 24)
        Me.WinLabelCodOrigen.TabIndex = 15
        Me.WinLabelCodOrigen.Text = "Cod. Origen"
        '
        'WinComboBoxDelegacion
        '
        Me.WinComboBoxDelegacion.BackColor = System.Drawing.Color.FromArgb(CType(CType(252, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.WinComboBoxDelegacion.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.WinComboBoxDelegacion.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinComboBoxDelegacion.Location = New System.Drawing.Point(485, 119)
        Me.WinComboBoxDelegacion.Name = "WinComboBoxDelegacion"
        Me.WinComboBoxDelegacion.Size = New System.Drawing.Size(203, 24)
        Me.WinComboBoxDelegacion.TabIndex = 12
        '
        'WinComboBoxEstado
        '
        Me.WinComboBoxEstado.BackColor = System.Drawing.Color.FromArgb(CType(CType(252, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.WinComboBoxEstado.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.WinComboBoxEstado.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinComboBoxEstado.Location = New System.Drawing.Point(485, 95)
        Me.WinComboBoxEstado.Name = "WinComboBoxEstado"
        Me.WinComboBoxEstado.Size = New System.Drawing.Size(203, 24)
        Me.WinComboBoxEstado.TabIndex = 11
        '
        'WinLabelDelegacion
        '
        Me.WinLabelDelegacion.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.WinLabelDelegacion.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinLabelDelegacion.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.WinLabelDelegacion.Location = New System.Drawing.Point(381, 119)
        Me.WinLabelDelegacion.Name = "WinLabelDelegacion"
        Me.WinLabelDelegacion.Size = New System.Drawing.Size(74, 24)
        Me.WinLabelDelegacion.TabIndex = 13
        Me.WinLabelDelegacion.Text = "Delegacion:"
        '
        'WinLabelEstado
        '
        Me.WinLabelEstado.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.WinLabelEstado.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinLabelEstado.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.WinLabelEstado.Location = New System.Drawing.Point(381, 95)
        Me.WinLabelEstado.Name = "WinLabelEstado"
        Me.WinLabelEstado.Size = New System.Drawing.Size(49, 24)
        Me.WinLabelEstado.TabIndex = 11
        Me.WinLabelEstado.Text = "Estado:"
        '
        'WinLabelAlta
        '
        Me.WinLabelAlta.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.WinLabelAlta.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinLabelAlta.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.WinLabelAlta.Location = New System.Drawing.Point(8, 72)
        Me.WinLabelAlta.Name = "WinLabelAlta"
        Me.WinLabelAlta.Size = New System.Drawing.Size(122, 24)
        Me.WinLabelAlta.TabIndex = 8
        Me.WinLabelAlta.Text = "Alta:"
        '
        'WinComboBoxColOrigen
        '
        Me.WinComboBoxColOrigen.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.WinComboBoxColOrigen.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.WinComboBoxColOrigen.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinComboBoxColOrigen.Location = New System.Drawing.Point(132, 119)
        Me.WinComboBoxColOrigen.Name = "WinComboBoxColOrigen"
        Me.WinComboBoxColOrigen.Size = New System.Drawing.Size(203, 24)
        Me.WinComboBoxColOrigen.TabIndex = 5
        '
        'WinLabelColOrigen
        '
        Me.WinLabelColOrigen.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.WinLabelColOrigen.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinLabelColOrigen.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.WinLabelColOrigen.Location = New System.Drawing.Point(8, 119)
        Me.WinLabelColOrigen.Name = "WinLabelColOrigen"
        Me.WinLabelColOrigen.Size = New System.Drawing.Size(75, 24)
        Me.WinLabelColOrigen.TabIndex = 6
        Me.WinLabelColOrigen.Text = "Col. Origen:"
        '
        'WinTextBoxNumConSup
        '
        Me.WinTextBoxNumConSup.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.WinTextBoxNumConSup.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinTextBoxNumConSup.Location = New System.Drawing.Point(132, 95)
        Me.WinTextBoxNumConSup.Name = "WinTextBoxNumConSup"
        Me.WinTextBoxNumConSup.Size = New System.Drawing.Size(203, 24)
        Me.WinTextBoxNumConSup.TabIndex = 4
        Me.WinTextBoxNumConSup.Text = ""
        '
        'WinLabelNumConSuperior
        '
        Me.WinLabelNumConSuperior.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.WinLabelNumConSuperior.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinLabelNumConSuperior.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.WinLabelNumConSuperior.Location = New System.Drawing.Point(8, 95)
        Me.WinLabelNumConSuperior.Name = "WinLabelNumConSuperior"
        Me.WinLabelNumConSuperior.Size = New System.Drawing.Size(87, 24)
        Me.WinLabelNumConSuperior.TabIndex = 4
        Me.WinLabelNumConSuperior.Text = "Nº Con. Sup.:"
        '
        'WinComboBoxTipoColegiado
        '
        Me.WinComboBoxTipoColegiado.BackColor = System.Drawing.Color.FromArgb(CType(CType(252, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.WinComboBoxTipoColegiado.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.WinComboBoxTipoColegiado.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinComboBoxTipoColegiado.Location = New System.Drawing.Point(132, 43)
        Me.WinComboBoxTipoColegiado.Name = "WinComboBoxTipoColegiado"
        Me.WinComboBoxTipoColegiado.Size = New System.Drawing.Size(203, 24)
        Me.WinComboBoxTipoColegiado.TabIndex = 2
        '
        'WinLabelTipColegiado
        '
        Me.WinLabelTipColegiado.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.WinLabelTipColegiado.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinLabelTipColegiado.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.WinLabelTipColegiado.Location = New System.Drawing.Point(8, 43)
        Me.WinLabelTipColegiado.Name = "WinLabelTipColegiado"
        Me.WinLabelTipColegiado.Size = New System.Drawing.Size(97, 24)
        Me.WinLabelTipColegiado.TabIndex = 2
        Me.WinLabelTipColegiado.Text = "Tipo Colegiado:"
        '
        'WinTextBoxNumColegiado
        '
        Me.WinTextBoxNumColegiado.BackColor = System.Drawing.Color.FromArgb(CType(CType(252, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.WinTextBoxNumColegiado.Enabled = False
        Me.WinTextBoxNumColegiado.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinTextBoxNumColegiado.Location = New System.Drawing.Point(132, 19)
        Me.WinTextBoxNumColegiado.Name = "WinTextBoxNumColegiado"
        Me.WinTextBoxNumColegiado.Size = New System.Drawing.Size(203, 24)
        Me.WinTextBoxNumColegiado.TabIndex = 1
        Me.WinTextBoxNumColegiado.Text = ""
        '
        'WinLabelNumColegiado
        '
        Me.WinLabelNumColegiado.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.WinLabelNumColegiado.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinLabelNumColegiado.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.WinLabelNumColegiado.Location = New System.Drawing.Point(8, 19)
        Me.WinLabelNumColegiado.Name = "WinLabelNumColegiado"
        Me.WinLabelNumColegiado.Size = New System.Drawing.Size(87, 24)
        Me.WinLabelNumColegiado.TabIndex = 0
        Me.WinLabelNumColegiado.Text = "Nº Colegiado:"
        '
        'WinListView1
        '
        Me.WinListView1.AllowColumnReorder = True
        Me.WinListView1.BackColor = System.Drawing.SystemColors.Window
        Me.WinListView1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.WinListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.Nome, Me.Descripcion, Me.Data})
        Me.WinListView1.FullRowSelect = True
        Me.WinListView1.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.WinListView1.Location = New System.Drawing.Point(24, 32)
        Me.WinListView1.Name = "WinListView1"
        Me.WinListView1.Size = New System.Drawing.Size(782, 328)
        Me.WinListView1.TabIndex = 17
        Me.WinListView1.View = System.Windows.Forms.View.Details
        '
        'Nome
        '
        Me.Nome.Text = "Nome"
        Me.Nome.Width = 273
        '
        'Descripcion
        '
        Me.Descripcion.Text = "Descripción"
        Me.Descripcion.Width = 335
        '
        'Data
        '
        Me.Data.Text = "Data"
        Me.Data.Width = 115
        '
        'WinRoundPanel2
        '
        Me.WinRoundPanel2.AnchoBorde = 1
        Me.WinRoundPanel2.BackColor = System.Drawing.Color.Transparent
        Me.WinRoundPanel2.Controls.Add(Me.WinButton1)
        Me.WinRoundPanel2.CorBorde = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.WinRoundPanel2.CorFondo = System.Drawing.Color.FromArgb(CType(CType(162, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.WinRoundPanel2.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinRoundPanel2.Location = New System.Drawing.Point(640, 448)
        Me.WinRoundPanel2.Name = "WinRoundPanel2"
        Me.WinRoundPanel2.RadioOO = 4
        Me.WinRoundPanel2.RadioOY = 4
        Me.WinRoundPanel2.RadioXO = 4
        Me.WinRoundPanel2.RadioXY = 4
        Me.WinRoundPanel2.Size = New System.Drawing.Size(128, 40)
        Me.WinRoundPanel2.TabIndex = 25
        '
        'WinButton1
        '
        Me.WinButton1.BackColor = System.Drawing.Color.White
        Me.WinButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WinButton1.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.WinButton1.Location = New System.Drawing.Point(8, 8)
        Me.WinButton1.Name = "WinButton1"
        Me.WinButton1.Size = New System.Drawing.Size(112, 24)
        Me.WinButton1.TabIndex = 16
        Me.WinButton1.Text = "Abrir"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(16, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(280, 24)
        Me.Label1.TabIndex = 26
        Me.Label1.Text = "nome"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(296, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(336, 24)
        Me.Label2.TabIndex = 27
        Me.Label2.Text = "descripción"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(632, 8)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(184, 24)
        Me.Label3.TabIndex = 28
        Me.Label3.Text = "data"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'inicio
        '
        Me.AutoScale = False
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(833, 632)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.WinRoundPanel2)
        Me.Controls.Add(Me.WinListView1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(0, 186)
        Me.Name = "inicio"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.WinGroupBoxDColegiales.ResumeLayout(False)
        Me.WinRoundPanel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub


End Class
