<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Ctrl_XestionResiduos_ElementoSeleccionado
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
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lbcodigo As System.Windows.Forms.Label
    Friend WithEvents lbdescripcion As System.Windows.Forms.Label
    Friend WithEvents ccf1 As controles.control_combo_flat
    Friend WithEvents ccf2 As controles.control_combo_flat
    Friend WithEvents ccf3 As controles.control_combo_flat
    Friend WithEvents ccf4 As controles.control_combo_flat
    Friend WithEvents Groupb1 As controles.Groupb

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.Label1 = New System.Windows.Forms.Label
        Me.lbcodigo = New System.Windows.Forms.Label
        Me.lbdescripcion = New System.Windows.Forms.Label
        Me.ccf1 = New controles.control_combo_flat
        Me.ccf2 = New controles.control_combo_flat
        Me.ccf3 = New controles.control_combo_flat
        Me.ccf4 = New controles.control_combo_flat
        Me.Groupb1 = New controles.Groupb
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Groupb1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(2, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(68, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Residuo:"
        '
        'lbcodigo
        '
        Me.lbcodigo.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbcodigo.Location = New System.Drawing.Point(64, 10)
        Me.lbcodigo.Name = "lbcodigo"
        Me.lbcodigo.Size = New System.Drawing.Size(94, 16)
        Me.lbcodigo.TabIndex = 1
        Me.lbcodigo.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbdescripcion
        '
        Me.lbdescripcion.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbdescripcion.Location = New System.Drawing.Point(158, 10)
        Me.lbdescripcion.Name = "lbdescripcion"
        Me.lbdescripcion.Size = New System.Drawing.Size(580, 30)
        Me.lbdescripcion.TabIndex = 2
        '
        'ccf1
        '
        Me.ccf1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ccf1.ButtonColor = System.Drawing.SystemColors.Control
        Me.ccf1.Items.AddRange(New Object() {"Eliminación previa de elementos desmontables y/o peligrosos", "Derribo separativo / segregación en obra nueva (ej.: pétreos, madera, metales, pl" & _
                    "ásticos + cartón + envases, orgánicos, peligrosos…). Solo en caso de superar las" & _
                    " fracciones establecidas en el artículo 5.5 del RD 105/2008", "Derribo integral o recogida de escombros en obra nueva ""todo mezclado"", y posterior trat" & _
                    "amiento en planta"})
        Me.ccf1.Location = New System.Drawing.Point(2, 40)
        Me.ccf1.Name = "ccf1"
        Me.ccf1.Size = New System.Drawing.Size(186, 24)
        Me.ccf1.TabIndex = 3
        Me.ccf1.Tag = "2"
        Me.ccf1.Text = "--Segregación"
        '
        'ccf2
        '
        Me.ccf2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ccf2.ButtonColor = System.Drawing.SystemColors.Control
        Me.ccf2.Items.AddRange(New Object() {"No hay previsión de reutilización en la misma obra o en emplazamientos externos, simplem" & _
                    "ente serán transportados a vertedero autorizado", "Reutilización de tierras procedentes de la excavación", "Reutilización de residuos minerales o pétreos en áridos reciclados o en urbanizaci" & _
                    "ón", "Reutilización de materiales cerámicos", "Reutilización de materiales no pétreos: madera, vidrio…", "Reutilización de materiales metálicos", "Otros"})
        Me.ccf2.Location = New System.Drawing.Point(186, 40)
        Me.ccf2.Name = "ccf2"
        Me.ccf2.Size = New System.Drawing.Size(186, 24)
        Me.ccf2.TabIndex = 4
        Me.ccf2.Tag = "3"
        Me.ccf2.Text = "--Reutilización"
        '
        'ccf3
        '
        Me.ccf3.BorderColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ccf3.ButtonColor = System.Drawing.SystemColors.Control
        Me.ccf3.Items.AddRange(New Object() {"No hay previsión de reutilización en la misma obra o en emplazamientos externos, simplem" & _
                    "ente serán transportados a vertedero autorizado", "Utilización principal como combustible o como otro medio de generar energía", "Recuperación o regeneración de disolventes", "Reciclado o recuperación de sustancias orgánicas que utilizan no disolventes", "Reciclado o recuperación de metales o compuestos metálicos", "Reciclado o recuperación de otras materias orgánicas", "Regeneración de ácidos y bases", "Tratamiento de suelos, para una mejora ecológica de los mismos", "Acumulación de residuos para su tratamiento según el Anexo II.B de la Comisión 96/" & _
                    "350/CE", "Otros"})
        Me.ccf3.Location = New System.Drawing.Point(370, 40)
        Me.ccf3.Name = "ccf3"
        Me.ccf3.Size = New System.Drawing.Size(186, 24)
        Me.ccf3.TabIndex = 5
        Me.ccf3.Tag = "4"
        Me.ccf3.Text = "--Valoración"
        '
        'ccf4
        '
        Me.ccf4.BorderColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ccf4.ButtonColor = System.Drawing.SystemColors.Control
        Me.ccf4.Items.AddRange(New Object() {"Restauración / Vertedero", "Planta de reciclaje RCD", "Planta de reciclaje RSU", "Gestor autorizado RNPs", "Gestor autorizado RPs", "Otros"})
        Me.ccf4.Location = New System.Drawing.Point(554, 40)
        Me.ccf4.Name = "ccf4"
        Me.ccf4.Size = New System.Drawing.Size(186, 24)
        Me.ccf4.TabIndex = 6
        Me.ccf4.Tag = "5"
        Me.ccf4.Text = "--Destino"
        '
        'Groupb1
        '
        Me.Groupb1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb1.Controls.Add(Me.lbcodigo)
        Me.Groupb1.Controls.Add(Me.lbdescripcion)
        Me.Groupb1.Controls.Add(Me.Label1)
        Me.Groupb1.Controls.Add(Me.ccf2)
        Me.Groupb1.Controls.Add(Me.ccf1)
        Me.Groupb1.Controls.Add(Me.ccf4)
        Me.Groupb1.Controls.Add(Me.ccf3)
        Me.Groupb1.Location = New System.Drawing.Point(0, -8)
        Me.Groupb1.Name = "Groupb1"
        Me.Groupb1.Size = New System.Drawing.Size(742, 66)
        Me.Groupb1.TabIndex = 7
        Me.Groupb1.TabStop = False
        Me.Groupb1.Tag = "1"
        Me.Groupb1.Text = Nothing
        '
        'Ctrl_XestionResiduos_ElementoSeleccionado
        '
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.Groupb1)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "Ctrl_XestionResiduos_ElementoSeleccionado"
        Me.Size = New System.Drawing.Size(742, 58)
        Me.Groupb1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip

End Class
