' Holds the form's shared state: three OLE DB connections supplied from outside, the project path,
' the building type, flags for modification and change detection, and fixed arrays of string codes
' and numeric values. The sectores property keeps no storage of its own and reads and writes
' Ctrl_sectores.Elementos directly. Setting Modificado to True also runs Asignar_evento_SetTooltip
' on the whole form. Construction builds the designer controls, and disposal releases the designer
' components before the base form.
Imports formulario_resx.funciones_extension_idioma
Imports acceso_a_datos.Globoshelp
Imports Funciones_extension_bd
Imports funciones.Funciones_strings
Imports Tipos_de_datos.Funciones_aviso
Imports formularios_comunes
Imports formularios_comunes.Funciones_comunes
Imports funciones


Imports acceso_a_datos.ModuloGlobal

Partial Public Class Form_Codigo_Tecnico_DB_SI
    Inherits formulario_resx.form_resx

    Public Property conexionP() As OleDb.OleDbConnection
    Public Property conexionG() As OleDb.OleDbConnection
    Public Property conexionCat() As OleDb.OleDbConnection


    Dim INDICES_VALORES_SITUACION_SECTOR() As String = {"411", "189", "190", "191", "192"}
    Dim INDICES_VALORES_TIPO_ELEMENTO_SECTOR() As String = {"251", "412", "194"}

    ''' <summary>
    ''' In Visual Basic the bound is the last index, so this array holds two panels, at indexes 0
    ''' and 1.
    ''' </summary>
    Dim paneles(1) As Panel

    ''' <summary>
    ''' A field initializer, so the RTF form is created for each instance before the constructor
    ''' body runs.
    ''' </summary>
    Private form_rtf As New controles.Form_Informacion_Rtf(controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)


    ''' <summary>
    ''' Both accessors go straight to the control, so a value assigned here is whatever the control
    ''' reports afterwards.
    ''' </summary>
    Private Property sectores() As Tipos_de_datos.Estructuras.Sectores
        Get
            Return Ctrl_sectores.Elementos
        End Get
        Set(ByVal Value As Tipos_de_datos.Estructuras.Sectores)
            Ctrl_sectores.Elementos = Value
        End Set
    End Property

    Public Property Tipo_de_Obra() As Tipos_de_datos.Enumerados.Tipo_de_obras
        Get
            Return _tipo_de_obra
        End Get
        Set(ByVal Value As Tipos_de_datos.Enumerados.Tipo_de_obras)
            _tipo_de_obra = Value
        End Set
    End Property

    ''' <summary>
    ''' Stays obra_nueva until Tipo_de_Obra is assigned.
    ''' </summary>
    Dim _tipo_de_obra As Tipos_de_datos.Enumerados.Tipo_de_obras = Tipos_de_datos.Enumerados.Tipo_de_obras.obra_nueva

    Dim _unico_sector As Boolean = False
    Dim _Mostrar_columna_seca As Boolean = False
    Dim _Mostrar_aproximacion As Boolean = False
    Dim _Mostrar_aparcamento_robotizado As Boolean = False

    Dim Hai_carga_de_sectores As Boolean = False

    Public Property Ruta_proxecto() As String
        Get
            Return _ruta_proxecto
        End Get
        Set(ByVal Value As String)
            _ruta_proxecto = Value
        End Set
    End Property
    Dim _ruta_proxecto As String = ""

    Public Property Modificado() As Boolean
        Get
            Return _modificado
        End Get
        Set(ByVal Value As Boolean)
            _modificado = Value
            ' Only a True assignment calls Asignar_evento_SetTooltip, and it does so on every True
            ' assignment; assigning False just clears the flag.
            If _modificado Then

                Asignar_evento_SetTooltip(Me)
            End If
        End Set
    End Property
    Dim _modificado As Boolean = False


    Dim _detectar_cambios As Boolean = True

    Dim _Visualizar As Boolean = True

    Dim VALOR_MENSAXE_ADVERTENCIA_P28_01 As Integer = 429
    Dim VALOR_MENSAXE_ADVERTENCIA_P28_02 As Integer = 430

    Dim VALOR_MENSAXE_INFORMACION_P28_01 As Integer = 428


    ''' <summary>
    ''' Superficies and Q1q both hold six values, so any index from 0 to 5 is valid in both.
    ''' </summary>
    Dim Superficies() As Double = {20, 25, 250, 2500, 5000, 10000}

    Dim Q1q() As Double = {1, 1.1, 1.5, 1.9, 2, 2.13}


    Dim INDICES_P28_RESISTENCIA_AO_FOGO() As String = {"431", "432", "433", "434", "435"}
    Dim INDICES_P28_MAT_SEC_TRANSVERSAL() As String = {"436", "437", "438"}
    Dim INDICES_P28_MAT_INCENDIADO() As String = {"439", "440"}
    Dim INDICES_P28_ACTIVIDADE() As String = {"441", "442", "443", "444", "445"}
    Dim INDICES_P28_ALTURA_DE_AVACUACION() As String = {"446", "447", "448"}


    ''' <summary>
    ''' Starts at -1, which is outside any zero-based position.
    ''' </summary>
    Dim pos_sector_listado_seleccionado As Integer = -1

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Disposes the components container only when disposing is True, then always calls the base
    ''' Dispose.
    ''' </summary>
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Public WithEvents lb_titulo As System.Windows.Forms.Label

End Class
