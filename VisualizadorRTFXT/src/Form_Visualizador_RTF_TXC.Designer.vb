Partial Class Form_Visualizador_RTF_TXC
    Inherits System.Windows.Forms.Form

    'La methode substitue dispose du parent pour nettoyer la liste des composants.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents imageList1 As System.Windows.Forms.ImageList
    Friend WithEvents TxStatusBar1 As TXTextControl.StatusBar
    Friend WithEvents toolBar1 As System.Windows.Forms.ToolBar
    Friend WithEvents btn_new As System.Windows.Forms.ToolBarButton
    Friend WithEvents btn_open As System.Windows.Forms.ToolBarButton
    Friend WithEvents btn_save As System.Windows.Forms.ToolBarButton
    Friend WithEvents sep1 As System.Windows.Forms.ToolBarButton
    Friend WithEvents btn_preview As System.Windows.Forms.ToolBarButton
    Friend WithEvents btn_print As System.Windows.Forms.ToolBarButton
    Friend WithEvents sep2 As System.Windows.Forms.ToolBarButton
    Friend WithEvents btn_cut As System.Windows.Forms.ToolBarButton
    Friend WithEvents btn_copy As System.Windows.Forms.ToolBarButton
    Friend WithEvents btn_paste As System.Windows.Forms.ToolBarButton
    Friend WithEvents sep3 As System.Windows.Forms.ToolBarButton
    Friend WithEvents btn_undo As System.Windows.Forms.ToolBarButton
    Friend WithEvents btn_redo As System.Windows.Forms.ToolBarButton
    Friend WithEvents btn_find As System.Windows.Forms.ToolBarButton
    Friend WithEvents sep4 As System.Windows.Forms.ToolBarButton
    Friend WithEvents btn_hf_properties As System.Windows.Forms.ToolBarButton
    Friend WithEvents btn_hf_switch As System.Windows.Forms.ToolBarButton
    Friend WithEvents btn_hf_firstpage As System.Windows.Forms.ToolBarButton
    Friend WithEvents btn_hf_default As System.Windows.Forms.ToolBarButton
    Friend WithEvents TxButtonBar1 As TXTextControl.ButtonBar

