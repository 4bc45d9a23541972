Partial Class Control_Capacidade_almacenamento
    Inherits System.Windows.Forms.UserControl

    'UserControl invalida o método Dispose para limpiar a lista de compoñentes.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requirida por Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents Lbl_Numero_Personas As System.Windows.Forms.Label
    Friend WithEvents Lbl_Superficie As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Lkl_fraccion As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_Cf As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_Sr_HS As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_SUt As System.Windows.Forms.LinkLabel
    Friend WithEvents Txt_Pv As System.Windows.Forms.TextBox
    Friend WithEvents Control_Capacidade_almacenamento_item_02 As CTE.Control_Capacidade_almacenamento_item
    Friend WithEvents Control_Capacidade_almacenamento_item_05 As CTE.Control_Capacidade_almacenamento_item
    Friend WithEvents Control_Capacidade_almacenamento_item_04 As CTE.Control_Capacidade_almacenamento_item
    Friend WithEvents Control_Capacidade_almacenamento_item_03 As CTE.Control_Capacidade_almacenamento_item
    Friend WithEvents Control_Capacidade_almacenamento_item_01 As CTE.Control_Capacidade_almacenamento_item
    Friend WithEvents Pnl_Pv As System.Windows.Forms.Panel

    'OBSERVACIÓN: o procedemento seguinte é necesario para o Windows Form Designer.
    'Pódese modificar utilizando Windows Form Designer.  
    'Non o modifique coa editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.Txt_Pv = New System.Windows.Forms.TextBox
        Me.Control_Capacidade_almacenamento_item_02 = New CTE.Control_Capacidade_almacenamento_item
        Me.Control_Capacidade_almacenamento_item_05 = New CTE.Control_Capacidade_almacenamento_item
        Me.Control_Capacidade_almacenamento_item_04 = New CTE.Control_Capacidade_almacenamento_item
        Me.Control_Capacidade_almacenamento_item_03 = New CTE.Control_Capacidade_almacenamento_item
        Me.Control_Capacidade_almacenamento_item_01 = New CTE.Control_Capacidade_almacenamento_item
        Me.Label3 = New System.Windows.Forms.Label
        Me.Lkl_SUt = New System.Windows.Forms.LinkLabel
        Me.Lkl_Sr_HS = New System.Windows.Forms.LinkLabel
        Me.Lbl_Numero_Personas = New System.Windows.Forms.Label
        Me.Lkl_Cf = New System.Windows.Forms.LinkLabel
        Me.Lbl_Superficie = New System.Windows.Forms.Label
        Me.Lkl_fraccion = New System.Windows.Forms.LinkLabel
        Me.Pnl_Pv = New System.Windows.Forms.Panel
        Me.SuspendLayout()
        '
        'Txt_Pv
        '
        Me.Txt_Pv.AutoSize = False
        Me.Txt_Pv.BackColor = System.Drawing.Color.White
        Me.Txt_Pv.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Txt_Pv.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Pv.Location = New System.Drawing.Point(215, 166)
        Me.Txt_Pv.Name = "Txt_Pv"
        Me.Txt_Pv.Size = New System.Drawing.Size(92, 18)
        Me.Txt_Pv.TabIndex = 229
        Me.Txt_Pv.Text = "1"
        Me.Txt_Pv.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Control_Capacidade_almacenamento_item_02
        '
        Me.Control_Capacidade_almacenamento_item_02.BackColor = System.Drawing.Color.White
        Me.Control_Capacidade_almacenamento_item_02.Color_No_Seleccionado = System.Drawing.Color.White
        Me.Control_Capacidade_almacenamento_item_02.Color_Seleccionado = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Control_Capacidade_almacenamento_item_02.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_Capacidade_almacenamento_item_02.Identificador_do_mensaxe = Nothing
        Me.Control_Capacidade_almacenamento_item_02.Location = New System.Drawing.Point(0, 136)
        Me.Control_Capacidade_almacenamento_item_02.Name = "Control_Capacidade_almacenamento_item_02"
        Me.Control_Capacidade_almacenamento_item_02.Posicion = 1
        Me.Control_Capacidade_almacenamento_item_02.Size = New System.Drawing.Size(786, 24)
        Me.Control_Capacidade_almacenamento_item_02.TabIndex = 234
        Me.Control_Capacidade_almacenamento_item_02.V_C_P = 45.0R
        Me.Control_Capacidade_almacenamento_item_02.V_CA = 3.0R
        Me.Control_Capacidade_almacenamento_item_02.V_Nome_fraccion = "Materia orgánica"
        Me.Control_Capacidade_almacenamento_item_02.V_Pv = 0.0R
        '
        'Control_Capacidade_almacenamento_item_05
        '
        Me.Control_Capacidade_almacenamento_item_05.BackColor = System.Drawing.Color.White
        Me.Control_Capacidade_almacenamento_item_05.Color_No_Seleccionado = System.Drawing.Color.White
        Me.Control_Capacidade_almacenamento_item_05.Color_Seleccionado = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Control_Capacidade_almacenamento_item_05.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_Capacidade_almacenamento_item_05.Identificador_do_mensaxe = Nothing
        Me.Control_Capacidade_almacenamento_item_05.Location = New System.Drawing.Point(0, 220)
        Me.Control_Capacidade_almacenamento_item_05.Name = "Control_Capacidade_almacenamento_item_05"
        Me.Control_Capacidade_almacenamento_item_05.Posicion = 4
        Me.Control_Capacidade_almacenamento_item_05.Size = New System.Drawing.Size(786, 24)
        Me.Control_Capacidade_almacenamento_item_05.TabIndex = 233
        Me.Control_Capacidade_almacenamento_item_05.V_C_P = 45.0R
        Me.Control_Capacidade_almacenamento_item_05.V_CA = 10.5R
        Me.Control_Capacidade_almacenamento_item_05.V_Nome_fraccion = "Varios"
        Me.Control_Capacidade_almacenamento_item_05.V_Pv = 0.0R
        '
        'Control_Capacidade_almacenamento_item_04
        '
        Me.Control_Capacidade_almacenamento_item_04.BackColor = System.Drawing.Color.White
        Me.Control_Capacidade_almacenamento_item_04.Color_No_Seleccionado = System.Drawing.Color.White
        Me.Control_Capacidade_almacenamento_item_04.Color_Seleccionado = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Control_Capacidade_almacenamento_item_04.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_Capacidade_almacenamento_item_04.Identificador_do_mensaxe = Nothing
        Me.Control_Capacidade_almacenamento_item_04.Location = New System.Drawing.Point(0, 192)
        Me.Control_Capacidade_almacenamento_item_04.Name = "Control_Capacidade_almacenamento_item_04"
        Me.Control_Capacidade_almacenamento_item_04.Posicion = 3
        Me.Control_Capacidade_almacenamento_item_04.Size = New System.Drawing.Size(786, 24)
        Me.Control_Capacidade_almacenamento_item_04.TabIndex = 232
        Me.Control_Capacidade_almacenamento_item_04.V_C_P = 45.0R
        Me.Control_Capacidade_almacenamento_item_04.V_CA = 3.36R
        Me.Control_Capacidade_almacenamento_item_04.V_Nome_fraccion = "Vidrio"
        Me.Control_Capacidade_almacenamento_item_04.V_Pv = 0.0R
        '
        'Control_Capacidade_almacenamento_item_03
        '
        Me.Control_Capacidade_almacenamento_item_03.BackColor = System.Drawing.Color.White
        Me.Control_Capacidade_almacenamento_item_03.Color_No_Seleccionado = System.Drawing.Color.White
        Me.Control_Capacidade_almacenamento_item_03.Color_Seleccionado = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Control_Capacidade_almacenamento_item_03.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_Capacidade_almacenamento_item_03.Identificador_do_mensaxe = Nothing
        Me.Control_Capacidade_almacenamento_item_03.Location = New System.Drawing.Point(0, 164)
        Me.Control_Capacidade_almacenamento_item_03.Name = "Control_Capacidade_almacenamento_item_03"
        Me.Control_Capacidade_almacenamento_item_03.Posicion = 2
        Me.Control_Capacidade_almacenamento_item_03.Size = New System.Drawing.Size(786, 24)
        Me.Control_Capacidade_almacenamento_item_03.TabIndex = 231
        Me.Control_Capacidade_almacenamento_item_03.V_C_P = 45.0R
        Me.Control_Capacidade_almacenamento_item_03.V_CA = 10.85R
        Me.Control_Capacidade_almacenamento_item_03.V_Nome_fraccion = "Papel / Cartón"
        Me.Control_Capacidade_almacenamento_item_03.V_Pv = 0.0R
        '
        'Control_Capacidade_almacenamento_item_01
        '
        Me.Control_Capacidade_almacenamento_item_01.BackColor = System.Drawing.Color.White
        Me.Control_Capacidade_almacenamento_item_01.Color_No_Seleccionado = System.Drawing.Color.White
        Me.Control_Capacidade_almacenamento_item_01.Color_Seleccionado = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Control_Capacidade_almacenamento_item_01.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_Capacidade_almacenamento_item_01.Identificador_do_mensaxe = Nothing
        Me.Control_Capacidade_almacenamento_item_01.Location = New System.Drawing.Point(0, 108)
        Me.Control_Capacidade_almacenamento_item_01.Name = "Control_Capacidade_almacenamento_item_01"
        Me.Control_Capacidade_almacenamento_item_01.Posicion = 0
        Me.Control_Capacidade_almacenamento_item_01.Size = New System.Drawing.Size(786, 24)
        Me.Control_Capacidade_almacenamento_item_01.TabIndex = 230
        Me.Control_Capacidade_almacenamento_item_01.V_C_P = 45.0R
        Me.Control_Capacidade_almacenamento_item_01.V_CA = 7.8R
        Me.Control_Capacidade_almacenamento_item_01.V_Nome_fraccion = "Envases ligeros"
        Me.Control_Capacidade_almacenamento_item_01.V_Pv = 0.0R
        '
        'Label3
        '
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(648, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(108, 102)
        Me.Label3.TabIndex = 170
        Me.Label3.Text = "Situación"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lkl_SUt
        '
        Me.Lkl_SUt.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_SUt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lkl_SUt.Cursor = System.Windows.Forms.Cursors.Default
        Me.Lkl_SUt.DisabledLinkColor = System.Drawing.Color.White
        Me.Lkl_SUt.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_SUt.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.Lkl_SUt.LinkColor = System.Drawing.Color.Black
        Me.Lkl_SUt.Location = New System.Drawing.Point(540, 0)
        Me.Lkl_SUt.Name = "Lkl_SUt"
        Me.Lkl_SUt.Size = New System.Drawing.Size(109, 102)
        Me.Lkl_SUt.TabIndex = 224
        Me.Lkl_SUt.Text = "Superficie en planta "
        Me.Lkl_SUt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lkl_Sr_HS
        '
        Me.Lkl_Sr_HS.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_Sr_HS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lkl_Sr_HS.Cursor = System.Windows.Forms.Cursors.Default
        Me.Lkl_Sr_HS.DisabledLinkColor = System.Drawing.Color.White
        Me.Lkl_Sr_HS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_Sr_HS.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.Lkl_Sr_HS.LinkColor = System.Drawing.Color.Black
        Me.Lkl_Sr_HS.Location = New System.Drawing.Point(434, 0)
        Me.Lkl_Sr_HS.Name = "Lkl_Sr_HS"
        Me.Lkl_Sr_HS.Size = New System.Drawing.Size(107, 102)
        Me.Lkl_Sr_HS.TabIndex = 223
        Me.Lkl_Sr_HS.Text = "Capacidad de proyecto correspondiente al  almacenamiento en la vivienda por fracc" & _
            "ión [dm³]"
        Me.Lkl_Sr_HS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_Numero_Personas
        '
        Me.Lbl_Numero_Personas.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_Numero_Personas.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Numero_Personas.Location = New System.Drawing.Point(308, 0)
        Me.Lbl_Numero_Personas.Name = "Lbl_Numero_Personas"
        Me.Lbl_Numero_Personas.Size = New System.Drawing.Size(127, 102)
        Me.Lbl_Numero_Personas.TabIndex = 164
        Me.Lbl_Numero_Personas.Text = "Capacidad exigida ,según HS, de almacenamiento en la vivienda por fracción [dm³] " & _
            " C=Pv•CA"
        Me.Lbl_Numero_Personas.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lkl_Cf
        '
        Me.Lkl_Cf.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_Cf.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lkl_Cf.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Lkl_Cf.DisabledLinkColor = System.Drawing.Color.White
        Me.Lkl_Cf.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_Cf.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.Lkl_Cf.LinkColor = System.Drawing.Color.Black
        Me.Lkl_Cf.Location = New System.Drawing.Point(212, 0)
        Me.Lkl_Cf.Name = "Lkl_Cf"
        Me.Lkl_Cf.Size = New System.Drawing.Size(97, 102)
        Me.Lkl_Cf.TabIndex = 221
        Me.Lkl_Cf.Text = "Nº estimado de ocupantes habituales de la vivienda (Pv)"
        Me.Lkl_Cf.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_Superficie
        '
        Me.Lbl_Superficie.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_Superficie.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Superficie.Location = New System.Drawing.Point(112, 0)
        Me.Lbl_Superficie.Name = "Lbl_Superficie"
        Me.Lbl_Superficie.Size = New System.Drawing.Size(101, 102)
        Me.Lbl_Superficie.TabIndex = 162
        Me.Lbl_Superficie.Text = "Coeficiente de almacenamiento [dm³/persona]  Según tabla 2.3 (CA)"
        Me.Lbl_Superficie.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lkl_fraccion
        '
        Me.Lkl_fraccion.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_fraccion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lkl_fraccion.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lkl_fraccion.DisabledLinkColor = System.Drawing.Color.White
        Me.Lkl_fraccion.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_fraccion.LinkArea = New System.Windows.Forms.LinkArea(0, 31)
        Me.Lkl_fraccion.LinkColor = System.Drawing.Color.Black
        Me.Lkl_fraccion.Location = New System.Drawing.Point(0, 0)
        Me.Lkl_fraccion.Name = "Lkl_fraccion"
        Me.Lkl_fraccion.Size = New System.Drawing.Size(113, 102)
        Me.Lkl_fraccion.TabIndex = 220
        Me.Lkl_fraccion.TabStop = True
        Me.Lkl_fraccion.Text = "Fracción"
        Me.Lkl_fraccion.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Pnl_Pv
        '
        Me.Pnl_Pv.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pnl_Pv.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Pnl_Pv.Location = New System.Drawing.Point(214, 110)
        Me.Pnl_Pv.Name = "Pnl_Pv"
        Me.Pnl_Pv.Size = New System.Drawing.Size(94, 130)
        Me.Pnl_Pv.TabIndex = 235
        '
        'Control_Capacidade_almacenamento
        '
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.Txt_Pv)
        Me.Controls.Add(Me.Pnl_Pv)
        Me.Controls.Add(Me.Control_Capacidade_almacenamento_item_04)
        Me.Controls.Add(Me.Control_Capacidade_almacenamento_item_03)
        Me.Controls.Add(Me.Control_Capacidade_almacenamento_item_01)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Lkl_SUt)
        Me.Controls.Add(Me.Lkl_Sr_HS)
        Me.Controls.Add(Me.Lbl_Numero_Personas)
        Me.Controls.Add(Me.Lkl_Cf)
        Me.Controls.Add(Me.Lbl_Superficie)
        Me.Controls.Add(Me.Lkl_fraccion)
        Me.Controls.Add(Me.Control_Capacidade_almacenamento_item_02)
        Me.Controls.Add(Me.Control_Capacidade_almacenamento_item_05)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "Control_Capacidade_almacenamento"
        Me.Size = New System.Drawing.Size(788, 246)
        Me.ResumeLayout(False)

    End Sub

End Class
