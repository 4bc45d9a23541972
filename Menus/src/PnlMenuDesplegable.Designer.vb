Imports Idiomas

Partial Class PnlMenuDesplegable
    Inherits System.Windows.Forms.Panel

    'UserControl reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        
        If disposing Then
            
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Lbl_titulo As System.Windows.Forms.Label

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(PnlMenuDesplegable))
        Me.Lbl_titulo = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'Lbl_titulo
        '
        Me.Lbl_titulo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_titulo.Location = New System.Drawing.Point(0, 0)
        Me.Lbl_titulo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lbl_titulo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_titulo.Image = System.Drawing.Image.FromStream(IdiomasUtilidades.Get_Stream_Recurso_Incrustado("Pnl_abrir_galberel.png"))
        Me.Lbl_titulo.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Lbl_titulo.Location = New System.Drawing.Point(0, 0)
        Me.Lbl_titulo.Name = "Lbl_titulo"
        Me.Lbl_titulo.Size = New System.Drawing.Size(178, 24)
        Me.Lbl_titulo.TabIndex = 0
        Me.Lbl_titulo.Text = "Titulo"
        Me.Lbl_titulo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PnlMenuDesplegable
        '
        Me.Controls.Add(Me.Lbl_titulo)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "PnlMenuDesplegable"
        Me.Size = New System.Drawing.Size(178, 352)
        Me.ResumeLayout(False)

    End Sub

End Class
