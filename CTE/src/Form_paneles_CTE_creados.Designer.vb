<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_paneles_CTE_creados
    Inherits formulario_resx.form_resx

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents lb_titulo_condiciones_generales As System.Windows.Forms.Label

    Friend WithEvents Panel_he4_condicones_generales As System.Windows.Forms.Panel
    Friend WithEvents lb_condiciones_generales As System.Windows.Forms.Label
    Friend WithEvents RichTextBox_condiciones_generales As System.Windows.Forms.RichTextBox
    Friend WithEvents Panel_he4_componentes_instalacion As System.Windows.Forms.Panel
    Friend WithEvents RichTextBox_componentes_instalacion As System.Windows.Forms.RichTextBox
    Friend WithEvents lb_componentes_instalacion As System.Windows.Forms.Label
    Friend WithEvents lb_titulo_componentes_instalacion As System.Windows.Forms.Label
    'Requerido por el Diseñador de Windows Forms
    'Puede modificarse utilizando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_paneles_CTE_creados))
        Me.Panel_he4_condicones_generales = New System.Windows.Forms.Panel()
        Me.RichTextBox_condiciones_generales = New System.Windows.Forms.RichTextBox()
        Me.lb_condiciones_generales = New System.Windows.Forms.Label()
        Me.lb_titulo_condiciones_generales = New System.Windows.Forms.Label()
        Me.Panel_he4_componentes_instalacion = New System.Windows.Forms.Panel()
        Me.RichTextBox_componentes_instalacion = New System.Windows.Forms.RichTextBox()
        Me.lb_componentes_instalacion = New System.Windows.Forms.Label()
        Me.lb_titulo_componentes_instalacion = New System.Windows.Forms.Label()
        Me.Panel_he4_condicones_generales.SuspendLayout()
        Me.Panel_he4_componentes_instalacion.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel_he4_condicones_generales
        '
        Me.Panel_he4_condicones_generales.Controls.Add(Me.RichTextBox_condiciones_generales)
        Me.Panel_he4_condicones_generales.Controls.Add(Me.lb_condiciones_generales)
        Me.Panel_he4_condicones_generales.Controls.Add(Me.lb_titulo_condiciones_generales)
        Me.Panel_he4_condicones_generales.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel_he4_condicones_generales.Location = New System.Drawing.Point(8, 16)
        Me.Panel_he4_condicones_generales.Name = "Panel_he4_condicones_generales"
        Me.Panel_he4_condicones_generales.Size = New System.Drawing.Size(808, 524)
        Me.Panel_he4_condicones_generales.TabIndex = 0
        Me.Panel_he4_condicones_generales.Visible = False
        '
        'RichTextBox_condiciones_generales
        '
        Me.RichTextBox_condiciones_generales.Location = New System.Drawing.Point(32, 80)
        Me.RichTextBox_condiciones_generales.Name = "RichTextBox_condiciones_generales"
        Me.RichTextBox_condiciones_generales.Size = New System.Drawing.Size(672, 328)
        Me.RichTextBox_condiciones_generales.TabIndex = 2
        Me.RichTextBox_condiciones_generales.Text = ""
        '
        'lb_condiciones_generales
        '
        Me.lb_condiciones_generales.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_condiciones_generales.Location = New System.Drawing.Point(32, 48)
        Me.lb_condiciones_generales.Name = "lb_condiciones_generales"
        Me.lb_condiciones_generales.Size = New System.Drawing.Size(336, 23)
        Me.lb_condiciones_generales.TabIndex = 1
        Me.lb_condiciones_generales.Text = "Condiciones generales de la instalación"
        '
        'lb_titulo_condiciones_generales
        '
        Me.lb_titulo_condiciones_generales.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_titulo_condiciones_generales.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_titulo_condiciones_generales.Location = New System.Drawing.Point(12, 8)
        Me.lb_titulo_condiciones_generales.Name = "lb_titulo_condiciones_generales"
        Me.lb_titulo_condiciones_generales.Size = New System.Drawing.Size(780, 28)
        Me.lb_titulo_condiciones_generales.TabIndex = 0
        Me.lb_titulo_condiciones_generales.Text = "Sección HE 1. Contribución solar mínima de agua caliente sanitaria"
        Me.lb_titulo_condiciones_generales.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel_he4_componentes_instalacion
        '
        Me.Panel_he4_componentes_instalacion.Controls.Add(Me.RichTextBox_componentes_instalacion)
        Me.Panel_he4_componentes_instalacion.Controls.Add(Me.lb_componentes_instalacion)
        Me.Panel_he4_componentes_instalacion.Controls.Add(Me.lb_titulo_componentes_instalacion)
        Me.Panel_he4_componentes_instalacion.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel_he4_componentes_instalacion.Location = New System.Drawing.Point(12, 120)
        Me.Panel_he4_componentes_instalacion.Name = "Panel_he4_componentes_instalacion"
        Me.Panel_he4_componentes_instalacion.Size = New System.Drawing.Size(808, 524)
        Me.Panel_he4_componentes_instalacion.TabIndex = 1
        Me.Panel_he4_componentes_instalacion.Visible = False
        '
        'RichTextBox_componentes_instalacion
        '
        Me.RichTextBox_componentes_instalacion.AcceptsTab = True
        Me.RichTextBox_componentes_instalacion.Location = New System.Drawing.Point(32, 80)
        Me.RichTextBox_componentes_instalacion.Name = "RichTextBox_componentes_instalacion"
        Me.RichTextBox_componentes_instalacion.Size = New System.Drawing.Size(672, 328)
        Me.RichTextBox_componentes_instalacion.TabIndex = 2
        Me.RichTextBox_componentes_instalacion.Text = ""
        '
        'lb_componentes_instalacion
        '
        Me.lb_componentes_instalacion.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_componentes_instalacion.Location = New System.Drawing.Point(32, 48)
        Me.lb_componentes_instalacion.Name = "lb_componentes_instalacion"
        Me.lb_componentes_instalacion.Size = New System.Drawing.Size(336, 23)
        Me.lb_componentes_instalacion.TabIndex = 1
        Me.lb_componentes_instalacion.Text = "Condiciones generales de la instalación"
        '
        'lb_titulo_componentes_instalacion
        '
        Me.lb_titulo_componentes_instalacion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_titulo_componentes_instalacion.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_titulo_componentes_instalacion.Location = New System.Drawing.Point(12, 8)
        Me.lb_titulo_componentes_instalacion.Name = "lb_titulo_componentes_instalacion"
        Me.lb_titulo_componentes_instalacion.Size = New System.Drawing.Size(780, 28)
        Me.lb_titulo_componentes_instalacion.TabIndex = 0
        Me.lb_titulo_componentes_instalacion.Text = "Sección HE 1. Contribución solar mínima de agua caliente sanitaria"
        Me.lb_titulo_componentes_instalacion.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Form_paneles_CTE_creados
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(833, 632)
        Me.Controls.Add(Me.Panel_he4_componentes_instalacion)
        Me.Controls.Add(Me.Panel_he4_condicones_generales)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form_paneles_CTE_creados"
        Me.Text = "Form_paneles_CTE_creados"
        Me.Controls.SetChildIndex(Me.Panel_he4_condicones_generales, 0)
        Me.Controls.SetChildIndex(Me.Panel_he4_componentes_instalacion, 0)
        Me.Panel_he4_condicones_generales.ResumeLayout(False)
        Me.Panel_he4_componentes_instalacion.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
