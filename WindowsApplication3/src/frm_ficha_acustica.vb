' Windows Forms form class, partly designer-generated, that declares list boxes, labels, link
' labels, a panel and a progress bar, plus the state the form keeps: a file name and directory,
' three OLE DB connections, a modified flag, and fixed-size arrays of text values, panels, dB(A)
' values and lists. Its Dispose override releases only the designer component container before
' passing control to the base form.
Imports VB = Microsoft.VisualBasic
Imports TXTextControl
Imports OleDb
Imports funciones

Partial Public Class frm_ficha_acustica
    Inherits formulario_resx.form_resx

#Region " Código generado por el Diseñador de Windows Forms "

    ''' <summary>
    ''' The base constructor runs first, then InitializeComponent builds the designer controls
    ''' declared below.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only on an explicit dispose (disposing True), and the container
        ' may be Nothing when no designer component needed it.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base form is disposed in every case, whatever the value of disposing.
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer
    Friend WithEvents progressCaracteristicas As controles.BarraProgreso
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents WinLinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents ListBox12 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox11 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox10 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox9 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox8 As System.Windows.Forms.ListBox
    Friend WithEvents WinLinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents WinLabel2 As System.Windows.Forms.Label
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
    Friend WithEvents WinLabel1 As System.Windows.Forms.Label
    Friend WithEvents WinLabel7 As System.Windows.Forms.Label
    Friend WithEvents ListBox3 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox4 As System.Windows.Forms.ListBox
    Friend WithEvents WinLabel8 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ListBox5 As System.Windows.Forms.ListBox
    Friend WithEvents WinLinkLabel7 As System.Windows.Forms.LinkLabel
    Friend WithEvents WinLinkLabel8 As System.Windows.Forms.LinkLabel
    Friend WithEvents ListBox6 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox7 As System.Windows.Forms.ListBox

#End Region

    Friend fichero As String
    Friend directorio As String
    ''' <summary>
    ''' Dispose releases only components, so these public connections are not closed by this class.
    ''' </summary>
    Public oConn_P As OleDb.OleDbConnection
    Public oConn_G As OleDb.OleDbConnection
    Public oConn_CAT As OleDb.OleDbConnection
    Private Modificado As Boolean = False
    Private error_txt As String
    Public ruta_proyecto As String
    Dim icerramiento As Integer
    ''' <summary>
    ''' VB array bounds are inclusive: valores_texto holds 5 items (0 to 4), paneles holds 1, and
    ''' array_valores_dBA and listas_ficha hold 9 each (0 to 8).
    ''' </summary>
    Dim valores_texto(4) As String
    Dim paneles(0) As Panel
    Dim panel_actual As Integer
    Dim array_valores_dBA(8) As Double
    Dim listas_ficha(8) As listas

    Private acceso_bd As New Acceso_datos.Acceso_datos
    Private func As New funciones.funciones
    Private form_visualizador As VisualizadorRTF.visualizadorRTF

    ''' <summary>
    ''' Raised through the evento_estadoEventHandler delegate to any subscribed handler.
    ''' </summary>
    Public Event evento_estado As evento_estadoEventHandler

    ''' <summary>
    ''' Plantilla is public and can be reassigned by callers, while extension stays private to this
    ''' form.
    ''' </summary>
    Public Plantilla As String = "Plantilla"
    Private extension As String = "_gen.rtf"

End Class
