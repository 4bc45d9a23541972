Partial Class Form_actualizacion
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents btn_Aceptar As System.Windows.Forms.Button
    Friend WithEvents btn_Cancelar As System.Windows.Forms.Button
    Friend WithEvents lbl_titulo As System.Windows.Forms.Label
    Friend WithEvents lbl_destino As System.Windows.Forms.Label
    Friend WithEvents txt_destino As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents btn_busqueda_manual As System.Windows.Forms.Button
    Friend WithEvents Btn_busqueda_automatica As System.Windows.Forms.Button
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_actualizacion))
        Me.txt_destino = New System.Windows.Forms.TextBox
        Me.btn_busqueda_manual = New System.Windows.Forms.Button
        Me.btn_Aceptar = New System.Windows.Forms.Button
        Me.btn_Cancelar = New System.Windows.Forms.Button
        Me.lbl_titulo = New System.Windows.Forms.Label
        Me.lbl_destino = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Btn_busqueda_automatica = New System.Windows.Forms.Button
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'txt_destino
        '
        Me.txt_destino.AutoSize = False
        Me.txt_destino.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_destino.Location = New System.Drawing.Point(160, 88)
        Me.txt_destino.Name = "txt_destino"
        Me.txt_destino.Size = New System.Drawing.Size(360, 24)
        Me.txt_destino.TabIndex = 1
        Me.txt_destino.Text = ""
        '
        'btn_busqueda_manual
        '
        Me.btn_busqueda_manual.BackColor = System.Drawing.Color.White
        Me.btn_busqueda_manual.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_busqueda_manual.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_busqueda_manual.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_busqueda_manual.Location = New System.Drawing.Point(160, 128)
        Me.btn_busqueda_manual.Name = "btn_busqueda_manual"
        Me.btn_busqueda_manual.Size = New System.Drawing.Size(150, 24)
        Me.btn_busqueda_manual.TabIndex = 2
        Me.btn_busqueda_manual.Text = "&Búsqueda manual"
        '
        'btn_Aceptar
        '
        Me.btn_Aceptar.BackColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.btn_Aceptar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Aceptar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_Aceptar.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Aceptar.ForeColor = System.Drawing.Color.White
        Me.btn_Aceptar.Location = New System.Drawing.Point(328, 208)
        Me.btn_Aceptar.Name = "btn_Aceptar"
        Me.btn_Aceptar.Size = New System.Drawing.Size(96, 24)
        Me.btn_Aceptar.TabIndex = 3
        Me.btn_Aceptar.Text = "&Actualizar"
        '
        'btn_Cancelar
        '
        Me.btn_Cancelar.BackColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.btn_Cancelar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Cancelar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_Cancelar.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Cancelar.ForeColor = System.Drawing.Color.White
        Me.btn_Cancelar.Location = New System.Drawing.Point(440, 208)
        Me.btn_Cancelar.Name = "btn_Cancelar"
        Me.btn_Cancelar.Size = New System.Drawing.Size(96, 24)
        Me.btn_Cancelar.TabIndex = 4
        Me.btn_Cancelar.Text = "&Cancelar"
        '
        'lbl_titulo
        '
        Me.lbl_titulo.BackColor = System.Drawing.Color.White
        Me.lbl_titulo.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_titulo.Location = New System.Drawing.Point(24, 16)
        Me.lbl_titulo.Name = "lbl_titulo"
        Me.lbl_titulo.Size = New System.Drawing.Size(496, 48)
        Me.lbl_titulo.TabIndex = 5
        Me.lbl_titulo.Text = "Actualizacion de Memorias 2 Asistente para la redacción de proyectos de arquitect" & _
        "ura"
        Me.lbl_titulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_destino
        '
        Me.lbl_destino.BackColor = System.Drawing.Color.White
        Me.lbl_destino.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_destino.Location = New System.Drawing.Point(8, 72)
        Me.lbl_destino.Name = "lbl_destino"
        Me.lbl_destino.Size = New System.Drawing.Size(144, 40)
        Me.lbl_destino.TabIndex = 6
        Me.lbl_destino.Text = "Directorio donde está instalado memorias: "
        Me.lbl_destino.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.Btn_busqueda_automatica)
        Me.Panel1.Controls.Add(Me.lbl_destino)
        Me.Panel1.Location = New System.Drawing.Point(8, 8)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(536, 232)
        Me.Panel1.TabIndex = 7
        '
        'Btn_busqueda_automatica
        '
        Me.Btn_busqueda_automatica.BackColor = System.Drawing.Color.White
        Me.Btn_busqueda_automatica.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_busqueda_automatica.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_busqueda_automatica.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_busqueda_automatica.Location = New System.Drawing.Point(360, 120)
        Me.Btn_busqueda_automatica.Name = "Btn_busqueda_automatica"
        Me.Btn_busqueda_automatica.Size = New System.Drawing.Size(150, 24)
        Me.Btn_busqueda_automatica.TabIndex = 3
        Me.Btn_busqueda_automatica.Text = "Bú&squeda automática"
        '
        'Form_actualizacion
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(552, 247)
        Me.Controls.Add(Me.lbl_titulo)
        Me.Controls.Add(Me.btn_Cancelar)
        Me.Controls.Add(Me.btn_Aceptar)
        Me.Controls.Add(Me.btn_busqueda_manual)
        Me.Controls.Add(Me.txt_destino)
        Me.Controls.Add(Me.Panel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form_actualizacion"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Actualizacion 2.0.41"
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
