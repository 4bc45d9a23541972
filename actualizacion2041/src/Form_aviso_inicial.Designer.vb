Option Strict On
Option Explicit On 
Partial Public Class Form_aviso_inicial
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
    Friend WithEvents Btn_Aceptar As System.Windows.Forms.Button
    Friend WithEvents Rtb_texto As System.Windows.Forms.RichTextBox
    Friend WithEvents Lbl_Titulo As System.Windows.Forms.Label
    Friend WithEvents Btn_cancelar As System.Windows.Forms.Button
    Friend WithEvents Radio_licencia_si As System.Windows.Forms.RadioButton
    Friend WithEvents Radio_licencia_no As System.Windows.Forms.RadioButton
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_aviso_inicial))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Btn_Aceptar = New System.Windows.Forms.Button
        Me.Radio_licencia_no = New System.Windows.Forms.RadioButton
        Me.Radio_licencia_si = New System.Windows.Forms.RadioButton
        Me.Btn_cancelar = New System.Windows.Forms.Button
        Me.Rtb_texto = New System.Windows.Forms.RichTextBox
        Me.Lbl_Titulo = New System.Windows.Forms.Label
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.Btn_Aceptar)
        Me.Panel1.Controls.Add(Me.Radio_licencia_no)
        Me.Panel1.Controls.Add(Me.Radio_licencia_si)
        Me.Panel1.Controls.Add(Me.Btn_cancelar)
        Me.Panel1.Controls.Add(Me.Rtb_texto)
        Me.Panel1.Controls.Add(Me.Lbl_Titulo)
        Me.Panel1.Location = New System.Drawing.Point(8, 8)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(536, 304)
        Me.Panel1.TabIndex = 5
        '
        'Btn_Aceptar
        '
        Me.Btn_Aceptar.BackColor = System.Drawing.Color.FromArgb(CType(92, Byte), CType(120, Byte), CType(143, Byte))
        Me.Btn_Aceptar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Aceptar.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Btn_Aceptar.Enabled = False
        Me.Btn_Aceptar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Aceptar.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Aceptar.ForeColor = System.Drawing.Color.White
        Me.Btn_Aceptar.Location = New System.Drawing.Point(312, 272)
        Me.Btn_Aceptar.Name = "Btn_Aceptar"
        Me.Btn_Aceptar.Size = New System.Drawing.Size(100, 24)
        Me.Btn_Aceptar.TabIndex = 0
        Me.Btn_Aceptar.Text = "&Aceptar"
        '
        'Radio_licencia_no
        '
        Me.Radio_licencia_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_licencia_no.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_licencia_no.Location = New System.Drawing.Point(24, 280)
        Me.Radio_licencia_no.Name = "Radio_licencia_no"
        Me.Radio_licencia_no.Size = New System.Drawing.Size(280, 18)
        Me.Radio_licencia_no.TabIndex = 5
        Me.Radio_licencia_no.Text = "No acepto"
        '
        'Radio_licencia_si
        '
        Me.Radio_licencia_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_licencia_si.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_licencia_si.Location = New System.Drawing.Point(24, 256)
        Me.Radio_licencia_si.Name = "Radio_licencia_si"
        Me.Radio_licencia_si.Size = New System.Drawing.Size(296, 24)
        Me.Radio_licencia_si.TabIndex = 4
        Me.Radio_licencia_si.Text = "Acepto los términos del contrato de licencia de uso"
        '
        'Btn_cancelar
        '
        Me.Btn_cancelar.BackColor = System.Drawing.Color.FromArgb(CType(92, Byte), CType(120, Byte), CType(143, Byte))
        Me.Btn_cancelar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_cancelar.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Btn_cancelar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_cancelar.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_cancelar.ForeColor = System.Drawing.Color.White
        Me.Btn_cancelar.Location = New System.Drawing.Point(424, 272)
        Me.Btn_cancelar.Name = "Btn_cancelar"
        Me.Btn_cancelar.Size = New System.Drawing.Size(100, 24)
        Me.Btn_cancelar.TabIndex = 3
        Me.Btn_cancelar.Text = "&Cancelar"
        '
        'Rtb_texto
        '
        Me.Rtb_texto.BackColor = System.Drawing.Color.White
        Me.Rtb_texto.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Rtb_texto.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rtb_texto.ForeColor = System.Drawing.Color.FromArgb(CType(92, Byte), CType(120, Byte), CType(143, Byte))
        Me.Rtb_texto.Location = New System.Drawing.Point(24, 64)
        Me.Rtb_texto.Name = "Rtb_texto"
        Me.Rtb_texto.Size = New System.Drawing.Size(488, 184)
        Me.Rtb_texto.TabIndex = 2
        Me.Rtb_texto.Text = "El programa ""memorias 1"" es un asistente para la redacción de memorias de proyecto" & _
        "s de arquitectura.   "
        '
        'Lbl_Titulo
        '
        Me.Lbl_Titulo.BackColor = System.Drawing.Color.White
        Me.Lbl_Titulo.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Titulo.ForeColor = System.Drawing.Color.FromArgb(CType(92, Byte), CType(120, Byte), CType(143, Byte))
        Me.Lbl_Titulo.Location = New System.Drawing.Point(8, 24)
        Me.Lbl_Titulo.Name = "Lbl_Titulo"
        Me.Lbl_Titulo.Size = New System.Drawing.Size(528, 24)
        Me.Lbl_Titulo.TabIndex = 0
        Me.Lbl_Titulo.Text = "Memorias 2"
        Me.Lbl_Titulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Form_aviso_inicial
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.FromArgb(CType(92, Byte), CType(120, Byte), CType(143, Byte))
        Me.ClientSize = New System.Drawing.Size(552, 320)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form_aviso_inicial"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Memorias 2"
        Me.TopMost = True
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
