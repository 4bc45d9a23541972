Imports Tipos_de_datos.Tipos_Publicos
Imports Tipos_de_datos.Estructuras
Imports System.Windows.Forms
Imports TxTextControl
Imports OleDb
Imports Acceso_datos
Imports funciones.clase_paneles_dinamicos
Imports funciones.funciones
Imports VisualizadorRTF

Partial Public Class Form_Auga_Quente
    Inherits formulario_resx.form_resx

#Region " Código generado por el Diseñador de Windows Forms "

#End Region
#Region "Campor privados"
    ''' <summary>
    ''' Starts False, so a freshly built form counts as unmodified.
    ''' </summary>
    Private modificado As Boolean = False
    Public ruta_proyecto As String
    Public error_txt As String
    ''' <summary>
    ''' In VB the number is the upper bound, so (0) gives one element, not an empty array.
    ''' </summary>
    Private tex_box_no_generados(0) As Text_box_no_gen
    'Array de paneles dinamios
    Private paneles_control(7) As funciones.clase_paneles_dinamicos.Controles_paneles
    ''' <summary>
    ''' Upper bound 4 gives five panels, indices 0 to 4; descripcion_instalacion is declared with
    ''' the same bound.
    ''' </summary>
    Private paneles(4) As Panel 'Array que contiene los paneles
    Private panel_actual As Integer
    Private contador_panel As Integer = 0
    Public id_proyecto As Integer
    Private descripcion_instalacion(4) As String
    Private instalacion As String
    ''' <summary>
    ''' Both arrays have two slots, indices 0 and 1, so each holds at most two entries without a
    ''' ReDim.
    ''' </summary>
    Private array_var(1) As String
    Private array_valores(1) As String
    Private gas As String
    Private local As String

    Public promotor As String
    Public ubicacion As String
    'Variable que definen la base de datos de acceso
    Private acceso_bd As New Acceso_datos.Acceso_datos

    ''' <summary>
    ''' These connections are declared without New, so each stays Nothing until something assigns
    ''' it; code using them must not assume they are open.
    ''' </summary>
    Public oConn_P As OleDbConnection
    Public oConn_G As OleDbConnection
    Public oConn_Cat As OleDbConnection

    Private funciones As New funciones.funciones
    ''' <summary>
    ''' Both helpers are created together with the form, so one instance of each lives for the whole
    ''' life of the form.
    ''' </summary>
    Private form_axuda_caudales As New controles.form_informacion_caudais

    ''' <summary>
    ''' Declared without New, unlike form_axuda_caudales, so it is Nothing until assigned.
    ''' </summary>
    Private form_visualizadorRTF As VisualizadorRTF.visualizadorRTF

    ''' <summary>
    ''' Also Nothing until assigned.
    ''' </summary>
    Private panel_din As funciones.clase_paneles_dinamicos

    ''' <summary>
    ''' Declared with upper bound -1, so the array exists with zero elements instead of being
    ''' Nothing; Length is 0, loops over it do nothing, and ReDim Preserve can grow it one element
    ''' at a time.
    ''' </summary>
    Private ArrayAparatos(-1) As desc_aparatos
    ''' <summary>
    ''' Starts empty but not Nothing, like ArrayAparatos, so it can be counted or iterated before
    ''' any local is added.
    ''' </summary>
    Private ArrayLocales(-1) As desc_locales
    Private ds_locales As DataSet
    Private aparato_seleccionado As Integer 'Indica a cal panel pertece el aparato actual dentro del array de paneles
    ''' <summary>
    ''' Eight slots, indices 0 to 7, the same count as the eight pnl_tipo_xerador panels declared
    ''' above.
    ''' </summary>
    Private paneis_datos_xeradores_vaillant(7) As controles.Panel_des

    'Array de caldeiras vaillant
    Private oVaillant As Vaillant
    Private tipo_caldera_vaillant As Integer
    ''' <summary>
    ''' Starts False; tipo_caldera_vaillant likewise starts at 0 until set.
    ''' </summary>
    Private Caldeira_mixta As Boolean = False


    'Array de tipo de controles a no generados
    Dim tex_box_estaticos(7) As Text_box_no_gen_vaillant
    ''' <summary>
    ''' Class-level Dim is Private; bound 42 gives 43 slots (0 to 42), while tex_box_estaticos and
    ''' ccf_estaticos have eight each (0 to 7).
    ''' </summary>
    Dim radio_estaticos(42) As radio_no_gen
    Dim ccf_estaticos(7) As ccf_no_gen
    ''' <summary>
    ''' Bound 1 gives two slots, indices 0 and 1.
    ''' </summary>
    Dim paneles_estaticos(1) As funciones.clase_paneles_dinamicos.Controles_paneles
    ''' <summary>
    ''' Declared without bounds, so unlike the other arrays here it is Nothing until assigned; check
    ''' for Nothing before reading Length or any element.
    ''' </summary>
    Dim ControlesValoresVaillant() As ctr_Valor_Vaillant

#Region "Eventos"
    ''' <summary>
    ''' Raising an event with no subscribers does nothing in VB, so the form works even if no caller
    ''' listens.
    ''' </summary>
    Public Event evento_estado As evento_estadoEventHandler
    Public Event evento_imagen As evento_imagenEventHandler
#End Region

#Region "Controles_BARRA A MODIFICAR"

#End Region

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer


    ''' <summary>
    ''' The project id is the only constructor argument, so every instance is tied to one project
    ''' from the start.
    ''' </summary>
    Public Sub New(ByVal id As Integer)
        ' Runs the form_resx constructor before any control on this form exists.
        MyBase.New()

        'El Diseñador de Windows Forms requiere esta llamada.
        InitializeComponent()

        'Agregar cualquier inicialización después de la llamada a InitializeComponent()
        Me.id_proyecto = id
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are only released on an explicit Dispose call; from the finalizer disposing
        ' is False and they are left alone.
        If disposing Then
            ' components can be Nothing when the form has no designer components, so it is checked
            ' before use.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' Called in both cases so the base form always releases its own resources.
        MyBase.Dispose(disposing)
    End Sub

#End Region


End Class
