' Declares the controls, working state and construction of a heating-installation form that keeps
' enclosure and unheated-room data, temperatures and three database connections. The constructor
' records the project id, builds the controls, stores the connections and, only when a project
' connection is given, reads an image directory through it. Dispose releases the components
' container before the base form is disposed.
Imports Instalaciones.Tipos_instalaciones
Imports Tipos_de_datos.Enumerados
Imports Tipos_de_datos.Estructuras
Imports Tipos_de_datos.Funciones
Imports Acceso_datos
Imports funciones.Variables


Partial Public Class Form_instal_calefaccion_CT79
    Inherits formulario_resx.form_resx

#Region "Controles"
    Friend WithEvents Label_temp_ext As System.Windows.Forms.Label
    Friend WithEvents Label_temp_int As System.Windows.Forms.Label
    Friend WithEvents Label_superficies As System.Windows.Forms.Label
    Friend WithEvents Label_tipo_edif As System.Windows.Forms.Label
    Friend WithEvents Label_destino_vivienda As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel_tipo_edif As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents WinRoundPanel1 As controles.PanelRedondeado
    Friend WithEvents Panel_destino_viv As System.Windows.Forms.Panel
    Friend WithEvents Label_Descripcion_Edif As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents progressCaracteristicas As controles.BarraProgreso
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents WinButton1 As System.Windows.Forms.Button
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents WinButton2 As System.Windows.Forms.Button
#End Region

#Region "Declaración de variables"
     'MODULO   CALEFACCION_CT-79

    'MODULO   CALEFACCION_CT-79

    Dim bentra As Boolean = False

    Public ruta_proyecto As String
    Dim modificado As Boolean = False

    Public error_txt As String
    ''' <summary>
    ''' Declared with upper bound 0, so it starts as a one-element array.
    ''' </summary>
    Dim paneles(0) As Panel
    Dim panel_actual As Integer
    Public id_proyecto As Integer

    Public Tipo_de_obra As Tipo_de_obras = Nothing
      'Tipo de obra [7]


    Public Plantilla As String = ""
      'Plantilla[13][6]
    Dim text_box_estaticos(4) As Text_box_no_gen
    'Paneles particularizados para Acondicionamiento o reforma

    Dim paneles_control(11) As funciones.clase_paneles_dinamicos.Controles_paneles

    ''' <summary>
    ''' Upper bound 1 gives two static panel entries, while paneles_control holds twelve.
    ''' </summary>
    Dim paneles_estaticos(1) As funciones.clase_paneles_dinamicos.Controles_paneles
    ''' <summary>
    ''' The panel and group counters all start at zero when a form instance is created.
    ''' </summary>
    Dim contador_panel As Integer = 0
    Dim contador_grupo1 As Integer = 0
    Dim contador_grupo2 As Integer = 0
    Dim contador_grupo3 As Integer = 0
    Dim contador_grupo4 As Integer = 0


    'Datos del proyecto imprescindibles para generar los documentos OOo
    Public promotor As String
    Public ubicacion As String

    'Variables de características de cerramientos y zonas
    Friend array_cerramientos(15) As caract_cerramientos
    Dim sSp_cerramiento As String
    Dim sUbic_cerramiento As String
    Dim iPosicion_cerr As Integer


    'Variables de zonas y locales no calefactados
    Friend array_locales(-1) As caract_locales
    Dim iPosicion_local As Integer

    Dim iModificar_indice As Integer

    'Acceso a bases de datos

    Dim acceso_bd_P As New Acceso_datos.Acceso_datos
    Dim acceso_bd_G As New Acceso_datos.Acceso_datos
    Dim acceso_bd_Cat As New Acceso_datos.Acceso_datos
    ''' <summary>
    ''' The three public connections are only set by the constructor, after InitializeComponent has
    ''' run.
    ''' </summary>
    Public oConn_P As OleDb.OleDbConnection
    Public oConn_G As OleDb.OleDbConnection
    Public oConn_Cat As OleDb.OleDbConnection
    Dim prog_necesidades As Proyecto_Basico.Form_Proyecto_Basico_programa_necesidades

    'Visualizador RTF
    Dim frm_visualizadorRTF As VisualizadorRTF.visualizadorRTF

    'Panel dinámico
    Dim panel_din As funciones.clase_paneles_dinamicos

    'Cambios para gestionar los huecos
    Dim arrayImaxes_peches() As Tipos_de_datos.Estructuras.imaxes_peches
    ''' <summary>
    ''' Temperatures are held as whole numbers, so any fractional value assigned to them is rounded
    ''' by the conversion to Integer.
    ''' </summary>
    Dim temp_ext As Integer
    Dim temp_int As Integer

    Dim temp_terreno As Integer
    Dim temp_no_calef As Integer
    Dim temp_grados_dia As Integer
    Dim zona_grados_dia As String = ""
    ''' <summary>
    ''' Starts False for each new form instance.
    ''' </summary>
    Dim temp_modificadas As Boolean = False

    'Cambios introducidos para forms de axuda

    Dim form_axuda As New controles.Form_Informacion_Locales_no_Calefactados
    ''' <summary>
    ''' Both help forms are created by field initializers, which run before the constructor body, so
    ''' they exist before InitializeComponent.
    ''' </summary>
    Dim form_axuda_GradosAnuais As New controles.form_informacion_grados_anuais

#End Region

    ''' <summary>
    ''' Remains an empty string when the constructor receives no project connection.
    ''' </summary>
    Dim const_dir_imaxes_peches_obra As String = ""

#Region "Eventos"
    Public Event evento_imagen As evento_imagenEventHandler
#End Region
    Private components As System.ComponentModel.IContainer
#Region "Constructor"
    ''' <summary>
    ''' The id is stored before InitializeComponent, but the connections are stored after it, so
    ''' code run during InitializeComponent sees all three connections as Nothing.
    ''' </summary>
    Public Sub New(ByVal id As Integer, ByVal conexionP As OleDb.OleDbConnection, _
                   ByVal conexionG As OleDb.OleDbConnection, ByVal conexionCAT As OleDb.OleDbConnection)
        Me.id_proyecto = id
        InitializeComponent()
        Me.oConn_Cat = conexionCAT
        Me.oConn_G = conexionG
        Me.oConn_P = conexionP
        ' The directory lookup needs the project connection, so it is skipped when that argument
        ' is Nothing, leaving the default value in place.
        If Not Me.oConn_P Is Nothing Then
            const_dir_imaxes_peches_obra = funciones.funciones.cargar_dir_imaxes_peches_obra(Me.oConn_P)
        End If

    End Sub
#End Region

    ''' <summary>
    ''' The components container is disposed only when disposing is True, meaning an explicit
    ''' Dispose call rather than finalization, and only if it was created.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        ' The base form is disposed on both paths, after the components.
        MyBase.Dispose(disposing)
    End Sub

End Class
