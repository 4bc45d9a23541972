' Declares the fields of a Windows Forms form built on formulario_resx.form_resx. The controls are
' mostly grouped by question: each question gets a _Si and _no control_radio_flat pair, a
' control_advertencia and a Control_informacion. Around them sit panels, Groupb containers, the
' Lkl_anterior and Lkl_seguinte links, the btn_Grabar, btn_Visualizar and btn_Rematar buttons, and
' a progress bar. The class also keeps document-name constants, the project path and error text,
' an RTF viewer reference, three OleDb connections, and a thread with a status message form.
Imports OleDb
Imports Acceso_datos.Constantes_Climatologia

Imports System.Threading


Partial Public Class Form_Codigo_Tecnico_DB_SE
    Inherits formulario_resx.form_resx

    ''' <summary>
    ''' WithEvents lets methods with a Handles clause receive events from these controls. Assigning
    ''' a new object to one of these fields detaches the handlers from the old control and attaches
    ''' them to the new one.
    ''' </summary>
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    ''' <summary>
    ''' Questions P01_01 to P01_04 each get the same set of controls: a CAdvertencia, a Radio _Si
    ''' and _no pair, and a Control_informacion. The set is matched only by the numeric suffix in
    ''' the names, so keeping the suffixes consistent keeps each set identifiable.
    ''' </summary>
    Friend WithEvents CAdvertencia_P01_02 As controles.control_advertencia
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Radio_P01_02_no As controles.control_radio_flat
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Radio_P01_02_Si As controles.control_radio_flat
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Control_informacion_pnl01_02 As controles.Control_informacion
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents CAdvertencia_P01_03 As controles.control_advertencia
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Radio_P01_03_no As controles.control_radio_flat
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Radio_P01_03_Si As controles.control_radio_flat
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Control_informacion_pnl01_03 As controles.Control_informacion
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Radio_P01_04_no As controles.control_radio_flat
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Radio_P01_04_si As controles.control_radio_flat
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents CAdvertencia_P01_04 As controles.control_advertencia
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Panel_DB_SE_5 As System.Windows.Forms.Panel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Panel_DB_SE_4 As System.Windows.Forms.Panel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    ''' <summary>
    ''' Public event whose signature comes from evento_estadoEventHandler. Handlers attached from
    ''' outside the class are called whenever the class raises it.
    ''' </summary>
    Public Event evento_estado As evento_estadoEventHandler
    Friend WithEvents WinRoundPanel1 As controles.PanelRedondeado
    Friend WithEvents Panel_DB_SE_3 As System.Windows.Forms.Panel
    Friend WithEvents Panel_DB_SE_2 As System.Windows.Forms.Panel
    Friend WithEvents Control_informacion15 As controles.Control_informacion
    Friend WithEvents Control_informacion_pnl01_01 As controles.Control_informacion
    Friend WithEvents CAdvertencia_P01_01 As controles.control_advertencia
    Friend WithEvents Groupb1_panel1 As controles.Groupb
    Friend WithEvents Groupb3 As controles.Groupb
    Friend WithEvents Panel_DB_SE_1 As System.Windows.Forms.Panel
    Friend WithEvents Lkl_seguinte As System.Windows.Forms.LinkLabel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Lkl_anterior As System.Windows.Forms.LinkLabel
    Friend WithEvents Radio_P01_01_no As controles.control_radio_flat
    Friend WithEvents Radio_P01_01_Si As controles.control_radio_flat
    Friend WithEvents TPanel_P01_01 As controles.TransPanel
    Friend WithEvents Groupb83 As controles.Groupb
    Friend WithEvents Groupb80 As controles.Groupb
    Friend WithEvents btn_Grabar As System.Windows.Forms.Button
    Friend WithEvents Groupb7 As controles.Groupb
    Friend WithEvents Label138 As System.Windows.Forms.Label
    Friend WithEvents Label141 As System.Windows.Forms.Label
    Friend WithEvents Groupb4 As controles.Groupb
    Friend WithEvents Groupb6 As controles.Groupb
    Friend WithEvents Groupb11 As controles.Groupb
    Friend WithEvents Groupb14 As controles.Groupb
    Friend WithEvents progressCaracteristicas As controles.BarraProgreso
    Friend WithEvents btn_Visualizar As System.Windows.Forms.Button
    Friend WithEvents btn_Rematar As System.Windows.Forms.Button
    Friend WithEvents Groupb21 As controles.Groupb
    Friend WithEvents Groupb22 As controles.Groupb
    Friend WithEvents Groupb24 As controles.Groupb
    Friend WithEvents Groupb25 As controles.Groupb
    Friend WithEvents Groupb23 As controles.Groupb
    Friend WithEvents Groupb27 As controles.Groupb
    Friend WithEvents Groupb26 As controles.Groupb
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Groupb2 As controles.Groupb
    Friend WithEvents Groupb1 As controles.Groupb
    Friend WithEvents Label2 As System.Windows.Forms.Label

    'Necesario para el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' String constant tied by name to question P01_01, declared apart from the numbered RTF_P
    ''' series below.
    ''' </summary>
    Const RTF_P01_01 As String = "DB_SE_ambito_aplicacion"

    ''' <summary>
    ''' RTF_P01 to RTF_P10 are compile-time string constants, so their values are fixed at build
    ''' time. Each value is DB_SE_ followed by section words, and the number in each constant's name
    ''' does not line up with the P01_xx question suffixes.
    ''' </summary>
    Const RTF_P01 As String = "DB_SE_Base_Calculo_estado_limite"
    Const RTF_P02 As String = "DB_SE_Base_Calculo_resistencia_estabilidad"
    Const RTF_P03 As String = "DB_SE_Base_Calculo_aptitud_servicio"
    Const RTF_P04 As String = "DB_SE_cimentacion_estados_limite"
    Const RTF_P05 As String = "DB_SE_cimentacion_cimentaciones_directas"
    Const RTF_P06 As String = "DB_SE_cimentacion_cimentaciones_profundas"
    Const RTF_P07 As String = "DB_SE_cimentacion_elementos_contencion"
    Const RTF_P08 As String = "DB_SE_cimentacion_acondicionamiento_terreno"
    Const RTF_P09 As String = "DB_SE_cimentacion_refuerzo_terreno"
    Const RTF_P10 As String = "DB_SE_cimentacion_anclajes_terreno"

    ''' <summary>
    ''' Public fields, so code outside the class can read or overwrite the project path and error
    ''' text directly.
    ''' </summary>
    Public _ruta_proxecto As String
    Public error_txt As String

    ''' <summary>
    ''' Declared with Dim at class level, which makes it Private; it stays Nothing until something
    ''' assigns it.
    ''' </summary>
    Dim Form_visualizadorRTF As VisualizadorRTF.visualizadorRTF
    ''' <summary>
    ''' Three OleDb connections are held as separate public fields. Storing them here neither opens
    ''' nor closes them.
    ''' </summary>
    Public _conexionP As OleDbConnection
    Public _conexionCat As OleDbConnection
    Public _conexionG As OleDbConnection

    ''' <summary>
    ''' Both start as Nothing. As fields, they keep the thread and the status form reachable across
    ''' method calls, which locals would not.
    ''' </summary>
    Private Fio As Thread
    Private F As controles.Form_Mensaxe_Estado

End Class
