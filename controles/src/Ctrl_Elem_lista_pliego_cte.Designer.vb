<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Ctrl_Elem_lista_pliego_cte
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose used to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents Lkl_01 As System.Windows.Forms.LinkLabel
    Friend WithEvents Ckb_01 As System.Windows.Forms.CheckBox

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Ctrl_Elem_lista_pliego_cte))
        Me.Lkl_01 = New System.Windows.Forms.LinkLabel
        Me.Ckb_01 = New System.Windows.Forms.CheckBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.PictBox00 = New System.Windows.Forms.PictureBox
        Me.PictBox01 = New System.Windows.Forms.PictureBox
        Me.PictBox10 = New System.Windows.Forms.PictureBox
        Me.PictBox11 = New System.Windows.Forms.PictureBox
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Lkl_01
        '
        Me.Lkl_01.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_01.Dock = System.Windows.Forms.DockStyle.Right
        Me.Lkl_01.LinkColor = System.Drawing.Color.Black
        Me.Lkl_01.Location = New System.Drawing.Point(28, 0)
        Me.Lkl_01.Name = "Lkl_01"
        Me.Lkl_01.Size = New System.Drawing.Size(446, 32)
        Me.Lkl_01.TabIndex = 3
        Me.Lkl_01.Tag = "1"
        Me.Lkl_01.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lkl_01.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        '
        'Ckb_01
        '
        Me.Ckb_01.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Ckb_01.Dock = System.Windows.Forms.DockStyle.Left
        Me.Ckb_01.Location = New System.Drawing.Point(0, 0)
        Me.Ckb_01.Name = "Ckb_01"
        Me.Ckb_01.Size = New System.Drawing.Size(28, 32)
        Me.Ckb_01.TabIndex = 2
        Me.Ckb_01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.PictBox11)
        Me.Panel1.Controls.Add(Me.PictBox10)
        Me.Panel1.Controls.Add(Me.PictBox01)
        Me.Panel1.Controls.Add(Me.PictBox00)
        Me.Panel1.Controls.Add(Me.Lkl_01)
        Me.Panel1.Controls.Add(Me.Ckb_01)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(474, 32)
        Me.Panel1.TabIndex = 4
        '
        'PictBox00
        '
        Me.PictBox00.Image = CType(resources.GetObject("PictBox00.Image"), System.Drawing.Image)
        Me.PictBox00.Location = New System.Drawing.Point(0, 0)
        Me.PictBox00.Name = "PictBox00"
        Me.PictBox00.Size = New System.Drawing.Size(8, 8)
        Me.PictBox00.TabIndex = 4
        Me.PictBox00.TabStop = False
        '
        'PictBox01
        '
        Me.PictBox01.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PictBox01.Image = CType(resources.GetObject("PictBox01.Image"), System.Drawing.Image)
        Me.PictBox01.Location = New System.Drawing.Point(0, 24)
        Me.PictBox01.Name = "PictBox01"
        Me.PictBox01.Size = New System.Drawing.Size(8, 8)
        Me.PictBox01.TabIndex = 5
        Me.PictBox01.TabStop = False
        '
        'PictBox10
        '
        Me.PictBox10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictBox10.Image = CType(resources.GetObject("PictBox10.Image"), System.Drawing.Image)
        Me.PictBox10.Location = New System.Drawing.Point(466, 0)
        Me.PictBox10.Name = "PictBox10"
        Me.PictBox10.Size = New System.Drawing.Size(8, 8)
        Me.PictBox10.TabIndex = 6
        Me.PictBox10.TabStop = False
        '
        'PictBox11
        '
        Me.PictBox11.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictBox11.Image = CType(resources.GetObject("PictBox11.Image"), System.Drawing.Image)
        Me.PictBox11.Location = New System.Drawing.Point(466, 24)
        Me.PictBox11.Name = "PictBox11"
        Me.PictBox11.Size = New System.Drawing.Size(8, 8)
        Me.PictBox11.TabIndex = 7
        Me.PictBox11.TabStop = False
        '
        'Ctrl_Elem_lista_pliego_cte
        '
        Me.Controls.Add(Me.Panel1)
        Me.Name = "Ctrl_Elem_lista_pliego_cte"
        Me.Size = New System.Drawing.Size(474, 32)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PictBox00 As System.Windows.Forms.PictureBox
    Friend WithEvents PictBox01 As System.Windows.Forms.PictureBox
    Friend WithEvents PictBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents PictBox11 As System.Windows.Forms.PictureBox

End Class
