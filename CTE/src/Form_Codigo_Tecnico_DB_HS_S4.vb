' Declares part of a Windows Forms form: per-instance state fields, three public events, a
' constructor that builds the designer controls and then calls Inicio, a Dispose override, and the
' designer-declared controls for a panel of group boxes, radio buttons and a warning control.
Option Strict Off
Option Explicit On
Imports Tipos_de_datos.Enumerados
Partial Public Class Form_Codigo_Tecnico_DB_HS_S4
	Inherits formulario_resx.form_resx
#Region "Variables"
	Dim Tipo_de_obra As Tipos_de_datos.Enumerados.Tipo_de_obras = Tipo_de_obras._vacio
	Dim error_txt As String = ""
	Dim modificado As Boolean = False
	Dim func As New funciones.funciones
	Dim acceso_bd As New Acceso_datos.Acceso_datos
	
	Dim Plantilla As String = "plantilla_A_T2"
	
	''' <summary>
	''' Paneles(1) holds two panels, at indexes 0 and 1, because VB array bounds give the upper
	''' index; panel_actual starts at index 0.
	''' </summary>
	Dim Paneles(1) As System.Windows.Forms.Panel
	Dim panel_actual As Integer = 0
	Public Id_Form_DB_HS As Integer = 0
	Public Id_Form_DB_HS1 As Integer = 0
	Public Id_Form_DB_HS2 As Integer = 0
	Public Id_Form_DB_HS3 As Integer = 0
	Public Id_Form_DB_HS4 As Integer = 0
	Dim Id_Form_DB_HS5 As Integer = 0
	Dim _Visualizar As Boolean = True
	Public Es_de_aplicacion As Boolean = False
	''' <summary>
	''' F starts as Nothing; no writer is opened in this part of the class.
	''' </summary>
	Dim F As System.IO.StreamWriter = Nothing
	
#End Region 
#Region "Eventos"
	
	Public Event Evento_ir_a_seccion As Evento_ir_a_seccionEventHandler
	Public Event Evento_estado As Evento_estadoEventHandler
	Public Event Evento_HS_e_de_aplicacion As Evento_HS_e_de_aplicacionEventHandler
#End Region 
#Region "Código generado por el Diseñador de Windows Forms "
	
	Public Sub New()
		MyBase.New()
		
		'El Diseñador de Windows Forms requiere esta llamada.
		InitializeComponent()
		
		'Agregue cualquier inicialización después de la llamada a InitializeComponent()
		Inicio()
	End Sub
	
	'Form reemplaza a Dispose para limpiar la lista de componentes.
	Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
		' The components container is released only when disposing is True; the base Dispose
		' always runs afterwards.
		If disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(disposing)
	End Sub
	
	Friend WithEvents Panel_DB_HS4_83 As System.Windows.Forms.Panel
	Friend WithEvents Label331 As System.Windows.Forms.Label
	Friend WithEvents Groupb427 As controles.Groupb
	Friend WithEvents Groupb428 As controles.Groupb
	Friend WithEvents TPanel_P83_02_02 As controles.TransPanel
	Friend WithEvents Groupb433 As controles.Groupb
	Friend WithEvents Control_advertencia_P83_03 As controles.control_advertencia
	Friend WithEvents Label336 As System.Windows.Forms.Label
	Friend WithEvents Radio_P83_02_Si_02_Si As controles.control_radio_flat
	Friend WithEvents Radio_P83_02_Si_02_No As controles.control_radio_flat
	Friend WithEvents TPanel_P83_02 As controles.TransPanel
#End Region 
#Region "Propiedades Publicas"
	
#End Region 
End Class
