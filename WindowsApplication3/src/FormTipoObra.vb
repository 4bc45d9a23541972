' Partial form class built on form_resx that keeps the OleDb connection passed to its constructor
' and builds a map form from that same connection. The rest of its state is held in plain fields
' and in get/set properties that store values without checking them. InitializeComponent runs in
' the constructor before the connection is stored, so the designer controls declared at the bottom
' exist once the form is built. Dispose releases the designer component container and then hands
' off to the base form.
Imports formulario_resx.form_resx
Imports Acceso_datos
Imports System.Windows.Forms
Imports funciones
Imports OleDb
Imports controles
Imports Tipos_de_datos
Imports Tipos_de_datos.Enumerados


Partial Public Class FormTipoObra
    Inherits formulario_resx.form_resx
    Public devuelve As String = ""
    Dim conexion_CAT As OleDbConnection
    Public form_mapa As Mapas.form_mapa

    ''' <summary>
    ''' VB array bounds are inclusive, so paneles(2) holds three panels, indexed 0 through 2.
    ''' </summary>
    Dim paneles(2) As System.Windows.Forms.Panel
    Dim panel_actual As Integer
    Public Event lanza_evento As lanza_eventoEventHandler
    Public error_txt As String
    ''' <summary>
    ''' Starts as ObraNueva, and Tipo_de_obra only reads it, so only code inside this class can
    ''' change it.
    ''' </summary>
    Dim _tipo_de_obra As Tipos_de_datos.Enumerados.Tipo_de_obras = Tipo_de_obras.ObraNueva

    Dim acceso_bd As New Acceso_datos.Acceso_datos
    Private funciones As New funciones.funciones

    Private _ruta_proxecto As String


    ''' <summary>
    ''' Stores and returns _ruta_proxecto as given, with no path check; it is Nothing until
    ''' assigned.
    ''' </summary>
    Property ruta_proxectos As String
        Get
            Return Me._ruta_proxecto
        End Get
        Set(ByVal value As String)
            Me._ruta_proxecto = value
        End Set
    End Property


    ReadOnly Property Tipo_de_obra As Tipos_de_datos.Enumerados.Tipo_de_obras
        Get
            Return _tipo_de_obra
        End Get

    End Property

    ''' <summary>
    ''' Upper bound 27 gives 28 item_colexio slots, indexes 0 through 27.
    ''' </summary>
    Private item_colegio(27) As Tipos_de_datos.Estructuras.item_colexio

    Private _estructura_colexial As Integer = 0


    ''' <summary>
    ''' Reads and writes _estructura_colexial, whose name differs from the property's; it is 0 until
    ''' set.
    ''' </summary>
    Public Property version_colexial() As Integer
        Get
            Return Me._estructura_colexial
        End Get
        Set(ByVal value As Integer)
            Me._estructura_colexial = value
        End Set
    End Property

    Private _hex_permisos As String

    ''' <summary>
    ''' Keeps the string exactly as given in _hex_permisos, with no format check, and is Nothing
    ''' until set.
    ''' </summary>
    Public Property Permisos_COAS As String
        Get
            Return Me._hex_permisos
        End Get
        Set(ByVal value As String)
            Me._hex_permisos = value
        End Set
    End Property


    Private _opcion_colexio_por_defecto As Integer

    Private _cambio_combo_colexios As Boolean = False

    Public Sub New(ByVal conexion As OleDbConnection)
        MyBase.New
        InitializeComponent()
        Me.conexion_CAT = conexion
        ' The map form gets the same connection object that was just stored, so both forms use one
        ' OleDbConnection.
        Me.form_mapa = New Mapas.form_mapa(Me.conexion_CAT, Nothing, Nothing, False)

    End Sub

    'Descartar invalidaciones del formulario para limpiar la lista de componentes
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Child components are released only when disposing is True, while the base Dispose runs
        ' in both cases.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents WinButtonCancelar As System.Windows.Forms.Button
    Friend WithEvents WinButtonAceptar As System.Windows.Forms.Button
    Friend WithEvents WinGroupBoxDColegiales As System.Windows.Forms.GroupBox
    Friend WithEvents WinComboBoxDelegacion As System.Windows.Forms.ComboBox
    Friend WithEvents WinComboBoxEstado As System.Windows.Forms.ComboBox
    Friend WithEvents WinLabelDelegacion As System.Windows.Forms.Label
    Friend WithEvents WinLabelEstado As System.Windows.Forms.Label
    Friend WithEvents WinLabelAlta As System.Windows.Forms.Label
    Friend WithEvents WinComboBoxColOrigen As System.Windows.Forms.ComboBox
    Friend WithEvents WinLabelColOrigen As System.Windows.Forms.Label
    Friend WithEvents WinTextBoxNumConSup As System.Windows.Forms.TextBox
    Friend WithEvents WinLabelNumConSuperior As System.Windows.Forms.Label
    Friend WithEvents WinComboBoxTipoColegiado As System.Windows.Forms.ComboBox
    Friend WithEvents WinLabelTipColegiado As System.Windows.Forms.Label
    Friend WithEvents WinTextBoxNumColegiado As System.Windows.Forms.TextBox
    Friend WithEvents WinLabelNumColegiado As System.Windows.Forms.Label
    Friend WithEvents WinLabelCodOrigen As System.Windows.Forms.Label
    Friend WithEvents WinTextBoxCodOrigen As System.Windows.Forms.TextBox
    Friend WithEvents WinLabelGestionCobro As System.Windows.Forms.Label
    Friend WithEvents WinComboBoxGesCobro As System.Windows.Forms.ComboBox
    Friend WithEvents WinComboBoxSituacion As System.Windows.Forms.ComboBox
    Friend WithEvents WinLabelSituacion As System.Windows.Forms.Label
    Friend WithEvents WinCheckBoxExtranjero As System.Windows.Forms.CheckBox
    Friend WithEvents WinCheckBoxHabilitado As System.Windows.Forms.CheckBox
    Friend WithEvents WinLabelBajas As System.Windows.Forms.Label
    Friend WithEvents WinComboBoxBajas As System.Windows.Forms.ComboBox
    Friend WithEvents WinLabelNColAnteriores As System.Windows.Forms.Label

End Class
