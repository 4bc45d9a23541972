<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Control_saidas_recinto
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
    Friend WithEvents Lbl_Tipo_de_Uso As System.Windows.Forms.Label
    Friend WithEvents Lbl_Superficie As System.Windows.Forms.Label
    Friend WithEvents Lbl_Total_recintos As System.Windows.Forms.Label
    Friend WithEvents Txt_Total_recinto As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_nome_recinto As System.Windows.Forms.Label
    Friend WithEvents TransPanel As controles.TransPanel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Control_advertencia_03 As controles.control_advertencia
    Friend WithEvents Pnl_datos_saidas As System.Windows.Forms.Panel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Pnl_recintos As System.Windows.Forms.Panel
    Friend WithEvents Control_informacion_02 As controles.Control_informacion
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Control_informacion_01 As controles.Control_informacion
    Friend WithEvents Lkl_eliminar As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_engadir As System.Windows.Forms.LinkLabel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Lbl_nom_recinto As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Control_saidas_recinto))
        Me.Lbl_Tipo_de_Uso = New System.Windows.Forms.Label()
        Me.Lbl_Superficie = New System.Windows.Forms.Label()
        Me.Pnl_datos_saidas = New System.Windows.Forms.Panel()
        Me.Lkl_eliminar = New System.Windows.Forms.LinkLabel()
        Me.Lkl_engadir = New System.Windows.Forms.LinkLabel()
        Me.Lbl_Total_recintos = New System.Windows.Forms.Label()
        Me.Txt_Total_recinto = New System.Windows.Forms.TextBox()
        Me.Lbl_nome_recinto = New System.Windows.Forms.Label()
        Me.TransPanel = New controles.TransPanel(Me.components)
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Control_advertencia_03 = New controles.control_advertencia()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Control_informacion_02 = New controles.Control_informacion()
        Me.Lbl_nom_recinto = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Pnl_recintos = New System.Windows.Forms.Panel()
        Me.Control_informacion_01 = New controles.Control_informacion()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TransPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'Lbl_Tipo_de_Uso
        '
        Me.Lbl_Tipo_de_Uso.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_Tipo_de_Uso.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_de_Uso.Location = New System.Drawing.Point(232, 30)
        Me.Lbl_Tipo_de_Uso.Name = "Lbl_Tipo_de_Uso"
        Me.Lbl_Tipo_de_Uso.Size = New System.Drawing.Size(183, 40)
        Me.Lbl_Tipo_de_Uso.TabIndex = 0
        Me.Lbl_Tipo_de_Uso.Text = "Tipo de salida"
        Me.Lbl_Tipo_de_Uso.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_Superficie
        '
        Me.Lbl_Superficie.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_Superficie.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Superficie.Location = New System.Drawing.Point(536, 30)
        Me.Lbl_Superficie.Name = "Lbl_Superficie"
        Me.Lbl_Superficie.Size = New System.Drawing.Size(204, 40)
        Me.Lbl_Superficie.TabIndex = 3
        Me.Lbl_Superficie.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Pnl_datos_saidas
        '
        Me.Pnl_datos_saidas.AutoScroll = True
        Me.Pnl_datos_saidas.Location = New System.Drawing.Point(4, 75)
        Me.Pnl_datos_saidas.Name = "Pnl_datos_saidas"
        Me.Pnl_datos_saidas.Size = New System.Drawing.Size(782, 100)
        Me.Pnl_datos_saidas.TabIndex = 6
        '
        'Lkl_eliminar
        '
        Me.Lkl_eliminar.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_eliminar.ForeColor = System.Drawing.Color.Black
        Me.Lkl_eliminar.Image = CType(resources.GetObject("Lkl_eliminar.Image"), System.Drawing.Image)
        Me.Lkl_eliminar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lkl_eliminar.LinkColor = System.Drawing.Color.Black
        Me.Lkl_eliminar.Location = New System.Drawing.Point(634, 210)
        Me.Lkl_eliminar.Name = "Lkl_eliminar"
        Me.Lkl_eliminar.Size = New System.Drawing.Size(115, 16)
        Me.Lkl_eliminar.TabIndex = 84
        Me.Lkl_eliminar.TabStop = True
        Me.Lkl_eliminar.Text = "Eliminar Salida"
        Me.Lkl_eliminar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Lkl_engadir
        '
        Me.Lkl_engadir.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_engadir.ForeColor = System.Drawing.Color.Black
        Me.Lkl_engadir.Image = CType(resources.GetObject("Lkl_engadir.Image"), System.Drawing.Image)
        Me.Lkl_engadir.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lkl_engadir.LinkColor = System.Drawing.Color.Black
        Me.Lkl_engadir.Location = New System.Drawing.Point(498, 210)
        Me.Lkl_engadir.Name = "Lkl_engadir"
        Me.Lkl_engadir.Size = New System.Drawing.Size(115, 16)
        Me.Lkl_engadir.TabIndex = 83
        Me.Lkl_engadir.TabStop = True
        Me.Lkl_engadir.Text = "Añadir Salida"
        Me.Lkl_engadir.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Lbl_Total_recintos
        '
        Me.Lbl_Total_recintos.Location = New System.Drawing.Point(298, 180)
        Me.Lbl_Total_recintos.Name = "Lbl_Total_recintos"
        Me.Lbl_Total_recintos.Size = New System.Drawing.Size(336, 24)
        Me.Lbl_Total_recintos.TabIndex = 85
        Me.Lbl_Total_recintos.Text = "Número total de personas que evacúa el recinto: "
        Me.Lbl_Total_recintos.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Txt_Total_recinto
        '
        Me.Txt_Total_recinto.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Txt_Total_recinto.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_Total_recinto.Location = New System.Drawing.Point(650, 180)
        Me.Txt_Total_recinto.Name = "Txt_Total_recinto"
        Me.Txt_Total_recinto.ReadOnly = True
        Me.Txt_Total_recinto.TabIndex = 86
        Me.Txt_Total_recinto.Text = ""
        Me.Txt_Total_recinto.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_nome_recinto
        '
        Me.Lbl_nome_recinto.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_nome_recinto.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_nome_recinto.Location = New System.Drawing.Point(4, 30)
        Me.Lbl_nome_recinto.Name = "Lbl_nome_recinto"
        Me.Lbl_nome_recinto.Size = New System.Drawing.Size(229, 40)
        Me.Lbl_nome_recinto.TabIndex = 87
        Me.Lbl_nome_recinto.Text = "Nombre de la salida"
        Me.Lbl_nome_recinto.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TransPanel
        '
        Me.TransPanel.Alto_fijo = 230
        Me.TransPanel.Ancho_fijo = 792
        Me.TransPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TransPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TransPanel.Controls.Add(Me.Label6)
        Me.TransPanel.Controls.Add(Me.Control_advertencia_03)
        Me.TransPanel.Controls.Add(Me.Lbl_Superficie)
        Me.TransPanel.Controls.Add(Me.Label8)
        Me.TransPanel.Controls.Add(Me.Control_informacion_02)
        Me.TransPanel.Controls.Add(Me.Lbl_Tipo_de_Uso)
        Me.TransPanel.Controls.Add(Me.Lbl_nome_recinto)
        Me.TransPanel.Controls.Add(Me.Lbl_nom_recinto)
        Me.TransPanel.Controls.Add(Me.Pnl_datos_saidas)
        Me.TransPanel.Controls.Add(Me.Lkl_eliminar)
        Me.TransPanel.Controls.Add(Me.Lkl_engadir)
        Me.TransPanel.Controls.Add(Me.Lbl_Total_recintos)
        Me.TransPanel.Controls.Add(Me.Txt_Total_recinto)
        Me.TransPanel.Controls.Add(Me.Label4)
        Me.TransPanel.DATO10 = Nothing
        Me.TransPanel.DATO11 = Nothing
        Me.TransPanel.DATO11a = Nothing
        Me.TransPanel.DATO12 = Nothing
        Me.TransPanel.DATO3 = Nothing
        Me.TransPanel.DATO8 = Nothing
        Me.TransPanel.DATO9 = Nothing
        Me.TransPanel.Location = New System.Drawing.Point(0, 192)
        Me.TransPanel.Name = "TransPanel"
        Me.TransPanel.Size = New System.Drawing.Size(792, 230)
        Me.TransPanel.TabIndex = 88
        Me.TransPanel.Visible = False
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(539, 34)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(175, 32)
        Me.Label6.TabIndex = 101
        Me.Label6.Text = "¿Cuál es la asignación de ocupantes a esta salida?"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Control_advertencia_03
        '
        Me.Control_advertencia_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_03.Location = New System.Drawing.Point(713, 37)
        Me.Control_advertencia_03.mensaxe = "ADVERTENCIA: ""La ocupación no puede ser inferior a la ocupación prevista"""
        Me.Control_advertencia_03.Name = "Control_advertencia_03"
        Me.Control_advertencia_03.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_03.TabIndex = 101
        '
        'Label8
        '
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(414, 30)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(123, 40)
        Me.Label8.TabIndex = 103
        Me.Label8.Text = "¿La salida es una puerta?"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Control_informacion_02
        '
        Me.Control_informacion_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_02.Location = New System.Drawing.Point(385, 37)
        Me.Control_informacion_02.Name = "Control_informacion_02"
        Me.Control_informacion_02.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_02.TabIndex = 95
        '
        'Lbl_nom_recinto
        '
        Me.Lbl_nom_recinto.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Lbl_nom_recinto.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_nom_recinto.Location = New System.Drawing.Point(156, 4)
        Me.Lbl_nom_recinto.Name = "Lbl_nom_recinto"
        Me.Lbl_nom_recinto.Size = New System.Drawing.Size(632, 18)
        Me.Lbl_nom_recinto.TabIndex = 102
        Me.Lbl_nom_recinto.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(5, 4)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(147, 18)
        Me.Label4.TabIndex = 96
        Me.Label4.Text = "Salidas del recinto: "
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(181, 65)
        Me.Label1.TabIndex = 90
        Me.Label1.Text = "Nombre del recinto"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(180, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(188, 65)
        Me.Label2.TabIndex = 89
        Me.Label2.Text = "¿La evacuación hasta una salida de planta debe salvar una altura mayor que 2 m en " & _
            "sentido ascendente?"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(368, 1)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(255, 63)
        Me.Label3.TabIndex = 91
        Me.Label3.Text = "¿La altura de evacuación de la planta considerada no excede de 28 m, excepto en u" & _
            "so Residencial Público, en cuyo caso es, como máximo, la segunda planta por enci" & _
            "ma de la de salida de edificio?"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(655, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(82, 65)
        Me.Label5.TabIndex = 97
        Me.Label5.Text = "Ocupación prevista"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Pnl_recintos
        '
        Me.Pnl_recintos.AutoScroll = True
        Me.Pnl_recintos.Location = New System.Drawing.Point(0, 70)
        Me.Pnl_recintos.Name = "Pnl_recintos"
        Me.Pnl_recintos.Size = New System.Drawing.Size(792, 112)
        Me.Pnl_recintos.TabIndex = 101
        '
        'Control_informacion_01
        '
        Me.Control_informacion_01.BackColor = System.Drawing.Color.White
        Me.Control_informacion_01.CorDeFondo = System.Drawing.Color.White
        Me.Control_informacion_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_01.Location = New System.Drawing.Point(624, 16)
        Me.Control_informacion_01.Name = "Control_informacion_01"
        Me.Control_informacion_01.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_01.TabIndex = 102
        '
        'Label7
        '
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Location = New System.Drawing.Point(368, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(288, 65)
        Me.Label7.TabIndex = 103
        Me.Label7.Text = "Label7"
        '
        'Control_saidas_recinto
        '
        Me.Controls.Add(Me.Control_informacion_01)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TransPanel)
        Me.Controls.Add(Me.Pnl_recintos)
        Me.Controls.Add(Me.Label7)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "Control_saidas_recinto"
        Me.Size = New System.Drawing.Size(793, 422)
        Me.TransPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
