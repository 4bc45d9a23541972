Partial Class Form_mostrar_imaxe
    Inherits System.Windows.Forms.Form

#Region " código xerado polo Dios de Windows Forms "

    'Form reemplaza o método Dispose para limpar a lista de compoñentes.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido polo Dios de Windows Forms
    Private components As System.ComponentModel.IContainer

    ' NOTA: o seguinte procedemento é necesario polo Dios de Windows Forms
    ' Pódese modificar usando o Dios de Windows Forms. 
    ' Non o modifique co editor de código.
    Friend WithEvents Pbx_imaxe As System.Windows.Forms.PictureBox
    Friend WithEvents Lbl_Titulo_Imaxe As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_mostrar_imaxe))
        Me.Pbx_imaxe = New System.Windows.Forms.PictureBox
        Me.Lbl_Titulo_Imaxe = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'Pbx_imaxe
        '
        Me.Pbx_imaxe.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Pbx_imaxe.Image = CType(resources.GetObject("Pbx_imaxe.Image"), System.Drawing.Image)
        Me.Pbx_imaxe.Location = New System.Drawing.Point(0, 34)
        Me.Pbx_imaxe.Name = "Pbx_imaxe"
        Me.Pbx_imaxe.Size = New System.Drawing.Size(322, 208)
        Me.Pbx_imaxe.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pbx_imaxe.TabIndex = 0
        Me.Pbx_imaxe.TabStop = False
        '
        'Lbl_Titulo_Imaxe
        '
        Me.Lbl_Titulo_Imaxe.BackColor = System.Drawing.Color.White
        Me.Lbl_Titulo_Imaxe.Dock = System.Windows.Forms.DockStyle.Top
        Me.Lbl_Titulo_Imaxe.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Titulo_Imaxe.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lbl_Titulo_Imaxe.Location = New System.Drawing.Point(0, 0)
        Me.Lbl_Titulo_Imaxe.Name = "Lbl_Titulo_Imaxe"
        Me.Lbl_Titulo_Imaxe.Size = New System.Drawing.Size(322, 34)
        Me.Lbl_Titulo_Imaxe.TabIndex = 1
        Me.Lbl_Titulo_Imaxe.Text = "Titulo Imaxe"
        Me.Lbl_Titulo_Imaxe.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Form_mostrar_imaxe
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 16)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(322, 242)
        Me.Controls.Add(Me.Pbx_imaxe)
        Me.Controls.Add(Me.Lbl_Titulo_Imaxe)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form_mostrar_imaxe"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
