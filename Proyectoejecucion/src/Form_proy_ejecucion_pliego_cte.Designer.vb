Imports Tipos_de_datos
Imports controles

Partial Class Form_proy_ejecucion_pliego_cte
    Inherits formulario_resx.form_resx

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents btn_grabar_datos As System.Windows.Forms.Button
    Friend WithEvents btn_finalizar As System.Windows.Forms.Button
    Friend WithEvents lb_cierra_form As System.Windows.Forms.Label
    Friend WithEvents btn_visualizar As System.Windows.Forms.Button
    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    Friend WithEvents progressCaracteristicas As controles.BarraProgreso
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_proy_ejecucion_pliego_cte))
        Me.btn_visualizar = New System.Windows.Forms.Button()
        Me.btn_finalizar = New System.Windows.Forms.Button()
        Me.btn_grabar_datos = New System.Windows.Forms.Button()
        Me.lb_cierra_form = New System.Windows.Forms.Label()
        Me.Lbl_titulo = New System.Windows.Forms.Label()
        Me.TextControl_08_invisible = New controles.TextControl_01()
        Me.progressCaracteristicas = New controles.BarraProgreso()
        Me.Lkl_seguinte = New System.Windows.Forms.LinkLabel()
        Me.Lkl_anterior = New System.Windows.Forms.LinkLabel()
        Me.Panel0 = New System.Windows.Forms.Panel()
        Me.TPanel = New controles.TransPanel(Me.components)
        Me.TextControl_011 = New controles.TextControl_01()
        Me.Gbx_tipo_justificacion = New controles.Groupb()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Radio_01_asistencia = New controles.control_radio_flat()
        Me.Radio_01_texto = New controles.control_radio_flat()
        Me.Panel1_generales = New System.Windows.Forms.Panel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Radio_vista_caminho = New controles.control_radio_flat()
        Me.Radio_vista_arbol = New controles.control_radio_flat()
        Me.Panel_polgarinho = New System.Windows.Forms.Panel()
        Me.Polgarinho1 = New controles.polgarinho()
        Me.Panel_treeView = New System.Windows.Forms.Panel()
        Me.Control_informacion_01 = New controles.Control_informacion()
        Me.WinRoundPanel1 = New controles.PanelRedondeado()
        Me.IconsImageList = New System.Windows.Forms.ImageList(Me.components)
        Me.StateImageList = New System.Windows.Forms.ImageList(Me.components)
        Me.oContextMenu = New System.Windows.Forms.ContextMenu()
        Me.Panel0.SuspendLayout()
        Me.TPanel.SuspendLayout()
        Me.Gbx_tipo_justificacion.SuspendLayout()
        Me.Panel1_generales.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel_treeView.SuspendLayout()
        Me.WinRoundPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btn_visualizar
        '
        Me.btn_visualizar.BackColor = System.Drawing.Color.White
        Me.btn_visualizar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_visualizar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_visualizar.Location = New System.Drawing.Point(130, 6)
        Me.btn_visualizar.Name = "btn_visualizar"
        Me.btn_visualizar.Size = New System.Drawing.Size(120, 24)
        Me.btn_visualizar.TabIndex = 45
        Me.btn_visualizar.Text = "Visualizar"
        '
        'btn_finalizar
        '
        Me.btn_finalizar.BackColor = System.Drawing.Color.White
        Me.btn_finalizar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_finalizar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_finalizar.Location = New System.Drawing.Point(6, 6)
        Me.btn_finalizar.Name = "btn_finalizar"
        Me.btn_finalizar.Size = New System.Drawing.Size(120, 24)
        Me.btn_finalizar.TabIndex = 43
        Me.btn_finalizar.Text = "Finalizar"
        '
        'btn_grabar_datos
        '
        Me.btn_grabar_datos.BackColor = System.Drawing.Color.White
        Me.btn_grabar_datos.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_grabar_datos.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_grabar_datos.Location = New System.Drawing.Point(254, 6)
        Me.btn_grabar_datos.Name = "btn_grabar_datos"
        Me.btn_grabar_datos.Size = New System.Drawing.Size(120, 24)
        Me.btn_grabar_datos.TabIndex = 42
        Me.btn_grabar_datos.Text = "grabar datos"
        '
        'lb_cierra_form
        '
        Me.lb_cierra_form.Image = CType(resources.GetObject("lb_cierra_form.Image"), System.Drawing.Image)
        Me.lb_cierra_form.Location = New System.Drawing.Point(705, 12)
        Me.lb_cierra_form.Name = "lb_cierra_form"
        Me.lb_cierra_form.Size = New System.Drawing.Size(120, 16)
        Me.lb_cierra_form.TabIndex = 351
        '
        'Lbl_titulo
        '
        Me.Lbl_titulo.BackColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lbl_titulo.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Lbl_titulo.ForeColor = System.Drawing.Color.White
        Me.Lbl_titulo.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Lbl_titulo.Location = New System.Drawing.Point(4, 8)
        Me.Lbl_titulo.Name = "Lbl_titulo"
        Me.Lbl_titulo.Size = New System.Drawing.Size(825, 24)
        Me.Lbl_titulo.TabIndex = 350
        Me.Lbl_titulo.Text = "Prego de Condiciones Técnicas"
        Me.Lbl_titulo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextControl_08_invisible
        '
        Me.TextControl_08_invisible.Location = New System.Drawing.Point(408, 208)
        Me.TextControl_08_invisible.Name = "TextControl_08_invisible"
        Me.TextControl_08_invisible.Size = New System.Drawing.Size(176, 144)
        Me.TextControl_08_invisible.TabIndex = 317
        '
        'progressCaracteristicas
        '
        Me.progressCaracteristicas.AccessibleDescription = ""
        Me.progressCaracteristicas.AnchoDelBorde = CType(1, Byte)
        Me.progressCaracteristicas.BackColor = System.Drawing.Color.White
        Me.progressCaracteristicas.ColorDeFondo = System.Drawing.Color.White
        Me.progressCaracteristicas.ColorDelBorde = System.Drawing.Color.FromArgb(CType(CType(121, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.progressCaracteristicas.ColorPrimerPaso = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.progressCaracteristicas.ColorUltimoPaso = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.progressCaracteristicas.Cursor = System.Windows.Forms.Cursors.Default
        Me.progressCaracteristicas.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.progressCaracteristicas.Location = New System.Drawing.Point(12, 568)
        Me.progressCaracteristicas.Name = "progressCaracteristicas"
        Me.progressCaracteristicas.PasosTotales = 3
        Me.progressCaracteristicas.PosicionActual = 1
        Me.progressCaracteristicas.RadioDeLaEsquina = CType(4, Byte)
        Me.progressCaracteristicas.Size = New System.Drawing.Size(809, 20)
        Me.progressCaracteristicas.TabIndex = 363
        Me.progressCaracteristicas.Visible = False
        '
        'Lkl_seguinte
        '
        Me.Lkl_seguinte.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Lkl_seguinte.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Lkl_seguinte.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Lkl_seguinte.Location = New System.Drawing.Point(150, 596)
        Me.Lkl_seguinte.Name = "Lkl_seguinte"
        Me.Lkl_seguinte.Size = New System.Drawing.Size(112, 16)
        Me.Lkl_seguinte.TabIndex = 365
        Me.Lkl_seguinte.TabStop = True
        Me.Lkl_seguinte.Text = "Siguiente"
        Me.Lkl_seguinte.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lkl_seguinte.Visible = False
        '
        'Lkl_anterior
        '
        Me.Lkl_anterior.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Lkl_anterior.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Lkl_anterior.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Lkl_anterior.Location = New System.Drawing.Point(14, 596)
        Me.Lkl_anterior.Name = "Lkl_anterior"
        Me.Lkl_anterior.Size = New System.Drawing.Size(112, 16)
        Me.Lkl_anterior.TabIndex = 364
        Me.Lkl_anterior.TabStop = True
        Me.Lkl_anterior.Text = "Anterior"
        Me.Lkl_anterior.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lkl_anterior.Visible = False
        '
        'Panel0
        '
        Me.Panel0.Controls.Add(Me.TPanel)
        Me.Panel0.Controls.Add(Me.Gbx_tipo_justificacion)
        Me.Panel0.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Panel0.Location = New System.Drawing.Point(8, 32)
        Me.Panel0.Name = "Panel0"
        Me.Panel0.Size = New System.Drawing.Size(818, 540)
        Me.Panel0.TabIndex = 7
        Me.Panel0.Tag = "11"
        '
        'TPanel
        '
        Me.TPanel.Alto_fijo = 384
        Me.TPanel.Ancho_fijo = 725
        Me.TPanel.Controls.Add(Me.TextControl_011)
        Me.TPanel.Controls.Add(Me.TextControl_08_invisible)
        Me.TPanel.DATO10 = Nothing
        Me.TPanel.DATO11 = Nothing
        Me.TPanel.DATO11a = Nothing
        Me.TPanel.DATO12 = Nothing
        Me.TPanel.DATO3 = Nothing
        Me.TPanel.DATO8 = Nothing
        Me.TPanel.DATO9 = Nothing
        Me.TPanel.Location = New System.Drawing.Point(45, 112)
        Me.TPanel.Name = "TPanel"
        Me.TPanel.Size = New System.Drawing.Size(725, 384)
        Me.TPanel.TabIndex = 3
        Me.TPanel.Visible = False
        '
        'TextControl_011
        '
        Me.TextControl_011.Location = New System.Drawing.Point(0, 0)
        Me.TextControl_011.Name = "TextControl_011"
        Me.TextControl_011.Size = New System.Drawing.Size(724, 384)
        Me.TextControl_011.TabIndex = 1
        '
        'Gbx_tipo_justificacion
        '
        Me.Gbx_tipo_justificacion.BorderColor = System.Drawing.Color.Black
        Me.Gbx_tipo_justificacion.Controls.Add(Me.Label62)
        Me.Gbx_tipo_justificacion.Controls.Add(Me.Radio_01_asistencia)
        Me.Gbx_tipo_justificacion.Controls.Add(Me.Radio_01_texto)
        Me.Gbx_tipo_justificacion.Location = New System.Drawing.Point(44, 24)
        Me.Gbx_tipo_justificacion.Name = "Gbx_tipo_justificacion"
        Me.Gbx_tipo_justificacion.Size = New System.Drawing.Size(724, 79)
        Me.Gbx_tipo_justificacion.TabIndex = 6
        Me.Gbx_tipo_justificacion.TabStop = False
        Me.Gbx_tipo_justificacion.Text = Nothing
        '
        'Label62
        '
        Me.Label62.BackColor = System.Drawing.Color.White
        Me.Label62.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.Location = New System.Drawing.Point(8, 12)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(560, 16)
        Me.Label62.TabIndex = 8
        Me.Label62.Text = "¿De que manera desea describir el Prego de Condiciones?"
        '
        'Radio_01_asistencia
        '
        Me.Radio_01_asistencia.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_01_asistencia.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Radio_01_asistencia.Enabled = False
        Me.Radio_01_asistencia.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_01_asistencia.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_01_asistencia.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Radio_01_asistencia.Location = New System.Drawing.Point(16, 30)
        Me.Radio_01_asistencia.Name = "Radio_01_asistencia"
        Me.Radio_01_asistencia.Size = New System.Drawing.Size(680, 20)
        Me.Radio_01_asistencia.TabIndex = 5
        Me.Radio_01_asistencia.Tag = "1"
        Me.Radio_01_asistencia.Text = "Mediante asistencia do programa  (Por el momento no está disponible esta opción)"
        '
        'Radio_01_texto
        '
        Me.Radio_01_texto.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_01_texto.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Radio_01_texto.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_01_texto.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_01_texto.Location = New System.Drawing.Point(16, 47)
        Me.Radio_01_texto.Name = "Radio_01_texto"
        Me.Radio_01_texto.Size = New System.Drawing.Size(656, 20)
        Me.Radio_01_texto.TabIndex = 4
        Me.Radio_01_texto.Tag = "2"
        Me.Radio_01_texto.Text = "Mediante texto personalizado"
        '
        'Panel1_generales
        '
        Me.Panel1_generales.Controls.Add(Me.Panel1)
        Me.Panel1_generales.Controls.Add(Me.Panel_polgarinho)
        Me.Panel1_generales.Controls.Add(Me.Polgarinho1)
        Me.Panel1_generales.Controls.Add(Me.Panel_treeView)
        Me.Panel1_generales.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel1_generales.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Panel1_generales.Location = New System.Drawing.Point(8, 32)
        Me.Panel1_generales.Name = "Panel1_generales"
        Me.Panel1_generales.Size = New System.Drawing.Size(818, 540)
        Me.Panel1_generales.TabIndex = 366
        Me.Panel1_generales.Tag = "11"
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Radio_vista_caminho)
        Me.Panel1.Controls.Add(Me.Radio_vista_arbol)
        Me.Panel1.Location = New System.Drawing.Point(26, 6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(790, 32)
        Me.Panel1.TabIndex = 296
        Me.Panel1.Visible = False
        '
        'Radio_vista_caminho
        '
        Me.Radio_vista_caminho.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_vista_caminho.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_vista_caminho.Checked = True
        Me.Radio_vista_caminho.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_vista_caminho.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_vista_caminho.Location = New System.Drawing.Point(352, 4)
        Me.Radio_vista_caminho.Name = "Radio_vista_caminho"
        Me.Radio_vista_caminho.Size = New System.Drawing.Size(300, 23)
        Me.Radio_vista_caminho.TabIndex = 1
        Me.Radio_vista_caminho.TabStop = True
        Me.Radio_vista_caminho.Text = "Vista en Camino jerárquico"
        '
        'Radio_vista_arbol
        '
        Me.Radio_vista_arbol.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_vista_arbol.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_vista_arbol.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_vista_arbol.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_vista_arbol.Location = New System.Drawing.Point(48, 4)
        Me.Radio_vista_arbol.Name = "Radio_vista_arbol"
        Me.Radio_vista_arbol.Size = New System.Drawing.Size(294, 23)
        Me.Radio_vista_arbol.TabIndex = 0
        Me.Radio_vista_arbol.Text = "Vista en árbol"
        '
        'Panel_polgarinho
        '
        Me.Panel_polgarinho.Location = New System.Drawing.Point(142, 112)
        Me.Panel_polgarinho.Name = "Panel_polgarinho"
        Me.Panel_polgarinho.Size = New System.Drawing.Size(498, 374)
        Me.Panel_polgarinho.TabIndex = 53
        '
        'Polgarinho1
        '
        Me.Polgarinho1.BackColor = System.Drawing.Color.White
        Me.Polgarinho1.Location = New System.Drawing.Point(14, 52)
        Me.Polgarinho1.Name = "Polgarinho1"
        Me.Polgarinho1.Size = New System.Drawing.Size(784, 60)
        Me.Polgarinho1.TabIndex = 51
        '
        'Panel_treeView
        '
        Me.Panel_treeView.BackColor = System.Drawing.Color.White
        Me.Panel_treeView.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_treeView.Controls.Add(Me.Control_informacion_01)
        Me.Panel_treeView.Location = New System.Drawing.Point(26, 8)
        Me.Panel_treeView.Name = "Panel_treeView"
        Me.Panel_treeView.Size = New System.Drawing.Size(786, 472)
        Me.Panel_treeView.TabIndex = 52
        '
        'Control_informacion_01
        '
        Me.Control_informacion_01.BackColor = System.Drawing.Color.White
        Me.Control_informacion_01.CorDeFondo = System.Drawing.Color.White
        Me.Control_informacion_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_01.Location = New System.Drawing.Point(4, 28)
        Me.Control_informacion_01.Name = "Control_informacion_01"
        Me.Control_informacion_01.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_01.TabIndex = 0
        '
        'WinRoundPanel1
        '
        Me.WinRoundPanel1.AnchoBorde = 1
        Me.WinRoundPanel1.BackColor = System.Drawing.Color.Transparent
        Me.WinRoundPanel1.Controls.Add(Me.btn_visualizar)
        Me.WinRoundPanel1.Controls.Add(Me.btn_finalizar)
        Me.WinRoundPanel1.Controls.Add(Me.btn_grabar_datos)
        Me.WinRoundPanel1.CorBorde = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.WinRoundPanel1.CorFondo = System.Drawing.Color.FromArgb(CType(CType(162, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.WinRoundPanel1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinRoundPanel1.Location = New System.Drawing.Point(440, 592)
        Me.WinRoundPanel1.Name = "WinRoundPanel1"
        Me.WinRoundPanel1.RadioOO = 4
        Me.WinRoundPanel1.RadioOY = 4
        Me.WinRoundPanel1.RadioXO = 4
        Me.WinRoundPanel1.RadioXY = 4
        Me.WinRoundPanel1.Size = New System.Drawing.Size(380, 36)
        Me.WinRoundPanel1.TabIndex = 369
        '
        'IconsImageList
        '
        Me.IconsImageList.ImageSize = New System.Drawing.Size(16, 16)
        Me.IconsImageList.ImageStream = CType(resources.GetObject("IconsImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.IconsImageList.TransparentColor = System.Drawing.Color.Transparent
        '
        'StateImageList
        '
        Me.StateImageList.ImageSize = New System.Drawing.Size(16, 16)
        Me.StateImageList.ImageStream = CType(resources.GetObject("StateImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.StateImageList.TransparentColor = System.Drawing.Color.Transparent
        '
        'Form_proy_ejecucion_pliego_cte
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(833, 632)
        Me.Controls.Add(Me.WinRoundPanel1)
        Me.Controls.Add(Me.progressCaracteristicas)
        Me.Controls.Add(Me.Lkl_seguinte)
        Me.Controls.Add(Me.Lkl_anterior)
        Me.Controls.Add(Me.lb_cierra_form)
        Me.Controls.Add(Me.Lbl_titulo)
        Me.Controls.Add(Me.Panel0)
        Me.Controls.Add(Me.Panel1_generales)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Id_Form = 93
        Me.Location = New System.Drawing.Point(100, 186)
        Me.Name = "Form_proy_ejecucion_pliego_cte"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Panel0.ResumeLayout(False)
        Me.TPanel.ResumeLayout(False)
        Me.Gbx_tipo_justificacion.ResumeLayout(False)
        Me.Panel1_generales.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel_treeView.ResumeLayout(False)
        Me.WinRoundPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Lkl_anterior As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_seguinte As System.Windows.Forms.LinkLabel
    Friend WithEvents Panel0 As System.Windows.Forms.Panel
    Friend WithEvents TPanel As controles.TransPanel
    Friend WithEvents Gbx_tipo_justificacion As controles.Groupb
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Radio_01_asistencia As controles.control_radio_flat
    Friend WithEvents Radio_01_texto As controles.control_radio_flat
    Friend WithEvents Panel1_generales As System.Windows.Forms.Panel
    Friend WithEvents TextControl_011 As controles.TextControl_01
    Friend WithEvents WinRoundPanel1 As controles.PanelRedondeado
    Friend WithEvents TextControl_08_invisible As controles.TextControl_01
    Friend WithEvents Polgarinho1 As controles.polgarinho
    Friend WithEvents IconsImageList As System.Windows.Forms.ImageList
    Friend WithEvents StateImageList As System.Windows.Forms.ImageList
    Friend WithEvents Panel_treeView As System.Windows.Forms.Panel
    Friend WithEvents Panel_polgarinho As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Radio_vista_caminho As controles.control_radio_flat
    Friend WithEvents Radio_vista_arbol As controles.control_radio_flat
    Friend WithEvents oContextMenu As System.Windows.Forms.ContextMenu
    Friend WithEvents Control_informacion_01 As controles.Control_informacion
    Public WithEvents Lbl_titulo As System.Windows.Forms.Label
End Class
