' Declares part of a budget form for the basic project: an event for state changes, working state,
' data connections and designer controls. The constructor builds the controls before any field
' that refers to them is usable. Dispose releases only the designer's component container and then
' defers to the base form.
Imports Acceso_datos.Acceso_datos
Imports formularios.forms_comunes
Imports Tipos_datos.Tipos_datos
Imports OleDb
Imports System.ComponentModel
Imports funciones.funciones
Imports formulario_resx.formularios_resx
Imports controles.controles
Imports VisualizadorRTF.visualizadorRTF

Partial Public Class Form_Proyecto_Basico_presupuesto
    Inherits formulario_resx.form_resx

    ' Detección del cambio de estado del proyecto
    Public Event evento_estado As evento_estadoEventHandler

    Dim error_txt As String
    ' Array de paneles seleccionados de la pestaña
    Dim paneles(3) As Panel
    ' Panel actual
    Dim panel_actual As Int32

    ' Array de textbox
    Dim array_textbox(62) As ctrls
    ' The basic project's residues element (its column 61), kept from the file read to be saved back in its place.
    Dim residuos As String = ""


    ' Ruta del fichero si se pulsa el botón de impresión
    Public fichero As String
    Public directorio As String
    Dim oAcceso_datos As New Acceso_datos.Acceso_datos
    ''' <summary>
    ''' Dispose below does not close these three connections, so disposing the form leaves them
    ''' open.
    ''' </summary>
    Public conexion_p As OleDb.OleDbConnection
    Public conexion_g As OleDb.OleDbConnection
    Public oConn_Cat As OleDb.OleDbConnection
    Public ruta_proyecto As String
    Dim funciones As New funciones.funciones
    ''' <summary>
    ''' Both flags start False for every new instance of the form.
    ''' </summary>
    Dim cargado As Boolean = False
    Dim modificado As Boolean = False
    Dim form_visualizador As New VisualizadorRTF.visualizadorRTF

    ''' <summary>
    ''' InitializeComponent creates and assigns the designer controls, so the WithEvents fields
    ''' below stay Nothing until it has run.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only on an explicit Dispose call, not during
        ' finalization.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base call runs in both cases, so the form's own handle is always released.
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handlers declared with Handles attach to these controls as soon as they are
    ''' assigned.
    ''' </summary>
    Friend WithEvents tb49 As System.Windows.Forms.TextBox
    Friend WithEvents tb50 As System.Windows.Forms.TextBox
    Friend WithEvents tb51 As System.Windows.Forms.TextBox
    Friend WithEvents tb52 As System.Windows.Forms.TextBox
    Friend WithEvents tb53 As System.Windows.Forms.TextBox
    Friend WithEvents tb54 As System.Windows.Forms.TextBox
    Friend WithEvents tb55 As System.Windows.Forms.TextBox
    Friend WithEvents tb56 As System.Windows.Forms.TextBox
    Friend WithEvents tb57 As System.Windows.Forms.TextBox
    Friend WithEvents tb58 As System.Windows.Forms.TextBox
    Friend WithEvents tb59 As System.Windows.Forms.TextBox
    Friend WithEvents tb60 As System.Windows.Forms.TextBox
    Friend WithEvents tb61 As System.Windows.Forms.TextBox
    Friend WithEvents tb1 As System.Windows.Forms.TextBox
    Friend WithEvents tb2 As System.Windows.Forms.TextBox
    Friend WithEvents tb4 As System.Windows.Forms.TextBox
    Friend WithEvents tb3 As System.Windows.Forms.TextBox
    Friend WithEvents tb6 As System.Windows.Forms.TextBox
    Friend WithEvents tb5 As System.Windows.Forms.TextBox
    Friend WithEvents tb8 As System.Windows.Forms.TextBox
    Friend WithEvents tb7 As System.Windows.Forms.TextBox
    Friend WithEvents tb9 As System.Windows.Forms.TextBox
    Friend WithEvents tb10 As System.Windows.Forms.TextBox
    Friend WithEvents tb11 As System.Windows.Forms.TextBox
    Friend WithEvents tb12 As System.Windows.Forms.TextBox
    Friend WithEvents tb13 As System.Windows.Forms.TextBox
    Friend WithEvents tb14 As System.Windows.Forms.TextBox
    Friend WithEvents tb15 As System.Windows.Forms.TextBox
    Friend WithEvents progressCaracteristicas As controles.BarraProgreso
    Friend WithEvents LinkLabelSig As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabelAnt As System.Windows.Forms.LinkLabel

End Class ' Form_Proyecto_Basico_presupuesto
