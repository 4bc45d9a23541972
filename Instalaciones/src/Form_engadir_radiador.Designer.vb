Partial Class Form_engadir_radiador
    Inherits formulario_resx.form_resx
    Friend WithEvents gbx_datos_radiador As controles.Groupb
    Friend WithEvents txt_w_h As System.Windows.Forms.TextBox
    Friend WithEvents lbl_w_h As System.Windows.Forms.Label
    Friend WithEvents btn_Aceptar As System.Windows.Forms.Button
    Friend WithEvents btn_cancelar As System.Windows.Forms.Button
    Friend WithEvents lbl_nombre_radiador As System.Windows.Forms.Label
    Friend WithEvents txt_nombre_radiador As System.Windows.Forms.TextBox

    'Dispose para limpiar la lista de componentes.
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
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_engadir_radiador))
        Me.lbl_nombre_radiador = New System.Windows.Forms.Label
        Me.gbx_datos_radiador = New controles.Groupb
        Me.txt_w_h = New System.Windows.Forms.TextBox
        Me.lbl_w_h = New System.Windows.Forms.Label
        Me.txt_nombre_radiador = New System.Windows.Forms.TextBox
        Me.btn_Aceptar = New System.Windows.Forms.Button
        Me.btn_cancelar = New System.Windows.Forms.Button
        Me.gbx_datos_radiador.SuspendLayout()
        Me.SuspendLayout()
        '
        'lbl_nombre_radiador
        '
        Me.lbl_nombre_radiador.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_nombre_radiador.Location = New System.Drawing.Point(16, 30)
        Me.lbl_nombre_radiador.Name = "lbl_nombre_radiador"
        Me.lbl_nombre_radiador.Size = New System.Drawing.Size(136, 24)
        Me.lbl_nombre_radiador.TabIndex = 0
        Me.lbl_nombre_radiador.Text = "Nome radiador:"
        Me.lbl_nombre_radiador.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'gbx_datos_radiador
        '
        Me.gbx_datos_radiador.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.gbx_datos_radiador.Controls.Add(Me.txt_w_h)
        Me.gbx_datos_radiador.Controls.Add(Me.lbl_w_h)
        Me.gbx_datos_radiador.Controls.Add(Me.txt_nombre_radiador)
        Me.gbx_datos_radiador.Controls.Add(Me.lbl_nombre_radiador)
        Me.gbx_datos_radiador.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbx_datos_radiador.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.gbx_datos_radiador.Location = New System.Drawing.Point(16, 24)
        Me.gbx_datos_radiador.Name = "gbx_datos_radiador"
        Me.gbx_datos_radiador.Size = New System.Drawing.Size(408, 88)
        Me.gbx_datos_radiador.TabIndex = 1
        Me.gbx_datos_radiador.TabStop = False
        Me.gbx_datos_radiador.Text = "Datos radiador"
        '
        'txt_w_h
        '
        Me.txt_w_h.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_w_h.ForeColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.txt_w_h.Location = New System.Drawing.Point(152, 58)
        Me.txt_w_h.Name = "txt_w_h"
        Me.txt_w_h.Size = New System.Drawing.Size(96, 23)
        Me.txt_w_h.TabIndex = 7
        Me.txt_w_h.Text = ""
        Me.txt_w_h.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl_w_h
        '
        Me.lbl_w_h.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_w_h.Location = New System.Drawing.Point(16, 58)
        Me.lbl_w_h.Name = "lbl_w_h"
        Me.lbl_w_h.Size = New System.Drawing.Size(136, 24)
        Me.lbl_w_h.TabIndex = 6
        Me.lbl_w_h.Text = "W/h por elemento:"
        Me.lbl_w_h.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt_nombre_radiador
        '
        Me.txt_nombre_radiador.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_nombre_radiador.ForeColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.txt_nombre_radiador.Location = New System.Drawing.Point(152, 30)
        Me.txt_nombre_radiador.Name = "txt_nombre_radiador"
        Me.txt_nombre_radiador.Size = New System.Drawing.Size(240, 23)
        Me.txt_nombre_radiador.TabIndex = 1
        Me.txt_nombre_radiador.Text = ""
        '
        'btn_Aceptar
        '
        Me.btn_Aceptar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_Aceptar.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Aceptar.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.btn_Aceptar.Location = New System.Drawing.Point(208, 120)
        Me.btn_Aceptar.Name = "btn_Aceptar"
        Me.btn_Aceptar.Size = New System.Drawing.Size(100, 24)
        Me.btn_Aceptar.TabIndex = 2
        Me.btn_Aceptar.Text = "&Aceptar"
        '
        'btn_cancelar
        '
        Me.btn_cancelar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_cancelar.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_cancelar.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.btn_cancelar.Location = New System.Drawing.Point(324, 120)
        Me.btn_cancelar.Name = "btn_cancelar"
        Me.btn_cancelar.Size = New System.Drawing.Size(100, 24)
        Me.btn_cancelar.TabIndex = 3
        Me.btn_cancelar.Text = "&Cancelar"
        '
        'Form_engadir_radiador
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(440, 150)
        Me.Controls.Add(Me.btn_cancelar)
        Me.Controls.Add(Me.btn_Aceptar)
        Me.Controls.Add(Me.gbx_datos_radiador)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(448, 184)
        Me.Name = "Form_engadir_radiador"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Radiador Novo"
        Me.Controls.SetChildIndex(Me.gbx_datos_radiador, 0)
        Me.Controls.SetChildIndex(Me.btn_Aceptar, 0)
        Me.Controls.SetChildIndex(Me.btn_cancelar, 0)
        Me.gbx_datos_radiador.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
