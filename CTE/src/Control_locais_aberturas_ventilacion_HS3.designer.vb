<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Control_locais_aberturas_ventilacion_HS3
    Inherits System.Windows.Forms.UserControl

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

    Friend WithEvents TransPanel_02 As controles.TransPanel
    Friend WithEvents Panel_01 As System.Windows.Forms.Panel
    Friend WithEvents Lkl_Eliminar As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_Engadir As System.Windows.Forms.LinkLabel
    Friend WithEvents Pnl_controis As System.Windows.Forms.Panel
    Friend WithEvents Lkl_02 As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_01 As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_05 As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_engadir_locais_existentes As System.Windows.Forms.LinkLabel
    Friend WithEvents Ckb_01 As System.Windows.Forms.CheckBox
    Friend WithEvents Ckb_02 As System.Windows.Forms.CheckBox
    Friend WithEvents Ckb_03 As System.Windows.Forms.CheckBox
    Friend WithEvents Ckb_04 As System.Windows.Forms.CheckBox
    Friend WithEvents Txt_01_01 As System.Windows.Forms.TextBox
    Friend WithEvents TPanel_01_01 As controles.TransPanel
    Friend WithEvents Txt_02_01 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_03_01 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_04_01 As System.Windows.Forms.TextBox
    Friend WithEvents Control_advertencia_01 As controles.control_advertencia
    Friend WithEvents TPanel_01_02 As controles.TransPanel
    Friend WithEvents Control_advertencia_02 As controles.control_advertencia
    Friend WithEvents Txt_04_02 As System.Windows.Forms.TextBox
    Friend WithEvents LinkLabel4 As System.Windows.Forms.LinkLabel
    Friend WithEvents Txt_03_02 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_02_02 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_01_02 As System.Windows.Forms.TextBox
    Friend WithEvents TPanel_01_03 As controles.TransPanel
    Friend WithEvents Control_advertencia_03 As controles.control_advertencia
    Friend WithEvents Txt_04_03 As System.Windows.Forms.TextBox
    Friend WithEvents LinkLabel8 As System.Windows.Forms.LinkLabel
    Friend WithEvents Txt_03_03 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_01_03 As System.Windows.Forms.TextBox
    Friend WithEvents TPanel_01_04 As controles.TransPanel
    Friend WithEvents Control_advertencia_04 As controles.control_advertencia
    Friend WithEvents Txt_04_04 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_03_04 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_01_04 As System.Windows.Forms.TextBox
    Friend WithEvents Lkl_07 As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_06_03 As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_08 As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_06_02 As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_06_01 As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_09 As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_11_02 As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_10_04 As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_10_03 As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_10_02 As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_11_01 As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_10_01 As System.Windows.Forms.LinkLabel

