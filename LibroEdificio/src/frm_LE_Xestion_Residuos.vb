' Holds the state of a Windows Forms form derived from formulario_resx.form_resx: WithEvents
' control fields, two public events for signalling other forms, resource key constants, OleDb
' connections and private project-detail fields. Declaring the controls WithEvents lets Handles
' clauses attach handlers, and assigning a new instance to such a field moves those handlers to
' it. The events do nothing until another form subscribes and this class uses RaiseEvent. Every
' field starts as Nothing or zero until assigned.
Imports formulario_resx

Partial Public Class frm_LE_Xestion_Residuos
    Inherits formulario_resx.form_resx

    ''' <summary>
    ''' The two link labels, Lkl_Anterior here and Lkl_Seguinte below, are WithEvents fields, so any
    ''' Handles clause on their events follows whatever instance the field holds.
    ''' </summary>
    Friend WithEvents Lkl_Anterior As System.Windows.Forms.LinkLabel
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Lkl_Seguinte As System.Windows.Forms.LinkLabel
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    '***************************
    ' EVENTOS PARA COMUNICACION ENTRE FORMULARIOS
    '***************************
    Public Event evento_estado As evento_estadoEventHandler
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    ''' <summary>
    ''' Handlers for this button can be attached with Handles btn_grabar_datos.Click because the
    ''' field is declared WithEvents.
    ''' </summary>
    Friend WithEvents btn_grabar_datos As System.Windows.Forms.Button
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    '***************************
    ' EVENTOS PARA COMUNICACION ENTRE FORMULARIOS EN CONTROLES
    '***************************
    Public Event eventoControlCapitulo As eventoControlCapituloEventHandler
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    ''' <summary>
    ''' The form has twenty-six separate fields of this control type: NivI 1 to 3 and NivII 1 to 23.
    ''' They are not in numeric order and are not held in an array, so any work on every element
    ''' must name each field.
    ''' </summary>
    Friend WithEvents ctrl_MAM_NivII_15 As controles.Ctrl_Xestion_Residuos_Elemento_MAM
    Friend WithEvents ctrl_MAM_NivII_17 As controles.Ctrl_Xestion_Residuos_Elemento_MAM
    Friend WithEvents ctrl_MAM_NivII_18 As controles.Ctrl_Xestion_Residuos_Elemento_MAM
    Friend WithEvents ctrl_MAM_NivII_19 As controles.Ctrl_Xestion_Residuos_Elemento_MAM
    Friend WithEvents ctrl_MAM_NivII_20 As controles.Ctrl_Xestion_Residuos_Elemento_MAM
    Friend WithEvents ctrl_MAM_NivII_21 As controles.Ctrl_Xestion_Residuos_Elemento_MAM
    Friend WithEvents ctrl_MAM_NivII_16 As controles.Ctrl_Xestion_Residuos_Elemento_MAM
    Friend WithEvents ctrl_MAM_NivII_22 As controles.Ctrl_Xestion_Residuos_Elemento_MAM
    Friend WithEvents ctrl_MAM_NivII_23 As controles.Ctrl_Xestion_Residuos_Elemento_MAM
    Friend WithEvents ctrl_MAM_NivII_13 As controles.Ctrl_Xestion_Residuos_Elemento_MAM
    Friend WithEvents ctrl_MAM_NivII_14 As controles.Ctrl_Xestion_Residuos_Elemento_MAM
    Friend WithEvents ctrl_MAM_NivI_1 As controles.Ctrl_Xestion_Residuos_Elemento_MAM
    Friend WithEvents ctrl_MAM_NivI_2 As controles.Ctrl_Xestion_Residuos_Elemento_MAM
    Friend WithEvents ctrl_MAM_NivI_3 As controles.Ctrl_Xestion_Residuos_Elemento_MAM
    Friend WithEvents ctrl_MAM_NivII_1 As controles.Ctrl_Xestion_Residuos_Elemento_MAM
    Friend WithEvents ctrl_MAM_NivII_2 As controles.Ctrl_Xestion_Residuos_Elemento_MAM
    Friend WithEvents ctrl_MAM_NivII_3 As controles.Ctrl_Xestion_Residuos_Elemento_MAM
    Friend WithEvents ctrl_MAM_NivII_4 As controles.Ctrl_Xestion_Residuos_Elemento_MAM
    Friend WithEvents ctrl_MAM_NivII_5 As controles.Ctrl_Xestion_Residuos_Elemento_MAM
    Friend WithEvents ctrl_MAM_NivII_6 As controles.Ctrl_Xestion_Residuos_Elemento_MAM
    Friend WithEvents ctrl_MAM_NivII_7 As controles.Ctrl_Xestion_Residuos_Elemento_MAM
    Friend WithEvents ctrl_MAM_NivII_8 As controles.Ctrl_Xestion_Residuos_Elemento_MAM
    Friend WithEvents ctrl_MAM_NivII_9 As controles.Ctrl_Xestion_Residuos_Elemento_MAM
    Friend WithEvents ctrl_MAM_NivII_10 As controles.Ctrl_Xestion_Residuos_Elemento_MAM
    Friend WithEvents ctrl_MAM_NivII_11 As controles.Ctrl_Xestion_Residuos_Elemento_MAM
    Friend WithEvents ctrl_MAM_NivII_12 As controles.Ctrl_Xestion_Residuos_Elemento_MAM
    ''' <summary>
    ''' Pnl_00 is a plain Panel field, so its children and layout are whatever is assigned to it.
    ''' </summary>
    Friend WithEvents Pnl_00 As System.Windows.Forms.Panel
    Friend WithEvents Label_Pnl_01_titulo As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lb_cierra_form As System.Windows.Forms.Label
    Friend WithEvents Groupb4 As controles.Groupb
    Friend WithEvents WinRoundPanel1 As controles.PanelRedondeado
    ''' <summary>
    ''' progressCaracteristicas is a controles.BarraProgreso field; like the other controls, it is
    ''' Nothing until created, so any access before then throws a NullReferenceException.
    ''' </summary>
    Friend WithEvents progressCaracteristicas As controles.BarraProgreso
    Friend WithEvents Btn_visualizar As System.Windows.Forms.Button
    Friend WithEvents Btn_rematar As System.Windows.Forms.Button
    Friend WithEvents TextControl_011 As controles.TextControl_01
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Gbx_tipo_justificacion As controles.Groupb
    ''' <summary>
    ''' Both radio fields are controles.control_radio_flat, so any handlers for them must match the
    ''' events that type exposes.
    ''' </summary>
    Friend WithEvents Radio_01_asistencia As controles.control_radio_flat
    Friend WithEvents Radio_01_texto As controles.control_radio_flat
    Friend WithEvents TextControl_08_invisible As controles.TextControl_01
    Friend WithEvents TPanel As controles.TransPanel
    Friend WithEvents Groupb3 As controles.Groupb

    ''' <summary>
    ''' The components container stays Nothing unless assigned, so any Dispose code must test it
    ''' before disposing it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer


    '*************************************
    '      CONSTANTES
    '*************************************
    Const RTF_01 As String = "GR_info_ambito"
    ''' <summary>
    ''' A Const without an access modifier is Private inside a class, so these resource key strings,
    ''' along with RTF_01, can be read only from this class.
    ''' </summary>
    Const RTF_02 As String = "GR_definiciones1"
    Const RTF_03 As String = "GR_definiciones2"
    Const RTF_04 As String = "GR_info_articulo7"
    Const RTF_05 As String = "GR_info_articulo8"



    '*************************************
    '      VARIABLES
    '*************************************
    Public oConn_P As OleDb.OleDbConnection
    ''' <summary>
    ''' The three OleDbConnection fields, oConn_P, oConn_G and oConn_Cat, are Public and are never
    ''' created here. A caller must assign each one, and it must be opened before any command runs
    ''' on it.
    ''' </summary>
    Public oConn_G As OleDb.OleDbConnection
    Public oConn_Cat As OleDb.OleDbConnection
    ''' <summary>
    ''' id_proyecto defaults to 0 until a caller sets it. Any lookup made before then uses project
    ''' id 0.
    ''' </summary>
    Public id_proyecto As Integer

    '***********************************
    '      TRASPASO PANELES EN TITULO
    '***********************************
    ''' <summary>
    ''' panel_actual starts at 0. The paneles array beside it stays Nothing until it is assigned, so
    ''' indexing it with panel_actual before then throws a NullReferenceException.
    ''' </summary>
    Private panel_actual As Integer


    '***************************
    ' PROPIEDADES
    '***************************
    Public ruta_proxecto As String

    ''' <summary>
    ''' form_visualizador is Private and starts as Nothing. Code must create it before calling
    ''' anything on it.
    ''' </summary>
    Private form_visualizador As VisualizadorRTF.visualizadorRTF

    '******************************
    'ARRAYS PARA RESIDUOS
    '******************************

    '**********************************
    'CLASES PARA GUARDAR INFO RESIDUOS
    '**********************************

    '*************************************
    'VARIABLES PARA CAPTURAR INFORMACION DEL PROYECTO DE LA BD
    '*************************************
    ' PROYECTO BASICO EXECUTIVO
    '*******************************
    Private _ProyectoNombre As String
    ''' <summary>
    ''' These project strings default to Nothing, not String.Empty. Joining them with &amp; treats
    ''' Nothing as empty text, but calling a member such as .Length on one that was never filled
    ''' throws a NullReferenceException.
    ''' </summary>
    Private _ProyectoDescripcion As String
    Private _ProyectoDireccion As String
    Private _ProyectoNumDireccion As String
    Private _ProyectoMunicipio As String
    Private _ProyectoProvincia As String
    ''' <summary>
    ''' _ProyectoTipoEdificio follows the same rule as the other project fields: it stays Nothing
    ''' until it is assigned.
    ''' </summary>
    Private _ProyectoTipoEdificio As String


    '*******************************
    'VARIABLES AUXILIARES
    '*******************************
    Private indiceArr1, indiceArr2 As Integer


    '*******************************
    'FORMULARIOS 
    '*******************************
    Private frm_orzamento As Proyecto_Basico.Form_Proy_Bas_orzamento

End Class
