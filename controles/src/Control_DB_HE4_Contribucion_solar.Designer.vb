Partial Class Control_DB_HE4_Contribucion_solar
    Inherits System.Windows.Forms.UserControl

    'UserControl reemplaza a Dispose para limpiar la lista de componentes.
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

    Friend WithEvents Control_informacion1 As controles.Control_informacion
    Friend WithEvents tb_demanda_edificio As controles.Textbox_num
    Friend WithEvents tb_zona_climatica As System.Windows.Forms.TextBox
    Friend WithEvents Label329 As System.Windows.Forms.Label
    Friend WithEvents Label343 As System.Windows.Forms.Label
    Friend WithEvents Label363 As System.Windows.Forms.Label
    Friend WithEvents Label464 As System.Windows.Forms.Label
    Friend WithEvents Label465 As System.Windows.Forms.Label
    Friend WithEvents tb_contribucion_minima As controles.Textbox_num
    Friend WithEvents tb_contribucion_proyecto As controles.Textbox_num
    Friend WithEvents radio_DB_HE4_fuente_general As controles.control_radio_flat
    Friend WithEvents radio_DB_HE4_fuente_Joule As controles.control_radio_flat
    Friend WithEvents Panel1 As System.Windows.Forms.Panel

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.tb_demanda_edificio = New controles.Textbox_num
        Me.tb_zona_climatica = New System.Windows.Forms.TextBox
        Me.Control_informacion1 = New controles.Control_informacion
        Me.radio_DB_HE4_fuente_general = New controles.control_radio_flat
        Me.radio_DB_HE4_fuente_Joule = New controles.control_radio_flat
        Me.Label329 = New System.Windows.Forms.Label
        Me.Label343 = New System.Windows.Forms.Label
        Me.Label363 = New System.Windows.Forms.Label
        Me.Label464 = New System.Windows.Forms.Label
        Me.Label465 = New System.Windows.Forms.Label
        Me.tb_contribucion_minima = New controles.Textbox_num
        Me.tb_contribucion_proyecto = New controles.Textbox_num
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'tb_demanda_edificio
        '
        Me.tb_demanda_edificio.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.tb_demanda_edificio.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_demanda_edificio.Location = New System.Drawing.Point(252, 42)
        Me.tb_demanda_edificio.Name = "tb_demanda_edificio"
        Me.tb_demanda_edificio.ReadOnly = True
        Me.tb_demanda_edificio.Size = New System.Drawing.Size(106, 21)
        Me.tb_demanda_edificio.TabIndex = 134
        Me.tb_demanda_edificio.Text = "0"
        Me.tb_demanda_edificio.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tb_zona_climatica
        '
        Me.tb_zona_climatica.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.tb_zona_climatica.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_zona_climatica.Location = New System.Drawing.Point(372, 42)
        Me.tb_zona_climatica.Name = "tb_zona_climatica"
        Me.tb_zona_climatica.ReadOnly = True
        Me.tb_zona_climatica.Size = New System.Drawing.Size(66, 21)
        Me.tb_zona_climatica.TabIndex = 1
        Me.tb_zona_climatica.Text = ""
        Me.tb_zona_climatica.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Control_informacion1
        '
        Me.Control_informacion1.BackColor = System.Drawing.Color.White
        Me.Control_informacion1.CorDeFondo = System.Drawing.Color.White
        Me.Control_informacion1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion1.Location = New System.Drawing.Point(566, 40)
        Me.Control_informacion1.Name = "Control_informacion1"
        Me.Control_informacion1.Size = New System.Drawing.Size(25, 28)
        Me.Control_informacion1.TabIndex = 132
        '
        'radio_DB_HE4_fuente_general
        '
        Me.radio_DB_HE4_fuente_general.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_DB_HE4_fuente_general.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_DB_HE4_fuente_general.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_DB_HE4_fuente_general.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radio_DB_HE4_fuente_general.Location = New System.Drawing.Point(6, 38)
        Me.radio_DB_HE4_fuente_general.Name = "radio_DB_HE4_fuente_general"
        Me.radio_DB_HE4_fuente_general.Size = New System.Drawing.Size(224, 36)
        Me.radio_DB_HE4_fuente_general.TabIndex = 135
        Me.radio_DB_HE4_fuente_general.Text = "Gasóleo,Propano,gas natural, u otras"
        '
        'radio_DB_HE4_fuente_Joule
        '
        Me.radio_DB_HE4_fuente_Joule.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_DB_HE4_fuente_Joule.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_DB_HE4_fuente_Joule.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_DB_HE4_fuente_Joule.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radio_DB_HE4_fuente_Joule.Location = New System.Drawing.Point(6, 72)
        Me.radio_DB_HE4_fuente_Joule.Name = "radio_DB_HE4_fuente_Joule"
        Me.radio_DB_HE4_fuente_Joule.Size = New System.Drawing.Size(224, 20)
        Me.radio_DB_HE4_fuente_Joule.TabIndex = 136
        Me.radio_DB_HE4_fuente_Joule.Text = "Electricidad mediante Ejecto Joule"
        '
        'Label329
        '
        Me.Label329.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label329.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label329.Location = New System.Drawing.Point(610, -2)
        Me.Label329.Name = "Label329"
        Me.Label329.Size = New System.Drawing.Size(136, 36)
        Me.Label329.TabIndex = 154
        Me.Label329.Text = "Contribución solar del proyecto en %"
        Me.Label329.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label343
        '
        Me.Label343.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label343.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label343.Location = New System.Drawing.Point(442, -2)
        Me.Label343.Name = "Label343"
        Me.Label343.Size = New System.Drawing.Size(166, 36)
        Me.Label343.TabIndex = 153
        Me.Label343.Text = "Contribución solar mínima según la sección HE 4 en %"
        Me.Label343.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label363
        '
        Me.Label363.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label363.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label363.Location = New System.Drawing.Point(-2, -2)
        Me.Label363.Name = "Label363"
        Me.Label363.Size = New System.Drawing.Size(244, 36)
        Me.Label363.TabIndex = 150
        Me.Label363.Text = "Fuente energética de apoyo"
        Me.Label363.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label464
        '
        Me.Label464.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label464.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label464.Location = New System.Drawing.Point(374, -2)
        Me.Label464.Name = "Label464"
        Me.Label464.Size = New System.Drawing.Size(66, 36)
        Me.Label464.TabIndex = 152
        Me.Label464.Text = "Zona climática"
        Me.Label464.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label465
        '
        Me.Label465.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label465.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label465.Location = New System.Drawing.Point(244, -2)
        Me.Label465.Name = "Label465"
        Me.Label465.Size = New System.Drawing.Size(128, 36)
        Me.Label465.TabIndex = 151
        Me.Label465.Text = "Demanda total de ACS del edificio (l/d)"
        Me.Label465.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'tb_contribucion_minima
        '
        Me.tb_contribucion_minima.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.tb_contribucion_minima.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_contribucion_minima.Location = New System.Drawing.Point(458, 42)
        Me.tb_contribucion_minima.Name = "tb_contribucion_minima"
        Me.tb_contribucion_minima.ReadOnly = True
        Me.tb_contribucion_minima.Size = New System.Drawing.Size(106, 21)
        Me.tb_contribucion_minima.TabIndex = 155
        Me.tb_contribucion_minima.Text = "0"
        Me.tb_contribucion_minima.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tb_contribucion_proyecto
        '
        Me.tb_contribucion_proyecto.BackColor = System.Drawing.Color.White
        Me.tb_contribucion_proyecto.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_contribucion_proyecto.Location = New System.Drawing.Point(626, 42)
        Me.tb_contribucion_proyecto.Name = "tb_contribucion_proyecto"
        Me.tb_contribucion_proyecto.Size = New System.Drawing.Size(88, 21)
        Me.tb_contribucion_proyecto.TabIndex = 156
        Me.tb_contribucion_proyecto.Text = "0"
        Me.tb_contribucion_proyecto.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label329)
        Me.Panel1.Controls.Add(Me.Label343)
        Me.Panel1.Controls.Add(Me.Label363)
        Me.Panel1.Controls.Add(Me.Label464)
        Me.Panel1.Controls.Add(Me.Label465)
        Me.Panel1.Controls.Add(Me.tb_contribucion_minima)
        Me.Panel1.Controls.Add(Me.tb_contribucion_proyecto)
        Me.Panel1.Controls.Add(Me.tb_zona_climatica)
        Me.Panel1.Controls.Add(Me.tb_demanda_edificio)
        Me.Panel1.Controls.Add(Me.radio_DB_HE4_fuente_general)
        Me.Panel1.Controls.Add(Me.radio_DB_HE4_fuente_Joule)
        Me.Panel1.Controls.Add(Me.Control_informacion1)
        Me.Panel1.Location = New System.Drawing.Point(1, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(746, 124)
        Me.Panel1.TabIndex = 157
        '
        'Control_DB_HE4_Contribucion_solar
        '
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "Control_DB_HE4_Contribucion_solar"
        Me.Size = New System.Drawing.Size(750, 124)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
