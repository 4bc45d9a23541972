' Declares the state of a certification form: WithEvents controls, two public events, three OLE DB
' connections with a project path, keys for RTF texts, and arrays of labels, check boxes and
' combos for dwelling and building tables. Since the class is partial, these fields are shared
' with the methods in its other parts, which fill and read them. The arrays and panel_actual are
' only usable once those methods have filled their slots. The fields for project data, dates and
' position start at their type defaults until assigned.
Imports formularios
Imports estructuras
Imports Traduccion
Imports Agentes.calculoCU
Imports funciones.calculos
Imports funciones.calculosVU
Imports System.Math
Imports Agentes
Imports estructura_web
Imports CTE
Imports funciones
Imports Calculo.Calculos

#Region " documentacion "
' *
' * Nombre del Módulo:	frm_LE_Certificacion_Proyecto
' *
#End Region
Partial Public Class frm_LE_Certificacion_Proyecto
    Inherits formulario_resx.form_resx

    ''' <summary>
    ''' WithEvents lets a method anywhere in this partial class bind to these links' events with a
    ''' Handles clause; replacing the field's value moves that binding to the new control.
    ''' </summary>
    Friend WithEvents Lkl_anterior As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_seguinte As System.Windows.Forms.LinkLabel
    Friend WithEvents Panel_Titulo_seccion_01 As System.Windows.Forms.Panel
    Friend WithEvents lb_Panel01_01 As System.Windows.Forms.Label
    Friend WithEvents lb_Panel01_02 As System.Windows.Forms.Label
    ''' <summary>
    ''' The labels below belong by name to this panel, numbered from 2 to 14 with Label277 declared
    ''' between them, so their numbering does not match their order here.
    ''' </summary>
    Friend WithEvents Panel1_opcion1 As System.Windows.Forms.Panel
    Friend WithEvents lb_Panel1_opcion1_2 As System.Windows.Forms.Label
    Friend WithEvents lb_Panel1_opcion1_3 As System.Windows.Forms.Label
    Friend WithEvents lb_Panel1_opcion1_4 As System.Windows.Forms.Label
    Friend WithEvents lb_Panel1_opcion1_5 As System.Windows.Forms.Label
    Friend WithEvents lb_Panel1_opcion1_6 As System.Windows.Forms.Label
    Friend WithEvents Label277 As System.Windows.Forms.Label
    Friend WithEvents lb_Panel1_opcion1_7 As System.Windows.Forms.Label
    Friend WithEvents lb_Panel1_opcion1_8 As System.Windows.Forms.Label
    Friend WithEvents lb_Panel1_opcion1_9 As System.Windows.Forms.Label
    Friend WithEvents lb_Panel1_opcion1_10 As System.Windows.Forms.Label
    Friend WithEvents lb_Panel1_opcion1_11 As System.Windows.Forms.Label
    Friend WithEvents lb_Panel1_opcion1_12 As System.Windows.Forms.Label
    Friend WithEvents lb_Panel1_opcion1_13 As System.Windows.Forms.Label
    Friend WithEvents lb_Panel1_opcion1_14 As System.Windows.Forms.Label
    ''' <summary>
    ''' The _opcion2_ labels run from 01 to 14 with zero padding, unlike the _opcion1_ ones, so code
    ''' that builds these names must pad the number to two digits.
    ''' </summary>
    Friend WithEvents Panel1_opcion2 As System.Windows.Forms.Panel
    Friend WithEvents lb_Panel1_opcion2_01 As System.Windows.Forms.Label
    Friend WithEvents lb_Panel1_opcion2_02 As System.Windows.Forms.Label
    Friend WithEvents lb_Panel1_opcion2_03 As System.Windows.Forms.Label
    Friend WithEvents lb_Panel1_opcion2_04 As System.Windows.Forms.Label
    Friend WithEvents lb_Panel1_opcion2_05 As System.Windows.Forms.Label
    Friend WithEvents lb_Panel1_opcion2_06 As System.Windows.Forms.Label
    Friend WithEvents lb_Panel1_opcion2_07 As System.Windows.Forms.Label
    Friend WithEvents lb_Panel1_opcion2_08 As System.Windows.Forms.Label
    Friend WithEvents lb_Panel1_opcion2_09 As System.Windows.Forms.Label
    Friend WithEvents lb_Panel1_opcion2_10 As System.Windows.Forms.Label
    Friend WithEvents lb_Panel1_opcion2_11 As System.Windows.Forms.Label

    ''' <summary>
    ''' Subscribers' handlers must match the signature of evento_estadoEventHandler, and nothing
    ''' reaches them until code in the class calls RaiseEvent on this event.
    ''' </summary>
    Public Event evento_estado As evento_estadoEventHandler

    Friend WithEvents lb_Panel1_opcion2_12 As System.Windows.Forms.Label
    Friend WithEvents lb_Panel1_opcion2_13 As System.Windows.Forms.Label
    Friend WithEvents lb_Panel1_opcion2_14 As System.Windows.Forms.Label
    ''' <summary>
    ''' Only seven labels carry the _opcion3_ names, fewer than the fourteen of each of the other
    ''' two options.
    ''' </summary>
    Friend WithEvents lb_Panel1_opcion3_01 As System.Windows.Forms.Label
    Friend WithEvents lb_Panel1_opcion3_02 As System.Windows.Forms.Label
    Friend WithEvents lb_Panel1_opcion3_03 As System.Windows.Forms.Label
    Friend WithEvents lb_Panel1_opcion3_04 As System.Windows.Forms.Label
    Friend WithEvents lb_Panel1_opcion3_05 As System.Windows.Forms.Label
    Friend WithEvents lb_Panel1_opcion3_06 As System.Windows.Forms.Label
    Friend WithEvents lb_Panel1_opcion3_07 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btn_Grabar As System.Windows.Forms.Button
    Friend WithEvents WinRoundPanel1 As controles.PanelRedondeado
    Friend WithEvents Panel55 As System.Windows.Forms.Panel
    Friend WithEvents progressCaracteristicas As controles.BarraProgreso
    Friend WithEvents btn_Visualizar As System.Windows.Forms.Button
    Friend WithEvents btn_Rematar As System.Windows.Forms.Button
    Friend WithEvents Label251 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lb_titulo As System.Windows.Forms.Label
    Friend WithEvents lb_cierra_form As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label257 As System.Windows.Forms.Label
    Friend WithEvents Label260 As System.Windows.Forms.Label

    ''' <summary>
    ''' Like evento_estado, this event reaches handlers only when code in the class raises it, and
    ''' those handlers must match eventoControlCapituloEventHandler.
    ''' </summary>
    Public Event eventoControlCapitulo As eventoControlCapituloEventHandler

    ''' <summary>
    ''' This IContainer field is Nothing until some code assigns it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

