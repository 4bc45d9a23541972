Imports System.Threading
Imports Acceso_Datos.acceso_datos
Imports WindowsApplication3.funciones.m
Imports zip
Imports WindowsApplication3.Actualizacion
Partial Public Class frmPrincipal
    Inherits formulario_resx.form_resx

#Region " Código generado por el Diseñador de Windows Forms "

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Puede modificarse utilizando el Diseñador de Windows Forms. 
    'No lo modifique con el editor de código.

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmPrincipal))
        Me.Nombre = New System.Windows.Forms.ColumnHeader
        Me.Descripcion = New System.Windows.Forms.ColumnHeader
        Me.Fecha = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader
        Me.WinToolbar1 = New System.Windows.Forms.ToolBar
        Me.Panel_botones = New System.Windows.Forms.Panel
        Me.lb_agentes = New System.Windows.Forms.Label
        Me.lb_composicion_memorias = New System.Windows.Forms.Label
        Me.lb_navegador = New System.Windows.Forms.Label
        Me.lbl_nome_proxecto = New System.Windows.Forms.Label
        Me.lb_final_obra = New System.Windows.Forms.Label
        Me.lb_direccion_obra = New System.Windows.Forms.Label
        Me.lb_proyecto_ejecucion = New System.Windows.Forms.Label
        Me.lb_proyecto_basico = New System.Windows.Forms.Label
        Me.lb_anteproyecto = New System.Windows.Forms.Label
        Me.lb_estudio_previo = New System.Windows.Forms.Label
        Me.lb_documentacion = New System.Windows.Forms.Label
        Me.Label_pantalla = New System.Windows.Forms.Label
        Me.Panel_inicio = New System.Windows.Forms.Panel
        Me.Label2 = New System.Windows.Forms.Label
        Me.WinLinkLabel34 = New System.Windows.Forms.LinkLabel
        Me.WinLinkLabel10 = New System.Windows.Forms.LinkLabel
        Me.WinLinkLabel9 = New System.Windows.Forms.LinkLabel
        Me.WinLinkLabel8 = New System.Windows.Forms.LinkLabel
        Me.WinLinkLabel7 = New System.Windows.Forms.LinkLabel
        Me.WinLinkLabel6 = New System.Windows.Forms.LinkLabel
        Me.WinLinkLabel5 = New System.Windows.Forms.LinkLabel
        Me.WinMainMenu1 = New System.Windows.Forms.MainMenu
        Me.MenuItemArquivo = New System.Windows.Forms.MenuItem
        Me.MenuItemArquivoAbrir = New System.Windows.Forms.MenuItem
        Me.MenuItemArquivoGardar = New System.Windows.Forms.MenuItem
        Me.MenuItemArquivoGardarComo = New System.Windows.Forms.MenuItem
        Me.MenuItemArquivoExportar = New System.Windows.Forms.MenuItem
        Me.MenuItemArquivoImportar = New System.Windows.Forms.MenuItem
        Me.MenuItemArquivoInicio = New System.Windows.Forms.MenuItem
        Me.MenuItem15 = New System.Windows.Forms.MenuItem
        Me.MenuItemArquivoSair = New System.Windows.Forms.MenuItem
        Me.MenuItemElementosEstudo = New System.Windows.Forms.MenuItem
        Me.MenuItemEstudoAxentes = New System.Windows.Forms.MenuItem
        Me.MenuItemEstudoAxentesXestion = New System.Windows.Forms.MenuItem
        Me.MenuItemEstudoPeches_CTE = New System.Windows.Forms.MenuItem
        Me.MenuItemEstudoPechesXestionPeches_CTE = New System.Windows.Forms.MenuItem
        Me.MenuItemEstudoPechesXestionMateriais_CTE = New System.Windows.Forms.MenuItem
        Me.MenuItemEstudoPechesImportarPeches_CTE = New System.Windows.Forms.MenuItem
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.MenuItemEstudoPeches = New System.Windows.Forms.MenuItem
        Me.MenuItemEstudoPechesXestionPeches = New System.Windows.Forms.MenuItem
        Me.MenuItemEstudoPechesXestionMateriais = New System.Windows.Forms.MenuItem
        Me.MenuItemEstudoPechesCalculoTermico = New System.Windows.Forms.MenuItem
        Me.MenuItemEstudoPechesCalculoCondensacion = New System.Windows.Forms.MenuItem
        Me.MenuItemEstudoPechesCalculoAcustico = New System.Windows.Forms.MenuItem
        Me.MenuItemEstudoPechesCalculoAcusticoEngadir = New System.Windows.Forms.MenuItem
        Me.MenuItemEstudoPechesCalculoAcusticoEliminar = New System.Windows.Forms.MenuItem
        Me.MenuItemEstudoPechesImportarPeches = New System.Windows.Forms.MenuItem
        Me.MenuItemEstudoPechesImportarMateriais = New System.Windows.Forms.MenuItem
        Me.MenuItemElementosObra = New System.Windows.Forms.MenuItem
        Me.MenuItemObraDatos = New System.Windows.Forms.MenuItem
        Me.MenuItemObraDatosNome = New System.Windows.Forms.MenuItem
        Me.MenuItemObraDatosDescripcion = New System.Windows.Forms.MenuItem
        Me.MenuItemObraDatosLocalizacion = New System.Windows.Forms.MenuItem
        Me.MenuItemObraDatosNumeroPlantas = New System.Windows.Forms.MenuItem
        Me.MenuItemObraDatosTipoObra = New System.Windows.Forms.MenuItem
        Me.MenuItemObraPeches_CTE = New System.Windows.Forms.MenuItem
        Me.MenuItemObraPechesXestionPeches_CTE = New System.Windows.Forms.MenuItem
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.MenuItemObraPeches = New System.Windows.Forms.MenuItem
        Me.MenuItemObraPechesXestionPeches = New System.Windows.Forms.MenuItem
        Me.MenuItemObraPechesCalculoCondensacion = New System.Windows.Forms.MenuItem
        Me.MenuItemObraPechesCalculoAcustico = New System.Windows.Forms.MenuItem
        Me.MenuItemObraPechesCalculoAcusticoEngadir = New System.Windows.Forms.MenuItem
        Me.MenuItemObraPechesCalculoAcusticoEliminar = New System.Windows.Forms.MenuItem
        Me.MenuItemObraPechesImportarPeches = New System.Windows.Forms.MenuItem
        Me.MenuItemUtilidades = New System.Windows.Forms.MenuItem
        Me.MenuItemUtilidadesConversionUnidades = New System.Windows.Forms.MenuItem
        Me.MenuItemUtilidadesDiccionarioVisualConstruccion = New System.Windows.Forms.MenuItem
        Me.MenuItem4 = New System.Windows.Forms.MenuItem
        Me.MenuItemUtilidadesBusquedaNormativa = New System.Windows.Forms.MenuItem
        Me.MenuItemUtilidadesInformacionUrbanistica = New System.Windows.Forms.MenuItem
        Me.MenuItemUtilidadesInformacionCatastral = New System.Windows.Forms.MenuItem
        Me.MenuItemUtilidadesFollaValoracion = New System.Windows.Forms.MenuItem
        Me.MenuItemUtilidadesCalculoHonorarios = New System.Windows.Forms.MenuItem
        Me.MenuItemUtilidadesSixpac = New System.Windows.Forms.MenuItem
        Me.MenuItemUtilidadesGoolZoom = New System.Windows.Forms.MenuItem
        Me.MenuItemUtilidadesVisadoA = New System.Windows.Forms.MenuItem
        Me.MenuItemUtilidadesVisadoB = New System.Windows.Forms.MenuItem
        Me.MenuItemUtilidadesMapslive = New System.Windows.Forms.MenuItem
        Me.MenuItem9 = New System.Windows.Forms.MenuItem
        Me.MenuItemUtilidadesCalcGrpPresion = New System.Windows.Forms.MenuItem
        Me.MenuItemUtilidadesCalcGrpPresion_01 = New System.Windows.Forms.MenuItem
        Me.MenuItemUtilidadesCalcGrpPresion_02 = New System.Windows.Forms.MenuItem
        Me.MenuItemInformacionTec = New System.Windows.Forms.MenuItem
        Me.MenuItemInformacionTecNormativa = New System.Windows.Forms.MenuItem
        Me.MenuItemUtilidadesCodigoTecnico = New System.Windows.Forms.MenuItem
        Me.MenuItemUtilidadesCodigoTecnico1 = New System.Windows.Forms.MenuItem
        Me.MenuItemUtilidadesCodigoTecnico2 = New System.Windows.Forms.MenuItem
        Me.MenuItemUtilidadesCodigoTecnico3 = New System.Windows.Forms.MenuItem
        Me.MenuItemUtilidadesCodigoTecnico4 = New System.Windows.Forms.MenuItem
        Me.MenuItemUtilidadesCodigoTecnico5 = New System.Windows.Forms.MenuItem
        Me.MenuItemUtilidadesCodigoTecnico6 = New System.Windows.Forms.MenuItem
        Me.MenuItemUtilidadesCodigoTecnico7 = New System.Windows.Forms.MenuItem
        Me.MenuItemUtilidadesCodigoTecnico8 = New System.Windows.Forms.MenuItem
        Me.MenuItemUtilidadesCodigoTecnico9 = New System.Windows.Forms.MenuItem
        Me.MenuItemUtilidadesCodigoTecnico10 = New System.Windows.Forms.MenuItem
        Me.MenuItemUtilidadesCodigoTecnico11 = New System.Windows.Forms.MenuItem
        Me.MenuItemUtilidadesCodigoTecnico12 = New System.Windows.Forms.MenuItem
        Me.MenuItemInformacionTecNormativaCTE2007 = New System.Windows.Forms.MenuItem
        Me.MenuItemInformacionTecNormativaCTE2007HR = New System.Windows.Forms.MenuItem
        Me.MenuItemInformacionTecNormativaCTE2007SIm = New System.Windows.Forms.MenuItem
        Me.MenuItemInformacionTecNormativaCTE2007SUm = New System.Windows.Forms.MenuItem
        Me.MenuItemInformacionTecNormativaCTE2007_02 = New System.Windows.Forms.MenuItem
        Me.MenuItemInformacionTecNormativaLeyRuido = New System.Windows.Forms.MenuItem
        Me.MenuItemInformacionTecNormativaEficiencia = New System.Windows.Forms.MenuItem
        Me.MenuItemInformacionTecNormativaEficienciaSimplificada = New System.Windows.Forms.MenuItem
        Me.MenuItemInformacionTecOrdenMam = New System.Windows.Forms.MenuItem
        Me.MenuItemInformacionTecOrdenMamCorrecciones = New System.Windows.Forms.MenuItem
        Me.MenuItemInformacionTecNormativaMateriales = New System.Windows.Forms.MenuItem
        Me.MenuItemInformacionTecNormativaMaterialesMortero = New System.Windows.Forms.MenuItem
        Me.MenuItemFerramentas = New System.Windows.Forms.MenuItem
        Me.MenuItemFerramentasIdiomas = New System.Windows.Forms.MenuItem
        Me.MenuItemFerramentasIdiomaEspanol = New System.Windows.Forms.MenuItem
        Me.MenuItemFerramentasIdiomaGalego = New System.Windows.Forms.MenuItem
        Me.MenuItemFerramentasCambiardirectorio = New System.Windows.Forms.MenuItem
        Me.MenuItem7 = New System.Windows.Forms.MenuItem
        Me.MenuItemFerramentasActualizacionEnLinea = New System.Windows.Forms.MenuItem
        Me.MenuItemAxuda = New System.Windows.Forms.MenuItem
        Me.MenuItemAxudaAcercaMemorias = New System.Windows.Forms.MenuItem
        Me.MenuItemAxudaAcercaMemoriasDesenvolvemento = New System.Windows.Forms.MenuItem
        Me.MenuItemAxudaAcercaMemoriasXuntaGoberno = New System.Windows.Forms.MenuItem
        Me.MenuItemAxudaAcercaMemoriasCAT = New System.Windows.Forms.MenuItem
        Me.MenuItem3 = New System.Windows.Forms.MenuItem
        Me.MenuItemAxudaAcercaVersionMemorias = New System.Windows.Forms.MenuItem
        Me.MenuItemAxudaAxuda = New System.Windows.Forms.MenuItem
        Me.MenuItemAxudaCondicionsUso = New System.Windows.Forms.MenuItem
        Me.MenuItemAxudaCodigoDeontoloxico = New System.Windows.Forms.MenuItem
        Me.MenuItemAxudaPaxinaWeb = New System.Windows.Forms.MenuItem
        Me.MenuItemForoMemorias = New System.Windows.Forms.MenuItem
        Me.WinLinkLabel2 = New System.Windows.Forms.LinkLabel
        Me.WinLinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.WinLinkLabel3 = New System.Windows.Forms.LinkLabel
        Me.WinLinkLabel4 = New System.Windows.Forms.LinkLabel
        Me.WinLinkLabel31 = New System.Windows.Forms.LinkLabel
        Me.WinLinkLabel32 = New System.Windows.Forms.LinkLabel
        Me.WinLinkLabel33 = New System.Windows.Forms.LinkLabel
        Me.WinLinkLabel26 = New System.Windows.Forms.LinkLabel
        Me.WinLinkLabel27 = New System.Windows.Forms.LinkLabel
        Me.WinLinkLabel28 = New System.Windows.Forms.LinkLabel
        Me.WinLinkLabel29 = New System.Windows.Forms.LinkLabel
        Me.WinLinkLabel30 = New System.Windows.Forms.LinkLabel
        Me.WinLinkLabel25 = New System.Windows.Forms.LinkLabel
        Me.WinLinkLabel24 = New System.Windows.Forms.LinkLabel
        Me.WinLinkLabel23 = New System.Windows.Forms.LinkLabel
        Me.WinLinkLabel22 = New System.Windows.Forms.LinkLabel
        Me.WinLinkLabel21 = New System.Windows.Forms.LinkLabel
        Me.WinLinkLabel20 = New System.Windows.Forms.LinkLabel
        Me.WinLinkLabel19 = New System.Windows.Forms.LinkLabel
        Me.WinLinkLabel18 = New System.Windows.Forms.LinkLabel
        Me.WinLinkLabel17 = New System.Windows.Forms.LinkLabel
        Me.WinLinkLabel16 = New System.Windows.Forms.LinkLabel
        Me.WinLinkLabel15 = New System.Windows.Forms.LinkLabel
        Me.WinLinkLabel14 = New System.Windows.Forms.LinkLabel
        Me.WinLinkLabel13 = New System.Windows.Forms.LinkLabel
        Me.WinLinkLabel12 = New System.Windows.Forms.LinkLabel
        Me.WinLinkLabel11 = New System.Windows.Forms.LinkLabel
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.MenuItem5 = New System.Windows.Forms.MenuItem
        Me.MenuItemInformacionTecEficEner = New System.Windows.Forms.MenuItem
        Me.MenuItemInformacionTecCaliVivi = New System.Windows.Forms.MenuItem
        Me.MenuItem10 = New System.Windows.Forms.MenuItem
        Me.MenuItemInformacionTecResi = New System.Windows.Forms.MenuItem
        Me.WinToolbar1.SuspendLayout()
        Me.Panel_botones.SuspendLayout()
        Me.Panel_inicio.SuspendLayout()
        Me.SuspendLayout()
        '
        'Nombre
        '
        Me.Nombre.Text = "Nombre"
        Me.Nombre.Width = 273
        '
        'Descripcion
        '
        Me.Descripcion.Text = "Descripción"
        Me.Descripcion.Width = 335
        '
        'Fecha
        '
        Me.Fecha.Text = "Fecha"
        Me.Fecha.Width = 115
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Nombre"
        Me.ColumnHeader1.Width = 273
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Descripción"
        Me.ColumnHeader2.Width = 335
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Fecha"
        Me.ColumnHeader3.Width = 115
        '
        'WinToolbar1
        '
        Me.WinToolbar1.AutoSize = False
        Me.WinToolbar1.BackColor = System.Drawing.Color.FromArgb(CType(90, Byte), CType(125, Byte), CType(148, Byte))
        Me.WinToolbar1.ButtonSize = New System.Drawing.Size(39, 52)
        Me.WinToolbar1.Controls.Add(Me.Panel_botones)
        Me.WinToolbar1.Controls.Add(Me.Panel_inicio)
        Me.WinToolbar1.DropDownArrows = True
        Me.WinToolbar1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinToolbar1.Location = New System.Drawing.Point(0, 0)
        Me.WinToolbar1.Name = "WinToolbar1"
        Me.WinToolbar1.ShowToolTips = True
        Me.WinToolbar1.Size = New System.Drawing.Size(1024, 58)
        Me.WinToolbar1.TabIndex = 1
        '
        'Panel_botones
        '
        Me.Panel_botones.BackColor = System.Drawing.Color.White
        Me.Panel_botones.Controls.Add(Me.lb_agentes)
        Me.Panel_botones.Controls.Add(Me.lb_composicion_memorias)
        Me.Panel_botones.Controls.Add(Me.lb_navegador)
        Me.Panel_botones.Controls.Add(Me.lbl_nome_proxecto)
        Me.Panel_botones.Controls.Add(Me.lb_final_obra)
        Me.Panel_botones.Controls.Add(Me.lb_direccion_obra)
        Me.Panel_botones.Controls.Add(Me.lb_proyecto_ejecucion)
        Me.Panel_botones.Controls.Add(Me.lb_proyecto_basico)
        Me.Panel_botones.Controls.Add(Me.lb_anteproyecto)
        Me.Panel_botones.Controls.Add(Me.lb_estudio_previo)
        Me.Panel_botones.Controls.Add(Me.lb_documentacion)
        Me.Panel_botones.Controls.Add(Me.Label_pantalla)
        Me.Panel_botones.Location = New System.Drawing.Point(-2, 0)
        Me.Panel_botones.Name = "Panel_botones"
        Me.Panel_botones.Size = New System.Drawing.Size(1024, 64)
        Me.Panel_botones.TabIndex = 16
        '
        'lb_agentes
        '
        Me.lb_agentes.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_agentes.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lb_agentes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_agentes.ForeColor = System.Drawing.Color.FromArgb(CType(92, Byte), CType(120, Byte), CType(143, Byte))
        Me.lb_agentes.Image = CType(resources.GetObject("lb_agentes.Image"), System.Drawing.Image)
        Me.lb_agentes.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lb_agentes.Location = New System.Drawing.Point(186, 0)
        Me.lb_agentes.Name = "lb_agentes"
        Me.lb_agentes.Size = New System.Drawing.Size(56, 56)
        Me.lb_agentes.TabIndex = 21
        Me.lb_agentes.Text = "Agentes"
        Me.lb_agentes.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lb_composicion_memorias
        '
        Me.lb_composicion_memorias.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_composicion_memorias.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lb_composicion_memorias.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_composicion_memorias.ForeColor = System.Drawing.Color.FromArgb(CType(92, Byte), CType(120, Byte), CType(143, Byte))
        Me.lb_composicion_memorias.Image = CType(resources.GetObject("lb_composicion_memorias.Image"), System.Drawing.Image)
        Me.lb_composicion_memorias.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lb_composicion_memorias.Location = New System.Drawing.Point(914, 0)
        Me.lb_composicion_memorias.Name = "lb_composicion_memorias"
        Me.lb_composicion_memorias.Size = New System.Drawing.Size(108, 56)
        Me.lb_composicion_memorias.TabIndex = 13
        Me.lb_composicion_memorias.Text = "Crear documento"
        Me.lb_composicion_memorias.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lb_navegador
        '
        Me.lb_navegador.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_navegador.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lb_navegador.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_navegador.ForeColor = System.Drawing.Color.FromArgb(CType(92, Byte), CType(120, Byte), CType(143, Byte))
        Me.lb_navegador.Image = CType(resources.GetObject("lb_navegador.Image"), System.Drawing.Image)
        Me.lb_navegador.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lb_navegador.Location = New System.Drawing.Point(842, 0)
        Me.lb_navegador.Name = "lb_navegador"
        Me.lb_navegador.Size = New System.Drawing.Size(70, 56)
        Me.lb_navegador.TabIndex = 14
        Me.lb_navegador.Text = "Navegador"
        Me.lb_navegador.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lbl_nome_proxecto
        '
        Me.lbl_nome_proxecto.BackColor = System.Drawing.Color.White
        Me.lbl_nome_proxecto.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_nome_proxecto.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.lbl_nome_proxecto.Location = New System.Drawing.Point(2, 0)
        Me.lbl_nome_proxecto.Name = "lbl_nome_proxecto"
        Me.lbl_nome_proxecto.Size = New System.Drawing.Size(184, 36)
        Me.lbl_nome_proxecto.TabIndex = 11
        Me.lbl_nome_proxecto.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lbl_nome_proxecto.UseMnemonic = False
        '
        'lb_final_obra
        '
        Me.lb_final_obra.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_final_obra.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lb_final_obra.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_final_obra.ForeColor = System.Drawing.Color.FromArgb(CType(92, Byte), CType(120, Byte), CType(143, Byte))
        Me.lb_final_obra.Image = CType(resources.GetObject("lb_final_obra.Image"), System.Drawing.Image)
        Me.lb_final_obra.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lb_final_obra.Location = New System.Drawing.Point(746, 0)
        Me.lb_final_obra.Name = "lb_final_obra"
        Me.lb_final_obra.Size = New System.Drawing.Size(94, 56)
        Me.lb_final_obra.TabIndex = 15
        Me.lb_final_obra.Text = "Libro del edificio"
        Me.lb_final_obra.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lb_direccion_obra
        '
        Me.lb_direccion_obra.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_direccion_obra.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lb_direccion_obra.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_direccion_obra.ForeColor = System.Drawing.Color.FromArgb(CType(92, Byte), CType(120, Byte), CType(143, Byte))
        Me.lb_direccion_obra.Image = CType(resources.GetObject("lb_direccion_obra.Image"), System.Drawing.Image)
        Me.lb_direccion_obra.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lb_direccion_obra.Location = New System.Drawing.Point(664, 0)
        Me.lb_direccion_obra.Name = "lb_direccion_obra"
        Me.lb_direccion_obra.Size = New System.Drawing.Size(80, 56)
        Me.lb_direccion_obra.TabIndex = 16
        Me.lb_direccion_obra.Text = "Obra"
        Me.lb_direccion_obra.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lb_proyecto_ejecucion
        '
        Me.lb_proyecto_ejecucion.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_proyecto_ejecucion.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lb_proyecto_ejecucion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_proyecto_ejecucion.ForeColor = System.Drawing.Color.FromArgb(CType(92, Byte), CType(120, Byte), CType(143, Byte))
        Me.lb_proyecto_ejecucion.Image = CType(resources.GetObject("lb_proyecto_ejecucion.Image"), System.Drawing.Image)
        Me.lb_proyecto_ejecucion.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lb_proyecto_ejecucion.Location = New System.Drawing.Point(582, 0)
        Me.lb_proyecto_ejecucion.Name = "lb_proyecto_ejecucion"
        Me.lb_proyecto_ejecucion.Size = New System.Drawing.Size(80, 56)
        Me.lb_proyecto_ejecucion.TabIndex = 17
        Me.lb_proyecto_ejecucion.Text = "P. ejecución"
        Me.lb_proyecto_ejecucion.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lb_proyecto_basico
        '
        Me.lb_proyecto_basico.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_proyecto_basico.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lb_proyecto_basico.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_proyecto_basico.ForeColor = System.Drawing.Color.FromArgb(CType(92, Byte), CType(120, Byte), CType(143, Byte))
        Me.lb_proyecto_basico.Image = CType(resources.GetObject("lb_proyecto_basico.Image"), System.Drawing.Image)
        Me.lb_proyecto_basico.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lb_proyecto_basico.Location = New System.Drawing.Point(500, 0)
        Me.lb_proyecto_basico.Name = "lb_proyecto_basico"
        Me.lb_proyecto_basico.Size = New System.Drawing.Size(80, 56)
        Me.lb_proyecto_basico.TabIndex = 18
        Me.lb_proyecto_basico.Text = "P. Básico"
        Me.lb_proyecto_basico.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lb_anteproyecto
        '
        Me.lb_anteproyecto.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_anteproyecto.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lb_anteproyecto.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_anteproyecto.ForeColor = System.Drawing.Color.FromArgb(CType(92, Byte), CType(120, Byte), CType(143, Byte))
        Me.lb_anteproyecto.Image = CType(resources.GetObject("lb_anteproyecto.Image"), System.Drawing.Image)
        Me.lb_anteproyecto.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lb_anteproyecto.Location = New System.Drawing.Point(418, 0)
        Me.lb_anteproyecto.Name = "lb_anteproyecto"
        Me.lb_anteproyecto.Size = New System.Drawing.Size(80, 56)
        Me.lb_anteproyecto.TabIndex = 19
        Me.lb_anteproyecto.Text = "Anteproyecto"
        Me.lb_anteproyecto.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lb_estudio_previo
        '
        Me.lb_estudio_previo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_estudio_previo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lb_estudio_previo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_estudio_previo.ForeColor = System.Drawing.Color.FromArgb(CType(92, Byte), CType(120, Byte), CType(143, Byte))
        Me.lb_estudio_previo.Image = CType(resources.GetObject("lb_estudio_previo.Image"), System.Drawing.Image)
        Me.lb_estudio_previo.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lb_estudio_previo.Location = New System.Drawing.Point(336, 0)
        Me.lb_estudio_previo.Name = "lb_estudio_previo"
        Me.lb_estudio_previo.Size = New System.Drawing.Size(80, 56)
        Me.lb_estudio_previo.TabIndex = 20
        Me.lb_estudio_previo.Text = "Estudio Previo"
        Me.lb_estudio_previo.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lb_documentacion
        '
        Me.lb_documentacion.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_documentacion.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lb_documentacion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_documentacion.ForeColor = System.Drawing.Color.FromArgb(CType(92, Byte), CType(120, Byte), CType(143, Byte))
        Me.lb_documentacion.Image = CType(resources.GetObject("lb_documentacion.Image"), System.Drawing.Image)
        Me.lb_documentacion.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lb_documentacion.Location = New System.Drawing.Point(244, 0)
        Me.lb_documentacion.Name = "lb_documentacion"
        Me.lb_documentacion.Size = New System.Drawing.Size(90, 56)
        Me.lb_documentacion.TabIndex = 22
        Me.lb_documentacion.Text = "Documentación"
        Me.lb_documentacion.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label_pantalla
        '
        Me.Label_pantalla.BackColor = System.Drawing.Color.FromArgb(CType(92, Byte), CType(120, Byte), CType(143, Byte))
        Me.Label_pantalla.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_pantalla.Location = New System.Drawing.Point(5, 44)
        Me.Label_pantalla.Name = "Label_pantalla"
        Me.Label_pantalla.Size = New System.Drawing.Size(176, 20)
        Me.Label_pantalla.TabIndex = 12
        Me.Label_pantalla.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel_inicio
        '
        Me.Panel_inicio.BackColor = System.Drawing.Color.White
        Me.Panel_inicio.Controls.Add(Me.Label2)
        Me.Panel_inicio.Location = New System.Drawing.Point(0, 0)
        Me.Panel_inicio.Name = "Panel_inicio"
        Me.Panel_inicio.Size = New System.Drawing.Size(1024, 60)
        Me.Panel_inicio.TabIndex = 15
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(92, Byte), CType(120, Byte), CType(143, Byte))
        Me.Label2.Location = New System.Drawing.Point(660, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(322, 24)
        Me.Label2.TabIndex = 14
        Me.Label2.Text = "Asociación Profesional Exemplo"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'WinLinkLabel34
        '
        Me.WinLinkLabel34.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinLinkLabel34.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.WinLinkLabel34.LinkColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(0, Byte))
        Me.WinLinkLabel34.Location = New System.Drawing.Point(8, 32)
        Me.WinLinkLabel34.Name = "WinLinkLabel34"
        Me.WinLinkLabel34.Size = New System.Drawing.Size(160, 23)
        Me.WinLinkLabel34.TabIndex = 5
        Me.WinLinkLabel34.TabStop = True
        Me.WinLinkLabel34.Text = "Fase preliminar"
        '
        'WinLinkLabel10
        '
        Me.WinLinkLabel10.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinLinkLabel10.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.WinLinkLabel10.LinkColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(0, Byte))
        Me.WinLinkLabel10.Location = New System.Drawing.Point(8, 152)
        Me.WinLinkLabel10.Name = "WinLinkLabel10"
        Me.WinLinkLabel10.Size = New System.Drawing.Size(136, 16)
        Me.WinLinkLabel10.TabIndex = 9
        Me.WinLinkLabel10.TabStop = True
        Me.WinLinkLabel10.Text = "Mutuas"
        '
        'WinLinkLabel9
        '
        Me.WinLinkLabel9.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinLinkLabel9.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.WinLinkLabel9.LinkColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(0, Byte))
        Me.WinLinkLabel9.Location = New System.Drawing.Point(8, 128)
        Me.WinLinkLabel9.Name = "WinLinkLabel9"
        Me.WinLinkLabel9.Size = New System.Drawing.Size(136, 16)
        Me.WinLinkLabel9.TabIndex = 8
        Me.WinLinkLabel9.TabStop = True
        Me.WinLinkLabel9.Text = "Aseguradoras"
        '
        'WinLinkLabel8
        '
        Me.WinLinkLabel8.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinLinkLabel8.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.WinLinkLabel8.LinkColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(0, Byte))
        Me.WinLinkLabel8.Location = New System.Drawing.Point(8, 104)
        Me.WinLinkLabel8.Name = "WinLinkLabel8"
        Me.WinLinkLabel8.Size = New System.Drawing.Size(136, 16)
        Me.WinLinkLabel8.TabIndex = 7
        Me.WinLinkLabel8.TabStop = True
        Me.WinLinkLabel8.Text = "Empresas de control"
        '
        'WinLinkLabel7
        '
        Me.WinLinkLabel7.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinLinkLabel7.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.WinLinkLabel7.LinkColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(0, Byte))
        Me.WinLinkLabel7.Location = New System.Drawing.Point(8, 80)
        Me.WinLinkLabel7.Name = "WinLinkLabel7"
        Me.WinLinkLabel7.Size = New System.Drawing.Size(152, 16)
        Me.WinLinkLabel7.TabIndex = 6
        Me.WinLinkLabel7.TabStop = True
        Me.WinLinkLabel7.Text = "Empresas constructoras"
        '
        'WinLinkLabel6
        '
        Me.WinLinkLabel6.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinLinkLabel6.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.WinLinkLabel6.LinkColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(0, Byte))
        Me.WinLinkLabel6.Location = New System.Drawing.Point(8, 56)
        Me.WinLinkLabel6.Name = "WinLinkLabel6"
        Me.WinLinkLabel6.Size = New System.Drawing.Size(104, 24)
        Me.WinLinkLabel6.TabIndex = 5
        Me.WinLinkLabel6.TabStop = True
        Me.WinLinkLabel6.Text = "Clientes"
        '
        'WinLinkLabel5
        '
        Me.WinLinkLabel5.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinLinkLabel5.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.WinLinkLabel5.LinkColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(0, Byte))
        Me.WinLinkLabel5.Location = New System.Drawing.Point(8, 32)
        Me.WinLinkLabel5.Name = "WinLinkLabel5"
        Me.WinLinkLabel5.Size = New System.Drawing.Size(128, 24)
        Me.WinLinkLabel5.TabIndex = 4
        Me.WinLinkLabel5.TabStop = True
        Me.WinLinkLabel5.Text = "Arquitectos"
        '
        'WinMainMenu1
        '
        Me.WinMainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItemArquivo, Me.MenuItemElementosEstudo, Me.MenuItemElementosObra, Me.MenuItemUtilidades, Me.MenuItemInformacionTec, Me.MenuItemFerramentas, Me.MenuItemAxuda})
        Me.WinMainMenu1.RightToLeft = System.Windows.Forms.RightToLeft.No
        '
        'MenuItemArquivo
        '
        Me.MenuItemArquivo.Index = 0
        Me.MenuItemArquivo.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItemArquivoAbrir, Me.MenuItemArquivoGardar, Me.MenuItemArquivoGardarComo, Me.MenuItemArquivoExportar, Me.MenuItemArquivoImportar, Me.MenuItemArquivoInicio, Me.MenuItem15, Me.MenuItemArquivoSair})
        Me.MenuItemArquivo.Text = "&Arquivo"
        '
        'MenuItemArquivoAbrir
        '
        Me.MenuItemArquivoAbrir.Index = 0
        Me.MenuItemArquivoAbrir.Text = "&Abrir"
        '
        'MenuItemArquivoGardar
        '
        Me.MenuItemArquivoGardar.Index = 1
        Me.MenuItemArquivoGardar.Text = "&Gardar"
        Me.MenuItemArquivoGardar.Visible = False
        '
        'MenuItemArquivoGardarComo
        '
        Me.MenuItemArquivoGardarComo.Index = 2
        Me.MenuItemArquivoGardarComo.Text = "&Gardar como"
        Me.MenuItemArquivoGardarComo.Visible = False
        '
        'MenuItemArquivoExportar
        '
        Me.MenuItemArquivoExportar.Enabled = False
        Me.MenuItemArquivoExportar.Index = 3
        Me.MenuItemArquivoExportar.Text = "&Exportar"
        '
        'MenuItemArquivoImportar
        '
        Me.MenuItemArquivoImportar.Index = 4
        Me.MenuItemArquivoImportar.Text = "&Importar"
        '
        'MenuItemArquivoInicio
        '
        Me.MenuItemArquivoInicio.Index = 5
        Me.MenuItemArquivoInicio.Text = "&Inicio"
        '
        'MenuItem15
        '
        Me.MenuItem15.Index = 6
        Me.MenuItem15.Text = "-"
        '
        'MenuItemArquivoSair
        '
        Me.MenuItemArquivoSair.Index = 7
        Me.MenuItemArquivoSair.Text = "&Sair"
        '
        'MenuItemElementosEstudo
        '
        Me.MenuItemElementosEstudo.Index = 1
        Me.MenuItemElementosEstudo.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItemEstudoAxentes, Me.MenuItemEstudoPeches_CTE, Me.MenuItem2, Me.MenuItemEstudoPeches})
        Me.MenuItemElementosEstudo.Text = "Datos del estudio"
        '
        'MenuItemEstudoAxentes
        '
        Me.MenuItemEstudoAxentes.Index = 0
        Me.MenuItemEstudoAxentes.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItemEstudoAxentesXestion})
        Me.MenuItemEstudoAxentes.Text = "Axentes"
        '
        'MenuItemEstudoAxentesXestion
        '
        Me.MenuItemEstudoAxentesXestion.Index = 0
        Me.MenuItemEstudoAxentesXestion.Text = "Xestión de axentes"
        '
        'MenuItemEstudoPeches_CTE
        '
        Me.MenuItemEstudoPeches_CTE.Index = 1
        Me.MenuItemEstudoPeches_CTE.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItemEstudoPechesXestionPeches_CTE, Me.MenuItemEstudoPechesXestionMateriais_CTE, Me.MenuItemEstudoPechesImportarPeches_CTE})
        Me.MenuItemEstudoPeches_CTE.Text = "Peches CTE"
        '
        'MenuItemEstudoPechesXestionPeches_CTE
        '
        Me.MenuItemEstudoPechesXestionPeches_CTE.Index = 0
        Me.MenuItemEstudoPechesXestionPeches_CTE.Text = "Xestión dos Peches CTE"
        '
        'MenuItemEstudoPechesXestionMateriais_CTE
        '
        Me.MenuItemEstudoPechesXestionMateriais_CTE.Index = 1
        Me.MenuItemEstudoPechesXestionMateriais_CTE.Text = "Xestión dos materiais CTE"
        '
        'MenuItemEstudoPechesImportarPeches_CTE
        '
        Me.MenuItemEstudoPechesImportarPeches_CTE.Index = 2
        Me.MenuItemEstudoPechesImportarPeches_CTE.Text = "Importar peches dun proxecto"
        '
        'MenuItem2
        '
        Me.MenuItem2.Index = 2
        Me.MenuItem2.Text = "-"
        '
        'MenuItemEstudoPeches
        '
        Me.MenuItemEstudoPeches.Index = 3
        Me.MenuItemEstudoPeches.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItemEstudoPechesXestionPeches, Me.MenuItemEstudoPechesXestionMateriais, Me.MenuItemEstudoPechesCalculoTermico, Me.MenuItemEstudoPechesCalculoCondensacion, Me.MenuItemEstudoPechesCalculoAcustico, Me.MenuItemEstudoPechesImportarPeches, Me.MenuItemEstudoPechesImportarMateriais})
        Me.MenuItemEstudoPeches.Text = "Peches"
        '
        'MenuItemEstudoPechesXestionPeches
        '
        Me.MenuItemEstudoPechesXestionPeches.Index = 0
        Me.MenuItemEstudoPechesXestionPeches.Text = "Xestion dos peches"
        '
        'MenuItemEstudoPechesXestionMateriais
        '
        Me.MenuItemEstudoPechesXestionMateriais.Index = 1
        Me.MenuItemEstudoPechesXestionMateriais.Text = "Xestión dos materiais"
        '
        'MenuItemEstudoPechesCalculoTermico
        '
        Me.MenuItemEstudoPechesCalculoTermico.Index = 2
        Me.MenuItemEstudoPechesCalculoTermico.Text = "Cálculo Térmico dos peches"
        '
        'MenuItemEstudoPechesCalculoCondensacion
        '
        Me.MenuItemEstudoPechesCalculoCondensacion.Index = 3
        Me.MenuItemEstudoPechesCalculoCondensacion.Text = "Cálculo de Condensación dos peches"
        '
        'MenuItemEstudoPechesCalculoAcustico
        '
        Me.MenuItemEstudoPechesCalculoAcustico.Index = 4
        Me.MenuItemEstudoPechesCalculoAcustico.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItemEstudoPechesCalculoAcusticoEngadir, Me.MenuItemEstudoPechesCalculoAcusticoEliminar})
        Me.MenuItemEstudoPechesCalculoAcustico.Text = "Cálculo acústico dos peches"
        Me.MenuItemEstudoPechesCalculoAcustico.Visible = False
        '
        'MenuItemEstudoPechesCalculoAcusticoEngadir
        '
        Me.MenuItemEstudoPechesCalculoAcusticoEngadir.Index = 0
        Me.MenuItemEstudoPechesCalculoAcusticoEngadir.Text = "Engadir"
        '
        'MenuItemEstudoPechesCalculoAcusticoEliminar
        '
        Me.MenuItemEstudoPechesCalculoAcusticoEliminar.Index = 1
        Me.MenuItemEstudoPechesCalculoAcusticoEliminar.Text = "Eliminar"
        '
        'MenuItemEstudoPechesImportarPeches
        '
        Me.MenuItemEstudoPechesImportarPeches.Index = 5
        Me.MenuItemEstudoPechesImportarPeches.Text = "Importar peches dun proxecto"
        '
        'MenuItemEstudoPechesImportarMateriais
        '
        Me.MenuItemEstudoPechesImportarMateriais.Index = 6
        Me.MenuItemEstudoPechesImportarMateriais.Text = "Importar materiais dun proxecto"
        Me.MenuItemEstudoPechesImportarMateriais.Visible = False
        '
        'MenuItemElementosObra
        '
        Me.MenuItemElementosObra.Index = 2
        Me.MenuItemElementosObra.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItemObraDatos, Me.MenuItemObraPeches_CTE, Me.MenuItem1, Me.MenuItemObraPeches})
        Me.MenuItemElementosObra.Text = "Datos de la obra"
        Me.MenuItemElementosObra.Visible = False
        '
        'MenuItemObraDatos
        '
        Me.MenuItemObraDatos.Index = 0
        Me.MenuItemObraDatos.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItemObraDatosNome, Me.MenuItemObraDatosDescripcion, Me.MenuItemObraDatosLocalizacion, Me.MenuItemObraDatosNumeroPlantas, Me.MenuItemObraDatosTipoObra})
        Me.MenuItemObraDatos.Text = "Información da obra"
        '
        'MenuItemObraDatosNome
        '
        Me.MenuItemObraDatosNome.Index = 0
        Me.MenuItemObraDatosNome.Text = "Nome"
        '
        'MenuItemObraDatosDescripcion
        '
        Me.MenuItemObraDatosDescripcion.Index = 1
        Me.MenuItemObraDatosDescripcion.Text = "Descripción"
        '
        'MenuItemObraDatosLocalizacion
        '
        Me.MenuItemObraDatosLocalizacion.Index = 2
        Me.MenuItemObraDatosLocalizacion.Text = "Localización"
        '
        'MenuItemObraDatosNumeroPlantas
        '
        Me.MenuItemObraDatosNumeroPlantas.Index = 3
        Me.MenuItemObraDatosNumeroPlantas.Text = "Numero de plantas"
        '
        'MenuItemObraDatosTipoObra
        '
        Me.MenuItemObraDatosTipoObra.Index = 4
        Me.MenuItemObraDatosTipoObra.Text = "Tipo de obra"
        '
        'MenuItemObraPeches_CTE
        '
        Me.MenuItemObraPeches_CTE.Index = 1
        Me.MenuItemObraPeches_CTE.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItemObraPechesXestionPeches_CTE})
        Me.MenuItemObraPeches_CTE.Text = "Peches CTE"
        '
        'MenuItemObraPechesXestionPeches_CTE
        '
        Me.MenuItemObraPechesXestionPeches_CTE.Index = 0
        Me.MenuItemObraPechesXestionPeches_CTE.Text = "Xestión dos Peches CTE"
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 2
        Me.MenuItem1.Text = "-"
        '
        'MenuItemObraPeches
        '
        Me.MenuItemObraPeches.Index = 3
        Me.MenuItemObraPeches.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItemObraPechesXestionPeches, Me.MenuItemObraPechesCalculoCondensacion, Me.MenuItemObraPechesCalculoAcustico, Me.MenuItemObraPechesImportarPeches})
        Me.MenuItemObraPeches.Text = "Peches"
        '
        'MenuItemObraPechesXestionPeches
        '
        Me.MenuItemObraPechesXestionPeches.Index = 0
        Me.MenuItemObraPechesXestionPeches.Text = "Xestión dos peches"
        '
        'MenuItemObraPechesCalculoCondensacion
        '
        Me.MenuItemObraPechesCalculoCondensacion.Index = 1
        Me.MenuItemObraPechesCalculoCondensacion.Text = "Cálculo de Condensación dos Peches"
        '
        'MenuItemObraPechesCalculoAcustico
        '
        Me.MenuItemObraPechesCalculoAcustico.Index = 2
        Me.MenuItemObraPechesCalculoAcustico.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItemObraPechesCalculoAcusticoEngadir, Me.MenuItemObraPechesCalculoAcusticoEliminar})
        Me.MenuItemObraPechesCalculoAcustico.Text = "Cálculo acústico dos peches"
        Me.MenuItemObraPechesCalculoAcustico.Visible = False
        '
        'MenuItemObraPechesCalculoAcusticoEngadir
        '
        Me.MenuItemObraPechesCalculoAcusticoEngadir.Index = 0
        Me.MenuItemObraPechesCalculoAcusticoEngadir.Text = "Engadir"
        '
        'MenuItemObraPechesCalculoAcusticoEliminar
        '
        Me.MenuItemObraPechesCalculoAcusticoEliminar.Index = 1
        Me.MenuItemObraPechesCalculoAcusticoEliminar.Text = "Eliminar"
        '
        'MenuItemObraPechesImportarPeches
        '
        Me.MenuItemObraPechesImportarPeches.Index = 3
        Me.MenuItemObraPechesImportarPeches.Text = "Importar peches dun proxecto"
        Me.MenuItemObraPechesImportarPeches.Visible = False
        '
        'MenuItemUtilidades
        '
        Me.MenuItemUtilidades.Index = 3
        Me.MenuItemUtilidades.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItemUtilidadesConversionUnidades, Me.MenuItemUtilidadesDiccionarioVisualConstruccion, Me.MenuItem4, Me.MenuItemUtilidadesBusquedaNormativa, Me.MenuItemUtilidadesInformacionUrbanistica, Me.MenuItemUtilidadesInformacionCatastral, Me.MenuItemUtilidadesFollaValoracion, Me.MenuItemUtilidadesCalculoHonorarios, Me.MenuItemUtilidadesSixpac, Me.MenuItemUtilidadesGoolZoom, Me.MenuItemUtilidadesVisadoA, Me.MenuItemUtilidadesVisadoB, Me.MenuItemUtilidadesMapslive, Me.MenuItem9, Me.MenuItemUtilidadesCalcGrpPresion})
        Me.MenuItemUtilidades.Text = "Utilidades"
        '
        'MenuItemUtilidadesConversionUnidades
        '
        Me.MenuItemUtilidadesConversionUnidades.Index = 0
        Me.MenuItemUtilidadesConversionUnidades.Text = "Conversión de unidades"
        '
        'MenuItemUtilidadesDiccionarioVisualConstruccion
        '
        Me.MenuItemUtilidadesDiccionarioVisualConstruccion.Index = 1
        Me.MenuItemUtilidadesDiccionarioVisualConstruccion.Text = "Diccionario visual de la construcción"
        '
        'MenuItem4
        '
        Me.MenuItem4.Index = 2
        Me.MenuItem4.Text = "-"
        '
        'MenuItemUtilidadesBusquedaNormativa
        '
        Me.MenuItemUtilidadesBusquedaNormativa.Index = 3
        Me.MenuItemUtilidadesBusquedaNormativa.Text = "Búsqueda de normativa"
        '
        'MenuItemUtilidadesInformacionUrbanistica
        '
        Me.MenuItemUtilidadesInformacionUrbanistica.Index = 4
        Me.MenuItemUtilidadesInformacionUrbanistica.Text = "Información urbanística"
        '
        'MenuItemUtilidadesInformacionCatastral
        '
        Me.MenuItemUtilidadesInformacionCatastral.Index = 5
        Me.MenuItemUtilidadesInformacionCatastral.Text = "Información catastral"
        '
        'MenuItemUtilidadesFollaValoracion
        '
        Me.MenuItemUtilidadesFollaValoracion.Index = 6
        Me.MenuItemUtilidadesFollaValoracion.Text = "Folla de valoración"
        Me.MenuItemUtilidadesFollaValoracion.Visible = False
        '
        'MenuItemUtilidadesCalculoHonorarios
        '
        Me.MenuItemUtilidadesCalculoHonorarios.Index = 7
        Me.MenuItemUtilidadesCalculoHonorarios.Text = "Calculo de honorarios"
        Me.MenuItemUtilidadesCalculoHonorarios.Visible = False
        '
        'MenuItemUtilidadesSixpac
        '
        Me.MenuItemUtilidadesSixpac.Index = 8
        Me.MenuItemUtilidadesSixpac.Text = "Sixpac"
        '
        'MenuItemUtilidadesGoolZoom
        '
        Me.MenuItemUtilidadesGoolZoom.Index = 9
        Me.MenuItemUtilidadesGoolZoom.Text = "GoolZoom (google maps y catastro)"
        '
        'MenuItemUtilidadesVisadoA
        '
        Me.MenuItemUtilidadesVisadoA.Index = 10
        Me.MenuItemUtilidadesVisadoA.Text = "Regulamento de visado - Anexo edificación"
        Me.MenuItemUtilidadesVisadoA.Visible = False
        '
        'MenuItemUtilidadesVisadoB
        '
        Me.MenuItemUtilidadesVisadoB.Index = 11
        Me.MenuItemUtilidadesVisadoB.Text = "Regulamento de visado - Anexo urbanismo"
        Me.MenuItemUtilidadesVisadoB.Visible = False
        '
        'MenuItemUtilidadesMapslive
        '
        Me.MenuItemUtilidadesMapslive.Index = 12
        Me.MenuItemUtilidadesMapslive.Text = "Maps Live"
        '
        'MenuItem9
        '
        Me.MenuItem9.Index = 13
        Me.MenuItem9.Text = "-"
        '
        'MenuItemUtilidadesCalcGrpPresion
        '
        Me.MenuItemUtilidadesCalcGrpPresion.Index = 14
        Me.MenuItemUtilidadesCalcGrpPresion.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItemUtilidadesCalcGrpPresion_01, Me.MenuItemUtilidadesCalcGrpPresion_02})
        Me.MenuItemUtilidadesCalcGrpPresion.Text = "Cálculo del grupo de presión"
        '
        'MenuItemUtilidadesCalcGrpPresion_01
        '
        Me.MenuItemUtilidadesCalcGrpPresion_01.Index = 0
        Me.MenuItemUtilidadesCalcGrpPresion_01.Text = "Cálculo depósito auxiliar de alimentación"
        '
        'MenuItemUtilidadesCalcGrpPresion_02
        '
        Me.MenuItemUtilidadesCalcGrpPresion_02.Index = 1
        Me.MenuItemUtilidadesCalcGrpPresion_02.Text = "Cálculo del depósito de presión"
        '
        'MenuItemInformacionTec
        '
        Me.MenuItemInformacionTec.Index = 4
        Me.MenuItemInformacionTec.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItemInformacionTecNormativa, Me.MenuItemInformacionTecNormativaMateriales})
        Me.MenuItemInformacionTec.Text = "Información técnica"
        '
        'MenuItemInformacionTecNormativa
        '
        Me.MenuItemInformacionTecNormativa.Index = 0
        Me.MenuItemInformacionTecNormativa.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItemUtilidadesCodigoTecnico, Me.MenuItemInformacionTecNormativaCTE2007, Me.MenuItemInformacionTecNormativaCTE2007_02, Me.MenuItemInformacionTecNormativaLeyRuido, Me.MenuItemInformacionTecNormativaEficiencia, Me.MenuItemInformacionTecOrdenMam, Me.MenuItemInformacionTecOrdenMamCorrecciones, Me.MenuItem5, Me.MenuItemInformacionTecEficEner, Me.MenuItemInformacionTecCaliVivi, Me.MenuItem10, Me.MenuItemInformacionTecResi})
        Me.MenuItemInformacionTecNormativa.Text = "Normativa"
        '
        'MenuItemUtilidadesCodigoTecnico
        '
        Me.MenuItemUtilidadesCodigoTecnico.Index = 0
        Me.MenuItemUtilidadesCodigoTecnico.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItemUtilidadesCodigoTecnico1, Me.MenuItemUtilidadesCodigoTecnico2, Me.MenuItemUtilidadesCodigoTecnico3, Me.MenuItemUtilidadesCodigoTecnico4, Me.MenuItemUtilidadesCodigoTecnico5, Me.MenuItemUtilidadesCodigoTecnico6, Me.MenuItemUtilidadesCodigoTecnico7, Me.MenuItemUtilidadesCodigoTecnico8, Me.MenuItemUtilidadesCodigoTecnico9, Me.MenuItemUtilidadesCodigoTecnico10, Me.MenuItemUtilidadesCodigoTecnico11, Me.MenuItemUtilidadesCodigoTecnico12})
        Me.MenuItemUtilidadesCodigoTecnico.Text = "CTE (R.D.314/2006, del 17 de marzo de 2006)"
        '
        'MenuItemUtilidadesCodigoTecnico1
        '
        Me.MenuItemUtilidadesCodigoTecnico1.Index = 0
        Me.MenuItemUtilidadesCodigoTecnico1.Text = "RD CTE 15 marzo incluye Parte 1"
        '
        'MenuItemUtilidadesCodigoTecnico2
        '
        Me.MenuItemUtilidadesCodigoTecnico2.Index = 1
        Me.MenuItemUtilidadesCodigoTecnico2.Text = "Código Técnico de la Edificación. Parte I"
        '
        'MenuItemUtilidadesCodigoTecnico3
        '
        Me.MenuItemUtilidadesCodigoTecnico3.Index = 2
        Me.MenuItemUtilidadesCodigoTecnico3.Text = "Documento Básico HE. Ahorro de energía"
        '
        'MenuItemUtilidadesCodigoTecnico4
        '
        Me.MenuItemUtilidadesCodigoTecnico4.Index = 3
        Me.MenuItemUtilidadesCodigoTecnico4.Text = "Documento Básico HS. Salubridad"
        '
        'MenuItemUtilidadesCodigoTecnico5
        '
        Me.MenuItemUtilidadesCodigoTecnico5.Index = 4
        Me.MenuItemUtilidadesCodigoTecnico5.Text = "Documento Básico SE. Seguridad estructural"
        '
        'MenuItemUtilidadesCodigoTecnico6
        '
        Me.MenuItemUtilidadesCodigoTecnico6.Index = 5
        Me.MenuItemUtilidadesCodigoTecnico6.Text = "Documento Básico SE-A Seguridad estructural - Acero"
        '
        'MenuItemUtilidadesCodigoTecnico7
        '
        Me.MenuItemUtilidadesCodigoTecnico7.Index = 6
        Me.MenuItemUtilidadesCodigoTecnico7.Text = "Documento Básico SE-AE. Seguridad estructural - Acciones en la edificación"
        '
        'MenuItemUtilidadesCodigoTecnico8
        '
        Me.MenuItemUtilidadesCodigoTecnico8.Index = 7
        Me.MenuItemUtilidadesCodigoTecnico8.Text = "Documento Básico SE-C. Seguridad estructural - Cimientos"
        '
        'MenuItemUtilidadesCodigoTecnico9
        '
        Me.MenuItemUtilidadesCodigoTecnico9.Index = 8
        Me.MenuItemUtilidadesCodigoTecnico9.Text = "Documento Básico SE-F. Seguridad estructural - Fábrica"
        '
        'MenuItemUtilidadesCodigoTecnico10
        '
        Me.MenuItemUtilidadesCodigoTecnico10.Index = 9
        Me.MenuItemUtilidadesCodigoTecnico10.Text = "Documento Básico SE-M. Seguridad estructural - Estructuras de Madera"
        '
        'MenuItemUtilidadesCodigoTecnico11
        '
        Me.MenuItemUtilidadesCodigoTecnico11.Index = 10
        Me.MenuItemUtilidadesCodigoTecnico11.Text = "Documento Básico SI. Seguridad en caso de incendio"
        '
        'MenuItemUtilidadesCodigoTecnico12
        '
        Me.MenuItemUtilidadesCodigoTecnico12.Index = 11
        Me.MenuItemUtilidadesCodigoTecnico12.Text = "Documento Básico SU. Seguridad de utilización"
        '
        'MenuItemInformacionTecNormativaCTE2007
        '
        Me.MenuItemInformacionTecNormativaCTE2007.Index = 1
        Me.MenuItemInformacionTecNormativaCTE2007.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItemInformacionTecNormativaCTE2007HR, Me.MenuItemInformacionTecNormativaCTE2007SIm, Me.MenuItemInformacionTecNormativaCTE2007SUm})
        Me.MenuItemInformacionTecNormativaCTE2007.Text = "CTE modificado (R.D. 1371/2007 del 23 de octubre de 2007)"
        '
        'MenuItemInformacionTecNormativaCTE2007HR
        '
        Me.MenuItemInformacionTecNormativaCTE2007HR.Index = 0
        Me.MenuItemInformacionTecNormativaCTE2007HR.Text = "Documento Básico HR."
        '
        'MenuItemInformacionTecNormativaCTE2007SIm
        '
        Me.MenuItemInformacionTecNormativaCTE2007SIm.Index = 1
        Me.MenuItemInformacionTecNormativaCTE2007SIm.Text = "Documento Básico SI con modificaciones"
        '
        'MenuItemInformacionTecNormativaCTE2007SUm
        '
        Me.MenuItemInformacionTecNormativaCTE2007SUm.Index = 2
        Me.MenuItemInformacionTecNormativaCTE2007SUm.Text = "Documento Básico SU con modificaciones"
        '
        'MenuItemInformacionTecNormativaCTE2007_02
        '
        Me.MenuItemInformacionTecNormativaCTE2007_02.Index = 2
        Me.MenuItemInformacionTecNormativaCTE2007_02.Text = "CTE modificado 2 (Corrección de errores y erratas del RD 314-2006)"
        '
        'MenuItemInformacionTecNormativaLeyRuido
        '
        Me.MenuItemInformacionTecNormativaLeyRuido.Index = 3
        Me.MenuItemInformacionTecNormativaLeyRuido.Text = "Ley de ruído"
        '
        'MenuItemInformacionTecNormativaEficiencia
        '
        Me.MenuItemInformacionTecNormativaEficiencia.Index = 4
        Me.MenuItemInformacionTecNormativaEficiencia.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItemInformacionTecNormativaEficienciaSimplificada})
        Me.MenuItemInformacionTecNormativaEficiencia.Text = "Calificación de Eficiencia Energética de Edificios de Viviendas"
        Me.MenuItemInformacionTecNormativaEficiencia.Visible = False
        '
        'MenuItemInformacionTecNormativaEficienciaSimplificada
        '
        Me.MenuItemInformacionTecNormativaEficienciaSimplificada.Index = 0
        Me.MenuItemInformacionTecNormativaEficienciaSimplificada.Text = "Opción simplificada"
        '
        'MenuItemInformacionTecOrdenMam
        '
        Me.MenuItemInformacionTecOrdenMam.Index = 5
        Me.MenuItemInformacionTecOrdenMam.Text = "Orden Mam/304/2002"
        '
        'MenuItemInformacionTecOrdenMamCorrecciones
        '
        Me.MenuItemInformacionTecOrdenMamCorrecciones.Index = 6
        Me.MenuItemInformacionTecOrdenMamCorrecciones.Text = "Orden Mam/304/2002. Correcciones"
        '
        'MenuItemInformacionTecNormativaMateriales
        '
        Me.MenuItemInformacionTecNormativaMateriales.Index = 1
        Me.MenuItemInformacionTecNormativaMateriales.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItemInformacionTecNormativaMaterialesMortero})
        Me.MenuItemInformacionTecNormativaMateriales.Text = "Materiales"
        '
        'MenuItemInformacionTecNormativaMaterialesMortero
        '
        Me.MenuItemInformacionTecNormativaMaterialesMortero.Index = 0
        Me.MenuItemInformacionTecNormativaMaterialesMortero.Text = "Morteros en el CTE y marcado CE"
        '
        'MenuItemFerramentas
        '
        Me.MenuItemFerramentas.Index = 5
        Me.MenuItemFerramentas.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItemFerramentasIdiomas, Me.MenuItemFerramentasCambiardirectorio, Me.MenuItem7, Me.MenuItemFerramentasActualizacionEnLinea})
        Me.MenuItemFerramentas.Text = "Ferramentas"
        '
        'MenuItemFerramentasIdiomas
        '
        Me.MenuItemFerramentasIdiomas.Index = 0
        Me.MenuItemFerramentasIdiomas.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItemFerramentasIdiomaEspanol, Me.MenuItemFerramentasIdiomaGalego})
        Me.MenuItemFerramentasIdiomas.Text = "Escoller idioma"
        '
        'MenuItemFerramentasIdiomaEspanol
        '
        Me.MenuItemFerramentasIdiomaEspanol.Index = 0
        Me.MenuItemFerramentasIdiomaEspanol.RadioCheck = True
        Me.MenuItemFerramentasIdiomaEspanol.Text = "Español"
        '
        'MenuItemFerramentasIdiomaGalego
        '
        Me.MenuItemFerramentasIdiomaGalego.Index = 1
        Me.MenuItemFerramentasIdiomaGalego.RadioCheck = True
        Me.MenuItemFerramentasIdiomaGalego.Text = "Galego"
        '
        'MenuItemFerramentasCambiardirectorio
        '
        Me.MenuItemFerramentasCambiardirectorio.Index = 1
        Me.MenuItemFerramentasCambiardirectorio.Text = "Cambiar o directorio destino dos proxectos"
        '
        'MenuItem7
        '
        Me.MenuItem7.Index = 2
        Me.MenuItem7.Text = "-"
        '
        'MenuItemFerramentasActualizacionEnLinea
        '
        Me.MenuItemFerramentasActualizacionEnLinea.Index = 3
        Me.MenuItemFerramentasActualizacionEnLinea.Text = "Actualización en linea"
        '
        'MenuItemAxuda
        '
        Me.MenuItemAxuda.Index = 6
        Me.MenuItemAxuda.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItemAxudaAcercaMemorias, Me.MenuItemAxudaAxuda, Me.MenuItemAxudaCondicionsUso, Me.MenuItemAxudaCodigoDeontoloxico, Me.MenuItemAxudaPaxinaWeb, Me.MenuItemForoMemorias})
        Me.MenuItemAxuda.Text = "Axuda"
        '
        'MenuItemAxudaAcercaMemorias
        '
        Me.MenuItemAxudaAcercaMemorias.Index = 0
        Me.MenuItemAxudaAcercaMemorias.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItemAxudaAcercaMemoriasDesenvolvemento, Me.MenuItemAxudaAcercaMemoriasXuntaGoberno, Me.MenuItemAxudaAcercaMemoriasCAT, Me.MenuItem3, Me.MenuItemAxudaAcercaVersionMemorias})
        Me.MenuItemAxudaAcercaMemorias.Text = "Acerca de Memorias 2"
        '
        'MenuItemAxudaAcercaMemoriasDesenvolvemento
        '
        Me.MenuItemAxudaAcercaMemoriasDesenvolvemento.Index = 0
        Me.MenuItemAxudaAcercaMemoriasDesenvolvemento.Text = "Desenvolvemento"
        '
        'MenuItemAxudaAcercaMemoriasXuntaGoberno
        '
        Me.MenuItemAxudaAcercaMemoriasXuntaGoberno.Index = 1
        Me.MenuItemAxudaAcercaMemoriasXuntaGoberno.Text = "Xunta de Goberno da Asociación Profesional Exemplo"
        Me.MenuItemAxudaAcercaMemoriasXuntaGoberno.Visible = False
        '
        'MenuItemAxudaAcercaMemoriasCAT
        '
        Me.MenuItemAxudaAcercaMemoriasCAT.Index = 2
        Me.MenuItemAxudaAcercaMemoriasCAT.Text = "Comisión de Asesoramento Tecnolóxico"
        '
        'MenuItem3
        '
        Me.MenuItem3.Index = 3
        Me.MenuItem3.Text = "-"
        '
        'MenuItemAxudaAcercaVersionMemorias
        '
        Me.MenuItemAxudaAcercaVersionMemorias.Index = 4
        Me.MenuItemAxudaAcercaVersionMemorias.Text = "Versión memorias"
        '
        'MenuItemAxudaAxuda
        '
        Me.MenuItemAxudaAxuda.Index = 1
        Me.MenuItemAxudaAxuda.Text = "Axuda"
        '
        'MenuItemAxudaCondicionsUso
        '
        Me.MenuItemAxudaCondicionsUso.Index = 2
        Me.MenuItemAxudaCondicionsUso.Text = "Condicións sobre seu uso"
        '
        'MenuItemAxudaCodigoDeontoloxico
        '
        Me.MenuItemAxudaCodigoDeontoloxico.Index = 3
        Me.MenuItemAxudaCodigoDeontoloxico.Text = "Código deontolóxico CSCAE"
        '
        'MenuItemAxudaPaxinaWeb
        '
        Me.MenuItemAxudaPaxinaWeb.Index = 4
        Me.MenuItemAxudaPaxinaWeb.Text = "Páxina Web Memorias"
        '
        'MenuItemForoMemorias
        '
        Me.MenuItemForoMemorias.Index = 5
        Me.MenuItemForoMemorias.Text = "FORO MEMORIAS"
        '
        'WinLinkLabel2
        '
        Me.WinLinkLabel2.BackColor = System.Drawing.Color.Transparent
        Me.WinLinkLabel2.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinLinkLabel2.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.WinLinkLabel2.LinkColor = System.Drawing.Color.Black
        Me.WinLinkLabel2.Location = New System.Drawing.Point(8, 24)
        Me.WinLinkLabel2.Name = "WinLinkLabel2"
        Me.WinLinkLabel2.TabIndex = 1
        Me.WinLinkLabel2.TabStop = True
        Me.WinLinkLabel2.Text = "Novo"
        '
        'WinLinkLabel1
        '
        Me.WinLinkLabel1.BackColor = System.Drawing.Color.Transparent
        Me.WinLinkLabel1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinLinkLabel1.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.WinLinkLabel1.LinkColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(0, Byte))
        Me.WinLinkLabel1.Location = New System.Drawing.Point(8, 48)
        Me.WinLinkLabel1.Name = "WinLinkLabel1"
        Me.WinLinkLabel1.TabIndex = 0
        Me.WinLinkLabel1.TabStop = True
        Me.WinLinkLabel1.Text = "Abrir"
        '
        'WinLinkLabel3
        '
        Me.WinLinkLabel3.BackColor = System.Drawing.Color.Transparent
        Me.WinLinkLabel3.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinLinkLabel3.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.WinLinkLabel3.LinkColor = System.Drawing.Color.Black
        Me.WinLinkLabel3.Location = New System.Drawing.Point(8, 72)
        Me.WinLinkLabel3.Name = "WinLinkLabel3"
        Me.WinLinkLabel3.TabIndex = 2
        Me.WinLinkLabel3.TabStop = True
        Me.WinLinkLabel3.Text = "Copiar"
        '
        'WinLinkLabel4
        '
        Me.WinLinkLabel4.BackColor = System.Drawing.Color.Transparent
        Me.WinLinkLabel4.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinLinkLabel4.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.WinLinkLabel4.LinkColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(0, Byte))
        Me.WinLinkLabel4.Location = New System.Drawing.Point(8, 96)
        Me.WinLinkLabel4.Name = "WinLinkLabel4"
        Me.WinLinkLabel4.TabIndex = 3
        Me.WinLinkLabel4.TabStop = True
        Me.WinLinkLabel4.Text = "Eliminar"
        '
        'WinLinkLabel31
        '
        Me.WinLinkLabel31.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinLinkLabel31.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.WinLinkLabel31.LinkColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(0, Byte))
        Me.WinLinkLabel31.Location = New System.Drawing.Point(8, 96)
        Me.WinLinkLabel31.Name = "WinLinkLabel31"
        Me.WinLinkLabel31.Size = New System.Drawing.Size(160, 23)
        Me.WinLinkLabel31.TabIndex = 9
        Me.WinLinkLabel31.TabStop = True
        Me.WinLinkLabel31.Text = "Estimación do corte"
        '
        'WinLinkLabel32
        '
        Me.WinLinkLabel32.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinLinkLabel32.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.WinLinkLabel32.LinkColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(0, Byte))
        Me.WinLinkLabel32.Location = New System.Drawing.Point(8, 64)
        Me.WinLinkLabel32.Name = "WinLinkLabel32"
        Me.WinLinkLabel32.Size = New System.Drawing.Size(160, 23)
        Me.WinLinkLabel32.TabIndex = 8
        Me.WinLinkLabel32.TabStop = True
        Me.WinLinkLabel32.Text = "Croquis ou debuxos"
        '
        'WinLinkLabel33
        '
        Me.WinLinkLabel33.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinLinkLabel33.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.WinLinkLabel33.LinkColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(0, Byte))
        Me.WinLinkLabel33.Location = New System.Drawing.Point(8, 32)
        Me.WinLinkLabel33.Name = "WinLinkLabel33"
        Me.WinLinkLabel33.Size = New System.Drawing.Size(160, 23)
        Me.WinLinkLabel33.TabIndex = 7
        Me.WinLinkLabel33.TabStop = True
        Me.WinLinkLabel33.Text = "Memoria expositiva"
        '
        'WinLinkLabel26
        '
        Me.WinLinkLabel26.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinLinkLabel26.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.WinLinkLabel26.LinkColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(0, Byte))
        Me.WinLinkLabel26.Location = New System.Drawing.Point(8, 176)
        Me.WinLinkLabel26.Name = "WinLinkLabel26"
        Me.WinLinkLabel26.Size = New System.Drawing.Size(160, 23)
        Me.WinLinkLabel26.TabIndex = 8
        Me.WinLinkLabel26.TabStop = True
        Me.WinLinkLabel26.Text = "Normativa urbanística"
        '
        'WinLinkLabel27
        '
        Me.WinLinkLabel27.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinLinkLabel27.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.WinLinkLabel27.LinkColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(0, Byte))
        Me.WinLinkLabel27.Location = New System.Drawing.Point(8, 144)
        Me.WinLinkLabel27.Name = "WinLinkLabel27"
        Me.WinLinkLabel27.Size = New System.Drawing.Size(160, 23)
        Me.WinLinkLabel27.TabIndex = 7
        Me.WinLinkLabel27.TabStop = True
        Me.WinLinkLabel27.Text = "Programa de necesidades"
        '
        'WinLinkLabel28
        '
        Me.WinLinkLabel28.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinLinkLabel28.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.WinLinkLabel28.LinkColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(0, Byte))
        Me.WinLinkLabel28.Location = New System.Drawing.Point(8, 112)
        Me.WinLinkLabel28.Name = "WinLinkLabel28"
        Me.WinLinkLabel28.Size = New System.Drawing.Size(160, 23)
        Me.WinLinkLabel28.TabIndex = 6
        Me.WinLinkLabel28.TabStop = True
        Me.WinLinkLabel28.Text = "datos da finca"
        '
        'WinLinkLabel29
        '
        Me.WinLinkLabel29.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinLinkLabel29.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.WinLinkLabel29.LinkColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(0, Byte))
        Me.WinLinkLabel29.Location = New System.Drawing.Point(8, 64)
        Me.WinLinkLabel29.Name = "WinLinkLabel29"
        Me.WinLinkLabel29.Size = New System.Drawing.Size(160, 40)
        Me.WinLinkLabel29.TabIndex = 5
        Me.WinLinkLabel29.TabStop = True
        Me.WinLinkLabel29.Text = "Definición e finalidade do traballo"
        '
        'WinLinkLabel30
        '
        Me.WinLinkLabel30.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinLinkLabel30.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.WinLinkLabel30.LinkColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(0, Byte))
        Me.WinLinkLabel30.Location = New System.Drawing.Point(8, 32)
        Me.WinLinkLabel30.Name = "WinLinkLabel30"
        Me.WinLinkLabel30.Size = New System.Drawing.Size(160, 23)
        Me.WinLinkLabel30.TabIndex = 4
        Me.WinLinkLabel30.TabStop = True
        Me.WinLinkLabel30.Text = "Nome do autor"
        '
        'WinLinkLabel25
        '
        Me.WinLinkLabel25.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinLinkLabel25.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.WinLinkLabel25.LinkColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(0, Byte))
        Me.WinLinkLabel25.Location = New System.Drawing.Point(8, 432)
        Me.WinLinkLabel25.Name = "WinLinkLabel25"
        Me.WinLinkLabel25.Size = New System.Drawing.Size(160, 16)
        Me.WinLinkLabel25.TabIndex = 18
        Me.WinLinkLabel25.TabStop = True
        Me.WinLinkLabel25.Text = "Habilitación intercolexial"
        '
        'WinLinkLabel24
        '
        Me.WinLinkLabel24.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinLinkLabel24.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.WinLinkLabel24.LinkColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(0, Byte))
        Me.WinLinkLabel24.Location = New System.Drawing.Point(8, 408)
        Me.WinLinkLabel24.Name = "WinLinkLabel24"
        Me.WinLinkLabel24.Size = New System.Drawing.Size(160, 16)
        Me.WinLinkLabel24.TabIndex = 17
        Me.WinLinkLabel24.TabStop = True
        Me.WinLinkLabel24.Text = "Solicitude de visado"
        '
        'WinLinkLabel23
        '
        Me.WinLinkLabel23.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinLinkLabel23.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.WinLinkLabel23.LinkColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(0, Byte))
        Me.WinLinkLabel23.Location = New System.Drawing.Point(8, 368)
        Me.WinLinkLabel23.Name = "WinLinkLabel23"
        Me.WinLinkLabel23.Size = New System.Drawing.Size(160, 32)
        Me.WinLinkLabel23.TabIndex = 16
        Me.WinLinkLabel23.TabStop = True
        Me.WinLinkLabel23.Text = "Certificado de solidez e seguridade"
        '
        'WinLinkLabel22
        '
        Me.WinLinkLabel22.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinLinkLabel22.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.WinLinkLabel22.LinkColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(0, Byte))
        Me.WinLinkLabel22.Location = New System.Drawing.Point(8, 328)
        Me.WinLinkLabel22.Name = "WinLinkLabel22"
        Me.WinLinkLabel22.Size = New System.Drawing.Size(160, 32)
        Me.WinLinkLabel22.TabIndex = 15
        Me.WinLinkLabel22.TabStop = True
        Me.WinLinkLabel22.Text = "Certificado descriptivo da obra"
        '
        'WinLinkLabel21
        '
        Me.WinLinkLabel21.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinLinkLabel21.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.WinLinkLabel21.LinkColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(0, Byte))
        Me.WinLinkLabel21.Location = New System.Drawing.Point(8, 304)
        Me.WinLinkLabel21.Name = "WinLinkLabel21"
        Me.WinLinkLabel21.Size = New System.Drawing.Size(160, 16)
        Me.WinLinkLabel21.TabIndex = 14
        Me.WinLinkLabel21.TabStop = True
        Me.WinLinkLabel21.Text = "Final de obra (menor)"
        '
        'WinLinkLabel20
        '
        Me.WinLinkLabel20.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinLinkLabel20.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.WinLinkLabel20.LinkColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(0, Byte))
        Me.WinLinkLabel20.Location = New System.Drawing.Point(8, 280)
        Me.WinLinkLabel20.Name = "WinLinkLabel20"
        Me.WinLinkLabel20.Size = New System.Drawing.Size(160, 16)
        Me.WinLinkLabel20.TabIndex = 13
        Me.WinLinkLabel20.TabStop = True
        Me.WinLinkLabel20.Text = "Final de obra (maior)"
        '
        'WinLinkLabel19
        '
        Me.WinLinkLabel19.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinLinkLabel19.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.WinLinkLabel19.LinkColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(0, Byte))
        Me.WinLinkLabel19.Location = New System.Drawing.Point(8, 256)
        Me.WinLinkLabel19.Name = "WinLinkLabel19"
        Me.WinLinkLabel19.Size = New System.Drawing.Size(160, 16)
        Me.WinLinkLabel19.TabIndex = 12
        Me.WinLinkLabel19.TabStop = True
        Me.WinLinkLabel19.Text = "Factura de honorarios"
        '
        'WinLinkLabel18
        '
        Me.WinLinkLabel18.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinLinkLabel18.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.WinLinkLabel18.LinkColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(0, Byte))
        Me.WinLinkLabel18.Location = New System.Drawing.Point(8, 216)
        Me.WinLinkLabel18.Name = "WinLinkLabel18"
        Me.WinLinkLabel18.Size = New System.Drawing.Size(160, 32)
        Me.WinLinkLabel18.TabIndex = 11
        Me.WinLinkLabel18.TabStop = True
        Me.WinLinkLabel18.Text = "Contrato de prestacion de servicios"
        '
        'WinLinkLabel17
        '
        Me.WinLinkLabel17.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinLinkLabel17.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.WinLinkLabel17.LinkColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(0, Byte))
        Me.WinLinkLabel17.Location = New System.Drawing.Point(8, 192)
        Me.WinLinkLabel17.Name = "WinLinkLabel17"
        Me.WinLinkLabel17.Size = New System.Drawing.Size(160, 16)
        Me.WinLinkLabel17.TabIndex = 10
        Me.WinLinkLabel17.TabStop = True
        Me.WinLinkLabel17.Text = "Parte do seguro"
        '
        'WinLinkLabel16
        '
        Me.WinLinkLabel16.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinLinkLabel16.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.WinLinkLabel16.LinkColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(0, Byte))
        Me.WinLinkLabel16.Location = New System.Drawing.Point(8, 176)
        Me.WinLinkLabel16.Name = "WinLinkLabel16"
        Me.WinLinkLabel16.Size = New System.Drawing.Size(160, 16)
        Me.WinLinkLabel16.TabIndex = 9
        Me.WinLinkLabel16.TabStop = True
        Me.WinLinkLabel16.Text = "Oficios de dirección"
        '
        'WinLinkLabel15
        '
        Me.WinLinkLabel15.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinLinkLabel15.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.WinLinkLabel15.LinkColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(0, Byte))
        Me.WinLinkLabel15.Location = New System.Drawing.Point(8, 136)
        Me.WinLinkLabel15.Name = "WinLinkLabel15"
        Me.WinLinkLabel15.Size = New System.Drawing.Size(160, 32)
        Me.WinLinkLabel15.TabIndex = 8
        Me.WinLinkLabel15.TabStop = True
        Me.WinLinkLabel15.Text = "Autorización da universidade"
        '
        'WinLinkLabel14
        '
        Me.WinLinkLabel14.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinLinkLabel14.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.WinLinkLabel14.LinkColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(0, Byte))
        Me.WinLinkLabel14.Location = New System.Drawing.Point(8, 96)
        Me.WinLinkLabel14.Name = "WinLinkLabel14"
        Me.WinLinkLabel14.Size = New System.Drawing.Size(160, 32)
        Me.WinLinkLabel14.TabIndex = 7
        Me.WinLinkLabel14.TabStop = True
        Me.WinLinkLabel14.Text = "Declaración de compatibilidade"
        '
        'WinLinkLabel13
        '
        Me.WinLinkLabel13.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinLinkLabel13.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.WinLinkLabel13.LinkColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(0, Byte))
        Me.WinLinkLabel13.Location = New System.Drawing.Point(8, 72)
        Me.WinLinkLabel13.Name = "WinLinkLabel13"
        Me.WinLinkLabel13.Size = New System.Drawing.Size(160, 16)
        Me.WinLinkLabel13.TabIndex = 6
        Me.WinLinkLabel13.TabStop = True
        Me.WinLinkLabel13.Text = "Comunicación de encargo"
        '
        'WinLinkLabel12
        '
        Me.WinLinkLabel12.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinLinkLabel12.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.WinLinkLabel12.LinkColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(0, Byte))
        Me.WinLinkLabel12.Location = New System.Drawing.Point(8, 48)
        Me.WinLinkLabel12.Name = "WinLinkLabel12"
        Me.WinLinkLabel12.Size = New System.Drawing.Size(160, 16)
        Me.WinLinkLabel12.TabIndex = 5
        Me.WinLinkLabel12.TabStop = True
        Me.WinLinkLabel12.Text = "Folla de valoración"
        '
        'WinLinkLabel11
        '
        Me.WinLinkLabel11.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinLinkLabel11.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.WinLinkLabel11.LinkColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(0, Byte))
        Me.WinLinkLabel11.Location = New System.Drawing.Point(8, 24)
        Me.WinLinkLabel11.Name = "WinLinkLabel11"
        Me.WinLinkLabel11.Size = New System.Drawing.Size(160, 16)
        Me.WinLinkLabel11.TabIndex = 4
        Me.WinLinkLabel11.TabStop = True
        Me.WinLinkLabel11.Text = "Minuta"
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(-8, 58)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(1032, 3)
        Me.Label3.TabIndex = 3
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(91, Byte), CType(124, Byte), CType(148, Byte))
        Me.Label4.Location = New System.Drawing.Point(3, 44)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(176, 18)
        Me.Label4.TabIndex = 5
        Me.Label4.Visible = False
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(0, 40)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(3, 660)
        Me.Label5.TabIndex = 12
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(1020, 1)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(4, 700)
        Me.Label1.TabIndex = 13
        '
        'MenuItem5
        '
        Me.MenuItem5.Index = 7
        Me.MenuItem5.Text = "-"
        '
        'MenuItemInformacionTecEficEner
        '
        Me.MenuItemInformacionTecEficEner.Index = 8
        Me.MenuItemInformacionTecEficEner.Text = "Real decreto 47/2007 (Eficiencia energética)"
        '
        'MenuItemInformacionTecCaliVivi
        '
        Me.MenuItemInformacionTecCaliVivi.Index = 9
        Me.MenuItemInformacionTecCaliVivi.Text = "Opción simplificada Calificación de viviendas (Documento reconocido)"
        '
        'MenuItem10
        '
        Me.MenuItem10.Index = 10
        Me.MenuItem10.Text = "-"
        '
        'MenuItemInformacionTecResi
        '
        Me.MenuItemInformacionTecResi.Index = 11
        Me.MenuItemInformacionTecResi.Text = "Real decreto 105/2008 (Residuos)"
        '
        'frmPrincipal
        '
        Me.AutoScale = False
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1024, 714)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.WinToolbar1)
        Me.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.MaximumSize = New System.Drawing.Size(1030, 746)
        Me.Menu = Me.WinMainMenu1
        Me.Name = "frmPrincipal"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "memorias 2 ©"
        Me.WinToolbar1.ResumeLayout(False)
        Me.Panel_botones.ResumeLayout(False)
        Me.Panel_inicio.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
