Partial Public Class Frm_doc_loe10
    Inherits formulario_resx.form_resx

#Region " Windows Form Designer generated code "

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents progressCaracteristicas As controles.BarraProgreso
    Friend WithEvents LinkLabel_siguiente As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel_anterior As System.Windows.Forms.LinkLabel
    Friend WithEvents WinRoundPanel1 As controles.PanelRedondeado
    Friend WithEvents btn_grabar As System.Windows.Forms.Button
    Friend WithEvents btn_visualizar As System.Windows.Forms.Button
    Friend WithEvents panel1 As System.Windows.Forms.Panel
    Friend WithEvents panel2 As System.Windows.Forms.Panel
    Public WithEvents Label187 As System.Windows.Forms.Label
    Friend WithEvents btn_finalizar As System.Windows.Forms.Button
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Control_lista_axentes_otros_suministrador As Agentes.Control_lista_axentes
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Control_lista_axentes_otros_subcontratista As Agentes.Control_lista_axentes
    Friend WithEvents Control_lista_axentes_otros_constructor As Agentes.Control_lista_axentes
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Control_lista_axentes_otros_laboratorio As Agentes.Control_lista_axentes
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Control_lista_axentes_otros_entidad As Agentes.Control_lista_axentes
    Friend WithEvents Label16 As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Frm_doc_loe10))
        Me.progressCaracteristicas = New controles.BarraProgreso
        Me.LinkLabel_siguiente = New System.Windows.Forms.LinkLabel
        Me.LinkLabel_anterior = New System.Windows.Forms.LinkLabel
        Me.WinRoundPanel1 = New controles.PanelRedondeado
        Me.btn_finalizar = New System.Windows.Forms.Button
        Me.btn_grabar = New System.Windows.Forms.Button
        Me.btn_visualizar = New System.Windows.Forms.Button
        Me.panel1 = New System.Windows.Forms.Panel
        Me.panel2 = New System.Windows.Forms.Panel
        Me.Label187 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Control_lista_axentes_otros_suministrador = New Agentes.Control_lista_axentes
        Me.Label19 = New System.Windows.Forms.Label
        Me.Control_lista_axentes_otros_subcontratista = New Agentes.Control_lista_axentes
        Me.Control_lista_axentes_otros_constructor = New Agentes.Control_lista_axentes
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Control_lista_axentes_otros_laboratorio = New Agentes.Control_lista_axentes
        Me.Label15 = New System.Windows.Forms.Label
        Me.Control_lista_axentes_otros_entidad = New Agentes.Control_lista_axentes
        Me.Label16 = New System.Windows.Forms.Label
        Me.WinRoundPanel1.SuspendLayout()
        Me.panel1.SuspendLayout()
        Me.panel2.SuspendLayout()
        Me.SuspendLayout()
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
        Me.progressCaracteristicas.PasosTotales = 2
        Me.progressCaracteristicas.PosicionActual = 1
        Me.progressCaracteristicas.RadioDeLaEsquina = CType(4, Byte)
        Me.progressCaracteristicas.Size = New System.Drawing.Size(809, 20)
        Me.progressCaracteristicas.TabIndex = 315
        '
        'LinkLabel_siguiente
        '
        Me.LinkLabel_siguiente.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.LinkLabel_siguiente.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel_siguiente.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LinkLabel_siguiente.Location = New System.Drawing.Point(150, 596)
        Me.LinkLabel_siguiente.Name = "LinkLabel_siguiente"
        Me.LinkLabel_siguiente.Size = New System.Drawing.Size(112, 16)
        Me.LinkLabel_siguiente.TabIndex = 317
        Me.LinkLabel_siguiente.TabStop = True
        Me.LinkLabel_siguiente.Text = "Siguiente"
        Me.LinkLabel_siguiente.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LinkLabel_anterior
        '
        Me.LinkLabel_anterior.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.LinkLabel_anterior.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel_anterior.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LinkLabel_anterior.Location = New System.Drawing.Point(14, 596)
        Me.LinkLabel_anterior.Name = "LinkLabel_anterior"
        Me.LinkLabel_anterior.Size = New System.Drawing.Size(112, 16)
        Me.LinkLabel_anterior.TabIndex = 316
        Me.LinkLabel_anterior.TabStop = True
        Me.LinkLabel_anterior.Text = "Anterior"
        Me.LinkLabel_anterior.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'WinRoundPanel1
        '
        Me.WinRoundPanel1.AnchoBorde = 1
        Me.WinRoundPanel1.BackColor = System.Drawing.Color.Transparent
        Me.WinRoundPanel1.Controls.Add(Me.btn_finalizar)
        Me.WinRoundPanel1.Controls.Add(Me.btn_grabar)
        Me.WinRoundPanel1.Controls.Add(Me.btn_visualizar)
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
        Me.WinRoundPanel1.TabIndex = 314
        '
        'btn_finalizar
        '
        Me.btn_finalizar.BackColor = System.Drawing.Color.White
        Me.btn_finalizar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_finalizar.Location = New System.Drawing.Point(6, 6)
        Me.btn_finalizar.Name = "btn_finalizar"
        Me.btn_finalizar.Size = New System.Drawing.Size(120, 24)
        Me.btn_finalizar.TabIndex = 3
        Me.btn_finalizar.Text = "Finalizar"
        '
        'btn_grabar
        '
        Me.btn_grabar.BackColor = System.Drawing.Color.White
        Me.btn_grabar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_grabar.Location = New System.Drawing.Point(254, 6)
        Me.btn_grabar.Name = "btn_grabar"
        Me.btn_grabar.Size = New System.Drawing.Size(120, 24)
        Me.btn_grabar.TabIndex = 1
        Me.btn_grabar.Text = "Grabar"
        '
        'btn_visualizar
        '
        Me.btn_visualizar.BackColor = System.Drawing.Color.White
        Me.btn_visualizar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_visualizar.Location = New System.Drawing.Point(130, 6)
        Me.btn_visualizar.Name = "btn_visualizar"
        Me.btn_visualizar.Size = New System.Drawing.Size(120, 24)
        Me.btn_visualizar.TabIndex = 0
        Me.btn_visualizar.Text = "Visualizar"
        '
        'panel1
        '
        Me.panel1.Controls.Add(Me.Control_lista_axentes_otros_suministrador)
        Me.panel1.Controls.Add(Me.Label19)
        Me.panel1.Controls.Add(Me.Control_lista_axentes_otros_subcontratista)
        Me.panel1.Controls.Add(Me.Control_lista_axentes_otros_constructor)
        Me.panel1.Controls.Add(Me.Label14)
        Me.panel1.Controls.Add(Me.Label13)
        Me.panel1.Controls.Add(Me.Label11)
        Me.panel1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.panel1.Location = New System.Drawing.Point(8, 42)
        Me.panel1.Name = "panel1"
        Me.panel1.Size = New System.Drawing.Size(818, 510)
        Me.panel1.TabIndex = 322
        '
        'panel2
        '
        Me.panel2.Controls.Add(Me.Control_lista_axentes_otros_laboratorio)
        Me.panel2.Controls.Add(Me.Label15)
        Me.panel2.Controls.Add(Me.Control_lista_axentes_otros_entidad)
        Me.panel2.Controls.Add(Me.Label16)
        Me.panel2.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.panel2.Location = New System.Drawing.Point(8, 42)
        Me.panel2.Name = "panel2"
        Me.panel2.Size = New System.Drawing.Size(818, 510)
        Me.panel2.TabIndex = 323
        '
        'Label187
        '
        Me.Label187.BackColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Label187.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label187.ForeColor = System.Drawing.Color.White
        Me.Label187.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label187.Location = New System.Drawing.Point(4, 8)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(682, 34)
        Me.Label187.TabIndex = 330
        Me.Label187.Text = "Relacion identificativa de otros agentes que han intervenido durante el proceso d" & _
            "e edificación"
        Me.Label187.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.Image = CType(resources.GetObject("Label1.Image"), System.Drawing.Image)
        Me.Label1.Location = New System.Drawing.Point(705, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(120, 16)
        Me.Label1.TabIndex = 347
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Label2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(684, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(145, 34)
        Me.Label2.TabIndex = 348
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Control_lista_axentes_otros_suministrador
        '
        Me.Control_lista_axentes_otros_suministrador.BackColor = System.Drawing.Color.White
        Me.Control_lista_axentes_otros_suministrador.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_lista_axentes_otros_suministrador.Idioma = Idiomas.IdiomasUtilidades.Idiomas.Galego
        Me.Control_lista_axentes_otros_suministrador.Localizacion_Lkl_eliminar = New System.Drawing.Point(440, 102)
        Me.Control_lista_axentes_otros_suministrador.Localizacion_Lkl_engadir = New System.Drawing.Point(350, 102)
        Me.Control_lista_axentes_otros_suministrador.Location = New System.Drawing.Point(250, 302)
        Me.Control_lista_axentes_otros_suministrador.Modificado = False
        Me.Control_lista_axentes_otros_suministrador.Name = "Control_lista_axentes_otros_suministrador"
        Me.Control_lista_axentes_otros_suministrador.Size = New System.Drawing.Size(528, 118)
        Me.Control_lista_axentes_otros_suministrador.Size_panel = New System.Drawing.Size(528, 100)
        Me.Control_lista_axentes_otros_suministrador.TabIndex = 377
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label19.Location = New System.Drawing.Point(16, 302)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(232, 24)
        Me.Label19.TabIndex = 376
        Me.Label19.Text = "Suministradores"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Control_lista_axentes_otros_subcontratista
        '
        Me.Control_lista_axentes_otros_subcontratista.BackColor = System.Drawing.Color.White
        Me.Control_lista_axentes_otros_subcontratista.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_lista_axentes_otros_subcontratista.Idioma = Idiomas.IdiomasUtilidades.Idiomas.Galego
        Me.Control_lista_axentes_otros_subcontratista.Localizacion_Lkl_eliminar = New System.Drawing.Point(440, 102)
        Me.Control_lista_axentes_otros_subcontratista.Localizacion_Lkl_engadir = New System.Drawing.Point(350, 102)
        Me.Control_lista_axentes_otros_subcontratista.Location = New System.Drawing.Point(250, 174)
        Me.Control_lista_axentes_otros_subcontratista.Modificado = False
        Me.Control_lista_axentes_otros_subcontratista.Name = "Control_lista_axentes_otros_subcontratista"
        Me.Control_lista_axentes_otros_subcontratista.Size = New System.Drawing.Size(528, 118)
        Me.Control_lista_axentes_otros_subcontratista.Size_panel = New System.Drawing.Size(528, 100)
        Me.Control_lista_axentes_otros_subcontratista.TabIndex = 375
        '
        'Control_lista_axentes_otros_constructor
        '
        Me.Control_lista_axentes_otros_constructor.BackColor = System.Drawing.Color.White
        Me.Control_lista_axentes_otros_constructor.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_lista_axentes_otros_constructor.Idioma = Idiomas.IdiomasUtilidades.Idiomas.Galego
        Me.Control_lista_axentes_otros_constructor.Localizacion_Lkl_eliminar = New System.Drawing.Point(440, 102)
        Me.Control_lista_axentes_otros_constructor.Localizacion_Lkl_engadir = New System.Drawing.Point(350, 102)
        Me.Control_lista_axentes_otros_constructor.Location = New System.Drawing.Point(250, 46)
        Me.Control_lista_axentes_otros_constructor.Modificado = False
        Me.Control_lista_axentes_otros_constructor.Name = "Control_lista_axentes_otros_constructor"
        Me.Control_lista_axentes_otros_constructor.Size = New System.Drawing.Size(528, 118)
        Me.Control_lista_axentes_otros_constructor.Size_panel = New System.Drawing.Size(528, 100)
        Me.Control_lista_axentes_otros_constructor.TabIndex = 374
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label14.Location = New System.Drawing.Point(16, 174)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(232, 24)
        Me.Label14.TabIndex = 373
        Me.Label14.Text = "Subcontratistas"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label13.Location = New System.Drawing.Point(16, 46)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(232, 24)
        Me.Label13.TabIndex = 372
        Me.Label13.Text = "Constructores"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(16, 16)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(760, 23)
        Me.Label11.TabIndex = 371
        Me.Label11.Text = "Relacion identificativa de otros agentes que han intervenido durante el proceso d" & _
            "e edificación"
        '
        'Control_lista_axentes_otros_laboratorio
        '
        Me.Control_lista_axentes_otros_laboratorio.BackColor = System.Drawing.Color.White
        Me.Control_lista_axentes_otros_laboratorio.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_lista_axentes_otros_laboratorio.Idioma = Idiomas.IdiomasUtilidades.Idiomas.Galego
        Me.Control_lista_axentes_otros_laboratorio.Localizacion_Lkl_eliminar = New System.Drawing.Point(440, 102)
        Me.Control_lista_axentes_otros_laboratorio.Localizacion_Lkl_engadir = New System.Drawing.Point(350, 102)
        Me.Control_lista_axentes_otros_laboratorio.Location = New System.Drawing.Point(250, 168)
        Me.Control_lista_axentes_otros_laboratorio.Modificado = False
        Me.Control_lista_axentes_otros_laboratorio.Name = "Control_lista_axentes_otros_laboratorio"
        Me.Control_lista_axentes_otros_laboratorio.Size = New System.Drawing.Size(528, 118)
        Me.Control_lista_axentes_otros_laboratorio.Size_panel = New System.Drawing.Size(528, 100)
        Me.Control_lista_axentes_otros_laboratorio.TabIndex = 378
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label15.Location = New System.Drawing.Point(16, 168)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(232, 32)
        Me.Label15.TabIndex = 377
        Me.Label15.Text = "Laboratorio de control de calidad de los materiales"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Control_lista_axentes_otros_entidad
        '
        Me.Control_lista_axentes_otros_entidad.BackColor = System.Drawing.Color.White
        Me.Control_lista_axentes_otros_entidad.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_lista_axentes_otros_entidad.Idioma = Idiomas.IdiomasUtilidades.Idiomas.Galego
        Me.Control_lista_axentes_otros_entidad.Localizacion_Lkl_eliminar = New System.Drawing.Point(440, 102)
        Me.Control_lista_axentes_otros_entidad.Localizacion_Lkl_engadir = New System.Drawing.Point(350, 102)
        Me.Control_lista_axentes_otros_entidad.Location = New System.Drawing.Point(250, 40)
        Me.Control_lista_axentes_otros_entidad.Modificado = False
        Me.Control_lista_axentes_otros_entidad.Name = "Control_lista_axentes_otros_entidad"
        Me.Control_lista_axentes_otros_entidad.Size = New System.Drawing.Size(528, 118)
        Me.Control_lista_axentes_otros_entidad.Size_panel = New System.Drawing.Size(528, 100)
        Me.Control_lista_axentes_otros_entidad.TabIndex = 376
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label16.Location = New System.Drawing.Point(16, 40)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(232, 32)
        Me.Label16.TabIndex = 375
        Me.Label16.Text = "Entidad de control de calidad de la edificación"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Frm_doc_loe10
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(833, 632)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label187)
        Me.Controls.Add(Me.progressCaracteristicas)
        Me.Controls.Add(Me.LinkLabel_siguiente)
        Me.Controls.Add(Me.LinkLabel_anterior)
        Me.Controls.Add(Me.WinRoundPanel1)
        Me.Controls.Add(Me.panel2)
        Me.Controls.Add(Me.panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Id_Form = 55
        Me.Location = New System.Drawing.Point(100, 186)
        Me.Name = "Frm_doc_loe10"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.WinRoundPanel1.ResumeLayout(False)
        Me.panel1.ResumeLayout(False)
        Me.panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
