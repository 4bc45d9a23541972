Partial Class control_perdidas_local
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
#Region " diseño "

    Public WithEvents btn_perdida As System.Windows.Forms.Button
    Public WithEvents btn_ganancia As System.Windows.Forms.Button
    Public WithEvents btn_emisor As System.Windows.Forms.Button
    Public WithEvents txt_nombre_local As System.Windows.Forms.TextBox
    Public WithEvents txt_perdidas As System.Windows.Forms.TextBox
    Public WithEvents txt_ganancias As System.Windows.Forms.TextBox
    Public WithEvents txt_emisores As System.Windows.Forms.TextBox
    Public WithEvents txt_num_elementos As System.Windows.Forms.TextBox
#End Region
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.txt_nombre_local = New System.Windows.Forms.TextBox()
        Me.txt_perdidas = New System.Windows.Forms.TextBox()
        Me.btn_perdida = New System.Windows.Forms.Button()
        Me.btn_ganancia = New System.Windows.Forms.Button()
        Me.txt_ganancias = New System.Windows.Forms.TextBox()
        Me.btn_emisor = New System.Windows.Forms.Button()
        Me.txt_emisores = New System.Windows.Forms.TextBox()
        Me.txt_num_elementos = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'txt_nombre_local
        '
        Me.txt_nombre_local.AutoSize = False
        Me.txt_nombre_local.BackColor = System.Drawing.Color.White
        Me.txt_nombre_local.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_nombre_local.Location = New System.Drawing.Point(0, 0)
        Me.txt_nombre_local.Name = "txt_nombre_local"
        Me.txt_nombre_local.ReadOnly = True
        Me.txt_nombre_local.Size = New System.Drawing.Size(224, 24)
        Me.txt_nombre_local.TabIndex = 0
        Me.txt_nombre_local.Text = ""
        '
        'txt_perdidas
        '
        Me.txt_perdidas.AutoSize = False
        Me.txt_perdidas.BackColor = System.Drawing.Color.White
        Me.txt_perdidas.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_perdidas.Location = New System.Drawing.Point(228, 0)
        Me.txt_perdidas.Name = "txt_perdidas"
        Me.txt_perdidas.ReadOnly = True
        Me.txt_perdidas.Size = New System.Drawing.Size(68, 24)
        Me.txt_perdidas.TabIndex = 1
        Me.txt_perdidas.Text = ""
        '
        'btn_perdida
        '
        Me.btn_perdida.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_perdida.Location = New System.Drawing.Point(296, 0)
        Me.btn_perdida.Name = "btn_perdida"
        Me.btn_perdida.Size = New System.Drawing.Size(68, 24)
        Me.btn_perdida.TabIndex = 2
        Me.btn_perdida.Text = "Calcular"
        '
        'btn_ganancia
        '
        Me.btn_ganancia.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_ganancia.Location = New System.Drawing.Point(436, 0)
        Me.btn_ganancia.Name = "btn_ganancia"
        Me.btn_ganancia.Size = New System.Drawing.Size(68, 24)
        Me.btn_ganancia.TabIndex = 4
        Me.btn_ganancia.Text = "Calcular"
        '
        'txt_ganancias
        '
        Me.txt_ganancias.AutoSize = False
        Me.txt_ganancias.BackColor = System.Drawing.Color.White
        Me.txt_ganancias.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_ganancias.Location = New System.Drawing.Point(368, 0)
        Me.txt_ganancias.Name = "txt_ganancias"
        Me.txt_ganancias.ReadOnly = True
        Me.txt_ganancias.Size = New System.Drawing.Size(68, 24)
        Me.txt_ganancias.TabIndex = 3
        Me.txt_ganancias.Text = ""
        '
        'btn_emisor
        '
        Me.btn_emisor.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_emisor.Location = New System.Drawing.Point(612, 0)
        Me.btn_emisor.Name = "btn_emisor"
        Me.btn_emisor.Size = New System.Drawing.Size(76, 24)
        Me.btn_emisor.TabIndex = 6
        Me.btn_emisor.Text = "Seleccionar"
        '
        'txt_emisores
        '
        Me.txt_emisores.AutoSize = False
        Me.txt_emisores.BackColor = System.Drawing.Color.White
        Me.txt_emisores.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_emisores.Location = New System.Drawing.Point(508, 0)
        Me.txt_emisores.Name = "txt_emisores"
        Me.txt_emisores.ReadOnly = True
        Me.txt_emisores.Size = New System.Drawing.Size(104, 24)
        Me.txt_emisores.TabIndex = 5
        Me.txt_emisores.Text = ""
        '
        'txt_num_elementos
        '
        Me.txt_num_elementos.AutoSize = False
        Me.txt_num_elementos.BackColor = System.Drawing.Color.White
        Me.txt_num_elementos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_num_elementos.Location = New System.Drawing.Point(696, 0)
        Me.txt_num_elementos.Name = "txt_num_elementos"
        Me.txt_num_elementos.ReadOnly = True
        Me.txt_num_elementos.Size = New System.Drawing.Size(84, 24)
        Me.txt_num_elementos.TabIndex = 7
        Me.txt_num_elementos.Text = ""
        '
        'control_perdidas_local
        '
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.txt_num_elementos)
        Me.Controls.Add(Me.btn_emisor)
        Me.Controls.Add(Me.txt_emisores)
        Me.Controls.Add(Me.btn_ganancia)
        Me.Controls.Add(Me.txt_ganancias)
        Me.Controls.Add(Me.btn_perdida)
        Me.Controls.Add(Me.txt_perdidas)
        Me.Controls.Add(Me.txt_nombre_local)
        Me.Name = "control_perdidas_local"
        Me.Size = New System.Drawing.Size(784, 24)
        Me.ResumeLayout(False)

    End Sub

End Class