#Region "Initialisation de composant"

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_Visualizador_RTF_TXC))
        Me.imageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.TxStatusBar1 = New TXTextControl.StatusBar()
        Me.toolBar1 = New System.Windows.Forms.ToolBar()
        Me.btn_new = New System.Windows.Forms.ToolBarButton()
        Me.btn_open = New System.Windows.Forms.ToolBarButton()
        Me.btn_save = New System.Windows.Forms.ToolBarButton()
        Me.sep1 = New System.Windows.Forms.ToolBarButton()
        Me.btn_preview = New System.Windows.Forms.ToolBarButton()
        Me.btn_print = New System.Windows.Forms.ToolBarButton()
        Me.sep2 = New System.Windows.Forms.ToolBarButton()
        Me.btn_cut = New System.Windows.Forms.ToolBarButton()
        Me.btn_copy = New System.Windows.Forms.ToolBarButton()
        Me.btn_paste = New System.Windows.Forms.ToolBarButton()
        Me.sep3 = New System.Windows.Forms.ToolBarButton()
        Me.btn_undo = New System.Windows.Forms.ToolBarButton()
        Me.btn_redo = New System.Windows.Forms.ToolBarButton()
        Me.btn_find = New System.Windows.Forms.ToolBarButton()
        Me.sep4 = New System.Windows.Forms.ToolBarButton()
        Me.btn_hf_properties = New System.Windows.Forms.ToolBarButton()
        Me.btn_hf_switch = New System.Windows.Forms.ToolBarButton()
        Me.btn_hf_firstpage = New System.Windows.Forms.ToolBarButton()
        Me.btn_hf_default = New System.Windows.Forms.ToolBarButton()
        Me.TxButtonBar1 = New TXTextControl.ButtonBar()
        Me.SuspendLayout()
        '
        'imageList1
        '
        Me.imageList1.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.imageList1.ImageSize = New System.Drawing.Size(16, 16)
        Me.imageList1.ImageStream = CType(resources.GetObject("imageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imageList1.TransparentColor = System.Drawing.Color.White
        '
        'TxStatusBar1
        '
        Me.TxStatusBar1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TxStatusBar1.Location = New System.Drawing.Point(0, 537)
        Me.TxStatusBar1.Name = "TxStatusBar1"
        Me.TxStatusBar1.Size = New System.Drawing.Size(825, 19)
        Me.TxStatusBar1.TabIndex = 6
        '
        'toolBar1
        '
        Me.toolBar1.Appearance = System.Windows.Forms.ToolBarAppearance.Flat
        Me.toolBar1.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.btn_new, Me.btn_open, Me.btn_save, Me.sep1, Me.btn_preview, Me.btn_print, Me.sep2, Me.btn_cut, Me.btn_copy, Me.btn_paste, Me.sep3, Me.btn_undo, Me.btn_redo, Me.btn_find, Me.sep4, Me.btn_hf_properties, Me.btn_hf_switch, Me.btn_hf_firstpage, Me.btn_hf_default})
        Me.toolBar1.DropDownArrows = True
        Me.toolBar1.ImageList = Me.imageList1
        Me.toolBar1.Location = New System.Drawing.Point(0, 0)
        Me.toolBar1.Name = "toolBar1"
        Me.toolBar1.ShowToolTips = True
        Me.toolBar1.Size = New System.Drawing.Size(825, 28)
        Me.toolBar1.TabIndex = 351
        '
        'btn_new
        '
        Me.btn_new.ImageIndex = 0
        '
        'btn_open
        '
        Me.btn_open.ImageIndex = 1
        '
        'btn_save
        '
        Me.btn_save.ImageIndex = 2
        '
        'sep1
        '
        Me.sep1.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'btn_preview
        '
        Me.btn_preview.ImageIndex = 3
        '
        'btn_print
        '
        Me.btn_print.ImageIndex = 4
        '
        'sep2
        '
        Me.sep2.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'btn_cut
        '
        Me.btn_cut.ImageIndex = 5
        '
        'btn_copy
        '
        Me.btn_copy.ImageIndex = 6
        '
        'btn_paste
        '
        Me.btn_paste.ImageIndex = 7
        '
        'sep3
        '
        Me.sep3.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'btn_undo
        '
        Me.btn_undo.ImageIndex = 8
        '
        'btn_redo
        '
        Me.btn_redo.ImageIndex = 9
        '
        'btn_find
        '
        Me.btn_find.ImageIndex = 10
        '
        'sep4
        '
        Me.sep4.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'btn_hf_properties
        '
        Me.btn_hf_properties.ImageIndex = 11
        '
        'btn_hf_switch
        '
        Me.btn_hf_switch.ImageIndex = 12
        '
        'btn_hf_firstpage
        '
        Me.btn_hf_firstpage.ImageIndex = 13
        '
        'btn_hf_default
        '
        Me.btn_hf_default.ImageIndex = 14
        '
        'TxButtonBar1
        '
        Me.TxButtonBar1.Dock = System.Windows.Forms.DockStyle.Top
        Me.TxButtonBar1.Location = New System.Drawing.Point(0, 28)
        Me.TxButtonBar1.Name = "TxButtonBar1"
        Me.TxButtonBar1.Size = New System.Drawing.Size(825, 28)
        Me.TxButtonBar1.TabIndex = 352
        Me.TxButtonBar1.Text = "TxButtonBar1"
        '
        'Form_Visualizador_RTF_TXC
        '
        Me.AllowDrop = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(825, 556)
        Me.Controls.Add(Me.TxButtonBar1)
        Me.Controls.Add(Me.toolBar1)
        Me.Controls.Add(Me.TxStatusBar1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.Name = "Form_Visualizador_RTF_TXC"
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
