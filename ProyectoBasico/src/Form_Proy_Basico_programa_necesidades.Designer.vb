Imports System
Imports OleDb

Imports funciones
Imports formularios


Partial Public Class Form_Proy_Basico_programa_necesidades
    Inherits formulario_resx.form_resx

#Region " Código generado por el Diseñador de Windows Forms "

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Public WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Lbl_num_plantas As System.Windows.Forms.Label
    Friend WithEvents Lbl_nivel_terreo As System.Windows.Forms.Label
    Friend WithEvents Lkl_anterior As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_seguinte As System.Windows.Forms.LinkLabel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Ctrl_plantas As Control_plantas
    Friend WithEvents TPanel_vivendas As controles.TransPanel
    Friend WithEvents Ctrl_locais As Control_locais
    Friend WithEvents TPanel_Locales As controles.TransPanel
    Friend WithEvents Ctrl_vivendas As Control_vivendas
    Friend WithEvents Ctrl_zonas_comunes As Control_locais
    Friend WithEvents Txt_num_plantas As System.Windows.Forms.TextBox
    Friend WithEvents Tpanel_zonas_comunes As controles.TransPanel
    Friend WithEvents Pnl_01 As System.Windows.Forms.Panel
    Friend WithEvents Pnl_edificios As System.Windows.Forms.Panel
    Friend WithEvents progressCaracteristicas As controles.BarraProgreso
    Friend WithEvents Btn_visualizar As System.Windows.Forms.Button
    Friend WithEvents lb_cierra_form As System.Windows.Forms.Label
    Friend WithEvents Txt_num_sotos As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_num_sotos As System.Windows.Forms.Label
    Friend WithEvents Pnl_02 As System.Windows.Forms.Panel
    Friend WithEvents Btn_rematar As System.Windows.Forms.Button
    Friend WithEvents btn_grabar_datos As System.Windows.Forms.Button

    'El Diseñador de Windows Forms requiere el siguiente procedimiento
    'Puede modificarse utilizando el Diseñador de Windows Forms. 
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_Proy_Basico_programa_necesidades))
        Me.Label1 = New System.Windows.Forms.Label
        Me.Lkl_seguinte = New System.Windows.Forms.LinkLabel
        Me.Lkl_anterior = New System.Windows.Forms.LinkLabel
        Me.WinRoundPanel1 = New controles.PanelRedondeado
        Me.Btn_rematar = New System.Windows.Forms.Button
        Me.btn_grabar_datos = New System.Windows.Forms.Button
        Me.Btn_visualizar = New System.Windows.Forms.Button
        Me.progressCaracteristicas = New controles.BarraProgreso
        Me.lb_cierra_form = New System.Windows.Forms.Label
        Me.Pnl_edificios = New System.Windows.Forms.Panel
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Ctrl_plantas = New Control_plantas
        Me.TPanel_vivendas = New controles.TransPanel(components)
        Me.Ctrl_vivendas = New Control_vivendas
        Me.TPanel_Locales = New controles.TransPanel(components)
        Me.Ctrl_locais = New Control_locais
        Me.Tpanel_zonas_comunes = New controles.TransPanel(components)
        Me.Ctrl_zonas_comunes = New Control_locais
        Me.Pnl_01 = New System.Windows.Forms.Panel
        Me.Txt_num_sotos = New System.Windows.Forms.TextBox
        Me.Lbl_num_sotos = New System.Windows.Forms.Label
        Me.Txt_num_plantas = New System.Windows.Forms.TextBox
        Me.Lbl_num_plantas = New System.Windows.Forms.Label
        Me.Pnl_02 = New System.Windows.Forms.Panel
        Me.Pnl_grafico = New System.Windows.Forms.Panel
        Me.Lbl_nivel_terreo = New System.Windows.Forms.Label
        Me.WinRoundPanel1.SuspendLayout()
        Me.Pnl_edificios.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.TPanel_vivendas.SuspendLayout()
        Me.TPanel_Locales.SuspendLayout()
        Me.Tpanel_zonas_comunes.SuspendLayout()
        Me.Pnl_01.SuspendLayout()
        Me.Pnl_02.SuspendLayout()
        Me.Pnl_grafico.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(92, Byte), CType(120, Byte), CType(143, Byte))
        Me.Label1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(4, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(816, 24)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Programa de necesidades (cuadro de superficies) - m²"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lkl_seguinte
        '
        Me.Lkl_seguinte.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Lkl_seguinte.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Lkl_seguinte.LinkColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(0, Byte))
        Me.Lkl_seguinte.Location = New System.Drawing.Point(140, 592)
        Me.Lkl_seguinte.Name = "Lkl_seguinte"
        Me.Lkl_seguinte.Size = New System.Drawing.Size(64, 16)
        Me.Lkl_seguinte.TabIndex = 42
        Me.Lkl_seguinte.TabStop = True
        Me.Lkl_seguinte.Text = "Siguiente"
        Me.Lkl_seguinte.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Lkl_seguinte.Visible = False
        '
        'Lkl_anterior
        '
        Me.Lkl_anterior.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Lkl_anterior.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Lkl_anterior.LinkColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(0, Byte))
        Me.Lkl_anterior.Location = New System.Drawing.Point(16, 592)
        Me.Lkl_anterior.Name = "Lkl_anterior"
        Me.Lkl_anterior.Size = New System.Drawing.Size(56, 16)
        Me.Lkl_anterior.TabIndex = 41
        Me.Lkl_anterior.TabStop = True
        Me.Lkl_anterior.Text = "Anterior"
        Me.Lkl_anterior.Visible = False
        '
        'WinRoundPanel1
        '
        Me.WinRoundPanel1.BackColor = System.Drawing.Color.Transparent
        Me.WinRoundPanel1.Controls.Add(Me.Btn_rematar)
        Me.WinRoundPanel1.Controls.Add(Me.btn_grabar_datos)
        Me.WinRoundPanel1.Controls.Add(Me.Btn_visualizar)
        Me.WinRoundPanel1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinRoundPanel1.Location = New System.Drawing.Point(436, 580)
        Me.WinRoundPanel1.Name = "WinRoundPanel1"
        Me.WinRoundPanel1.Size = New System.Drawing.Size(384, 40)
        Me.WinRoundPanel1.TabIndex = 49
        '
        'Btn_rematar
        '
        Me.Btn_rematar.BackColor = System.Drawing.Color.White
        Me.Btn_rematar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_rematar.Location = New System.Drawing.Point(8, 8)
        Me.Btn_rematar.Name = "Btn_rematar"
        Me.Btn_rematar.Size = New System.Drawing.Size(112, 24)
        Me.Btn_rematar.TabIndex = 45
        Me.Btn_rematar.Text = "Finalizar"
        '
        'btn_grabar_datos
        '
        Me.btn_grabar_datos.BackColor = System.Drawing.Color.White
        Me.btn_grabar_datos.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_grabar_datos.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_grabar_datos.Location = New System.Drawing.Point(264, 8)
        Me.btn_grabar_datos.Name = "btn_grabar_datos"
        Me.btn_grabar_datos.Size = New System.Drawing.Size(112, 24)
        Me.btn_grabar_datos.TabIndex = 42
        Me.btn_grabar_datos.Text = "Grabar datos"
        '
        'Btn_visualizar
        '
        Me.Btn_visualizar.BackColor = System.Drawing.Color.White
        Me.Btn_visualizar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_visualizar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_visualizar.Location = New System.Drawing.Point(136, 8)
        Me.Btn_visualizar.Name = "Btn_visualizar"
        Me.Btn_visualizar.Size = New System.Drawing.Size(112, 24)
        Me.Btn_visualizar.TabIndex = 44
        Me.Btn_visualizar.Text = "Visualizar"
        '
        'progressCaracteristicas
        '
        Me.progressCaracteristicas.AccessibleDescription = ""
        Me.progressCaracteristicas.BackColor = System.Drawing.Color.White
        Me.progressCaracteristicas.ColorDelBorde = System.Drawing.Color.FromArgb(CType(121, Byte), CType(147, Byte), CType(169, Byte))
        Me.progressCaracteristicas.PosicionActual = 1
        Me.progressCaracteristicas.Cursor = System.Windows.Forms.Cursors.Default
        Me.progressCaracteristicas.ColorPrimerPaso = System.Drawing.Color.FromArgb(CType(226, Byte), CType(236, Byte), CType(242, Byte))
        Me.progressCaracteristicas.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.progressCaracteristicas.ColorUltimoPaso = System.Drawing.Color.FromArgb(CType(46, Byte), CType(94, Byte), CType(124, Byte))
        Me.progressCaracteristicas.Location = New System.Drawing.Point(12, 552)
        Me.progressCaracteristicas.Name = "progressCaracteristicas"
        Me.progressCaracteristicas.Size = New System.Drawing.Size(808, 24)
        Me.progressCaracteristicas.TabIndex = 305
        Me.progressCaracteristicas.PasosTotales = 1
        '
        'lb_cierra_form
        '
        Me.lb_cierra_form.Image = CType(resources.GetObject("lb_cierra_form.Image"), System.Drawing.Image)
        Me.lb_cierra_form.Location = New System.Drawing.Point(696, 12)
        Me.lb_cierra_form.Name = "lb_cierra_form"
        Me.lb_cierra_form.Size = New System.Drawing.Size(120, 16)
        Me.lb_cierra_form.TabIndex = 352
        '
        'Pnl_edificios
        '
        Me.Pnl_edificios.Controls.Add(Me.Panel1)
        Me.Pnl_edificios.Controls.Add(Me.TPanel_vivendas)
        Me.Pnl_edificios.Controls.Add(Me.TPanel_Locales)
        Me.Pnl_edificios.Controls.Add(Me.Tpanel_zonas_comunes)
        Me.Pnl_edificios.Location = New System.Drawing.Point(16, 40)
        Me.Pnl_edificios.Name = "Pnl_edificios"
        Me.Pnl_edificios.Size = New System.Drawing.Size(800, 496)
        Me.Pnl_edificios.TabIndex = 353
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Ctrl_plantas)
        Me.Panel1.Location = New System.Drawing.Point(14, 14)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(520, 220)
        Me.Panel1.TabIndex = 5
        '
        'Ctrl_plantas
        '
        Me.Ctrl_plantas.BackColor = System.Drawing.Color.White
        Me.Ctrl_plantas.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ctrl_plantas.Idioma = Idiomas.IdiomasUtilidades.Idiomas.galego
        Me.Ctrl_plantas.Location = New System.Drawing.Point(-1, -1)
        Me.Ctrl_plantas.Modificado = False
        Me.Ctrl_plantas.Name = "Ctrl_plantas"
        Me.Ctrl_plantas.Size = New System.Drawing.Size(520, 220)
        Me.Ctrl_plantas.TabIndex = 1
        '
        'TPanel_vivendas
        '
        Me.TPanel_vivendas.Alto_fijo = 220
        Me.TPanel_vivendas.Ancho_fijo = 520
        Me.TPanel_vivendas.BackColor = System.Drawing.Color.FromArgb(CType(226, Byte), CType(236, Byte), CType(242, Byte))
        Me.TPanel_vivendas.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TPanel_vivendas.Controls.Add(Me.Ctrl_vivendas)
        Me.TPanel_vivendas.DATO10 = Nothing
        Me.TPanel_vivendas.DATO11 = Nothing
        Me.TPanel_vivendas.DATO11a = Nothing
        Me.TPanel_vivendas.DATO12 = Nothing
        Me.TPanel_vivendas.DATO3 = Nothing
        Me.TPanel_vivendas.DATO8 = Nothing
        Me.TPanel_vivendas.DATO9 = Nothing
        Me.TPanel_vivendas.Location = New System.Drawing.Point(14, 262)
        Me.TPanel_vivendas.Name = "TPanel_vivendas"
        Me.TPanel_vivendas.Size = New System.Drawing.Size(520, 220)
        Me.TPanel_vivendas.TabIndex = 4
        Me.TPanel_vivendas.Visible = False
        '
        'Ctrl_vivendas
        '
        Me.Ctrl_vivendas.BackColor = System.Drawing.Color.FromArgb(CType(226, Byte), CType(236, Byte), CType(242, Byte))
        Me.Ctrl_vivendas.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ctrl_vivendas.Idioma = Idiomas.IdiomasUtilidades.Idiomas.galego
        Me.Ctrl_vivendas.Location = New System.Drawing.Point(-1, -1)
        Me.Ctrl_vivendas.Modificado = False
        Me.Ctrl_vivendas.Name = "Ctrl_vivendas"
        Me.Ctrl_vivendas.Size = New System.Drawing.Size(520, 220)
        Me.Ctrl_vivendas.TabIndex = 0
        '
        'TPanel_Locales
        '
        Me.TPanel_Locales.Alto_fijo = 220
        Me.TPanel_Locales.Ancho_fijo = 230
        Me.TPanel_Locales.BackColor = System.Drawing.Color.FromArgb(CType(226, Byte), CType(236, Byte), CType(242, Byte))
        Me.TPanel_Locales.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TPanel_Locales.Controls.Add(Me.Ctrl_locais)
        Me.TPanel_Locales.DATO10 = Nothing
        Me.TPanel_Locales.DATO11 = Nothing
        Me.TPanel_Locales.DATO11a = Nothing
        Me.TPanel_Locales.DATO12 = Nothing
        Me.TPanel_Locales.DATO3 = Nothing
        Me.TPanel_Locales.DATO8 = Nothing
        Me.TPanel_Locales.DATO9 = Nothing
        Me.TPanel_Locales.Location = New System.Drawing.Point(554, 262)
        Me.TPanel_Locales.Name = "TPanel_Locales"
        Me.TPanel_Locales.Size = New System.Drawing.Size(230, 220)
        Me.TPanel_Locales.TabIndex = 3
        Me.TPanel_Locales.Visible = False
        '
        'Ctrl_locais
        '
        Me.Ctrl_locais.BackColor = System.Drawing.Color.FromArgb(CType(226, Byte), CType(236, Byte), CType(242, Byte))
        Me.Ctrl_locais.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ctrl_locais.Idioma = Idiomas.IdiomasUtilidades.Idiomas.galego
        Me.Ctrl_locais.Location = New System.Drawing.Point(-1, -1)
        Me.Ctrl_locais.Modificado = False
        Me.Ctrl_locais.Name = "Ctrl_locais"
        Me.Ctrl_locais.Size = New System.Drawing.Size(230, 220)
        Me.Ctrl_locais.TabIndex = 0
        Me.Ctrl_locais.Titulo_1 = "Local"
        Me.Ctrl_locais.Titulo_2 = "Superficie"
        Me.Ctrl_locais.Titulo_control = "Locales"
        '
        'Tpanel_zonas_comunes
        '
        Me.Tpanel_zonas_comunes.Alto_fijo = 220
        Me.Tpanel_zonas_comunes.Ancho_fijo = 230
        Me.Tpanel_zonas_comunes.BackColor = System.Drawing.Color.FromArgb(CType(226, Byte), CType(236, Byte), CType(242, Byte))
        Me.Tpanel_zonas_comunes.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tpanel_zonas_comunes.Controls.Add(Me.Ctrl_zonas_comunes)
        Me.Tpanel_zonas_comunes.DATO10 = Nothing
        Me.Tpanel_zonas_comunes.DATO11 = Nothing
        Me.Tpanel_zonas_comunes.DATO11a = Nothing
        Me.Tpanel_zonas_comunes.DATO12 = Nothing
        Me.Tpanel_zonas_comunes.DATO3 = Nothing
        Me.Tpanel_zonas_comunes.DATO8 = Nothing
        Me.Tpanel_zonas_comunes.DATO9 = Nothing
        Me.Tpanel_zonas_comunes.Location = New System.Drawing.Point(554, 14)
        Me.Tpanel_zonas_comunes.Name = "Tpanel_zonas_comunes"
        Me.Tpanel_zonas_comunes.Size = New System.Drawing.Size(230, 220)
        Me.Tpanel_zonas_comunes.TabIndex = 2
        Me.Tpanel_zonas_comunes.Visible = False
        '
        'Ctrl_zonas_comunes
        '
        Me.Ctrl_zonas_comunes.BackColor = System.Drawing.Color.FromArgb(CType(226, Byte), CType(236, Byte), CType(242, Byte))
        Me.Ctrl_zonas_comunes.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ctrl_zonas_comunes.Idioma = Idiomas.IdiomasUtilidades.Idiomas.galego
        Me.Ctrl_zonas_comunes.Location = New System.Drawing.Point(-1, -1)
        Me.Ctrl_zonas_comunes.Modificado = False
        Me.Ctrl_zonas_comunes.Name = "Ctrl_zonas_comunes"
        Me.Ctrl_zonas_comunes.Size = New System.Drawing.Size(230, 220)
        Me.Ctrl_zonas_comunes.TabIndex = 0
        Me.Ctrl_zonas_comunes.Titulo_1 = "Zona"
        Me.Ctrl_zonas_comunes.Titulo_2 = "Superficie"
        Me.Ctrl_zonas_comunes.Titulo_control = "Zonas comunes"
        '
        'Pnl_01
        '
        Me.Pnl_01.Controls.Add(Me.Txt_num_sotos)
        Me.Pnl_01.Controls.Add(Me.Lbl_num_sotos)
        Me.Pnl_01.Controls.Add(Me.Txt_num_plantas)
        Me.Pnl_01.Controls.Add(Me.Lbl_num_plantas)
        Me.Pnl_01.Location = New System.Drawing.Point(16, 40)
        Me.Pnl_01.Name = "Pnl_01"
        Me.Pnl_01.Size = New System.Drawing.Size(800, 496)
        Me.Pnl_01.TabIndex = 354
        '
        'Txt_num_sotos
        '
        Me.Txt_num_sotos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_num_sotos.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_num_sotos.Location = New System.Drawing.Point(384, 134)
        Me.Txt_num_sotos.Name = "Txt_num_sotos"
        Me.Txt_num_sotos.Size = New System.Drawing.Size(60, 23)
        Me.Txt_num_sotos.TabIndex = 3
        Me.Txt_num_sotos.Text = ""
        Me.Txt_num_sotos.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_num_sotos
        '
        Me.Lbl_num_sotos.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_num_sotos.Location = New System.Drawing.Point(170, 136)
        Me.Lbl_num_sotos.Name = "Lbl_num_sotos"
        Me.Lbl_num_sotos.Size = New System.Drawing.Size(202, 20)
        Me.Lbl_num_sotos.TabIndex = 2
        Me.Lbl_num_sotos.Text = "Número de sótanos:"
        Me.Lbl_num_sotos.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Txt_num_plantas
        '
        Me.Txt_num_plantas.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_num_plantas.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_num_plantas.Location = New System.Drawing.Point(384, 96)
        Me.Txt_num_plantas.Name = "Txt_num_plantas"
        Me.Txt_num_plantas.Size = New System.Drawing.Size(60, 23)
        Me.Txt_num_plantas.TabIndex = 1
        Me.Txt_num_plantas.Text = ""
        Me.Txt_num_plantas.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_num_plantas
        '
        Me.Lbl_num_plantas.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_num_plantas.Location = New System.Drawing.Point(170, 98)
        Me.Lbl_num_plantas.Name = "Lbl_num_plantas"
        Me.Lbl_num_plantas.Size = New System.Drawing.Size(202, 20)
        Me.Lbl_num_plantas.TabIndex = 0
        Me.Lbl_num_plantas.Text = "Número de plantas:"
        Me.Lbl_num_plantas.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Pnl_02
        '
        Me.Pnl_02.Controls.Add(Me.Pnl_grafico)
        Me.Pnl_02.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pnl_02.Location = New System.Drawing.Point(16, 40)
        Me.Pnl_02.Name = "Pnl_02"
        Me.Pnl_02.Size = New System.Drawing.Size(800, 496)
        Me.Pnl_02.TabIndex = 355
        '
        'Pnl_grafico
        '
        Me.Pnl_grafico.AutoScroll = True
        Me.Pnl_grafico.Controls.Add(Me.Lbl_nivel_terreo)
        Me.Pnl_grafico.Location = New System.Drawing.Point(8, 8)
        Me.Pnl_grafico.Name = "Pnl_grafico"
        Me.Pnl_grafico.Size = New System.Drawing.Size(222, 480)
        Me.Pnl_grafico.TabIndex = 0
        '
        'Lbl_nivel_terreo
        '
        Me.Lbl_nivel_terreo.BackColor = System.Drawing.Color.Black
        Me.Lbl_nivel_terreo.Location = New System.Drawing.Point(6, 356)
        Me.Lbl_nivel_terreo.Name = "Lbl_nivel_terreo"
        Me.Lbl_nivel_terreo.Size = New System.Drawing.Size(200, 4)
        Me.Lbl_nivel_terreo.TabIndex = 1
        Me.Lbl_nivel_terreo.Visible = False
        '
        'Form_Proy_Basico_programa_necesidades
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(833, 632)
        Me.Controls.Add(Me.lb_cierra_form)
        Me.Controls.Add(Me.progressCaracteristicas)
        Me.Controls.Add(Me.WinRoundPanel1)
        Me.Controls.Add(Me.Lkl_seguinte)
        Me.Controls.Add(Me.Lkl_anterior)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Pnl_02)
        Me.Controls.Add(Me.Pnl_01)
        Me.Controls.Add(Me.Pnl_edificios)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Id_Form = 14
        Me.Location = New System.Drawing.Point(100, 186)
        Me.Name = "Form_Proy_Basico_programa_necesidades"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Form_Estudio_Previo_def_trabajo"
        Me.Controls.SetChildIndex(Me.Pnl_edificios, 0)
        Me.Controls.SetChildIndex(Me.Pnl_01, 0)
        Me.Controls.SetChildIndex(Me.Pnl_02, 0)
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.Lkl_anterior, 0)
        Me.Controls.SetChildIndex(Me.Lkl_seguinte, 0)
        Me.Controls.SetChildIndex(Me.WinRoundPanel1, 0)
        Me.Controls.SetChildIndex(Me.progressCaracteristicas, 0)
        Me.Controls.SetChildIndex(Me.lb_cierra_form, 0)
        Me.WinRoundPanel1.ResumeLayout(False)
        Me.Pnl_edificios.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.TPanel_vivendas.ResumeLayout(False)
        Me.TPanel_Locales.ResumeLayout(False)
        Me.Tpanel_zonas_comunes.ResumeLayout(False)
        Me.Pnl_01.ResumeLayout(False)
        Me.Pnl_02.ResumeLayout(False)
        Me.Pnl_grafico.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub


#End Region


    Friend WithEvents Pnl_grafico As System.Windows.Forms.Panel

    Friend WithEvents WinRoundPanel1 As controles.PanelRedondeado
End Class
