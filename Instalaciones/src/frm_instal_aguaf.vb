' A Windows Forms form class that holds one form's controls, project settings, database
' connections and working arrays. It is declared partial, so its other members live elsewhere in
' the same class. Construction builds the controls through InitializeComponent and then records
' the project id. Dispose releases the components container and then hands off to the base form's
' Dispose. Most fields are Friend or Public so that other code can read or set them directly, and
' fields with initializers get their values before the constructor body runs.
Partial Public Class frm_instal_aguaf
    Inherits formulario_resx.form_resx

    Public Event evento_imagen As evento_imagenEventHandler 'Parámetro, cadena que indica la modificación que se debe hacer de la iamgen

    Friend WithEvents Panel3 As System.Windows.Forms.Panel

    Friend WithEvents Panel_presion_suficiente As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel

    Friend WithEvents Panel_presion_necesaria As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents WinRoundPanel1 As controles.PanelRedondeado
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents GroupBoxValvula As System.Windows.Forms.GroupBox
    Friend WithEvents LabelContador As System.Windows.Forms.Label
    Public Event evento_estado As evento_estadoEventHandler

    Friend WithEvents progressCaracteristicas As controles.BarraProgreso
    Friend WithEvents WinLabel2 As System.Windows.Forms.Label
    Friend WithEvents LabelNorm As System.Windows.Forms.Label
    Friend WithEvents WinGroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents WinLabel12 As System.Windows.Forms.Label
    Friend WithEvents WinLabel3 As System.Windows.Forms.Label
    Friend WithEvents LabelCaudal As System.Windows.Forms.Label
    Friend WithEvents WinLabel4 As System.Windows.Forms.Label
    Friend WithEvents WinLabel5 As System.Windows.Forms.Label
    Friend WithEvents WinLabel10 As System.Windows.Forms.Label
    Friend WithEvents WinLabel9 As System.Windows.Forms.Label
    Friend WithEvents LabelMaterial As System.Windows.Forms.Label
    Friend WithEvents GroupBoxCaudal As System.Windows.Forms.GroupBox
    Friend WithEvents LabelDiametro As System.Windows.Forms.Label
    Friend WithEvents LabelProf As System.Windows.Forms.Label
    Friend WithEvents LabelEntidad As System.Windows.Forms.Label
    Friend WithEvents GroupBoxPresion As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBoxPresionMin As System.Windows.Forms.GroupBox

    'Esta variable la usan las clases de visualizar los parámetros y cambiar los valores, modifica el valor desade la tabla y actualiza la realtion con los hijos
    Friend modificado As Boolean = False
    Public error_txt As String

    ''' <summary>
    ''' VB array bounds are upper indexes, so 13 gives 14 slots, 0 to 13. The same holds for the
    ''' arrays below: radio_estaticos has 5 slots, paneles_control has 11 and paneles has 1.
    ''' </summary>
    Private tex_box_estaticos(13) As Text_box_no_gen
    Private radio_estaticos(4) As radio_no_gen
    Private paneles_control(10) As funciones.clase_paneles_dinamicos.Controles_paneles
    Private paneles_estaticos(1) As funciones.clase_paneles_dinamicos.Controles_paneles
    Private paneles(0) As System.Windows.Forms.Panel
    Private panel_actual As Integer
    'Esta variable es la que incrementa al pasar al sigiente panel dinamico
    Private contador_panel As Integer = 0
    'Variable con el ID del proyecto
    Public id_proyecto As Integer
    Public promotor As String
    Public ubicacion As String
    Public ruta_proyecto As String
    Public Tipo_de_obra As Tipos_de_datos.Enumerados.Tipo_de_obras = 0
    ''' <summary>
    ''' Each form instance creates its own data-access object when the field initializers run,
    ''' before the constructor body; func and form_axuda_caudales are created the same way.
    ''' </summary>
    Dim acceso_bd As New Acceso_datos.Acceso_datos()
    Public oConn_P As OleDb.OleDbConnection
    Public oConn_G As OleDb.OleDbConnection
    Public oConn_Cat As OleDb.OleDbConnection
    Dim func As New funciones.funciones
    Public Plantilla As String = ""

    Dim form_visualizadorRTF As VisualizadorRTF.visualizadorRTF


    Dim fichero As String
    Dim directorio As String

    Private panel_din As funciones.clase_paneles_dinamicos

    ''' <summary>
    ''' A bound of -1 makes an empty array with Length 0, so loops over it do nothing until it is
    ''' resized. ArrayLocales starts the same way.
    ''' </summary>
    Private ArrayAparatos(-1) As funciones.funciones.desc_aparatos
    Private aparato_seleccionado As Integer

    Private ArrayLocales(-1) As desc_locales
    Private ds_locales As DataSet

    Dim form_axuda_caudales As New controles.form_informacion_caudais

    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' InitializeComponent runs before id is stored, so anything it triggers still sees id_proyecto
    ''' as 0.
    ''' </summary>
    Public Sub New(ByVal id As Integer)
        InitializeComponent()
        id_proyecto = id
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is released only on an explicit Dispose (disposing True), and only if it
        ' was ever created. The base Dispose runs in both cases.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
End Class