#Region " Código generado por el Diseñador de Windows Forms "

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Puede modificarse utilizando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Control_locais_aberturas_ventilacion_HS3))
        Me.Pnl_controis = New System.Windows.Forms.Panel()
        Me.Lkl_Eliminar = New System.Windows.Forms.LinkLabel()
        Me.Lkl_Engadir = New System.Windows.Forms.LinkLabel()
        Me.Panel_01 = New System.Windows.Forms.Panel()
        Me.Lkl_engadir_locais_existentes = New System.Windows.Forms.LinkLabel()
        Me.Lkl_02 = New System.Windows.Forms.LinkLabel()
        Me.Lkl_01 = New System.Windows.Forms.LinkLabel()
        Me.TransPanel_02 = New controles.TransPanel(Me.components)
        Me.TPanel_01_04 = New controles.TransPanel(Me.components)
        Me.Control_advertencia_04 = New controles.control_advertencia()
        Me.Txt_04_04 = New System.Windows.Forms.TextBox()
        Me.Lkl_11_02 = New System.Windows.Forms.LinkLabel()
        Me.Txt_03_04 = New System.Windows.Forms.TextBox()
        Me.Lkl_10_04 = New System.Windows.Forms.LinkLabel()
        Me.Txt_01_04 = New System.Windows.Forms.TextBox()
        Me.Lkl_06_03 = New System.Windows.Forms.LinkLabel()
        Me.TPanel_01_03 = New controles.TransPanel(Me.components)
        Me.Control_advertencia_03 = New controles.control_advertencia()
        Me.Txt_04_03 = New System.Windows.Forms.TextBox()
        Me.LinkLabel8 = New System.Windows.Forms.LinkLabel()
        Me.Txt_03_03 = New System.Windows.Forms.TextBox()
        Me.Lkl_10_03 = New System.Windows.Forms.LinkLabel()
        Me.Txt_01_03 = New System.Windows.Forms.TextBox()
        Me.Lkl_09 = New System.Windows.Forms.LinkLabel()
        Me.TPanel_01_02 = New controles.TransPanel(Me.components)
        Me.Control_advertencia_02 = New controles.control_advertencia()
        Me.Txt_04_02 = New System.Windows.Forms.TextBox()
        Me.LinkLabel4 = New System.Windows.Forms.LinkLabel()
        Me.Txt_03_02 = New System.Windows.Forms.TextBox()
        Me.Lkl_10_02 = New System.Windows.Forms.LinkLabel()
        Me.Txt_02_02 = New System.Windows.Forms.TextBox()
        Me.Lkl_08 = New System.Windows.Forms.LinkLabel()
        Me.Txt_01_02 = New System.Windows.Forms.TextBox()
        Me.Lkl_06_02 = New System.Windows.Forms.LinkLabel()
        Me.TPanel_01_01 = New controles.TransPanel(Me.components)
        Me.Control_advertencia_01 = New controles.control_advertencia()
        Me.Txt_04_01 = New System.Windows.Forms.TextBox()
        Me.Lkl_11_01 = New System.Windows.Forms.LinkLabel()
        Me.Txt_03_01 = New System.Windows.Forms.TextBox()
        Me.Lkl_10_01 = New System.Windows.Forms.LinkLabel()
        Me.Txt_02_01 = New System.Windows.Forms.TextBox()
        Me.Lkl_07 = New System.Windows.Forms.LinkLabel()
        Me.Txt_01_01 = New System.Windows.Forms.TextBox()
        Me.Lkl_06_01 = New System.Windows.Forms.LinkLabel()
        Me.Ckb_04 = New System.Windows.Forms.CheckBox()
        Me.Ckb_03 = New System.Windows.Forms.CheckBox()
        Me.Ckb_02 = New System.Windows.Forms.CheckBox()
        Me.Ckb_01 = New System.Windows.Forms.CheckBox()
        Me.Lkl_05 = New System.Windows.Forms.LinkLabel()
        Me.Panel_01.SuspendLayout()
        Me.TransPanel_02.SuspendLayout()
        Me.TPanel_01_04.SuspendLayout()
        Me.TPanel_01_03.SuspendLayout()
        Me.TPanel_01_02.SuspendLayout()
        Me.TPanel_01_01.SuspendLayout()
        Me.SuspendLayout()
        '
        'Pnl_controis
        '
        Me.Pnl_controis.AutoScroll = True
        Me.Pnl_controis.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pnl_controis.Location = New System.Drawing.Point(0, 46)
        Me.Pnl_controis.Name = "Pnl_controis"
        Me.Pnl_controis.Size = New System.Drawing.Size(390, 340)
        Me.Pnl_controis.TabIndex = 2
        '
        'Lkl_Eliminar
        '
        Me.Lkl_Eliminar.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_Eliminar.ForeColor = System.Drawing.Color.Black
        Me.Lkl_Eliminar.Image = CType(resources.GetObject("Lkl_Eliminar.Image"), System.Drawing.Image)
        Me.Lkl_Eliminar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lkl_Eliminar.LinkColor = System.Drawing.Color.Black
        Me.Lkl_Eliminar.Location = New System.Drawing.Point(304, 392)
        Me.Lkl_Eliminar.Name = "Lkl_Eliminar"
        Me.Lkl_Eliminar.Size = New System.Drawing.Size(72, 16)
        Me.Lkl_Eliminar.TabIndex = 82
        Me.Lkl_Eliminar.TabStop = True
        Me.Lkl_Eliminar.Text = "Eliminar"
        Me.Lkl_Eliminar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Lkl_Engadir
        '
        Me.Lkl_Engadir.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_Engadir.ForeColor = System.Drawing.Color.Black
        Me.Lkl_Engadir.Image = CType(resources.GetObject("Lkl_Engadir.Image"), System.Drawing.Image)
        Me.Lkl_Engadir.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lkl_Engadir.LinkColor = System.Drawing.Color.Black
        Me.Lkl_Engadir.Location = New System.Drawing.Point(232, 392)
        Me.Lkl_Engadir.Name = "Lkl_Engadir"
        Me.Lkl_Engadir.Size = New System.Drawing.Size(62, 16)
        Me.Lkl_Engadir.TabIndex = 81
        Me.Lkl_Engadir.TabStop = True
        Me.Lkl_Engadir.Text = "Añadir"
        Me.Lkl_Engadir.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_01
        '
        Me.Panel_01.BackColor = System.Drawing.Color.White
        Me.Panel_01.Controls.Add(Me.Lkl_engadir_locais_existentes)
        Me.Panel_01.Controls.Add(Me.Lkl_02)
        Me.Panel_01.Controls.Add(Me.Lkl_01)
        Me.Panel_01.Controls.Add(Me.Lkl_Engadir)
        Me.Panel_01.Controls.Add(Me.Pnl_controis)
        Me.Panel_01.Controls.Add(Me.Lkl_Eliminar)
        Me.Panel_01.Location = New System.Drawing.Point(0, 0)
        Me.Panel_01.Name = "Panel_01"
        Me.Panel_01.Size = New System.Drawing.Size(390, 420)
        Me.Panel_01.TabIndex = 99
        '
        'Lkl_engadir_locais_existentes
        '
        Me.Lkl_engadir_locais_existentes.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_engadir_locais_existentes.ForeColor = System.Drawing.Color.Black
        Me.Lkl_engadir_locais_existentes.Image = CType(resources.GetObject("Lkl_engadir_locais_existentes.Image"), System.Drawing.Image)
        Me.Lkl_engadir_locais_existentes.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lkl_engadir_locais_existentes.LinkColor = System.Drawing.Color.Black
        Me.Lkl_engadir_locais_existentes.Location = New System.Drawing.Point(4, 392)
        Me.Lkl_engadir_locais_existentes.Name = "Lkl_engadir_locais_existentes"
        Me.Lkl_engadir_locais_existentes.Size = New System.Drawing.Size(166, 16)
        Me.Lkl_engadir_locais_existentes.TabIndex = 103
        Me.Lkl_engadir_locais_existentes.TabStop = True
        Me.Lkl_engadir_locais_existentes.Text = "Añadir locales existentes"
        Me.Lkl_engadir_locais_existentes.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Lkl_02
        '
        Me.Lkl_02.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lkl_02.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Lkl_02.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.Lkl_02.LinkColor = System.Drawing.Color.Black
        Me.Lkl_02.Location = New System.Drawing.Point(152, 0)
        Me.Lkl_02.Name = "Lkl_02"
        Me.Lkl_02.Size = New System.Drawing.Size(192, 40)
        Me.Lkl_02.TabIndex = 101
        Me.Lkl_02.Text = "Uso del local:"
        Me.Lkl_02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lkl_01
        '
        Me.Lkl_01.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lkl_01.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Lkl_01.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.Lkl_01.LinkColor = System.Drawing.Color.Black
        Me.Lkl_01.Location = New System.Drawing.Point(0, 0)
        Me.Lkl_01.Name = "Lkl_01"
        Me.Lkl_01.Size = New System.Drawing.Size(153, 40)
        Me.Lkl_01.TabIndex = 100
        Me.Lkl_01.Text = "Nombre local"
        Me.Lkl_01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TransPanel_02
        '
        Me.TransPanel_02.Alto_fijo = 418
        Me.TransPanel_02.Ancho_fijo = 396
        Me.TransPanel_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TransPanel_02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TransPanel_02.Controls.Add(Me.TPanel_01_04)
        Me.TransPanel_02.Controls.Add(Me.TPanel_01_03)
        Me.TransPanel_02.Controls.Add(Me.TPanel_01_02)
        Me.TransPanel_02.Controls.Add(Me.TPanel_01_01)
        Me.TransPanel_02.Controls.Add(Me.Ckb_04)
        Me.TransPanel_02.Controls.Add(Me.Ckb_03)
        Me.TransPanel_02.Controls.Add(Me.Ckb_02)
        Me.TransPanel_02.Controls.Add(Me.Ckb_01)
        Me.TransPanel_02.Controls.Add(Me.Lkl_05)
        Me.TransPanel_02.DATO10 = Nothing
        Me.TransPanel_02.DATO11 = Nothing
        Me.TransPanel_02.DATO11a = Nothing
        Me.TransPanel_02.DATO12 = Nothing
        Me.TransPanel_02.DATO3 = Nothing
        Me.TransPanel_02.DATO8 = Nothing
        Me.TransPanel_02.DATO9 = Nothing
        Me.TransPanel_02.Location = New System.Drawing.Point(396, 0)
        Me.TransPanel_02.Name = "TransPanel_02"
        Me.TransPanel_02.Size = New System.Drawing.Size(396, 418)
        Me.TransPanel_02.TabIndex = 100
        Me.TransPanel_02.Visible = False
        '
        'TPanel_01_04
        '
        Me.TPanel_01_04.Alto_fijo = 78
        Me.TPanel_01_04.Ancho_fijo = 372
        Me.TPanel_01_04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TPanel_01_04.Controls.Add(Me.Control_advertencia_04)
        Me.TPanel_01_04.Controls.Add(Me.Txt_04_04)
        Me.TPanel_01_04.Controls.Add(Me.Lkl_11_02)
        Me.TPanel_01_04.Controls.Add(Me.Txt_03_04)
        Me.TPanel_01_04.Controls.Add(Me.Lkl_10_04)
        Me.TPanel_01_04.Controls.Add(Me.Txt_01_04)
        Me.TPanel_01_04.Controls.Add(Me.Lkl_06_03)
        Me.TPanel_01_04.DATO10 = Nothing
        Me.TPanel_01_04.DATO11 = Nothing
        Me.TPanel_01_04.DATO11a = Nothing
        Me.TPanel_01_04.DATO12 = Nothing
        Me.TPanel_01_04.DATO3 = Nothing
        Me.TPanel_01_04.DATO8 = Nothing
        Me.TPanel_01_04.DATO9 = Nothing
        Me.TPanel_01_04.Location = New System.Drawing.Point(20, 336)
        Me.TPanel_01_04.Name = "TPanel_01_04"
        Me.TPanel_01_04.Size = New System.Drawing.Size(372, 78)
        Me.TPanel_01_04.TabIndex = 119
        Me.TPanel_01_04.Visible = False
        '
        'Control_advertencia_04
        '
        Me.Control_advertencia_04.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_04.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_04.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_04.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_advertencia_04.Location = New System.Drawing.Point(344, 50)
        Me.Control_advertencia_04.mensaxe = "ADVERTENCIA: ""El área del proyecto tiene que ser superior a la calculada según e" & _
            "l HS3"""
        Me.Control_advertencia_04.Name = "Control_advertencia_04"
        Me.Control_advertencia_04.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_04.TabIndex = 111
        Me.Control_advertencia_04.Visible = False
        '
        'Txt_04_04
        '
        Me.Txt_04_04.AutoSize = False
        Me.Txt_04_04.BackColor = System.Drawing.Color.White
        Me.Txt_04_04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_04_04.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_04_04.Location = New System.Drawing.Point(220, 52)
        Me.Txt_04_04.Name = "Txt_04_04"
        Me.Txt_04_04.Size = New System.Drawing.Size(120, 20)
        Me.Txt_04_04.TabIndex = 110
        Me.Txt_04_04.Text = ""
        Me.Txt_04_04.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lkl_11_02
        '
        Me.Lkl_11_02.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_11_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lkl_11_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_11_02.LinkArea = New System.Windows.Forms.LinkArea(0, 38)
        Me.Lkl_11_02.LinkColor = System.Drawing.Color.Black
        Me.Lkl_11_02.Location = New System.Drawing.Point(4, 52)
        Me.Lkl_11_02.Name = "Lkl_11_02"
        Me.Lkl_11_02.Size = New System.Drawing.Size(216, 20)
        Me.Lkl_11_02.TabIndex = 109
        Me.Lkl_11_02.TabStop = True
        Me.Lkl_11_02.Text = "Área efectiva total de proyecto (cm²):"
        '
        'Txt_03_04
        '
        Me.Txt_03_04.AutoSize = False
        Me.Txt_03_04.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Txt_03_04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_03_04.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_03_04.Location = New System.Drawing.Point(220, 28)
        Me.Txt_03_04.Name = "Txt_03_04"
        Me.Txt_03_04.ReadOnly = True
        Me.Txt_03_04.Size = New System.Drawing.Size(120, 20)
        Me.Txt_03_04.TabIndex = 108
        Me.Txt_03_04.Text = ""
        Me.Txt_03_04.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lkl_10_04
        '
        Me.Lkl_10_04.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_10_04.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lkl_10_04.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_10_04.LinkArea = New System.Windows.Forms.LinkArea(0, 36)
        Me.Lkl_10_04.LinkColor = System.Drawing.Color.Black
        Me.Lkl_10_04.Location = New System.Drawing.Point(4, 28)
        Me.Lkl_10_04.Name = "Lkl_10_04"
        Me.Lkl_10_04.Size = New System.Drawing.Size(216, 20)
        Me.Lkl_10_04.TabIndex = 107
        Me.Lkl_10_04.TabStop = True
        Me.Lkl_10_04.Text = "Área efectiva total según HS3 (cm²):"
        '
        'Txt_01_04
        '
        Me.Txt_01_04.AutoSize = False
        Me.Txt_01_04.BackColor = System.Drawing.Color.White
        Me.Txt_01_04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_01_04.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_01_04.Location = New System.Drawing.Point(64, 4)
        Me.Txt_01_04.Name = "Txt_01_04"
        Me.Txt_01_04.Size = New System.Drawing.Size(110, 20)
        Me.Txt_01_04.TabIndex = 104
        Me.Txt_01_04.Text = ""
        Me.Txt_01_04.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lkl_06_03
        '
        Me.Lkl_06_03.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_06_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lkl_06_03.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_06_03.LinkArea = New System.Windows.Forms.LinkArea(0, 9)
        Me.Lkl_06_03.LinkColor = System.Drawing.Color.Black
        Me.Lkl_06_03.Location = New System.Drawing.Point(4, 4)
        Me.Lkl_06_03.Name = "Lkl_06_03"
        Me.Lkl_06_03.Size = New System.Drawing.Size(60, 20)
        Me.Lkl_06_03.TabIndex = 103
        Me.Lkl_06_03.TabStop = True
        Me.Lkl_06_03.Text = "Qv (l/s):"
        '
        'TPanel_01_03
        '
        Me.TPanel_01_03.Alto_fijo = 78
        Me.TPanel_01_03.Ancho_fijo = 372
        Me.TPanel_01_03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TPanel_01_03.Controls.Add(Me.Control_advertencia_03)
        Me.TPanel_01_03.Controls.Add(Me.Txt_04_03)
        Me.TPanel_01_03.Controls.Add(Me.LinkLabel8)
        Me.TPanel_01_03.Controls.Add(Me.Txt_03_03)
        Me.TPanel_01_03.Controls.Add(Me.Lkl_10_03)
        Me.TPanel_01_03.Controls.Add(Me.Txt_01_03)
        Me.TPanel_01_03.Controls.Add(Me.Lkl_09)
        Me.TPanel_01_03.DATO10 = Nothing
        Me.TPanel_01_03.DATO11 = Nothing
        Me.TPanel_01_03.DATO11a = Nothing
        Me.TPanel_01_03.DATO12 = Nothing
        Me.TPanel_01_03.DATO3 = Nothing
        Me.TPanel_01_03.DATO8 = Nothing
        Me.TPanel_01_03.DATO9 = Nothing
        Me.TPanel_01_03.Location = New System.Drawing.Point(20, 240)
        Me.TPanel_01_03.Name = "TPanel_01_03"
        Me.TPanel_01_03.Size = New System.Drawing.Size(372, 78)
        Me.TPanel_01_03.TabIndex = 118
        Me.TPanel_01_03.Visible = False
        '
        'Control_advertencia_03
        '
        Me.Control_advertencia_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_03.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_advertencia_03.Location = New System.Drawing.Point(344, 50)
        Me.Control_advertencia_03.mensaxe = "ADVERTENCIA: ""El área del proyecto tiene que ser superior a la calculada según e" & _
            "l HS3"""
        Me.Control_advertencia_03.Name = "Control_advertencia_03"
        Me.Control_advertencia_03.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_03.TabIndex = 111
        Me.Control_advertencia_03.Visible = False
        '
        'Txt_04_03
        '
        Me.Txt_04_03.AutoSize = False
        Me.Txt_04_03.BackColor = System.Drawing.Color.White
        Me.Txt_04_03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_04_03.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_04_03.Location = New System.Drawing.Point(220, 52)
        Me.Txt_04_03.Name = "Txt_04_03"
        Me.Txt_04_03.Size = New System.Drawing.Size(120, 20)
        Me.Txt_04_03.TabIndex = 110
        Me.Txt_04_03.Text = ""
        Me.Txt_04_03.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LinkLabel8
        '
        Me.LinkLabel8.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.LinkLabel8.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.LinkLabel8.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel8.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.LinkLabel8.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel8.Location = New System.Drawing.Point(4, 52)
        Me.LinkLabel8.Name = "LinkLabel8"
        Me.LinkLabel8.Size = New System.Drawing.Size(216, 20)
        Me.LinkLabel8.TabIndex = 109
        Me.LinkLabel8.Text = "Área efectiva total de proyecto (cm²):"
        '
        'Txt_03_03
        '
        Me.Txt_03_03.AutoSize = False
        Me.Txt_03_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Txt_03_03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_03_03.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_03_03.Location = New System.Drawing.Point(220, 28)
        Me.Txt_03_03.Name = "Txt_03_03"
        Me.Txt_03_03.ReadOnly = True
        Me.Txt_03_03.Size = New System.Drawing.Size(120, 20)
        Me.Txt_03_03.TabIndex = 108
        Me.Txt_03_03.Text = ""
        Me.Txt_03_03.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lkl_10_03
        '
        Me.Lkl_10_03.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_10_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lkl_10_03.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_10_03.LinkArea = New System.Windows.Forms.LinkArea(0, 36)
        Me.Lkl_10_03.LinkColor = System.Drawing.Color.Black
        Me.Lkl_10_03.Location = New System.Drawing.Point(4, 28)
        Me.Lkl_10_03.Name = "Lkl_10_03"
        Me.Lkl_10_03.Size = New System.Drawing.Size(216, 20)
        Me.Lkl_10_03.TabIndex = 107
        Me.Lkl_10_03.TabStop = True
        Me.Lkl_10_03.Text = "Área efectiva total según HS3 (cm²):"
        '
        'Txt_01_03
        '
        Me.Txt_01_03.AutoSize = False
        Me.Txt_01_03.BackColor = System.Drawing.Color.White
        Me.Txt_01_03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_01_03.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_01_03.Location = New System.Drawing.Point(64, 4)
        Me.Txt_01_03.Name = "Txt_01_03"
        Me.Txt_01_03.Size = New System.Drawing.Size(110, 20)
        Me.Txt_01_03.TabIndex = 104
        Me.Txt_01_03.Text = ""
        Me.Txt_01_03.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lkl_09
        '
        Me.Lkl_09.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_09.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lkl_09.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_09.LinkArea = New System.Windows.Forms.LinkArea(0, 10)
        Me.Lkl_09.LinkColor = System.Drawing.Color.Black
        Me.Lkl_09.Location = New System.Drawing.Point(4, 4)
        Me.Lkl_09.Name = "Lkl_09"
        Me.Lkl_09.Size = New System.Drawing.Size(60, 20)
        Me.Lkl_09.TabIndex = 103
        Me.Lkl_09.TabStop = True
        Me.Lkl_09.Text = "Qvp (l/s):"
        '
        'TPanel_01_02
        '
        Me.TPanel_01_02.Alto_fijo = 78
        Me.TPanel_01_02.Ancho_fijo = 372
        Me.TPanel_01_02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TPanel_01_02.Controls.Add(Me.Control_advertencia_02)
        Me.TPanel_01_02.Controls.Add(Me.Txt_04_02)
        Me.TPanel_01_02.Controls.Add(Me.LinkLabel4)
        Me.TPanel_01_02.Controls.Add(Me.Txt_03_02)
        Me.TPanel_01_02.Controls.Add(Me.Lkl_10_02)
        Me.TPanel_01_02.Controls.Add(Me.Txt_02_02)
        Me.TPanel_01_02.Controls.Add(Me.Lkl_08)
        Me.TPanel_01_02.Controls.Add(Me.Txt_01_02)
        Me.TPanel_01_02.Controls.Add(Me.Lkl_06_02)
        Me.TPanel_01_02.DATO10 = Nothing
        Me.TPanel_01_02.DATO11 = Nothing
        Me.TPanel_01_02.DATO11a = Nothing
        Me.TPanel_01_02.DATO12 = Nothing
        Me.TPanel_01_02.DATO3 = Nothing
        Me.TPanel_01_02.DATO8 = Nothing
        Me.TPanel_01_02.DATO9 = Nothing
        Me.TPanel_01_02.Location = New System.Drawing.Point(20, 140)
        Me.TPanel_01_02.Name = "TPanel_01_02"
        Me.TPanel_01_02.Size = New System.Drawing.Size(372, 78)
        Me.TPanel_01_02.TabIndex = 117
        Me.TPanel_01_02.Visible = False
        '
        'Control_advertencia_02
        '
        Me.Control_advertencia_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_02.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_advertencia_02.Location = New System.Drawing.Point(344, 50)
        Me.Control_advertencia_02.mensaxe = "ADVERTENCIA: ""El área del proyecto tiene que ser superior a la calculada según e" & _
            "l HS3"""
        Me.Control_advertencia_02.Name = "Control_advertencia_02"
        Me.Control_advertencia_02.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_02.TabIndex = 111
        Me.Control_advertencia_02.Visible = False
        '
        'Txt_04_02
        '
        Me.Txt_04_02.AutoSize = False
        Me.Txt_04_02.BackColor = System.Drawing.Color.White
        Me.Txt_04_02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_04_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_04_02.Location = New System.Drawing.Point(220, 52)
        Me.Txt_04_02.Name = "Txt_04_02"
        Me.Txt_04_02.Size = New System.Drawing.Size(120, 20)
        Me.Txt_04_02.TabIndex = 110
        Me.Txt_04_02.Text = ""
        Me.Txt_04_02.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LinkLabel4
        '
        Me.LinkLabel4.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.LinkLabel4.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.LinkLabel4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel4.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.LinkLabel4.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel4.Location = New System.Drawing.Point(4, 52)
        Me.LinkLabel4.Name = "LinkLabel4"
        Me.LinkLabel4.Size = New System.Drawing.Size(216, 20)
        Me.LinkLabel4.TabIndex = 109
        Me.LinkLabel4.Text = "Área efectiva total de proyecto (cm²):"
        '
        'Txt_03_02
        '
        Me.Txt_03_02.AutoSize = False
        Me.Txt_03_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Txt_03_02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_03_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_03_02.Location = New System.Drawing.Point(220, 28)
        Me.Txt_03_02.Name = "Txt_03_02"
        Me.Txt_03_02.ReadOnly = True
        Me.Txt_03_02.Size = New System.Drawing.Size(120, 20)
        Me.Txt_03_02.TabIndex = 108
        Me.Txt_03_02.Text = ""
        Me.Txt_03_02.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lkl_10_02
        '
        Me.Lkl_10_02.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_10_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lkl_10_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_10_02.LinkArea = New System.Windows.Forms.LinkArea(0, 36)
        Me.Lkl_10_02.LinkColor = System.Drawing.Color.Black
        Me.Lkl_10_02.Location = New System.Drawing.Point(4, 28)
        Me.Lkl_10_02.Name = "Lkl_10_02"
        Me.Lkl_10_02.Size = New System.Drawing.Size(216, 20)
        Me.Lkl_10_02.TabIndex = 107
        Me.Lkl_10_02.TabStop = True
        Me.Lkl_10_02.Text = "Área efectiva total según HS3 (cm²):"
        '
        'Txt_02_02
        '
        Me.Txt_02_02.AutoSize = False
        Me.Txt_02_02.BackColor = System.Drawing.Color.White
        Me.Txt_02_02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_02_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_02_02.Location = New System.Drawing.Point(256, 4)
        Me.Txt_02_02.Name = "Txt_02_02"
        Me.Txt_02_02.Size = New System.Drawing.Size(110, 20)
        Me.Txt_02_02.TabIndex = 106
        Me.Txt_02_02.Text = ""
        Me.Txt_02_02.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lkl_08
        '
        Me.Lkl_08.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_08.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lkl_08.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_08.LinkArea = New System.Windows.Forms.LinkArea(0, 10)
        Me.Lkl_08.LinkColor = System.Drawing.Color.Black
        Me.Lkl_08.Location = New System.Drawing.Point(196, 4)
        Me.Lkl_08.Name = "Lkl_08"
        Me.Lkl_08.Size = New System.Drawing.Size(60, 20)
        Me.Lkl_08.TabIndex = 105
        Me.Lkl_08.TabStop = True
        Me.Lkl_08.Text = "Qve (l/s):"
        '
        'Txt_01_02
        '
        Me.Txt_01_02.AutoSize = False
        Me.Txt_01_02.BackColor = System.Drawing.Color.White
        Me.Txt_01_02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_01_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_01_02.Location = New System.Drawing.Point(64, 4)
        Me.Txt_01_02.Name = "Txt_01_02"
        Me.Txt_01_02.Size = New System.Drawing.Size(110, 20)
        Me.Txt_01_02.TabIndex = 104
        Me.Txt_01_02.Text = ""
        Me.Txt_01_02.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lkl_06_02
        '
        Me.Lkl_06_02.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_06_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lkl_06_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_06_02.LinkArea = New System.Windows.Forms.LinkArea(0, 9)
        Me.Lkl_06_02.LinkColor = System.Drawing.Color.Black
        Me.Lkl_06_02.Location = New System.Drawing.Point(4, 4)
        Me.Lkl_06_02.Name = "Lkl_06_02"
        Me.Lkl_06_02.Size = New System.Drawing.Size(60, 20)
        Me.Lkl_06_02.TabIndex = 103
        Me.Lkl_06_02.TabStop = True
        Me.Lkl_06_02.Text = "Qv (l/s):"
        '
        'TPanel_01_01
        '
        Me.TPanel_01_01.Alto_fijo = 78
        Me.TPanel_01_01.Ancho_fijo = 372
        Me.TPanel_01_01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TPanel_01_01.Controls.Add(Me.Control_advertencia_01)
        Me.TPanel_01_01.Controls.Add(Me.Txt_04_01)
        Me.TPanel_01_01.Controls.Add(Me.Lkl_11_01)
        Me.TPanel_01_01.Controls.Add(Me.Txt_03_01)
        Me.TPanel_01_01.Controls.Add(Me.Lkl_10_01)
        Me.TPanel_01_01.Controls.Add(Me.Txt_02_01)
        Me.TPanel_01_01.Controls.Add(Me.Lkl_07)
        Me.TPanel_01_01.Controls.Add(Me.Txt_01_01)
        Me.TPanel_01_01.Controls.Add(Me.Lkl_06_01)
        Me.TPanel_01_01.DATO10 = Nothing
        Me.TPanel_01_01.DATO11 = Nothing
        Me.TPanel_01_01.DATO11a = Nothing
        Me.TPanel_01_01.DATO12 = Nothing
        Me.TPanel_01_01.DATO3 = Nothing
        Me.TPanel_01_01.DATO8 = Nothing
        Me.TPanel_01_01.DATO9 = Nothing
        Me.TPanel_01_01.Location = New System.Drawing.Point(20, 42)
        Me.TPanel_01_01.Name = "TPanel_01_01"
        Me.TPanel_01_01.Size = New System.Drawing.Size(372, 76)
        Me.TPanel_01_01.TabIndex = 116
        Me.TPanel_01_01.Visible = False
        '
        'Control_advertencia_01
        '
        Me.Control_advertencia_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_01.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_advertencia_01.Location = New System.Drawing.Point(344, 50)
        Me.Control_advertencia_01.mensaxe = "ADVERTENCIA: ""El área del proyecto tiene que ser superior a la calculada según e" & _
            "l HS3"""
        Me.Control_advertencia_01.Name = "Control_advertencia_01"
        Me.Control_advertencia_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_01.TabIndex = 111
        Me.Control_advertencia_01.Visible = False
        '
        'Txt_04_01
        '
        Me.Txt_04_01.AutoSize = False
        Me.Txt_04_01.BackColor = System.Drawing.Color.White
        Me.Txt_04_01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_04_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_04_01.Location = New System.Drawing.Point(220, 52)
        Me.Txt_04_01.Name = "Txt_04_01"
        Me.Txt_04_01.Size = New System.Drawing.Size(120, 20)
        Me.Txt_04_01.TabIndex = 110
        Me.Txt_04_01.Text = ""
        Me.Txt_04_01.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lkl_11_01
        '
        Me.Lkl_11_01.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_11_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lkl_11_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_11_01.LinkArea = New System.Windows.Forms.LinkArea(0, 38)
        Me.Lkl_11_01.LinkColor = System.Drawing.Color.Black
        Me.Lkl_11_01.Location = New System.Drawing.Point(4, 52)
        Me.Lkl_11_01.Name = "Lkl_11_01"
        Me.Lkl_11_01.Size = New System.Drawing.Size(216, 20)
        Me.Lkl_11_01.TabIndex = 109
        Me.Lkl_11_01.TabStop = True
        Me.Lkl_11_01.Text = "Área efectiva total de proyecto (cm²):"
        '
        'Txt_03_01
        '
        Me.Txt_03_01.AutoSize = False
        Me.Txt_03_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Txt_03_01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_03_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_03_01.Location = New System.Drawing.Point(220, 28)
        Me.Txt_03_01.Name = "Txt_03_01"
        Me.Txt_03_01.ReadOnly = True
        Me.Txt_03_01.Size = New System.Drawing.Size(120, 20)
        Me.Txt_03_01.TabIndex = 108
        Me.Txt_03_01.Text = ""
        Me.Txt_03_01.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lkl_10_01
        '
        Me.Lkl_10_01.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_10_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lkl_10_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_10_01.LinkArea = New System.Windows.Forms.LinkArea(0, 36)
        Me.Lkl_10_01.LinkColor = System.Drawing.Color.Black
        Me.Lkl_10_01.Location = New System.Drawing.Point(4, 28)
        Me.Lkl_10_01.Name = "Lkl_10_01"
        Me.Lkl_10_01.Size = New System.Drawing.Size(216, 20)
        Me.Lkl_10_01.TabIndex = 107
        Me.Lkl_10_01.TabStop = True
        Me.Lkl_10_01.Text = "Área efectiva total según HS3 (cm²):"
        '
        'Txt_02_01
        '
        Me.Txt_02_01.AutoSize = False
        Me.Txt_02_01.BackColor = System.Drawing.Color.White
        Me.Txt_02_01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_02_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_02_01.Location = New System.Drawing.Point(256, 4)
        Me.Txt_02_01.Name = "Txt_02_01"
        Me.Txt_02_01.Size = New System.Drawing.Size(110, 20)
        Me.Txt_02_01.TabIndex = 106
        Me.Txt_02_01.Text = ""
        Me.Txt_02_01.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lkl_07
        '
        Me.Lkl_07.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_07.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lkl_07.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_07.LinkArea = New System.Windows.Forms.LinkArea(0, 10)
        Me.Lkl_07.LinkColor = System.Drawing.Color.Black
        Me.Lkl_07.Location = New System.Drawing.Point(196, 4)
        Me.Lkl_07.Name = "Lkl_07"
        Me.Lkl_07.Size = New System.Drawing.Size(60, 20)
        Me.Lkl_07.TabIndex = 105
        Me.Lkl_07.TabStop = True
        Me.Lkl_07.Text = "Qva (l/s):"
        '
        'Txt_01_01
        '
        Me.Txt_01_01.AutoSize = False
        Me.Txt_01_01.BackColor = System.Drawing.Color.White
        Me.Txt_01_01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_01_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_01_01.Location = New System.Drawing.Point(64, 4)
        Me.Txt_01_01.Name = "Txt_01_01"
        Me.Txt_01_01.Size = New System.Drawing.Size(110, 20)
        Me.Txt_01_01.TabIndex = 104
        Me.Txt_01_01.Text = ""
        Me.Txt_01_01.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lkl_06_01
        '
        Me.Lkl_06_01.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_06_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lkl_06_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_06_01.LinkArea = New System.Windows.Forms.LinkArea(0, 9)
        Me.Lkl_06_01.LinkColor = System.Drawing.Color.Black
        Me.Lkl_06_01.Location = New System.Drawing.Point(4, 4)
        Me.Lkl_06_01.Name = "Lkl_06_01"
        Me.Lkl_06_01.Size = New System.Drawing.Size(60, 20)
        Me.Lkl_06_01.TabIndex = 103
        Me.Lkl_06_01.TabStop = True
        Me.Lkl_06_01.Text = "Qv (l/s):"
        '
        'Ckb_04
        '
        Me.Ckb_04.Location = New System.Drawing.Point(18, 322)
        Me.Ckb_04.Name = "Ckb_04"
        Me.Ckb_04.Size = New System.Drawing.Size(272, 16)
        Me.Ckb_04.TabIndex = 115
        Me.Ckb_04.Text = "Aberturas mixtas"
        '
        'Ckb_03
        '
        Me.Ckb_03.Location = New System.Drawing.Point(20, 222)
        Me.Ckb_03.Name = "Ckb_03"
        Me.Ckb_03.Size = New System.Drawing.Size(272, 16)
        Me.Ckb_03.TabIndex = 114
        Me.Ckb_03.Text = "Aberturas de paso"
        '
        'Ckb_02
        '
        Me.Ckb_02.Location = New System.Drawing.Point(18, 122)
        Me.Ckb_02.Name = "Ckb_02"
        Me.Ckb_02.Size = New System.Drawing.Size(272, 16)
        Me.Ckb_02.TabIndex = 113
        Me.Ckb_02.Text = "Aberturas de extracción"
        '
        'Ckb_01
        '
        Me.Ckb_01.Location = New System.Drawing.Point(18, 24)
        Me.Ckb_01.Name = "Ckb_01"
        Me.Ckb_01.Size = New System.Drawing.Size(272, 16)
        Me.Ckb_01.TabIndex = 112
        Me.Ckb_01.Text = "Aberturas de admisión"
        '
        'Lkl_05
        '
        Me.Lkl_05.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_05.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lkl_05.LinkArea = New System.Windows.Forms.LinkArea(0, 17)
        Me.Lkl_05.LinkColor = System.Drawing.Color.Black
        Me.Lkl_05.Location = New System.Drawing.Point(6, 2)
        Me.Lkl_05.Name = "Lkl_05"
        Me.Lkl_05.Size = New System.Drawing.Size(284, 20)
        Me.Lkl_05.TabIndex = 101
        Me.Lkl_05.TabStop = True
        Me.Lkl_05.Text = "Tipo de abertura:"
        '
        'Control_locais_aberturas_ventilacion_HS3
        '
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.Panel_01)
        Me.Controls.Add(Me.TransPanel_02)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "Control_locais_aberturas_ventilacion_HS3"
        Me.Size = New System.Drawing.Size(794, 420)
        Me.Panel_01.ResumeLayout(False)
        Me.TransPanel_02.ResumeLayout(False)
        Me.TPanel_01_04.ResumeLayout(False)
        Me.TPanel_01_03.ResumeLayout(False)
        Me.TPanel_01_02.ResumeLayout(False)
        Me.TPanel_01_01.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
