Option Strict Off
Option Explicit On
Partial Class FormValidaMemorias
#Region "Windows Form Designer generated code "
	Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
		If disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(disposing)
	End Sub
	Private components As System.ComponentModel.IContainer
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FormValidaMemorias))
		Me.OptTelefonico = New System.Windows.Forms.RadioButton()
		Me.OptWeb = New System.Windows.Forms.RadioButton()
		Me.TxtNumserie2 = New System.Windows.Forms.TextBox()
		Me._TxtClave_3 = New System.Windows.Forms.TextBox()
		Me._TxtClave_2 = New System.Windows.Forms.TextBox()
		Me._TxtClave_1 = New System.Windows.Forms.TextBox()
		Me.TxtNumserie = New System.Windows.Forms.TextBox()
		Me._TxtClave_0 = New System.Windows.Forms.TextBox()
		Me.lblVerificarClave = New System.Windows.Forms.Label()
		Me.lblGeneraCodigo = New System.Windows.Forms.Label()
		Me.Label1 = New System.Windows.Forms.Label()
		Me.Label2 = New System.Windows.Forms.Label()
		Me.lb_guion1 = New System.Windows.Forms.Label()
		Me.lb_guion2 = New System.Windows.Forms.Label()
		Me.lb_guion3 = New System.Windows.Forms.Label()
		Me.lb_guion = New System.Windows.Forms.Label()
		Me.SuspendLayout()
		Me.OptTelefonico.BackColor = System.Drawing.Color.White
		Me.OptTelefonico.Cursor = System.Windows.Forms.Cursors.Default
		Me.OptTelefonico.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.OptTelefonico.ForeColor = System.Drawing.Color.Black
		Me.OptTelefonico.Location = New System.Drawing.Point(376, 264)
		Me.OptTelefonico.Name = "OptTelefonico"
		Me.OptTelefonico.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.OptTelefonico.Size = New System.Drawing.Size(112, 13)
		Me.OptTelefonico.TabIndex = 26
		Me.OptTelefonico.TabStop = True
		Me.OptTelefonico.Text = "Telefónicamente"
		Me.OptWeb.BackColor = System.Drawing.Color.White
		Me.OptWeb.Checked = True
		Me.OptWeb.Cursor = System.Windows.Forms.Cursors.Default
		Me.OptWeb.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.OptWeb.ForeColor = System.Drawing.Color.Black
		Me.OptWeb.Location = New System.Drawing.Point(376, 240)
		Me.OptWeb.Name = "OptWeb"
		Me.OptWeb.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.OptWeb.Size = New System.Drawing.Size(112, 13)
		Me.OptWeb.TabIndex = 25
		Me.OptWeb.TabStop = True
		Me.OptWeb.Text = "Por Web"
		Me.TxtNumserie2.AcceptsReturn = True
		Me.TxtNumserie2.AutoSize = False
		Me.TxtNumserie2.BackColor = System.Drawing.Color.White
		Me.TxtNumserie2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.TxtNumserie2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TxtNumserie2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TxtNumserie2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.TxtNumserie2.Location = New System.Drawing.Point(348, 176)
		Me.TxtNumserie2.MaxLength = 5
		Me.TxtNumserie2.Name = "TxtNumserie2"
		Me.TxtNumserie2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TxtNumserie2.Size = New System.Drawing.Size(57, 21)
		Me.TxtNumserie2.TabIndex = 24
		Me.TxtNumserie2.Text = ""
		Me._TxtClave_3.AcceptsReturn = True
		Me._TxtClave_3.AutoSize = False
		Me._TxtClave_3.BackColor = System.Drawing.Color.White
		Me._TxtClave_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._TxtClave_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TxtClave_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TxtClave_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me._TxtClave_3.Location = New System.Drawing.Point(268, 320)
		Me._TxtClave_3.MaxLength = 4
		Me._TxtClave_3.Name = "_TxtClave_3"
		Me._TxtClave_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TxtClave_3.Size = New System.Drawing.Size(52, 21)
		Me._TxtClave_3.TabIndex = 22
		Me._TxtClave_3.Text = ""
		Me._TxtClave_2.AcceptsReturn = True
		Me._TxtClave_2.AutoSize = False
		Me._TxtClave_2.BackColor = System.Drawing.Color.White
		Me._TxtClave_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._TxtClave_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TxtClave_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TxtClave_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me._TxtClave_2.Location = New System.Drawing.Point(208, 320)
		Me._TxtClave_2.MaxLength = 4
		Me._TxtClave_2.Name = "_TxtClave_2"
		Me._TxtClave_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TxtClave_2.Size = New System.Drawing.Size(52, 21)
		Me._TxtClave_2.TabIndex = 21
		Me._TxtClave_2.Text = ""
		Me._TxtClave_1.AcceptsReturn = True
		Me._TxtClave_1.AutoSize = False
		Me._TxtClave_1.BackColor = System.Drawing.Color.White
		Me._TxtClave_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._TxtClave_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TxtClave_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TxtClave_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me._TxtClave_1.Location = New System.Drawing.Point(148, 320)
		Me._TxtClave_1.MaxLength = 4
		Me._TxtClave_1.Name = "_TxtClave_1"
		Me._TxtClave_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TxtClave_1.Size = New System.Drawing.Size(52, 21)
		Me._TxtClave_1.TabIndex = 20
		Me._TxtClave_1.Text = ""
		Me.TxtNumserie.AcceptsReturn = True
		Me.TxtNumserie.AutoSize = False
		Me.TxtNumserie.BackColor = System.Drawing.Color.White
		Me.TxtNumserie.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.TxtNumserie.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TxtNumserie.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TxtNumserie.ForeColor = System.Drawing.SystemColors.ControlText
		Me.TxtNumserie.Location = New System.Drawing.Point(280, 176)
		Me.TxtNumserie.MaxLength = 5
		Me.TxtNumserie.Name = "TxtNumserie"
		Me.TxtNumserie.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TxtNumserie.Size = New System.Drawing.Size(57, 21)
		Me.TxtNumserie.TabIndex = 17
		Me.TxtNumserie.Text = ""
		Me._TxtClave_0.AcceptsReturn = True
		Me._TxtClave_0.AutoSize = False
		Me._TxtClave_0.BackColor = System.Drawing.Color.White
		Me._TxtClave_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._TxtClave_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TxtClave_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TxtClave_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me._TxtClave_0.Location = New System.Drawing.Point(88, 320)
		Me._TxtClave_0.MaxLength = 4
		Me._TxtClave_0.Name = "_TxtClave_0"
		Me._TxtClave_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TxtClave_0.Size = New System.Drawing.Size(52, 21)
		Me._TxtClave_0.TabIndex = 19
		Me._TxtClave_0.Text = ""
		Me.lblVerificarClave.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.lblVerificarClave.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblVerificarClave.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblVerificarClave.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblVerificarClave.ForeColor = System.Drawing.Color.Black
		Me.lblVerificarClave.Location = New System.Drawing.Point(336, 318)
		Me.lblVerificarClave.Name = "lblVerificarClave"
		Me.lblVerificarClave.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblVerificarClave.Size = New System.Drawing.Size(120, 24)
		Me.lblVerificarClave.TabIndex = 23
		Me.lblVerificarClave.Text = "Verificar Clave"
		Me.lblVerificarClave.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.lblGeneraCodigo.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.lblGeneraCodigo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblGeneraCodigo.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblGeneraCodigo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblGeneraCodigo.ForeColor = System.Drawing.Color.Black
		Me.lblGeneraCodigo.Location = New System.Drawing.Point(224, 248)
		Me.lblGeneraCodigo.Name = "lblGeneraCodigo"
		Me.lblGeneraCodigo.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblGeneraCodigo.Size = New System.Drawing.Size(120, 24)
		Me.lblGeneraCodigo.TabIndex = 18
		Me.lblGeneraCodigo.Text = "Obtener Clave"
		Me.lblGeneraCodigo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.Label1.Font = New System.Drawing.Font("Arial", 60!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.Label1.Location = New System.Drawing.Point(40, 32)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(488, 96)
		Me.Label1.TabIndex = 27
		Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label2.Location = New System.Drawing.Point(152, 178)
		Me.Label2.Name = "Label2"
		Me.Label2.Size = New System.Drawing.Size(120, 23)
		Me.Label2.TabIndex = 28
		Me.Label2.Text = "Número de serie"
		Me.lb_guion1.Location = New System.Drawing.Point(140, 324)
		Me.lb_guion1.Name = "lb_guion1"
		Me.lb_guion1.Size = New System.Drawing.Size(8, 23)
		Me.lb_guion1.TabIndex = 29
		Me.lb_guion1.Text = "-"
		Me.lb_guion2.Location = New System.Drawing.Point(200, 324)
		Me.lb_guion2.Name = "lb_guion2"
		Me.lb_guion2.Size = New System.Drawing.Size(8, 23)
		Me.lb_guion2.TabIndex = 30
		Me.lb_guion2.Text = "-"
		Me.lb_guion3.Location = New System.Drawing.Point(260, 324)
		Me.lb_guion3.Name = "lb_guion3"
		Me.lb_guion3.Size = New System.Drawing.Size(8, 23)
		Me.lb_guion3.TabIndex = 31
		Me.lb_guion3.Text = "-"
		Me.lb_guion.Location = New System.Drawing.Point(340, 179)
		Me.lb_guion.Name = "lb_guion"
		Me.lb_guion.Size = New System.Drawing.Size(8, 23)
		Me.lb_guion.TabIndex = 32
		Me.lb_guion.Text = "-"
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.BackColor = System.Drawing.Color.White
		Me.ClientSize = New System.Drawing.Size(568, 381)
		Me.Controls.Add(lb_guion)
		Me.Controls.Add(lb_guion3)
		Me.Controls.Add(lb_guion2)
		Me.Controls.Add(lb_guion1)
		Me.Controls.Add(Label2)
		Me.Controls.Add(OptTelefonico)
		Me.Controls.Add(OptWeb)
		Me.Controls.Add(TxtNumserie2)
		Me.Controls.Add(_TxtClave_3)
		Me.Controls.Add(_TxtClave_2)
		Me.Controls.Add(_TxtClave_1)
		Me.Controls.Add(TxtNumserie)
		Me.Controls.Add(_TxtClave_0)
		Me.Controls.Add(lblVerificarClave)
		Me.Controls.Add(lblGeneraCodigo)
		Me.Controls.Add(Label1)
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.MaximizeBox = False
		Me.Name = "FormValidaMemorias"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Validación de Memorias 1©"
		Me.ResumeLayout(False)
	End Sub
    Public WithEvents OptTelefonico As System.Windows.Forms.RadioButton
    Public WithEvents OptWeb As System.Windows.Forms.RadioButton
    Public WithEvents TxtNumserie2 As System.Windows.Forms.TextBox
    Public WithEvents _TxtClave_3 As System.Windows.Forms.TextBox
    Public WithEvents _TxtClave_2 As System.Windows.Forms.TextBox
    Public WithEvents _TxtClave_1 As System.Windows.Forms.TextBox
    Public WithEvents TxtNumserie As System.Windows.Forms.TextBox
    Public WithEvents _TxtClave_0 As System.Windows.Forms.TextBox
    Public WithEvents lblVerificarClave As System.Windows.Forms.Label
    Public WithEvents lblGeneraCodigo As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lb_guion1 As System.Windows.Forms.Label
    Friend WithEvents lb_guion2 As System.Windows.Forms.Label
    Friend WithEvents lb_guion3 As System.Windows.Forms.Label
    Friend WithEvents lb_guion As System.Windows.Forms.Label
#End Region 
End Class
