Partial Class TextControl_01
    Inherits System.Windows.Forms.UserControl

#Region "Windows Form Designer generated code "

    'UserControl overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

#End Region

#Region "Componentes do menú desplegable"

    Friend WithEvents Archivo As System.Windows.Forms.ContextMenu

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.Archivo = New System.Windows.Forms.ContextMenu
        Me.MenuItem_cortar = New System.Windows.Forms.MenuItem
        Me.MenuItem_copiar = New System.Windows.Forms.MenuItem
        Me.MenuItem_pegar = New System.Windows.Forms.MenuItem
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.MenuItem_SeleccionarTodo = New System.Windows.Forms.MenuItem
        Me.TextControl = New TXTextControl.TextControl
        Me.SuspendLayout()
        '
        'Archivo
        '
        Me.Archivo.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem_cortar, Me.MenuItem_copiar, Me.MenuItem_pegar, Me.MenuItem1, Me.MenuItem_SeleccionarTodo})
        '
        'MenuItem_cortar
        '
        Me.MenuItem_cortar.Index = 0
        Me.MenuItem_cortar.Text = "Cortar"
        '
        'MenuItem_copiar
        '
        Me.MenuItem_copiar.Index = 1
        Me.MenuItem_copiar.Text = "Copiar"
        '
        'MenuItem_pegar
        '
        Me.MenuItem_pegar.Index = 2
        Me.MenuItem_pegar.Text = "Pegar"
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 3
        Me.MenuItem1.Text = "-"
        '
        'MenuItem_SeleccionarTodo
        '
        Me.MenuItem_SeleccionarTodo.Index = 4
        Me.MenuItem_SeleccionarTodo.Text = "Seleccionar Todo"
        '
        'TextControl
        '
        Me.TextControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextControl.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.TextControl.Location = New System.Drawing.Point(0, 0)
        Me.TextControl.Name = "TextControl"
        Me.TextControl.Size = New System.Drawing.Size(712, 472)
        Me.TextControl.TabIndex = 1
        '
        'TextControl_01
        '
        Me.Controls.Add(Me.TextControl)
        Me.Name = "TextControl_01"
        Me.Size = New System.Drawing.Size(712, 472)
        Me.ResumeLayout(False)

    End Sub
    '
    Friend WithEvents MenuItem_cortar As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem_copiar As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem_pegar As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem_SeleccionarTodo As System.Windows.Forms.MenuItem

#End Region

#Region "Componente de edición de textos con estilo"
    Public WithEvents TextControl As TXTextControl.TextControl

#End Region

End Class
