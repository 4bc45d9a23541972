<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmImage
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Private components As System.ComponentModel.IContainer
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents optEmbed As System.Windows.Forms.RadioButton
    Friend WithEvents optSaveToFile As System.Windows.Forms.RadioButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cboFileFormats As System.Windows.Forms.ComboBox
    Friend WithEvents txtBottomBorder As System.Windows.Forms.TextBox
    Friend WithEvents txtTopBorder As System.Windows.Forms.TextBox
    Friend WithEvents txtRightBorder As System.Windows.Forms.TextBox
    Friend WithEvents txtLeftBorder As System.Windows.Forms.TextBox
    Friend WithEvents lblBottomBorder As System.Windows.Forms.Label
    Friend WithEvents lblTopBorder As System.Windows.Forms.Label
    Friend WithEvents lblRightBorder As System.Windows.Forms.Label
    Friend WithEvents lblLeftBorder As System.Windows.Forms.Label
    Friend WithEvents label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents groupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents radioJPEGCompressionChangeTo As System.Windows.Forms.RadioButton
    Friend WithEvents radioJPEGCompressionDefault As System.Windows.Forms.RadioButton
    Friend WithEvents updnJPEGCompressionQuality As System.Windows.Forms.NumericUpDown
    Friend WithEvents groupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents txtMaxResolution As System.Windows.Forms.TextBox
    Friend WithEvents radioImageResolutionChangeTo As System.Windows.Forms.RadioButton
    Friend WithEvents radioImageResolutionDefault As System.Windows.Forms.RadioButton
    Friend WithEvents label7 As System.Windows.Forms.Label
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.cmdOK = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.cboFileFormats = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.optSaveToFile = New System.Windows.Forms.RadioButton
        Me.optEmbed = New System.Windows.Forms.RadioButton
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.label2 = New System.Windows.Forms.Label
        Me.txtBottomBorder = New System.Windows.Forms.TextBox
        Me.txtTopBorder = New System.Windows.Forms.TextBox
        Me.txtRightBorder = New System.Windows.Forms.TextBox
        Me.txtLeftBorder = New System.Windows.Forms.TextBox
        Me.lblBottomBorder = New System.Windows.Forms.Label
        Me.lblTopBorder = New System.Windows.Forms.Label
        Me.lblRightBorder = New System.Windows.Forms.Label
        Me.lblLeftBorder = New System.Windows.Forms.Label
        Me.groupBox4 = New System.Windows.Forms.GroupBox
        Me.radioJPEGCompressionChangeTo = New System.Windows.Forms.RadioButton
        Me.radioJPEGCompressionDefault = New System.Windows.Forms.RadioButton
        Me.updnJPEGCompressionQuality = New System.Windows.Forms.NumericUpDown
        Me.groupBox3 = New System.Windows.Forms.GroupBox
        Me.txtMaxResolution = New System.Windows.Forms.TextBox
        Me.radioImageResolutionChangeTo = New System.Windows.Forms.RadioButton
        Me.radioImageResolutionDefault = New System.Windows.Forms.RadioButton
        Me.label7 = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.groupBox4.SuspendLayout()
        CType(Me.updnJPEGCompressionQuality, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmdCancel
        '
        Me.cmdCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdCancel.Location = New System.Drawing.Point(296, 48)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(80, 24)
        Me.cmdCancel.TabIndex = 28
        Me.cmdCancel.Text = "Cancel"
        '
        'cmdOK
        '
        Me.cmdOK.Location = New System.Drawing.Point(296, 16)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(80, 24)
        Me.cmdOK.TabIndex = 27
        Me.cmdOK.Text = "OK"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.cboFileFormats)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.optSaveToFile)
        Me.GroupBox1.Controls.Add(Me.optEmbed)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(272, 120)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "&Options"
        '
        'cboFileFormats
        '
        Me.cboFileFormats.Location = New System.Drawing.Point(16, 88)
        Me.cboFileFormats.Name = "cboFileFormats"
        Me.cboFileFormats.Size = New System.Drawing.Size(248, 21)
        Me.cboFileFormats.TabIndex = 4
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(16, 72)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(208, 16)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Save image as:"
        '
        'optSaveToFile
        '
        Me.optSaveToFile.Location = New System.Drawing.Point(16, 48)
        Me.optSaveToFile.Name = "optSaveToFile"
        Me.optSaveToFile.Size = New System.Drawing.Size(168, 16)
        Me.optSaveToFile.TabIndex = 2
        Me.optSaveToFile.Text = "Save image to file"
        '
        'optEmbed
        '
        Me.optEmbed.Location = New System.Drawing.Point(16, 24)
        Me.optEmbed.Name = "optEmbed"
        Me.optEmbed.Size = New System.Drawing.Size(224, 16)
        Me.optEmbed.TabIndex = 1
        Me.optEmbed.Text = "Embed image data in document"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.label2)
        Me.GroupBox2.Controls.Add(Me.txtBottomBorder)
        Me.GroupBox2.Controls.Add(Me.txtTopBorder)
        Me.GroupBox2.Controls.Add(Me.txtRightBorder)
        Me.GroupBox2.Controls.Add(Me.txtLeftBorder)
        Me.GroupBox2.Controls.Add(Me.lblBottomBorder)
        Me.GroupBox2.Controls.Add(Me.lblTopBorder)
        Me.GroupBox2.Controls.Add(Me.lblRightBorder)
        Me.GroupBox2.Controls.Add(Me.lblLeftBorder)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 248)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(272, 80)
        Me.GroupBox2.TabIndex = 14
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "&Distance From Text"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(240, 48)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(24, 16)
        Me.Label5.TabIndex = 26
        Me.Label5.Text = "mm"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(240, 24)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(24, 16)
        Me.Label4.TabIndex = 23
        Me.Label4.Text = "mm"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(104, 48)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(24, 16)
        Me.Label3.TabIndex = 20
        Me.Label3.Text = "mm"
        '
        'label2
        '
        Me.label2.Location = New System.Drawing.Point(104, 24)
        Me.label2.Name = "label2"
        Me.label2.Size = New System.Drawing.Size(24, 16)
        Me.label2.TabIndex = 17
        Me.label2.Text = "mm"
        '
        'txtBottomBorder
        '
        Me.txtBottomBorder.Location = New System.Drawing.Point(192, 48)
        Me.txtBottomBorder.Name = "txtBottomBorder"
        Me.txtBottomBorder.Size = New System.Drawing.Size(40, 20)
        Me.txtBottomBorder.TabIndex = 25
        Me.txtBottomBorder.Text = ""
        '
        'txtTopBorder
        '
        Me.txtTopBorder.Location = New System.Drawing.Point(56, 48)
        Me.txtTopBorder.Name = "txtTopBorder"
        Me.txtTopBorder.Size = New System.Drawing.Size(40, 20)
        Me.txtTopBorder.TabIndex = 19
        Me.txtTopBorder.Text = ""
        '
        'txtRightBorder
        '
        Me.txtRightBorder.Location = New System.Drawing.Point(192, 24)
        Me.txtRightBorder.Name = "txtRightBorder"
        Me.txtRightBorder.Size = New System.Drawing.Size(40, 20)
        Me.txtRightBorder.TabIndex = 22
        Me.txtRightBorder.Text = ""
        '
        'txtLeftBorder
        '
        Me.txtLeftBorder.Location = New System.Drawing.Point(56, 24)
        Me.txtLeftBorder.Name = "txtLeftBorder"
        Me.txtLeftBorder.Size = New System.Drawing.Size(40, 20)
        Me.txtLeftBorder.TabIndex = 16
        Me.txtLeftBorder.Text = ""
        '
        'lblBottomBorder
        '
        Me.lblBottomBorder.Location = New System.Drawing.Point(144, 48)
        Me.lblBottomBorder.Name = "lblBottomBorder"
        Me.lblBottomBorder.Size = New System.Drawing.Size(48, 16)
        Me.lblBottomBorder.TabIndex = 24
        Me.lblBottomBorder.Text = "Bottom"
        '
        'lblTopBorder
        '
        Me.lblTopBorder.Location = New System.Drawing.Point(16, 48)
        Me.lblTopBorder.Name = "lblTopBorder"
        Me.lblTopBorder.Size = New System.Drawing.Size(32, 16)
        Me.lblTopBorder.TabIndex = 18
        Me.lblTopBorder.Text = "Top"
        '
        'lblRightBorder
        '
        Me.lblRightBorder.Location = New System.Drawing.Point(144, 24)
        Me.lblRightBorder.Name = "lblRightBorder"
        Me.lblRightBorder.Size = New System.Drawing.Size(48, 16)
        Me.lblRightBorder.TabIndex = 21
        Me.lblRightBorder.Text = "Right"
        '
        'lblLeftBorder
        '
        Me.lblLeftBorder.Location = New System.Drawing.Point(16, 24)
        Me.lblLeftBorder.Name = "lblLeftBorder"
        Me.lblLeftBorder.Size = New System.Drawing.Size(40, 16)
        Me.lblLeftBorder.TabIndex = 15
        Me.lblLeftBorder.Text = "Left"
        '
        'groupBox4
        '
        Me.groupBox4.Controls.Add(Me.radioJPEGCompressionChangeTo)
        Me.groupBox4.Controls.Add(Me.radioJPEGCompressionDefault)
        Me.groupBox4.Controls.Add(Me.updnJPEGCompressionQuality)
        Me.groupBox4.Location = New System.Drawing.Point(8, 192)
        Me.groupBox4.Name = "groupBox4"
        Me.groupBox4.Size = New System.Drawing.Size(272, 48)
        Me.groupBox4.TabIndex = 13
        Me.groupBox4.TabStop = False
        Me.groupBox4.Text = "&JPEG Compression Quality"
        '
        'radioJPEGCompressionChangeTo
        '
        Me.radioJPEGCompressionChangeTo.Location = New System.Drawing.Point(112, 20)
        Me.radioJPEGCompressionChangeTo.Name = "radioJPEGCompressionChangeTo"
        Me.radioJPEGCompressionChangeTo.Size = New System.Drawing.Size(80, 16)
        Me.radioJPEGCompressionChangeTo.TabIndex = 12
        Me.radioJPEGCompressionChangeTo.Text = "Change to"
        '
        'radioJPEGCompressionDefault
        '
        Me.radioJPEGCompressionDefault.Checked = True
        Me.radioJPEGCompressionDefault.Location = New System.Drawing.Point(16, 20)
        Me.radioJPEGCompressionDefault.Name = "radioJPEGCompressionDefault"
        Me.radioJPEGCompressionDefault.Size = New System.Drawing.Size(64, 16)
        Me.radioJPEGCompressionDefault.TabIndex = 11
        Me.radioJPEGCompressionDefault.TabStop = True
        Me.radioJPEGCompressionDefault.Text = "Default"
        '
        'updnJPEGCompressionQuality
        '
        Me.updnJPEGCompressionQuality.Location = New System.Drawing.Point(192, 20)
        Me.updnJPEGCompressionQuality.Name = "updnJPEGCompressionQuality"
        Me.updnJPEGCompressionQuality.Size = New System.Drawing.Size(48, 20)
        Me.updnJPEGCompressionQuality.TabIndex = 2
        Me.updnJPEGCompressionQuality.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'groupBox3
        '
        Me.groupBox3.Controls.Add(Me.txtMaxResolution)
        Me.groupBox3.Controls.Add(Me.radioImageResolutionChangeTo)
        Me.groupBox3.Controls.Add(Me.radioImageResolutionDefault)
        Me.groupBox3.Controls.Add(Me.label7)
        Me.groupBox3.Location = New System.Drawing.Point(8, 136)
        Me.groupBox3.Name = "groupBox3"
        Me.groupBox3.Size = New System.Drawing.Size(272, 48)
        Me.groupBox3.TabIndex = 5
        Me.groupBox3.TabStop = False
        Me.groupBox3.Text = "&Image Resolution"
        '
        'txtMaxResolution
        '
        Me.txtMaxResolution.Location = New System.Drawing.Point(192, 20)
        Me.txtMaxResolution.Name = "txtMaxResolution"
        Me.txtMaxResolution.Size = New System.Drawing.Size(40, 20)
        Me.txtMaxResolution.TabIndex = 8
        Me.txtMaxResolution.Text = "72"
        '
        'radioImageResolutionChangeTo
        '
        Me.radioImageResolutionChangeTo.Location = New System.Drawing.Point(112, 20)
        Me.radioImageResolutionChangeTo.Name = "radioImageResolutionChangeTo"
        Me.radioImageResolutionChangeTo.Size = New System.Drawing.Size(80, 16)
        Me.radioImageResolutionChangeTo.TabIndex = 7
        Me.radioImageResolutionChangeTo.Text = "Change to"
        '
        'radioImageResolutionDefault
        '
        Me.radioImageResolutionDefault.Checked = True
        Me.radioImageResolutionDefault.Location = New System.Drawing.Point(16, 20)
        Me.radioImageResolutionDefault.Name = "radioImageResolutionDefault"
        Me.radioImageResolutionDefault.Size = New System.Drawing.Size(64, 16)
        Me.radioImageResolutionDefault.TabIndex = 6
        Me.radioImageResolutionDefault.TabStop = True
        Me.radioImageResolutionDefault.Text = "Default"
        '
        'label7
        '
        Me.label7.Location = New System.Drawing.Point(236, 20)
        Me.label7.Name = "label7"
        Me.label7.Size = New System.Drawing.Size(24, 16)
        Me.label7.TabIndex = 9
        Me.label7.Text = "dpi"
        '
        'frmImage
        '
        Me.AcceptButton = Me.cmdOK
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = Me.cmdCancel
        Me.ClientSize = New System.Drawing.Size(386, 336)
        Me.Controls.Add(Me.groupBox4)
        Me.Controls.Add(Me.groupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdOK)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "frmImage"
        Me.ShowInTaskbar = False
        Me.Text = "Image Attributes"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.groupBox4.ResumeLayout(False)
        CType(Me.updnJPEGCompressionQuality, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupBox3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
