' Declares one part of a WinForms form class: its designer panels, labels and buttons, two public
' events, and the project state and data connections shared with the class's other parts. The
' constructor builds the controls, then records the project id. Dispose releases the designer
' component container before handing off to the base form.
Imports Tipos_de_datos.Enumerados
Imports formularios.Comun
Imports Tipos_de_datos
Imports idioma = Idiomas.DHL
Imports funciones
Imports controles
Imports documento



Partial Public Class frm_instal_electricidad
	Inherits formulario_resx.form_resx

	''' <summary>
	''' Declared WithEvents so that Handles clauses elsewhere in the class can bind to these
	''' controls; they stay Nothing until InitializeComponent assigns them.
	''' </summary>
	Friend WithEvents Panel4 As System.Windows.Forms.Panel
	Friend WithEvents Panel1 As System.Windows.Forms.Panel
	Friend WithEvents Panel3 As System.Windows.Forms.Panel
	Friend WithEvents Panel5 As System.Windows.Forms.Panel
	Friend WithEvents Panel6 As System.Windows.Forms.Panel
	Friend WithEvents Panel_cuadro_mando As System.Windows.Forms.Panel
	Friend WithEvents Panel_conductores As System.Windows.Forms.Panel
	Friend WithEvents Label_Normativa As System.Windows.Forms.Label
	Friend WithEvents progressCaracteristicas As controles.BarraProgreso
	Friend WithEvents Label_cuadro_mando As System.Windows.Forms.Label
	Friend WithEvents WinRoundPanel1 As controles.PanelRedondeado
	Friend WithEvents Panel_conjunto_medida As System.Windows.Forms.Panel
	Friend WithEvents Panel_normativa As System.Windows.Forms.Panel
	Friend WithEvents WinButton2 As System.Windows.Forms.Button
	Friend WithEvents Panel_derivacion_individual As System.Windows.Forms.Panel
	Friend WithEvents Label_derivacion_individual As System.Windows.Forms.Label
	Friend WithEvents Panel2 As System.Windows.Forms.Panel
	Friend WithEvents Label_Descripcion_instalacion As System.Windows.Forms.Label
	Friend WithEvents Label_conjunto_medida As System.Windows.Forms.Label
	Friend WithEvents Panel_caja_proteccion As System.Windows.Forms.Panel
	Friend WithEvents Label_caja_proteccion As System.Windows.Forms.Label
	Friend WithEvents Label_grado_electrificacion As System.Windows.Forms.Label
	Friend WithEvents WinButton1 As System.Windows.Forms.Button
	Friend WithEvents Label_carac_red_suministro As System.Windows.Forms.Label
	Friend WithEvents Panel_caract_red_suministro As System.Windows.Forms.Panel
	Friend WithEvents Label_instruccion_conductores As System.Windows.Forms.Label
	Friend WithEvents Label_acometida As System.Windows.Forms.Label
	Friend WithEvents Panel_acometida As System.Windows.Forms.Panel
	Friend WithEvents Label_prevision_cargas As System.Windows.Forms.Label
	Friend WithEvents Panel_grado_electrificacion As System.Windows.Forms.Panel

	'Requerido por el Diseñador de Windows Forms
	Private components As System.ComponentModel.IContainer

	''' <summary>
	''' Events that outside code subscribes to, for status and image notifications.
	''' </summary>
	Public Event evento_estado As evento_estadoEventHandler
	Public Event evento_imagen As evento_imagenEventHandler
	Dim modificado As Boolean = False
	''' <summary>
	''' In VB the bound is the upper index, so this array starts with one slot; holding more panels
	''' needs a ReDim.
	''' </summary>
	Dim paneles(0) As Panel
	Private panel_actual As Integer
	Private error_txt As String
	Public id_proyecto As Integer
	Public ruta_proyecto As String
	''' <summary>
	''' Assigning Nothing to an enum gives its zero value, not a null.
	''' </summary>
	Public Tipo_de_obra As Tipos_de_datos.Enumerados.Tipo_de_obras = Nothing
	''' <summary>
	''' Starts as an empty string rather than Nothing, so string calls on it do not fail before it
	''' is set.
	''' </summary>
	Public Plantilla As String = ""
	''' <summary>
	''' The upper bound 3 gives four elements; paneles_control below gives seventeen.
	''' </summary>
	Private tex_box_no_generados(3) As Text_box_no_gen
	Private paneles_control(16) As funciones.clase_paneles_dinamicos.Controles_paneles
	Private contador_panel As Integer = 0
	Public promotor As String
	Public ubicacion As String
	Private acceso_bd As New Acceso_datos.Acceso_datos
	''' <summary>
	''' Public connection fields that this part neither creates nor opens.
	''' </summary>
	Public oConn_P As OleDb.OleDbConnection
	Public oConn_G As OleDb.OleDbConnection
	Public oConn_Cat As OleDb.OleDbConnection
	Private func As New funciones.funciones
	Private form_visualizadorRTF As VisualizadorRTF.visualizadorRTF
	Private panel_din As funciones.clase_paneles_dinamicos

	Public Sub New(ByVal id As Integer)
		' Llamada necesaria para el Diseñador de Windows Forms.
		InitializeComponent()
		' Set after InitializeComponent, so the designer setup runs before the id is known.
		Me.id_proyecto = id		 'Las instrucciones de inicialización se agregan después de la llamada a InitializeComponent().
	End Sub

	''' <summary> Descripción de Dispose() </summary>
	Protected Overrides Sub Dispose(ByVal disposing As Boolean)
		' The component container is released only on an explicit Dispose; the finalizer path
		' skips it.
		If disposing Then
			If (Not (components) Is Nothing) Then
				components.Dispose()
			End If
		End If
		' Runs in both cases so the base form releases its own resources.
		MyBase.Dispose(disposing)
	End Sub

End Class
