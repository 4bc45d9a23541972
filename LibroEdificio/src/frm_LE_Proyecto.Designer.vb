Partial Class frm_LE_Proyecto
    Inherits formulario_resx.form_resx

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents lb_cierra_form As System.Windows.Forms.Label
    Public WithEvents lb_titulo As System.Windows.Forms.Label
    Friend WithEvents Panel_DB_HS3_01 As System.Windows.Forms.Panel
    Friend WithEvents Groupb_P78_01_01 As controles.Groupb
    Friend WithEvents Label_P78_02 As System.Windows.Forms.Label
    Friend WithEvents Radio_P01_01_No As controles.control_radio_flat
    Friend WithEvents Radio_P01_01_Si As controles.control_radio_flat
    Friend WithEvents Control_interrogacion1 As controles.Control_interrogacion
    Friend WithEvents WinRoundPanel1 As controles.PanelRedondeado
    Friend WithEvents Btn_rematar As System.Windows.Forms.Button
    Friend WithEvents btn_grabar_datos As System.Windows.Forms.Button
    Friend WithEvents Btn_visualizar As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frm_LE_Proyecto))
        Me.lb_cierra_form = New System.Windows.Forms.Label
        Me.lb_titulo = New System.Windows.Forms.Label
        Me.Panel_DB_HS3_01 = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.Groupb_P78_01_01 = New controles.Groupb
        Me.Control_interrogacion1 = New controles.Control_interrogacion
        Me.Label_P78_02 = New System.Windows.Forms.Label
        Me.Radio_P01_01_No = New controles.control_radio_flat
        Me.Radio_P01_01_Si = New controles.control_radio_flat
        Me.WinRoundPanel1 = New controles.PanelRedondeado
        Me.Btn_rematar = New System.Windows.Forms.Button
        Me.btn_grabar_datos = New System.Windows.Forms.Button
        Me.Btn_visualizar = New System.Windows.Forms.Button
        Me.Panel_DB_HS3_01.SuspendLayout()
        Me.Groupb_P78_01_01.SuspendLayout()
        Me.WinRoundPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lb_cierra_form
        '
        Me.lb_cierra_form.Image = CType(resources.GetObject("lb_cierra_form.Image"), System.Drawing.Image)
        Me.lb_cierra_form.Location = New System.Drawing.Point(705, 12)
        Me.lb_cierra_form.Name = "lb_cierra_form"
        Me.lb_cierra_form.Size = New System.Drawing.Size(120, 16)
        Me.lb_cierra_form.TabIndex = 355
        '
        'lb_titulo
        '
        Me.lb_titulo.BackColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.lb_titulo.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_titulo.ForeColor = System.Drawing.Color.White
        Me.lb_titulo.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lb_titulo.Location = New System.Drawing.Point(4, 8)
        Me.lb_titulo.Name = "lb_titulo"
        Me.lb_titulo.Size = New System.Drawing.Size(825, 24)
        Me.lb_titulo.TabIndex = 354
        Me.lb_titulo.Text = "Libro do edificio. Proxecto"
        Me.lb_titulo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_DB_HS3_01
        '
        Me.Panel_DB_HS3_01.Controls.Add(Me.Label1)
        Me.Panel_DB_HS3_01.Controls.Add(Me.Groupb_P78_01_01)
        Me.Panel_DB_HS3_01.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS3_01.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS3_01.Name = "Panel_DB_HS3_01"
        Me.Panel_DB_HS3_01.Size = New System.Drawing.Size(817, 540)
        Me.Panel_DB_HS3_01.TabIndex = 501
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 479)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(802, 35)
        Me.Label1.TabIndex = 144
        Me.Label1.Text = "Según el art. 7 da LOE como parte do libro do edificio se debe incorporar el proxe" & _
            "cto, con la incorporación, en su caso, de las modificaciones debidamente aprobada" & _
            "s."
        '
        'Groupb_P78_01_01
        '
        Me.Groupb_P78_01_01.BackColor = System.Drawing.Color.White
        Me.Groupb_P78_01_01.BorderColor = System.Drawing.Color.Black
        Me.Groupb_P78_01_01.Controls.Add(Me.Control_interrogacion1)
        Me.Groupb_P78_01_01.Controls.Add(Me.Label_P78_02)
        Me.Groupb_P78_01_01.Controls.Add(Me.Radio_P01_01_No)
        Me.Groupb_P78_01_01.Controls.Add(Me.Radio_P01_01_Si)
        Me.Groupb_P78_01_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P78_01_01.ForeColor = System.Drawing.Color.Black
        Me.Groupb_P78_01_01.Location = New System.Drawing.Point(8, 82)
        Me.Groupb_P78_01_01.Name = "Groupb_P78_01_01"
        Me.Groupb_P78_01_01.Size = New System.Drawing.Size(380, 86)
        Me.Groupb_P78_01_01.TabIndex = 143
        Me.Groupb_P78_01_01.TabStop = False
        Me.Groupb_P78_01_01.Text = Nothing
        '
        'Control_interrogacion1
        '
        Me.Control_interrogacion1.BackColor = System.Drawing.Color.White
        Me.Control_interrogacion1.CorDeFondo = System.Drawing.Color.White
        Me.Control_interrogacion1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_interrogacion1.Location = New System.Drawing.Point(350, 12)
        Me.Control_interrogacion1.mensaxe = "Según RAE ""separata."" : 1. f. Impresión por separado de un artículo o capítulo pub" & _
            "licado en una revista o libro."
        Me.Control_interrogacion1.Name = "Control_interrogacion1"
        Me.Control_interrogacion1.Size = New System.Drawing.Size(26, 26)
        Me.Control_interrogacion1.TabIndex = 47
        '
        'Label_P78_02
        '
        Me.Label_P78_02.BackColor = System.Drawing.Color.White
        Me.Label_P78_02.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P78_02.ForeColor = System.Drawing.Color.Black
        Me.Label_P78_02.Location = New System.Drawing.Point(8, 12)
        Me.Label_P78_02.Name = "Label_P78_02"
        Me.Label_P78_02.Size = New System.Drawing.Size(342, 32)
        Me.Label_P78_02.TabIndex = 46
        Me.Label_P78_02.Text = "¿Desea añadir una separata con el título ""PROYECTO""  en el documento que obtendrá " & _
            "do libro do edificio?"
        '
        'Radio_P01_01_No
        '
        Me.Radio_P01_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P01_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P01_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P01_01_No.Checked = True
        Me.Radio_P01_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P01_01_No.Location = New System.Drawing.Point(8, 63)
        Me.Radio_P01_01_No.Name = "Radio_P01_01_No"
        Me.Radio_P01_01_No.Size = New System.Drawing.Size(288, 17)
        Me.Radio_P01_01_No.TabIndex = 1
        Me.Radio_P01_01_No.TabStop = True
        Me.Radio_P01_01_No.Tag = "2"
        Me.Radio_P01_01_No.Text = "No"
        '
        'Radio_P01_01_Si
        '
        Me.Radio_P01_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P01_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P01_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P01_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P01_01_Si.Location = New System.Drawing.Point(8, 47)
        Me.Radio_P01_01_Si.Name = "Radio_P01_01_Si"
        Me.Radio_P01_01_Si.Size = New System.Drawing.Size(288, 17)
        Me.Radio_P01_01_Si.TabIndex = 0
        Me.Radio_P01_01_Si.Tag = "1"
        Me.Radio_P01_01_Si.Text = "Si"
        '
        'WinRoundPanel1
        '
        Me.WinRoundPanel1.AnchoBorde = 1
        Me.WinRoundPanel1.BackColor = System.Drawing.Color.Transparent
        Me.WinRoundPanel1.Controls.Add(Me.Btn_rematar)
        Me.WinRoundPanel1.Controls.Add(Me.btn_grabar_datos)
        Me.WinRoundPanel1.Controls.Add(Me.Btn_visualizar)
        Me.WinRoundPanel1.CorBorde = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.WinRoundPanel1.CorFondo = System.Drawing.Color.FromArgb(CType(CType(162, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.WinRoundPanel1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinRoundPanel1.Location = New System.Drawing.Point(440, 592)
        Me.WinRoundPanel1.Name = "WinRoundPanel1"
        Me.WinRoundPanel1.RadioOO = 4
        Me.WinRoundPanel1.RadioOY = 4
        Me.WinRoundPanel1.RadioXO = 4
        Me.WinRoundPanel1.RadioXY = 4
        Me.WinRoundPanel1.Size = New System.Drawing.Size(380, 36)
        Me.WinRoundPanel1.TabIndex = 502
        '
        'Btn_rematar
        '
        Me.Btn_rematar.BackColor = System.Drawing.Color.White
        Me.Btn_rematar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_rematar.Location = New System.Drawing.Point(6, 6)
        Me.Btn_rematar.Name = "Btn_rematar"
        Me.Btn_rematar.Size = New System.Drawing.Size(120, 24)
        Me.Btn_rematar.TabIndex = 45
        Me.Btn_rematar.Text = "Finalizar"
        '
        'btn_grabar_datos
        '
        Me.btn_grabar_datos.BackColor = System.Drawing.Color.White
        Me.btn_grabar_datos.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_grabar_datos.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_grabar_datos.Location = New System.Drawing.Point(254, 6)
        Me.btn_grabar_datos.Name = "btn_grabar_datos"
        Me.btn_grabar_datos.Size = New System.Drawing.Size(120, 24)
        Me.btn_grabar_datos.TabIndex = 42
        Me.btn_grabar_datos.Text = "grabar datos"
        '
        'Btn_visualizar
        '
        Me.Btn_visualizar.BackColor = System.Drawing.Color.White
        Me.Btn_visualizar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_visualizar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_visualizar.Location = New System.Drawing.Point(130, 6)
        Me.Btn_visualizar.Name = "Btn_visualizar"
        Me.Btn_visualizar.Size = New System.Drawing.Size(120, 24)
        Me.Btn_visualizar.TabIndex = 44
        Me.Btn_visualizar.Text = "Visualizar"
        '
        'frm_LE_Proyecto
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(833, 632)
        Me.Controls.Add(Me.WinRoundPanel1)
        Me.Controls.Add(Me.lb_cierra_form)
        Me.Controls.Add(Me.lb_titulo)
        Me.Controls.Add(Me.Panel_DB_HS3_01)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Id_Form = 105
        Me.Location = New System.Drawing.Point(100, 186)
        Me.Name = "frm_LE_Proyecto"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Panel_DB_HS3_01.ResumeLayout(False)
        Me.Groupb_P78_01_01.ResumeLayout(False)
        Me.WinRoundPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