#Region "var"
    ''' <summary>
    ''' These connections are Public, so code outside the form can set or replace them, and an
    ''' OleDbConnection must be opened before any command runs on it.
    ''' </summary>
    Public _conexionP As OleDb.OleDbConnection
    Public _conexionCat As OleDb.OleDbConnection
    Public _conexionG As OleDb.OleDbConnection
    Public ruta_proyecto As String


    ''' <summary>
    ''' Friend makes these paths readable and writable from anywhere in the same assembly, not only
    ''' from this form.
    ''' </summary>
    Friend fichero As String
    Friend directorio As String

    ''' <summary>
    ''' A Boolean field starts as False, so the form counts as unmodified until code sets this flag.
    ''' </summary>
    Private modificado As Boolean

    ''' <summary>
    ''' At class level Dim means Private. The data access is created with the form; the viewer is
    ''' Nothing until one is shown.
    ''' </summary>
    Dim acceso_bd As New Acceso_datos.Acceso_datos
    Dim Form_visualizadorRTF As VisualizadorRTF.visualizadorRTF

    ''' <summary>
    ''' These are keys, not RTF text. RTF_06 to RTF_11 share one prefix and differ only in their
    ''' suffix, so their key strings must stay distinct.
    ''' </summary>
    Private Const RTF_01 As String = "LE_certificacion_titulo"
    Private Const RTF_02 As String = "LE_certificacion_ambito"
    Private Const RTF_03 As String = "LE_certificacion_definicion_si"
    Private Const RTF_04 As String = "LE_certificacion_definicion_general"
    Private Const RTF_05 As String = "LE_certificacion_definicion_simplificada"
    Private Const RTF_06 As String = "LE_certificacion_infoC1yC2"
    Private Const RTF_07 As String = "LE_certificacion_infoC1yC2_Io"
    Private Const RTF_08 As String = "LE_certificacion_infoC1yC2_Ir"
    Private Const RTF_09 As String = "LE_certificacion_infoC1yC2_Is"
    Private Const RTF_10 As String = "LE_certificacion_infoC1yC2_R"
    Private Const RTF_11 As String = "LE_certificacion_infoC1yC2_Rprima"

    ''' <summary>
    ''' This key has its own prefix, apart from the LE_certificacion_ family above.
    ''' </summary>
    Private Const RTF_12 As String = "EE_info_guion"

    ''' <summary>
    ''' Starts with one slot, which Load fills with the first panel. panel_actual starts at 0.
    ''' </summary>
    Private paneles(0) As Panel
    ''' <summary>
    ''' As an index into paneles it is valid only from 0 to paneles.Length - 1. With the single
    ''' starting slot, only 0 is valid.
    ''' </summary>
    Private panel_actual As Integer

    ''' <summary>
    ''' Public and Nothing until a caller assigns it.
    ''' </summary>
    Public Plantilla As String

    ''' <summary>
    ''' Sized for the table rows that initLabelsTabla puts in them.
    ''' </summary>
    Private lbPanel1(13), lbPanel2(13), lbPanel3(13) As Label
    ''' <summary>
    ''' These three arrays are walked together by one index, so they share one size.
    ''' </summary>
    Private lbNombreElementos_Viv(12) As Label
    ''' <summary>
    ''' In VB the bound is the last index, so (12) makes 13 elements, numbered 0 to 12, while
    ''' lbPanel1(13) makes 14.
    ''' </summary>
    Private checks_vivienda(12) As CheckBox
    Private combos_vivienda(12) As controles.control_combo_flat


    ''' <summary>
    ''' Sized like lbPanel1 to lbPanel3, for the building table's rows.
    ''' </summary>
    Private lbPanel4(16), lbPanel5(16), lbPanel6(16) As Label
    ''' <summary>
    ''' Walked together by one index, like the dwelling arrays.
    ''' </summary>
    Private lbNombreElementos_Edif(15) As Label
    ''' <summary>
    ''' Bound (15) gives 16 elements, numbered 0 to 15, one fewer than the 17 of lbPanel4(16).
    ''' </summary>
    Private checks_edificio(15) As CheckBox
    Private combos_edificio(15) As controles.control_combo_flat

    ' Colores de la escala de la etiqueta energética, de verde (A) a rojo (G)
    Private _colorA As Color = Color.FromArgb(0, 150, 64), _colorB As Color = Color.FromArgb(80, 176, 72), _colorC As Color = Color.FromArgb(191, 215, 48), _colorD As Color = Color.FromArgb(255, 242, 0), _colorE As Color = Color.FromArgb(252, 185, 19), _colorF As Color = Color.FromArgb(243, 112, 33), _colorG As Color = Color.FromArgb(237, 28, 36)
    ' tipo de edificación
    Private _tipo_edif As Integer
    ' numera de la tabla - fases
    Private _num_tabla As Integer
    ' el edificio o vivienda tiene compacidad?
    Private _compacidad As Boolean
    ' Opció-> control de los parametros físicos
    ' origen de los datos
    Private _opcion As Integer
    ''' <summary>
    ''' Nothing until assigned, so code reading it must allow for an empty value.
    ''' </summary>
    Dim _calificacion As String

    ''' <summary>
    ''' These project strings start as Nothing, and they stay that way until code in the class
    ''' assigns them.
    ''' </summary>
    Dim _ProyectoNombre As String
    Dim _ProyectoDescripcion As String
    Dim _ProyectoDireccion As String
    Dim _ProyectoNumDireccion As String
    Dim _ProyectoMunicipio As String
    Dim _ProyectoProvincia As String
    Dim _ProyectoTipoEdificio As String
    Dim _ProyectoTipoAltura As String
    Dim _ZonaClimatica As String
    ''' <summary>
    ''' Date is a value type, so these two start as Date.MinValue rather than Nothing, and a test
    ''' for an unset date must compare against that value.
    ''' </summary>
    Dim _fechaValidez As Date
    Dim _fechaFirma As Date
#End Region

#Region " metodos "

    ''' <summary>
    ''' Spanish month names, January at index 0; a Galician window takes the Galician ones when the
    ''' signing date is picked.
    ''' </summary>
    Private meses As String() = {"Enero", "Febrero", "Marzo", "Abril", "Mayo", "Junio", "Julio", "Agosto", "Septiembre", "Octubre", "Noviembre", "Diciembre"}

#End Region

#Region " variables para el establecimiento de la posición "
    ''' <summary>
    ''' Both start at 0, so any position read before they are set is the top-left corner.
    ''' </summary>
    Private posX, posY As Integer
    ''' <summary>
    ''' Nothing until assigned.
    ''' </summary>
    Private nomeLabel As String
#End Region

    ''' <summary>
    ''' Nothing until code in the class creates or assigns the form, so it must be set before any
    ''' member is called on it.
    ''' </summary>
    Private Form_DB_HE As CTE.Form_DB_HE

End Class
