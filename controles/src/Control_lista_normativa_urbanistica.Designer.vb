<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Control_lista_normativa_urbanistica
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents pnl_01 As System.Windows.Forms.Panel
    Friend WithEvents btn_eliminar As System.Windows.Forms.Button
    Friend WithEvents btn_engadir As System.Windows.Forms.Button
    Friend WithEvents Pnl_lista_parametros As System.Windows.Forms.Panel
    Public WithEvents Lbl_proxecto As System.Windows.Forms.Label
    Public WithEvents Lbl_normativa As System.Windows.Forms.Label
    Public WithEvents Lbl_parametro As System.Windows.Forms.Label

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.pnl_01 = New System.Windows.Forms.Panel
        Me.btn_eliminar = New System.Windows.Forms.Button
        Me.btn_engadir = New System.Windows.Forms.Button
        Me.Pnl_lista_parametros = New System.Windows.Forms.Panel
        Me.Lbl_proxecto = New System.Windows.Forms.Label
        Me.Lbl_normativa = New System.Windows.Forms.Label
        Me.Lbl_parametro = New System.Windows.Forms.Label
        Me.pnl_01.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnl_01
        '
        Me.pnl_01.Controls.Add(Me.btn_eliminar)
        Me.pnl_01.Controls.Add(Me.btn_engadir)
        Me.pnl_01.Controls.Add(Me.Pnl_lista_parametros)
        Me.pnl_01.Controls.Add(Me.Lbl_proxecto)
        Me.pnl_01.Controls.Add(Me.Lbl_normativa)
        Me.pnl_01.Controls.Add(Me.Lbl_parametro)
        Me.pnl_01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnl_01.Location = New System.Drawing.Point(0, 0)
        Me.pnl_01.Name = "pnl_01"
        Me.pnl_01.Size = New System.Drawing.Size(790, 450)
        Me.pnl_01.TabIndex = 0
        '
        'btn_eliminar
        '
        Me.btn_eliminar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_eliminar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_eliminar.Location = New System.Drawing.Point(670, 416)
        Me.btn_eliminar.Name = "btn_eliminar"
        Me.btn_eliminar.Size = New System.Drawing.Size(100, 24)
        Me.btn_eliminar.TabIndex = 357
        Me.btn_eliminar.Text = "Eliminar"
        '
        'btn_engadir
        '
        Me.btn_engadir.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_engadir.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_engadir.Location = New System.Drawing.Point(550, 416)
        Me.btn_engadir.Name = "btn_engadir"
        Me.btn_engadir.Size = New System.Drawing.Size(100, 24)
        Me.btn_engadir.TabIndex = 356
        Me.btn_engadir.Text = "Añadir"
        '
        'Pnl_lista_parametros
        '
        Me.Pnl_lista_parametros.AutoScroll = True
        Me.Pnl_lista_parametros.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pnl_lista_parametros.Location = New System.Drawing.Point(0, 35)
        Me.Pnl_lista_parametros.Name = "Pnl_lista_parametros"
        Me.Pnl_lista_parametros.Size = New System.Drawing.Size(790, 373)
        Me.Pnl_lista_parametros.TabIndex = 3
        '
        'Lbl_proxecto
        '
        Me.Lbl_proxecto.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_proxecto.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_proxecto.Location = New System.Drawing.Point(610, 0)
        Me.Lbl_proxecto.Name = "Lbl_proxecto"
        Me.Lbl_proxecto.Size = New System.Drawing.Size(150, 30)
        Me.Lbl_proxecto.TabIndex = 2
        Me.Lbl_proxecto.Text = "PROYECTO"
        Me.Lbl_proxecto.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_normativa
        '
        Me.Lbl_normativa.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_normativa.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_normativa.Location = New System.Drawing.Point(460, 0)
        Me.Lbl_normativa.Name = "Lbl_normativa"
        Me.Lbl_normativa.Size = New System.Drawing.Size(151, 30)
        Me.Lbl_normativa.TabIndex = 1
        Me.Lbl_normativa.Text = "NORMATIVA"
        Me.Lbl_normativa.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_parametro
        '
        Me.Lbl_parametro.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_parametro.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_parametro.Location = New System.Drawing.Point(0, 0)
        Me.Lbl_parametro.Name = "Lbl_parametro"
        Me.Lbl_parametro.Size = New System.Drawing.Size(461, 30)
        Me.Lbl_parametro.TabIndex = 0
        Me.Lbl_parametro.Text = "PARÁMETRO URBANÍSTICO"
        Me.Lbl_parametro.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Control_lista_normativa_urbanistica
        '
        Me.Controls.Add(Me.pnl_01)
        Me.Name = "Control_lista_normativa_urbanistica"
        Me.Size = New System.Drawing.Size(790, 450)
        Me.pnl_01.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
