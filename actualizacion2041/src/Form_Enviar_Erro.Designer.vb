Option Strict On
Option Explicit On 

Partial Public Class Form_Enviar_Erro
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lbl_erro As System.Windows.Forms.Label
    Friend WithEvents Btn_Cancelar As System.Windows.Forms.Button
    Friend WithEvents btn_Enviar As System.Windows.Forms.Button
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_Enviar_Erro))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Btn_Cancelar = New System.Windows.Forms.Button
        Me.btn_Enviar = New System.Windows.Forms.Button
        Me.lbl_erro = New System.Windows.Forms.Label
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.Btn_Cancelar)
        Me.Panel1.Controls.Add(Me.btn_Enviar)
        Me.Panel1.Controls.Add(Me.lbl_erro)
        Me.Panel1.Location = New System.Drawing.Point(8, 8)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(360, 240)
        Me.Panel1.TabIndex = 0
        '
        'Btn_Cancelar
        '
        Me.Btn_Cancelar.BackColor = System.Drawing.Color.FromArgb(CType(92, Byte), CType(120, Byte), CType(143, Byte))
        Me.Btn_Cancelar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Cancelar.ForeColor = System.Drawing.Color.White
        Me.Btn_Cancelar.Location = New System.Drawing.Point(200, 200)
        Me.Btn_Cancelar.Name = "Btn_Cancelar"
        Me.Btn_Cancelar.Size = New System.Drawing.Size(100, 24)
        Me.Btn_Cancelar.TabIndex = 4
        Me.Btn_Cancelar.Text = "&Cancelar"
        '
        'btn_Enviar
        '
        Me.btn_Enviar.BackColor = System.Drawing.Color.FromArgb(CType(92, Byte), CType(120, Byte), CType(143, Byte))
        Me.btn_Enviar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_Enviar.ForeColor = System.Drawing.Color.White
        Me.btn_Enviar.Location = New System.Drawing.Point(60, 200)
        Me.btn_Enviar.Name = "btn_Enviar"
        Me.btn_Enviar.Size = New System.Drawing.Size(100, 24)
        Me.btn_Enviar.TabIndex = 3
        Me.btn_Enviar.Text = "&Enviar"
        '
        'lbl_erro
        '
        Me.lbl_erro.Location = New System.Drawing.Point(16, 24)
        Me.lbl_erro.Name = "lbl_erro"
        Me.lbl_erro.Size = New System.Drawing.Size(328, 56)
        Me.lbl_erro.TabIndex = 0
        Me.lbl_erro.Text = "Produciuse un erro na actualizacion. Prema enviar se o que desexa é informar do e" & _
        "rro a CAT."
        '
        'Form_Enviar_Erro
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 16)
        Me.BackColor = System.Drawing.Color.FromArgb(CType(92, Byte), CType(120, Byte), CType(143, Byte))
        Me.ClientSize = New System.Drawing.Size(376, 261)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form_Enviar_Erro"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Erro na actualización"
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
