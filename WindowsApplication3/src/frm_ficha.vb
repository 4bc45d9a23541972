' Declares the fields, event and lifetime members of a form that derives from
' formulario_resx.form_resx. The Windows Forms controls are declared WithEvents, and three OleDb
' connections and several project text fields sit beside them. The constructor first runs the base
' constructor, then InitializeComponent, and only then stores the project identifier it receives.
' Dispose releases the components container before handing off to the base class.
#Region "Imports"
Imports OleDb
Imports VB = Microsoft.VisualBasic
Imports System
Imports System.Enum
Imports System.ComponentModel
Imports System.Environment
Imports System.Runtime.Serialization.Formatters.Binary
Imports Microsoft.Win32

#End Region

Partial Public Class frm_ficha
    Inherits formulario_resx.form_resx

#Region " Windows Form Designer generated code "
    ''' <summary>
    ''' Container for designer components. Dispose releases it only when disposing is True and the
    ''' container is not Nothing.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declaring controls WithEvents lets Handles clauses attach event handlers to them. Friend
    ''' access lets other code in the same assembly reach each control directly.
    ''' </summary>
    Friend WithEvents WinTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents WinPanel2 As System.Windows.Forms.Panel
    Friend WithEvents WinLabel11 As System.Windows.Forms.Label
    Friend WithEvents WinLabel10 As System.Windows.Forms.Label
    Friend WithEvents WinLabel8 As System.Windows.Forms.Label
    ''' <summary>
    ''' Public event typed by the evento_estadoEventHandler delegate. Outside code can subscribe
    ''' with AddHandler on any instance of this form.
    ''' </summary>
    Public Event evento_estado As evento_estadoEventHandler 'Planteamos la generacion de un evento
    Friend WithEvents WinLabel2 As System.Windows.Forms.Label
    Friend WithEvents WinLinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents WinLabel9 As System.Windows.Forms.Label
    Friend WithEvents WinLabel7 As System.Windows.Forms.Label
    Friend WithEvents WinLabel6 As System.Windows.Forms.Label
    Friend WithEvents WinTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents WinLabel12 As System.Windows.Forms.Label
    Friend WithEvents WinLabel5 As System.Windows.Forms.Label
    Friend WithEvents WinTextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents WinLabel4 As System.Windows.Forms.Label
    Friend WithEvents WinTextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents WinTextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents WinTextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents WinTextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents WinTextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents WinLabel3 As System.Windows.Forms.Label
    Friend WithEvents WinLabel1 As System.Windows.Forms.Label
    Friend WithEvents WinListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents WinListBox2 As System.Windows.Forms.ListBox
    Friend WithEvents WinListBox3 As System.Windows.Forms.ListBox
    Friend WithEvents WinListBox4 As System.Windows.Forms.ListBox
    Friend WithEvents WinListBox5 As System.Windows.Forms.ListBox
    Friend WithEvents WinListBox6 As System.Windows.Forms.ListBox
    Friend WithEvents WinTextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents WinLinkLabel3 As System.Windows.Forms.LinkLabel
    Friend WithEvents WinLinkLabel4 As System.Windows.Forms.LinkLabel
    Friend WithEvents WinLinkLabel5 As System.Windows.Forms.LinkLabel
    Friend WithEvents WinTextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents WinTextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents WinTextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents WinTextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents WinTextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents WinTextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents WinTextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents WinLinkLabel6 As System.Windows.Forms.LinkLabel
    Friend WithEvents WinTextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents WinTextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents WinLinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents WinLinkLabel12 As System.Windows.Forms.LinkLabel
    Friend WithEvents WinLinkLabel13 As System.Windows.Forms.LinkLabel
    Friend WithEvents WinPanel3 As System.Windows.Forms.Panel
    Friend WithEvents WinLinkLabel14 As System.Windows.Forms.LinkLabel
    Friend WithEvents WinLinkLabel15 As System.Windows.Forms.LinkLabel
    Friend WithEvents WinTextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents WinPanel4 As System.Windows.Forms.Panel
    Friend WithEvents WinTextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents WinTextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents WinTextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents WinTextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents WinTextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents WinListBox7 As System.Windows.Forms.ListBox
    Friend WithEvents WinListBox8 As System.Windows.Forms.ListBox
    Friend WithEvents WinTextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents WinListBox9 As System.Windows.Forms.ListBox
    Friend WithEvents WinLinkLabel16 As System.Windows.Forms.LinkLabel
    Friend WithEvents WinLinkLabel17 As System.Windows.Forms.LinkLabel
    Friend WithEvents WinListBox10 As System.Windows.Forms.ListBox
    Friend WithEvents WinListBox11 As System.Windows.Forms.ListBox
    Friend WithEvents WinListBox12 As System.Windows.Forms.ListBox
    Friend WithEvents WinLinkLabel18 As System.Windows.Forms.LinkLabel
    Friend WithEvents WinLinkLabel19 As System.Windows.Forms.LinkLabel
    Friend WithEvents WinLinkLabel20 As System.Windows.Forms.LinkLabel
    Friend WithEvents WinLinkLabel21 As System.Windows.Forms.LinkLabel
    Friend WithEvents WinTextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents WinTextBox27 As System.Windows.Forms.TextBox
    Friend WithEvents WinTextBox28 As System.Windows.Forms.TextBox
    Friend WithEvents WinLabel13 As System.Windows.Forms.Label
#End Region

#Region "Definicion de variables"
    ''' <summary>
    ''' Public connection fields declared without New, so each stays Nothing until something assigns
    ''' it. Because they are public, any code holding the form can set them.
    ''' </summary>
    Public oConn_P As OleDb.OleDbConnection
    Public oConn_G As OleDb.OleDbConnection
    Public oConn_cat As OleDb.OleDbConnection
    ''' <summary>
    ''' Starts False, so a newly built form begins in the unmodified state.
    ''' </summary>
    Private modificado As Boolean = False
    Private error_txt As String
    Public ruta_proyecto As String
    Public sTemperatura_ext As String
    Public sTemperatura_grados_ext As String
    Public sZona_Eolica As String
    Private nombre_cerr As String
    Private kc As Double
    Private panel_actual As Integer
    ''' <summary>
    ''' VB array bounds are upper indexes, not lengths. paneles(0) holds one element,
    ''' valores_texto(5) holds six, and array_valoresKc(11) holds twelve, indexed 0 to 11.
    ''' </summary>
    Private paneles(0) As Panel
    Private valores_texto(5) As String
    Private valor_a As Double
    Private form_visualizador As VisualizadorRTF.visualizadorRTF
    ''' <summary>
    ''' Starts False until code on the form sets it.
    ''' </summary>
    Private bHay_Temp As Boolean = False
    Private array_valoresKc(11) As Double
#End Region

#Region "Declaracion de variables"
    ''' <summary>
    ''' A class-level Dim is Private. This field starts as Nothing because no instance is created
    ''' here.
    ''' </summary>
    Dim frm_aviso As frm_aviso_articulo5
    ''' <summary>
    ''' Upper bound 11 gives twelve slots, 0 to 11, matching the length of array_valoresKc. Each
    ''' slot starts as Nothing.
    ''' </summary>
    Private Array_listas(11) As listas
    Private a As Integer
    Private factor_forma As Double
    Private dVolumen As Double
    Private suma As Double
    Private superficie_total As Double
    Private directorio As String
    Private fichero As String
    ''' <summary>
    ''' Field initializers run after MyBase.New and before the rest of the constructor body. This
    ''' instance therefore already exists when InitializeComponent runs.
    ''' </summary>
    Private func As New funciones.funciones
    ''' <summary>
    ''' Public and preset to "Plantilla". Outside code may overwrite it at any time after
    ''' construction.
    ''' </summary>
    Public Plantilla As String = "Plantilla"
    Private id_Proyecto As Integer
    ''' <summary>
    ''' These project text fields start as empty strings rather than Nothing. Concatenation or
    ''' Length calls on them before assignment do not raise a null reference error.
    ''' </summary>
    Dim nombre_proy As String = ""
    Dim desc_obra As String = ""
    Dim enderezo As String = ""

    Dim localidade As String = ""
    Dim provincia As String = ""
    Dim zona_climatica As String = ""
#End Region

#Region "Enumeraciones"
#End Region

#Region "Contructor y destructor"
    ''' <summary>
    ''' The order matters here. The base form is built first, then InitializeComponent creates the
    ''' controls, and id_proy is stored last. Any code reached from InitializeComponent that reads
    ''' id_Proyecto still sees 0. For example, New(7) leaves id_Proyecto at 0 until the final line,
    ''' which sets it to 7.
    ''' </summary>
    Public Sub New(ByVal id_proy As Integer)
        MyBase.New()

        'Llamada necesaria para el diseñador.
        Me.InitializeComponent()

        'Agregar cualquier inicialización después de la llamada a InitializeComponent()
        Me.id_Proyecto = id_proy
    End Sub

    'Descartar reemplazos de dispose para limpiar la lista de componentes.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is True when called through Dispose(), and False when called from the
        ' finalizer. Managed objects such as the container are released only in the True case.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base call runs whether disposing is True or False, so the inherited form always
        ' releases its own resources.
        MyBase.Dispose(disposing)
    End Sub
#End Region
End Class
