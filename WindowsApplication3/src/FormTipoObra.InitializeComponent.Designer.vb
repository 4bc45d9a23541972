Partial Class FormTipoObra
    Inherits formulario_resx.form_resx

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FormTipoObra))
        Me.WinButtonCancelar = New System.Windows.Forms.Button()
        Me.WinButtonAceptar = New System.Windows.Forms.Button()
        Me.WinGroupBoxDColegiales = New System.Windows.Forms.GroupBox()
        Me.WinComboBoxBajas = New System.Windows.Forms.ComboBox()
        Me.WinLabelBajas = New System.Windows.Forms.Label()
        Me.WinCheckBoxHabilitado = New System.Windows.Forms.CheckBox()
        Me.WinCheckBoxExtranjero = New System.Windows.Forms.CheckBox()
        Me.WinComboBoxSituacion = New System.Windows.Forms.ComboBox()
        Me.WinLabelSituacion = New System.Windows.Forms.Label()
        Me.WinComboBoxGesCobro = New System.Windows.Forms.ComboBox()
        Me.WinLabelGestionCobro = New System.Windows.Forms.Label()
        Me.WinTextBoxCodOrigen = New System.Windows.Forms.TextBox()
        Me.WinLabelCodOrigen = New System.Windows.Forms.Label()
        Me.WinComboBoxDelegacion = New System.Windows.Forms.ComboBox()
        Me.WinComboBoxEstado = New System.Windows.Forms.ComboBox()
        Me.WinLabelDelegacion = New System.Windows.Forms.Label()
        Me.WinLabelEstado = New System.Windows.Forms.Label()
        Me.WinLabelAlta = New System.Windows.Forms.Label()
        Me.WinComboBoxColOrigen = New System.Windows.Forms.ComboBox()
        Me.WinLabelColOrigen = New System.Windows.Forms.Label()
        Me.WinTextBoxNumConSup = New System.Windows.Forms.TextBox()
        Me.WinLabelNumConSuperior = New System.Windows.Forms.Label()
        Me.WinComboBoxTipoColegiado = New System.Windows.Forms.ComboBox()
        Me.WinLabelTipColegiado = New System.Windows.Forms.Label()
        Me.WinTextBoxNumColegiado = New System.Windows.Forms.TextBox()
        Me.WinLabelNumColegiado = New System.Windows.Forms.Label()
        Me.PrintPreviewDialogArquitecto = New System.Windows.Forms.PrintPreviewDialog()
        Me.WinButton1 = New System.Windows.Forms.Button()
        Me.WinButton2 = New System.Windows.Forms.Button()
        Me.INFORMES = New System.Windows.Forms.TabPage()
        Me.DOC_LOE = New System.Windows.Forms.TabPage()
        Me.progressCaracteristicas = New controles.BarraProgreso()
        Me.LinkLabel_siguiente = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel_anterior = New System.Windows.Forms.LinkLabel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.tb_num_sotanos = New controles.TextBox_Int(Me.components)
        Me.tb_num_plantas = New controles.TextBox_Int(Me.components)
        Me.lbl_valor_municipio = New System.Windows.Forms.Label()
        Me.lbl_provincia = New System.Windows.Forms.Label()
        Me.btn_Situacion = New System.Windows.Forms.Button()
        Me.WinTextBox7 = New System.Windows.Forms.Label()
        Me.WinTextBox16 = New System.Windows.Forms.Label()
        Me.WinTextBox9 = New System.Windows.Forms.Label()
        Me.WinTextBox8 = New System.Windows.Forms.Label()
        Me.WinTextBox6 = New System.Windows.Forms.Label()
        Me.WinTextBox4 = New System.Windows.Forms.Label()
        Me.WinTextBox3 = New System.Windows.Forms.Label()
        Me.WinTextBox2 = New System.Windows.Forms.Label()
        Me.WinLabel4 = New System.Windows.Forms.Label()
        Me.txt_nome_proxecto = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Groupb2 = New controles.Groupb()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.txt_ruta = New System.Windows.Forms.TextBox()
        Me.Panel_Tipos_vivenda = New System.Windows.Forms.Panel()
        Me.Control_radio_flat5 = New controles.control_radio_flat()
        Me.WinLabel5 = New System.Windows.Forms.Label()
        Me.Control_informacion = New controles.Control_informacion()
        Me.radio_17 = New controles.control_radio_flat()
        Me.radio_16 = New controles.control_radio_flat()
        Me.radio_15 = New controles.control_radio_flat()
        Me.Radio_07 = New controles.control_radio_flat()
        Me.Radio_06 = New controles.control_radio_flat()
        Me.Control_radio_flat3 = New controles.control_radio_flat()
        Me.Control_radio_flat4 = New controles.control_radio_flat()
        Me.WinTextBox18 = New System.Windows.Forms.TextBox()
        Me.Control_radio_flat6 = New controles.control_radio_flat()
        Me.Control_radio_flat7 = New controles.control_radio_flat()
        Me.Radio_09 = New controles.control_radio_flat()
        Me.WinLabel3 = New System.Windows.Forms.Label()
        Me.Radio_05 = New controles.control_radio_flat()
        Me.Radio_02 = New controles.control_radio_flat()
        Me.Radio_03 = New controles.control_radio_flat()
        Me.Radio_01 = New controles.control_radio_flat()
        Me.Control_radio_flat13 = New controles.control_radio_flat()
        Me.WinTextBox19 = New System.Windows.Forms.TextBox()
        Me.WinTextBox20 = New System.Windows.Forms.TextBox()
        Me.Control_radio_flat14 = New controles.control_radio_flat()
        Me.WinTextBox21 = New System.Windows.Forms.TextBox()
        Me.WinTextBox22 = New System.Windows.Forms.TextBox()
        Me.WinTextBox23 = New System.Windows.Forms.TextBox()
        Me.WinTextBox24 = New System.Windows.Forms.TextBox()
        Me.Radio_04 = New controles.control_radio_flat()
        Me.Control_radio_flat16 = New controles.control_radio_flat()
        Me.Control_radio_flat17 = New controles.control_radio_flat()
        Me.Control_radio_flat18 = New controles.control_radio_flat()
        Me.Radio_08 = New controles.control_radio_flat()
        Me.Control_radio_flat20 = New controles.control_radio_flat()
        Me.WinTextBox25 = New System.Windows.Forms.TextBox()
        Me.Radio_10 = New controles.control_radio_flat()
        Me.Control_radio_flat23 = New controles.control_radio_flat()
        Me.Panel_Estructura_Proyectos = New System.Windows.Forms.Panel()
        Me.Groupb1 = New controles.Groupb()
        Me.ck_colexio_por_defecto = New System.Windows.Forms.CheckBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.lb_colexio_non_disponhible = New System.Windows.Forms.Label()
        Me.ccf_colexios = New controles.control_combo_flat()
        Me.WinRoundPanel1 = New controles.PanelRedondeado()
        Me.WinGroupBoxDColegiales.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Groupb2.SuspendLayout()
        Me.Panel_Tipos_vivenda.SuspendLayout()
        Me.Panel_Estructura_Proyectos.SuspendLayout()
        Me.Groupb1.SuspendLayout()
        Me.WinRoundPanel1.SuspendLayout()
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
        'PrintPreviewDialogArquitecto
        '
        Me.PrintPreviewDialogArquitecto.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialogArquitecto.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialogArquitecto.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialogArquitecto.Enabled = True
        Me.PrintPreviewDialogArquitecto.Icon = CType(resources.GetObject("PrintPreviewDialogArquitecto.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialogArquitecto.Location = New System.Drawing.Point(44, 58)
        Me.PrintPreviewDialogArquitecto.MinimumSize = New System.Drawing.Size(375, 250)
        Me.PrintPreviewDialogArquitecto.Name = "PrintPreviewDialogArquitecto"
        Me.PrintPreviewDialogArquitecto.TransparencyKey = System.Drawing.Color.Empty
        Me.PrintPreviewDialogArquitecto.Visible = False
        '
        'WinButton1
        '
        Me.WinButton1.BackColor = System.Drawing.Color.White
        Me.WinButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.WinButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WinButton1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinButton1.Location = New System.Drawing.Point(6, 6)
        Me.WinButton1.Name = "WinButton1"
        Me.WinButton1.Size = New System.Drawing.Size(120, 24)
        Me.WinButton1.TabIndex = 18
        Me.WinButton1.Text = "Aceptar"
        '
        'WinButton2
        '
        Me.WinButton2.BackColor = System.Drawing.Color.White
        Me.WinButton2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.WinButton2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WinButton2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinButton2.Location = New System.Drawing.Point(134, 6)
        Me.WinButton2.Name = "WinButton2"
        Me.WinButton2.Size = New System.Drawing.Size(120, 24)
        Me.WinButton2.TabIndex = 19
        Me.WinButton2.Text = "Cancelar"
        '
        'INFORMES
        '
        Me.INFORMES.Location = New System.Drawing.Point(4, 23)
        Me.INFORMES.Name = "INFORMES"
        Me.INFORMES.Size = New System.Drawing.Size(560, 309)
        Me.INFORMES.TabIndex = 1
        Me.INFORMES.Text = "INFORMES"
        '
        'DOC_LOE
        '
        Me.DOC_LOE.Location = New System.Drawing.Point(4, 23)
        Me.DOC_LOE.Name = "DOC_LOE"
        Me.DOC_LOE.Size = New System.Drawing.Size(560, 309)
        Me.DOC_LOE.TabIndex = 2
        Me.DOC_LOE.Text = "DOCUMENTO DA LOE"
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
        Me.progressCaracteristicas.Cursor = System.Windows.Forms.Cursors.Hand
        Me.progressCaracteristicas.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.progressCaracteristicas.Location = New System.Drawing.Point(12, 568)
        Me.progressCaracteristicas.Name = "progressCaracteristicas"
        Me.progressCaracteristicas.PasosTotales = 3
        Me.progressCaracteristicas.PosicionActual = 1
        Me.progressCaracteristicas.RadioDeLaEsquina = CType(4, Byte)
        Me.progressCaracteristicas.Size = New System.Drawing.Size(809, 20)
        Me.progressCaracteristicas.TabIndex = 307
        '
        'LinkLabel_siguiente
        '
        Me.LinkLabel_siguiente.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LinkLabel_siguiente.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.LinkLabel_siguiente.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel_siguiente.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LinkLabel_siguiente.Location = New System.Drawing.Point(150, 596)
        Me.LinkLabel_siguiente.Name = "LinkLabel_siguiente"
        Me.LinkLabel_siguiente.Size = New System.Drawing.Size(112, 16)
        Me.LinkLabel_siguiente.TabIndex = 309
        Me.LinkLabel_siguiente.TabStop = True
        Me.LinkLabel_siguiente.Text = "Siguiente"
        Me.LinkLabel_siguiente.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LinkLabel_anterior
        '
        Me.LinkLabel_anterior.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LinkLabel_anterior.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.LinkLabel_anterior.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel_anterior.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LinkLabel_anterior.Location = New System.Drawing.Point(14, 596)
        Me.LinkLabel_anterior.Name = "LinkLabel_anterior"
        Me.LinkLabel_anterior.Size = New System.Drawing.Size(112, 16)
        Me.LinkLabel_anterior.TabIndex = 308
        Me.LinkLabel_anterior.TabStop = True
        Me.LinkLabel_anterior.Text = "Anterior"
        Me.LinkLabel_anterior.Visible = False
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.tb_num_sotanos)
        Me.Panel2.Controls.Add(Me.tb_num_plantas)
        Me.Panel2.Controls.Add(Me.lbl_valor_municipio)
        Me.Panel2.Controls.Add(Me.lbl_provincia)
        Me.Panel2.Controls.Add(Me.btn_Situacion)
        Me.Panel2.Controls.Add(Me.WinTextBox7)
        Me.Panel2.Controls.Add(Me.WinTextBox16)
        Me.Panel2.Controls.Add(Me.WinTextBox9)
        Me.Panel2.Controls.Add(Me.WinTextBox8)
        Me.Panel2.Controls.Add(Me.WinTextBox6)
        Me.Panel2.Controls.Add(Me.WinTextBox4)
        Me.Panel2.Controls.Add(Me.WinTextBox3)
        Me.Panel2.Controls.Add(Me.WinTextBox2)
        Me.Panel2.Controls.Add(Me.WinLabel4)
        Me.Panel2.Controls.Add(Me.txt_nome_proxecto)
        Me.Panel2.Controls.Add(Me.TextBox2)
        Me.Panel2.Controls.Add(Me.TextBox3)
        Me.Panel2.Controls.Add(Me.TextBox4)
        Me.Panel2.Controls.Add(Me.Groupb2)
        Me.Panel2.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel2.Location = New System.Drawing.Point(8, 8)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(816, 512)
        Me.Panel2.TabIndex = 313
        '
        'tb_num_sotanos
        '
        Me.tb_num_sotanos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_num_sotanos.Location = New System.Drawing.Point(560, 300)
        Me.tb_num_sotanos.Name = "tb_num_sotanos"
        Me.tb_num_sotanos.Size = New System.Drawing.Size(224, 24)
        Me.tb_num_sotanos.TabIndex = 236
        Me.tb_num_sotanos.Text = "0"
        Me.tb_num_sotanos.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tb_num_plantas
        '
        Me.tb_num_plantas.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_num_plantas.Location = New System.Drawing.Point(560, 260)
        Me.tb_num_plantas.Name = "tb_num_plantas"
        Me.tb_num_plantas.Size = New System.Drawing.Size(224, 24)
        Me.tb_num_plantas.TabIndex = 235
        Me.tb_num_plantas.Text = "1"
        Me.tb_num_plantas.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl_valor_municipio
        '
        Me.lbl_valor_municipio.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lbl_valor_municipio.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_valor_municipio.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.lbl_valor_municipio.Location = New System.Drawing.Point(560, 220)
        Me.lbl_valor_municipio.Name = "lbl_valor_municipio"
        Me.lbl_valor_municipio.Size = New System.Drawing.Size(224, 24)
        Me.lbl_valor_municipio.TabIndex = 234
        '
        'lbl_provincia
        '
        Me.lbl_provincia.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lbl_provincia.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_provincia.Location = New System.Drawing.Point(184, 216)
        Me.lbl_provincia.Name = "lbl_provincia"
        Me.lbl_provincia.Size = New System.Drawing.Size(188, 24)
        Me.lbl_provincia.TabIndex = 233
        '
        'btn_Situacion
        '
        Me.btn_Situacion.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.btn_Situacion.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Situacion.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_Situacion.Location = New System.Drawing.Point(12, 176)
        Me.btn_Situacion.Name = "btn_Situacion"
        Me.btn_Situacion.Size = New System.Drawing.Size(772, 24)
        Me.btn_Situacion.TabIndex = 232
        Me.btn_Situacion.Text = "Localización de la obra"
        '
        'WinTextBox7
        '
        Me.WinTextBox7.Location = New System.Drawing.Point(444, 220)
        Me.WinTextBox7.Name = "WinTextBox7"
        Me.WinTextBox7.TabIndex = 231
        Me.WinTextBox7.Text = "Municipio"
        Me.WinTextBox7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'WinTextBox16
        '
        Me.WinTextBox16.Location = New System.Drawing.Point(12, 300)
        Me.WinTextBox16.Name = "WinTextBox16"
        Me.WinTextBox16.Size = New System.Drawing.Size(400, 23)
        Me.WinTextBox16.TabIndex = 229
        Me.WinTextBox16.Text = "Número de plantas bajo rasante"
        Me.WinTextBox16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'WinTextBox9
        '
        Me.WinTextBox9.Location = New System.Drawing.Point(12, 260)
        Me.WinTextBox9.Name = "WinTextBox9"
        Me.WinTextBox9.Size = New System.Drawing.Size(400, 24)
        Me.WinTextBox9.TabIndex = 228
        Me.WinTextBox9.Text = "Número de plantas sobre rasante (incluyendo bajo cubierta)"
        Me.WinTextBox9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'WinTextBox8
        '
        Me.WinTextBox8.Location = New System.Drawing.Point(12, 216)
        Me.WinTextBox8.Name = "WinTextBox8"
        Me.WinTextBox8.TabIndex = 227
        Me.WinTextBox8.Text = "Provincia:"
        '
        'WinTextBox6
        '
        Me.WinTextBox6.Location = New System.Drawing.Point(12, 132)
        Me.WinTextBox6.Name = "WinTextBox6"
        Me.WinTextBox6.TabIndex = 226
        Me.WinTextBox6.Text = "Numero"
        Me.WinTextBox6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'WinTextBox4
        '
        Me.WinTextBox4.Location = New System.Drawing.Point(12, 104)
        Me.WinTextBox4.Name = "WinTextBox4"
        Me.WinTextBox4.TabIndex = 225
        Me.WinTextBox4.Text = "Dirección"
        Me.WinTextBox4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'WinTextBox3
        '
        Me.WinTextBox3.Location = New System.Drawing.Point(12, 76)
        Me.WinTextBox3.Name = "WinTextBox3"
        Me.WinTextBox3.TabIndex = 224
        Me.WinTextBox3.Text = "Descripción"
        Me.WinTextBox3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'WinTextBox2
        '
        Me.WinTextBox2.Location = New System.Drawing.Point(12, 48)
        Me.WinTextBox2.Name = "WinTextBox2"
        Me.WinTextBox2.TabIndex = 223
        Me.WinTextBox2.Text = "Nombre"
        Me.WinTextBox2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'WinLabel4
        '
        Me.WinLabel4.BackColor = System.Drawing.Color.White
        Me.WinLabel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WinLabel4.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinLabel4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.WinLabel4.Location = New System.Drawing.Point(8, 8)
        Me.WinLabel4.Name = "WinLabel4"
        Me.WinLabel4.Size = New System.Drawing.Size(776, 16)
        Me.WinLabel4.TabIndex = 114
        Me.WinLabel4.Text = "DESCRIPCIÓN"
        '
        'txt_nome_proxecto
        '
        Me.txt_nome_proxecto.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_nome_proxecto.Location = New System.Drawing.Point(184, 48)
        Me.txt_nome_proxecto.Name = "txt_nome_proxecto"
        Me.txt_nome_proxecto.Size = New System.Drawing.Size(600, 24)
        Me.txt_nome_proxecto.TabIndex = 1
        Me.txt_nome_proxecto.Text = ""
        '
        'TextBox2
        '
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox2.Location = New System.Drawing.Point(184, 76)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(600, 24)
        Me.TextBox2.TabIndex = 2
        Me.TextBox2.Text = ""
        '
        'TextBox3
        '
        Me.TextBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox3.Location = New System.Drawing.Point(184, 104)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(600, 24)
        Me.TextBox3.TabIndex = 3
        Me.TextBox3.Text = ""
        '
        'TextBox4
        '
        Me.TextBox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox4.Location = New System.Drawing.Point(184, 132)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(80, 24)
        Me.TextBox4.TabIndex = 4
        Me.TextBox4.Text = ""
        '
        'Groupb2
        '
        Me.Groupb2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb2.Controls.Add(Me.Button1)
        Me.Groupb2.Controls.Add(Me.txt_ruta)
        Me.Groupb2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb2.Location = New System.Drawing.Point(12, 348)
        Me.Groupb2.Name = "Groupb2"
        Me.Groupb2.Size = New System.Drawing.Size(772, 112)
        Me.Groupb2.TabIndex = 233
        Me.Groupb2.TabStop = False
        Me.Groupb2.Text = "Ruta del Proyecto:"
        '
        'Button1
        '
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(16, 68)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(120, 24)
        Me.Button1.TabIndex = 133
        Me.Button1.Text = "Seleccionar ruta"
        '
        'txt_ruta
        '
        Me.txt_ruta.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txt_ruta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_ruta.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_ruta.Location = New System.Drawing.Point(16, 36)
        Me.txt_ruta.Name = "txt_ruta"
        Me.txt_ruta.ReadOnly = True
        Me.txt_ruta.Size = New System.Drawing.Size(732, 22)
        Me.txt_ruta.TabIndex = 9
        Me.txt_ruta.Text = ""
        '
        'Panel_Tipos_vivenda
        '
        Me.Panel_Tipos_vivenda.Controls.Add(Me.Control_radio_flat5)
        Me.Panel_Tipos_vivenda.Controls.Add(Me.WinLabel5)
        Me.Panel_Tipos_vivenda.Controls.Add(Me.Control_informacion)
        Me.Panel_Tipos_vivenda.Controls.Add(Me.radio_17)
        Me.Panel_Tipos_vivenda.Controls.Add(Me.radio_16)
        Me.Panel_Tipos_vivenda.Controls.Add(Me.radio_15)
        Me.Panel_Tipos_vivenda.Controls.Add(Me.Radio_07)
        Me.Panel_Tipos_vivenda.Controls.Add(Me.Radio_06)
        Me.Panel_Tipos_vivenda.Controls.Add(Me.Control_radio_flat3)
        Me.Panel_Tipos_vivenda.Controls.Add(Me.Control_radio_flat4)
        Me.Panel_Tipos_vivenda.Controls.Add(Me.WinTextBox18)
        Me.Panel_Tipos_vivenda.Controls.Add(Me.Control_radio_flat6)
        Me.Panel_Tipos_vivenda.Controls.Add(Me.Control_radio_flat7)
        Me.Panel_Tipos_vivenda.Controls.Add(Me.Radio_09)
        Me.Panel_Tipos_vivenda.Controls.Add(Me.WinLabel3)
        Me.Panel_Tipos_vivenda.Controls.Add(Me.Radio_05)
        Me.Panel_Tipos_vivenda.Controls.Add(Me.Radio_02)
        Me.Panel_Tipos_vivenda.Controls.Add(Me.Radio_03)
        Me.Panel_Tipos_vivenda.Controls.Add(Me.Radio_01)
        Me.Panel_Tipos_vivenda.Controls.Add(Me.Control_radio_flat13)
        Me.Panel_Tipos_vivenda.Controls.Add(Me.WinTextBox19)
        Me.Panel_Tipos_vivenda.Controls.Add(Me.WinTextBox20)
        Me.Panel_Tipos_vivenda.Controls.Add(Me.Control_radio_flat14)
        Me.Panel_Tipos_vivenda.Controls.Add(Me.WinTextBox21)
        Me.Panel_Tipos_vivenda.Controls.Add(Me.WinTextBox22)
        Me.Panel_Tipos_vivenda.Controls.Add(Me.WinTextBox23)
        Me.Panel_Tipos_vivenda.Controls.Add(Me.WinTextBox24)
        Me.Panel_Tipos_vivenda.Controls.Add(Me.Radio_04)
        Me.Panel_Tipos_vivenda.Controls.Add(Me.Control_radio_flat16)
        Me.Panel_Tipos_vivenda.Controls.Add(Me.Control_radio_flat17)
        Me.Panel_Tipos_vivenda.Controls.Add(Me.Control_radio_flat18)
        Me.Panel_Tipos_vivenda.Controls.Add(Me.Radio_08)
        Me.Panel_Tipos_vivenda.Controls.Add(Me.Control_radio_flat20)
        Me.Panel_Tipos_vivenda.Controls.Add(Me.WinTextBox25)
        Me.Panel_Tipos_vivenda.Controls.Add(Me.Radio_10)
        Me.Panel_Tipos_vivenda.Controls.Add(Me.Control_radio_flat23)
        Me.Panel_Tipos_vivenda.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_Tipos_vivenda.Location = New System.Drawing.Point(8, 8)
        Me.Panel_Tipos_vivenda.Name = "Panel_Tipos_vivenda"
        Me.Panel_Tipos_vivenda.Size = New System.Drawing.Size(816, 512)
        Me.Panel_Tipos_vivenda.TabIndex = 314
        '
        'Control_radio_flat5
        '
        Me.Control_radio_flat5.BackColor = System.Drawing.Color.White
        Me.Control_radio_flat5.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Control_radio_flat5.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_radio_flat5.Enabled = False
        Me.Control_radio_flat5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Control_radio_flat5.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Control_radio_flat5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Control_radio_flat5.Location = New System.Drawing.Point(408, 176)
        Me.Control_radio_flat5.Name = "Control_radio_flat5"
        Me.Control_radio_flat5.Size = New System.Drawing.Size(184, 21)
        Me.Control_radio_flat5.TabIndex = 81
        Me.Control_radio_flat5.Tag = "10"
        Me.Control_radio_flat5.Text = "Turismo Rural"
        Me.Control_radio_flat5.Visible = False
        '
        'WinLabel5
        '
        Me.WinLabel5.BackColor = System.Drawing.Color.White
        Me.WinLabel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WinLabel5.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinLabel5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.WinLabel5.Location = New System.Drawing.Point(200, 6)
        Me.WinLabel5.Name = "WinLabel5"
        Me.WinLabel5.Size = New System.Drawing.Size(584, 20)
        Me.WinLabel5.TabIndex = 104
        Me.WinLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Control_informacion
        '
        Me.Control_informacion.BackColor = System.Drawing.Color.White
        Me.Control_informacion.CorDeFondo = System.Drawing.Color.White
        Me.Control_informacion.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion.Location = New System.Drawing.Point(163, 3)
        Me.Control_informacion.Name = "Control_informacion"
        Me.Control_informacion.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion.TabIndex = 103
        '
        'radio_17
        '
        Me.radio_17.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.radio_17.BackColor = System.Drawing.Color.White
        Me.radio_17.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_17.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_17.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.radio_17.ForeColor = System.Drawing.Color.Black
        Me.radio_17.Location = New System.Drawing.Point(420, 252)
        Me.radio_17.Name = "radio_17"
        Me.radio_17.Size = New System.Drawing.Size(184, 21)
        Me.radio_17.TabIndex = 102
        Me.radio_17.Tag = "13"
        Me.radio_17.Text = "Aparcamiento"
        '
        'radio_16
        '
        Me.radio_16.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.radio_16.BackColor = System.Drawing.Color.White
        Me.radio_16.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_16.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_16.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.radio_16.ForeColor = System.Drawing.Color.Black
        Me.radio_16.Location = New System.Drawing.Point(420, 216)
        Me.radio_16.Name = "radio_16"
        Me.radio_16.Size = New System.Drawing.Size(184, 21)
        Me.radio_16.TabIndex = 101
        Me.radio_16.Tag = "12"
        Me.radio_16.Text = "Comercial"
        '
        'radio_15
        '
        Me.radio_15.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.radio_15.BackColor = System.Drawing.Color.White
        Me.radio_15.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_15.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_15.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.radio_15.ForeColor = System.Drawing.Color.Black
        Me.radio_15.Location = New System.Drawing.Point(220, 288)
        Me.radio_15.Name = "radio_15"
        Me.radio_15.Size = New System.Drawing.Size(184, 21)
        Me.radio_15.TabIndex = 100
        Me.radio_15.Tag = "11"
        Me.radio_15.Text = "Administrativo"
        '
        'Radio_07
        '
        Me.Radio_07.BackColor = System.Drawing.Color.White
        Me.Radio_07.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_07.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_07.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_07.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Radio_07.ForeColor = System.Drawing.Color.Black
        Me.Radio_07.Location = New System.Drawing.Point(16, 252)
        Me.Radio_07.Name = "Radio_07"
        Me.Radio_07.Size = New System.Drawing.Size(184, 38)
        Me.Radio_07.TabIndex = 86
        Me.Radio_07.Tag = "7"
        Me.Radio_07.Text = "Centro de enseñanza primaria"
        '
        'Radio_06
        '
        Me.Radio_06.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Radio_06.BackColor = System.Drawing.Color.White
        Me.Radio_06.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_06.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_06.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_06.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Radio_06.ForeColor = System.Drawing.Color.Black
        Me.Radio_06.Location = New System.Drawing.Point(16, 216)
        Me.Radio_06.Name = "Radio_06"
        Me.Radio_06.Size = New System.Drawing.Size(184, 21)
        Me.Radio_06.TabIndex = 85
        Me.Radio_06.Tag = "6"
        Me.Radio_06.Text = "Escuela infantil"
        '
        'Control_radio_flat3
        '
        Me.Control_radio_flat3.BackColor = System.Drawing.Color.White
        Me.Control_radio_flat3.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Control_radio_flat3.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_radio_flat3.Enabled = False
        Me.Control_radio_flat3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Control_radio_flat3.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Control_radio_flat3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Control_radio_flat3.Location = New System.Drawing.Point(600, 128)
        Me.Control_radio_flat3.Name = "Control_radio_flat3"
        Me.Control_radio_flat3.Size = New System.Drawing.Size(184, 21)
        Me.Control_radio_flat3.TabIndex = 84
        Me.Control_radio_flat3.Tag = "13"
        Me.Control_radio_flat3.Text = "Sanitario"
        Me.Control_radio_flat3.Visible = False
        '
        'Control_radio_flat4
        '
        Me.Control_radio_flat4.BackColor = System.Drawing.Color.White
        Me.Control_radio_flat4.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Control_radio_flat4.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_radio_flat4.Enabled = False
        Me.Control_radio_flat4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Control_radio_flat4.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Control_radio_flat4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Control_radio_flat4.Location = New System.Drawing.Point(600, 80)
        Me.Control_radio_flat4.Name = "Control_radio_flat4"
        Me.Control_radio_flat4.Size = New System.Drawing.Size(184, 21)
        Me.Control_radio_flat4.TabIndex = 82
        Me.Control_radio_flat4.Tag = "11"
        Me.Control_radio_flat4.Text = "Educativo"
        Me.Control_radio_flat4.Visible = False
        '
        'WinTextBox18
        '
        Me.WinTextBox18.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.WinTextBox18.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.WinTextBox18.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinTextBox18.Location = New System.Drawing.Point(16, 56)
        Me.WinTextBox18.Name = "WinTextBox18"
        Me.WinTextBox18.Size = New System.Drawing.Size(376, 19)
        Me.WinTextBox18.TabIndex = 66
        Me.WinTextBox18.Text = "Vivienda"
        '
        'Control_radio_flat6
        '
        Me.Control_radio_flat6.BackColor = System.Drawing.Color.White
        Me.Control_radio_flat6.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Control_radio_flat6.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_radio_flat6.Enabled = False
        Me.Control_radio_flat6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Control_radio_flat6.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Control_radio_flat6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Control_radio_flat6.Location = New System.Drawing.Point(408, 152)
        Me.Control_radio_flat6.Name = "Control_radio_flat6"
        Me.Control_radio_flat6.Size = New System.Drawing.Size(184, 21)
        Me.Control_radio_flat6.TabIndex = 80
        Me.Control_radio_flat6.Tag = "9"
        Me.Control_radio_flat6.Text = "Aparthotel"
        Me.Control_radio_flat6.Visible = False
        '
        'Control_radio_flat7
        '
        Me.Control_radio_flat7.BackColor = System.Drawing.Color.White
        Me.Control_radio_flat7.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Control_radio_flat7.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_radio_flat7.Enabled = False
        Me.Control_radio_flat7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Control_radio_flat7.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Control_radio_flat7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Control_radio_flat7.Location = New System.Drawing.Point(408, 104)
        Me.Control_radio_flat7.Name = "Control_radio_flat7"
        Me.Control_radio_flat7.Size = New System.Drawing.Size(184, 21)
        Me.Control_radio_flat7.TabIndex = 78
        Me.Control_radio_flat7.Tag = "7"
        Me.Control_radio_flat7.Text = "Pensión"
        Me.Control_radio_flat7.Visible = False
        '
        'Radio_09
        '
        Me.Radio_09.BackColor = System.Drawing.Color.White
        Me.Radio_09.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_09.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_09.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_09.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Radio_09.ForeColor = System.Drawing.Color.Black
        Me.Radio_09.Location = New System.Drawing.Point(220, 216)
        Me.Radio_09.Name = "Radio_09"
        Me.Radio_09.Size = New System.Drawing.Size(184, 38)
        Me.Radio_09.TabIndex = 88
        Me.Radio_09.Tag = "9"
        Me.Radio_09.Text = "Edificios empleados por ancianos"
        '
        'WinLabel3
        '
        Me.WinLabel3.BackColor = System.Drawing.Color.White
        Me.WinLabel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WinLabel3.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinLabel3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.WinLabel3.Location = New System.Drawing.Point(8, 6)
        Me.WinLabel3.Name = "WinLabel3"
        Me.WinLabel3.Size = New System.Drawing.Size(145, 20)
        Me.WinLabel3.TabIndex = 99
        Me.WinLabel3.Text = "PROYECTO"
        Me.WinLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Radio_05
        '
        Me.Radio_05.BackColor = System.Drawing.Color.White
        Me.Radio_05.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_05.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_05.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_05.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Radio_05.ForeColor = System.Drawing.Color.Black
        Me.Radio_05.Location = New System.Drawing.Point(208, 128)
        Me.Radio_05.Name = "Radio_05"
        Me.Radio_05.Size = New System.Drawing.Size(184, 21)
        Me.Radio_05.TabIndex = 76
        Me.Radio_05.Tag = "5"
        Me.Radio_05.Text = "Cerrada"
        '
        'Radio_02
        '
        Me.Radio_02.BackColor = System.Drawing.Color.White
        Me.Radio_02.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_02.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_02.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_02.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Radio_02.ForeColor = System.Drawing.Color.Black
        Me.Radio_02.Location = New System.Drawing.Point(16, 128)
        Me.Radio_02.Name = "Radio_02"
        Me.Radio_02.Size = New System.Drawing.Size(184, 21)
        Me.Radio_02.TabIndex = 74
        Me.Radio_02.Tag = "2"
        Me.Radio_02.Text = "Pareada"
        '
        'Radio_03
        '
        Me.Radio_03.BackColor = System.Drawing.Color.White
        Me.Radio_03.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_03.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_03.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_03.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Radio_03.ForeColor = System.Drawing.Color.Black
        Me.Radio_03.Location = New System.Drawing.Point(16, 152)
        Me.Radio_03.Name = "Radio_03"
        Me.Radio_03.Size = New System.Drawing.Size(184, 21)
        Me.Radio_03.TabIndex = 73
        Me.Radio_03.Tag = "3"
        Me.Radio_03.Text = "En hilera"
        '
        'Radio_01
        '
        Me.Radio_01.BackColor = System.Drawing.Color.White
        Me.Radio_01.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_01.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_01.Checked = True
        Me.Radio_01.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_01.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Radio_01.Location = New System.Drawing.Point(16, 104)
        Me.Radio_01.Name = "Radio_01"
        Me.Radio_01.Size = New System.Drawing.Size(184, 21)
        Me.Radio_01.TabIndex = 72
        Me.Radio_01.TabStop = True
        Me.Radio_01.Tag = "1"
        Me.Radio_01.Text = "Aislada"
        '
        'Control_radio_flat13
        '
        Me.Control_radio_flat13.BackColor = System.Drawing.Color.White
        Me.Control_radio_flat13.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Control_radio_flat13.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_radio_flat13.Enabled = False
        Me.Control_radio_flat13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Control_radio_flat13.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Control_radio_flat13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Control_radio_flat13.Location = New System.Drawing.Point(216, 392)
        Me.Control_radio_flat13.Name = "Control_radio_flat13"
        Me.Control_radio_flat13.Size = New System.Drawing.Size(184, 21)
        Me.Control_radio_flat13.TabIndex = 98
        Me.Control_radio_flat13.Tag = "26"
        Me.Control_radio_flat13.Text = "Expediente de Legalización"
        Me.Control_radio_flat13.Visible = False
        '
        'WinTextBox19
        '
        Me.WinTextBox19.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.WinTextBox19.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.WinTextBox19.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinTextBox19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.WinTextBox19.Location = New System.Drawing.Point(408, 48)
        Me.WinTextBox19.Name = "WinTextBox19"
        Me.WinTextBox19.Size = New System.Drawing.Size(184, 17)
        Me.WinTextBox19.TabIndex = 68
        Me.WinTextBox19.Text = "Hotelero"
        Me.WinTextBox19.Visible = False
        '
        'WinTextBox20
        '
        Me.WinTextBox20.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.WinTextBox20.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.WinTextBox20.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinTextBox20.Location = New System.Drawing.Point(16, 80)
        Me.WinTextBox20.Name = "WinTextBox20"
        Me.WinTextBox20.Size = New System.Drawing.Size(184, 16)
        Me.WinTextBox20.TabIndex = 70
        Me.WinTextBox20.Text = "Unifamiliar"
        '
        'Control_radio_flat14
        '
        Me.Control_radio_flat14.BackColor = System.Drawing.Color.White
        Me.Control_radio_flat14.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Control_radio_flat14.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_radio_flat14.Enabled = False
        Me.Control_radio_flat14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Control_radio_flat14.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Control_radio_flat14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Control_radio_flat14.Location = New System.Drawing.Point(384, 328)
        Me.Control_radio_flat14.Name = "Control_radio_flat14"
        Me.Control_radio_flat14.Size = New System.Drawing.Size(176, 21)
        Me.Control_radio_flat14.TabIndex = 94
        Me.Control_radio_flat14.Tag = "23"
        Me.Control_radio_flat14.Text = "Industrial e almacenaxe"
        Me.Control_radio_flat14.Visible = False
        '
        'WinTextBox21
        '
        Me.WinTextBox21.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.WinTextBox21.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.WinTextBox21.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.WinTextBox21.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinTextBox21.HideSelection = False
        Me.WinTextBox21.Location = New System.Drawing.Point(16, 32)
        Me.WinTextBox21.Name = "WinTextBox21"
        Me.WinTextBox21.Size = New System.Drawing.Size(768, 20)
        Me.WinTextBox21.TabIndex = 65
        Me.WinTextBox21.Text = "Obra Residencial"
        '
        'WinTextBox22
        '
        Me.WinTextBox22.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.WinTextBox22.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.WinTextBox22.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinTextBox22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.WinTextBox22.Location = New System.Drawing.Point(600, 48)
        Me.WinTextBox22.Name = "WinTextBox22"
        Me.WinTextBox22.Size = New System.Drawing.Size(184, 17)
        Me.WinTextBox22.TabIndex = 67
        Me.WinTextBox22.Text = "Residencial Colectivo"
        Me.WinTextBox22.Visible = False
        '
        'WinTextBox23
        '
        Me.WinTextBox23.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.WinTextBox23.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.WinTextBox23.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinTextBox23.ForeColor = System.Drawing.Color.Black
        Me.WinTextBox23.Location = New System.Drawing.Point(16, 192)
        Me.WinTextBox23.Name = "WinTextBox23"
        Me.WinTextBox23.Size = New System.Drawing.Size(760, 20)
        Me.WinTextBox23.TabIndex = 69
        Me.WinTextBox23.Text = "Obra No Residencial"
        '
        'WinTextBox24
        '
        Me.WinTextBox24.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.WinTextBox24.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.WinTextBox24.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinTextBox24.ForeColor = System.Drawing.Color.Black
        Me.WinTextBox24.Location = New System.Drawing.Point(208, 80)
        Me.WinTextBox24.Name = "WinTextBox24"
        Me.WinTextBox24.Size = New System.Drawing.Size(184, 16)
        Me.WinTextBox24.TabIndex = 71
        Me.WinTextBox24.Text = "Colectiva"
        '
        'Radio_04
        '
        Me.Radio_04.BackColor = System.Drawing.Color.White
        Me.Radio_04.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_04.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_04.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_04.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Radio_04.ForeColor = System.Drawing.Color.Black
        Me.Radio_04.Location = New System.Drawing.Point(208, 104)
        Me.Radio_04.Name = "Radio_04"
        Me.Radio_04.Size = New System.Drawing.Size(184, 21)
        Me.Radio_04.TabIndex = 75
        Me.Radio_04.Tag = "4"
        Me.Radio_04.Text = "Abierta"
        '
        'Control_radio_flat16
        '
        Me.Control_radio_flat16.BackColor = System.Drawing.Color.White
        Me.Control_radio_flat16.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Control_radio_flat16.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_radio_flat16.Enabled = False
        Me.Control_radio_flat16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Control_radio_flat16.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Control_radio_flat16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Control_radio_flat16.Location = New System.Drawing.Point(408, 128)
        Me.Control_radio_flat16.Name = "Control_radio_flat16"
        Me.Control_radio_flat16.Size = New System.Drawing.Size(184, 21)
        Me.Control_radio_flat16.TabIndex = 79
        Me.Control_radio_flat16.Tag = "8"
        Me.Control_radio_flat16.Text = "Motel"
        Me.Control_radio_flat16.Visible = False
        '
        'Control_radio_flat17
        '
        Me.Control_radio_flat17.BackColor = System.Drawing.Color.White
        Me.Control_radio_flat17.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Control_radio_flat17.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_radio_flat17.Enabled = False
        Me.Control_radio_flat17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Control_radio_flat17.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Control_radio_flat17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Control_radio_flat17.Location = New System.Drawing.Point(600, 104)
        Me.Control_radio_flat17.Name = "Control_radio_flat17"
        Me.Control_radio_flat17.Size = New System.Drawing.Size(184, 21)
        Me.Control_radio_flat17.TabIndex = 83
        Me.Control_radio_flat17.Tag = "12"
        Me.Control_radio_flat17.Text = "Religioso"
        Me.Control_radio_flat17.Visible = False
        '
        'Control_radio_flat18
        '
        Me.Control_radio_flat18.BackColor = System.Drawing.Color.White
        Me.Control_radio_flat18.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Control_radio_flat18.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_radio_flat18.Enabled = False
        Me.Control_radio_flat18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Control_radio_flat18.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Control_radio_flat18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Control_radio_flat18.Location = New System.Drawing.Point(408, 80)
        Me.Control_radio_flat18.Name = "Control_radio_flat18"
        Me.Control_radio_flat18.Size = New System.Drawing.Size(184, 21)
        Me.Control_radio_flat18.TabIndex = 77
        Me.Control_radio_flat18.Tag = "6"
        Me.Control_radio_flat18.Text = "Hotel"
        Me.Control_radio_flat18.Visible = False
        '
        'Radio_08
        '
        Me.Radio_08.BackColor = System.Drawing.Color.White
        Me.Radio_08.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_08.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_08.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_08.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Radio_08.ForeColor = System.Drawing.Color.Black
        Me.Radio_08.Location = New System.Drawing.Point(16, 288)
        Me.Radio_08.Name = "Radio_08"
        Me.Radio_08.Size = New System.Drawing.Size(184, 38)
        Me.Radio_08.TabIndex = 87
        Me.Radio_08.Tag = "8"
        Me.Radio_08.Text = "Centro de enseñanza secundaria"
        '
        'Control_radio_flat20
        '
        Me.Control_radio_flat20.BackColor = System.Drawing.Color.White
        Me.Control_radio_flat20.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Control_radio_flat20.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_radio_flat20.Enabled = False
        Me.Control_radio_flat20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Control_radio_flat20.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Control_radio_flat20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Control_radio_flat20.Location = New System.Drawing.Point(24, 392)
        Me.Control_radio_flat20.Name = "Control_radio_flat20"
        Me.Control_radio_flat20.Size = New System.Drawing.Size(184, 21)
        Me.Control_radio_flat20.TabIndex = 96
        Me.Control_radio_flat20.Tag = "25"
        Me.Control_radio_flat20.Text = "Plan de ordenación"
        Me.Control_radio_flat20.Visible = False
        '
        'WinTextBox25
        '
        Me.WinTextBox25.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.WinTextBox25.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.WinTextBox25.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinTextBox25.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.WinTextBox25.Location = New System.Drawing.Point(16, 368)
        Me.WinTextBox25.Name = "WinTextBox25"
        Me.WinTextBox25.Size = New System.Drawing.Size(760, 17)
        Me.WinTextBox25.TabIndex = 97
        Me.WinTextBox25.Text = "Outros"
        Me.WinTextBox25.Visible = False
        '
        'Radio_10
        '
        Me.Radio_10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Radio_10.BackColor = System.Drawing.Color.White
        Me.Radio_10.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_10.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_10.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Radio_10.ForeColor = System.Drawing.Color.Black
        Me.Radio_10.Location = New System.Drawing.Point(220, 252)
        Me.Radio_10.Name = "Radio_10"
        Me.Radio_10.Size = New System.Drawing.Size(184, 21)
        Me.Radio_10.TabIndex = 95
        Me.Radio_10.Tag = "10"
        Me.Radio_10.Text = "Pública concurrencia"
        '
        'Control_radio_flat23
        '
        Me.Control_radio_flat23.BackColor = System.Drawing.Color.White
        Me.Control_radio_flat23.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Control_radio_flat23.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_radio_flat23.Enabled = False
        Me.Control_radio_flat23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Control_radio_flat23.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Control_radio_flat23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Control_radio_flat23.Location = New System.Drawing.Point(384, 352)
        Me.Control_radio_flat23.Name = "Control_radio_flat23"
        Me.Control_radio_flat23.Size = New System.Drawing.Size(176, 21)
        Me.Control_radio_flat23.TabIndex = 93
        Me.Control_radio_flat23.Tag = "24"
        Me.Control_radio_flat23.Text = "Outros"
        Me.Control_radio_flat23.Visible = False
        '
        'Panel_Estructura_Proyectos
        '
        Me.Panel_Estructura_Proyectos.Controls.Add(Me.Groupb1)
        Me.Panel_Estructura_Proyectos.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_Estructura_Proyectos.Location = New System.Drawing.Point(8, 8)
        Me.Panel_Estructura_Proyectos.Name = "Panel_Estructura_Proyectos"
        Me.Panel_Estructura_Proyectos.Size = New System.Drawing.Size(816, 512)
        Me.Panel_Estructura_Proyectos.TabIndex = 315
        Me.Panel_Estructura_Proyectos.Visible = False
        '
        'Groupb1
        '
        Me.Groupb1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb1.Controls.Add(Me.ck_colexio_por_defecto)
        Me.Groupb1.Controls.Add(Me.PictureBox1)
        Me.Groupb1.Controls.Add(Me.lb_colexio_non_disponhible)
        Me.Groupb1.Controls.Add(Me.ccf_colexios)
        Me.Groupb1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Groupb1.Location = New System.Drawing.Point(24, 64)
        Me.Groupb1.Name = "Groupb1"
        Me.Groupb1.Size = New System.Drawing.Size(780, 172)
        Me.Groupb1.TabIndex = 232
        Me.Groupb1.TabStop = False
        Me.Groupb1.Text = "Estructura colegial sobre la que desea desarrollar el proyecto"
        '
        'ck_colexio_por_defecto
        '
        Me.ck_colexio_por_defecto.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ck_colexio_por_defecto.Location = New System.Drawing.Point(16, 72)
        Me.ck_colexio_por_defecto.Name = "ck_colexio_por_defecto"
        Me.ck_colexio_por_defecto.Size = New System.Drawing.Size(208, 24)
        Me.ck_colexio_por_defecto.TabIndex = 5
        Me.ck_colexio_por_defecto.Text = "Selección por defecto"
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(376, 64)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(240, 96)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 4
        Me.PictureBox1.TabStop = False
        '
        'lb_colexio_non_disponhible
        '
        Me.lb_colexio_non_disponhible.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_colexio_non_disponhible.ForeColor = System.Drawing.Color.Gray
        Me.lb_colexio_non_disponhible.Location = New System.Drawing.Point(16, 104)
        Me.lb_colexio_non_disponhible.Name = "lb_colexio_non_disponhible"
        Me.lb_colexio_non_disponhible.Size = New System.Drawing.Size(328, 44)
        Me.lb_colexio_non_disponhible.TabIndex = 3
        Me.lb_colexio_non_disponhible.Text = "La licencia que posee no le permite realizar  proyectos para esta estructura cole" & _
        "gial"
        Me.lb_colexio_non_disponhible.Visible = False
        '
        'ccf_colexios
        '
        Me.ccf_colexios.BackColor = System.Drawing.Color.White
        Me.ccf_colexios.BorderColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ccf_colexios.ButtonColor = System.Drawing.SystemColors.Control
        Me.ccf_colexios.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ccf_colexios.Location = New System.Drawing.Point(16, 36)
        Me.ccf_colexios.Name = "ccf_colexios"
        Me.ccf_colexios.Size = New System.Drawing.Size(600, 24)
        Me.ccf_colexios.TabIndex = 1
        '
        'WinRoundPanel1
        '
        Me.WinRoundPanel1.AnchoBorde = 1
        Me.WinRoundPanel1.BackColor = System.Drawing.Color.Transparent
        Me.WinRoundPanel1.Controls.Add(Me.WinButton2)
        Me.WinRoundPanel1.Controls.Add(Me.WinButton1)
        Me.WinRoundPanel1.CorBorde = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.WinRoundPanel1.CorFondo = System.Drawing.Color.FromArgb(CType(CType(162, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.WinRoundPanel1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinRoundPanel1.Location = New System.Drawing.Point(560, 592)
        Me.WinRoundPanel1.Name = "WinRoundPanel1"
        Me.WinRoundPanel1.RadioOO = 4
        Me.WinRoundPanel1.RadioOY = 4
        Me.WinRoundPanel1.RadioXO = 4
        Me.WinRoundPanel1.RadioXY = 4
        Me.WinRoundPanel1.Size = New System.Drawing.Size(260, 36)
        Me.WinRoundPanel1.TabIndex = 316
        '
        'FormTipoObra
        '
        Me.AutoScale = False
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(833, 632)
        Me.Controls.Add(Me.WinRoundPanel1)
        Me.Controls.Add(Me.progressCaracteristicas)
        Me.Controls.Add(Me.LinkLabel_siguiente)
        Me.Controls.Add(Me.LinkLabel_anterior)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel_Estructura_Proyectos)
        Me.Controls.Add(Me.Panel_Tipos_vivenda)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FormTipoObra"
        Me.ShowInTaskbar = False
        Me.WinGroupBoxDColegiales.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Groupb2.ResumeLayout(False)
        Me.Panel_Tipos_vivenda.ResumeLayout(False)
        Me.Panel_Estructura_Proyectos.ResumeLayout(False)
        Me.Groupb1.ResumeLayout(False)
        Me.WinRoundPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
