' Holds the state of a map form: UTM coordinate text boxes, zone text and numeric zone values, and
' full paths to the map images the form can show. The constructor takes three OleDb connections
' and a save flag and stores them in private fields. It calls Inicializar_mapa only after that, so
' those fields are already set when that call runs. All image paths are built from the process's
' current directory when each instance is created, so they depend on the working directory at that
' moment.
Option Explicit On
Imports Acceso_datos.CRUD
Imports funciones


Partial Public Class form_mapa
    Inherits formulario_resx.form_resx

#Region "Declaraciones"

    ''' <summary>
    ''' These three boxes are Public, while the other controls are Friend, so code outside this
    ''' assembly can read or change the UTM inputs directly.
    ''' </summary>
    Public WithEvents txt_huso_UTM As System.Windows.Forms.TextBox
    Public WithEvents txt_Y_UTM As System.Windows.Forms.TextBox
    Public WithEvents txt_X_UTM As System.Windows.Forms.TextBox
    Friend WithEvents lbl_huso As System.Windows.Forms.Label
    Friend WithEvents lbl_Y As System.Windows.Forms.Label
    Friend WithEvents lbl_X As System.Windows.Forms.Label
#End Region


    ''' <summary>
    ''' None of these four strings has an initializer, so each starts as Nothing until code assigns
    ''' it.
    ''' </summary>
    Public sZonaTempMinMedia As String, sZonaGradoDiaAnual As String, sZonaEolica As String, sZonaSismica As String
    ''' <summary>
    ''' The line continuation puts both Double and String fields in one declaration. sZonaEolicaCTE
    ''' has no initializer and starts as Nothing, but sZonaTermicaCTE starts as "". A test against
    ''' "" therefore treats the two differently until they are assigned.
    ''' </summary>
    Public dValorZonaSismica As Double = 0, dValorZonaRaios As Double = 0, dValorAltura As Double = 0, iValorZonaClimaticaCTE As Int32 = 0, _
     sZonaEolicaCTE As String, sZonaTermicaCTE As String = "", iValorZonaPluviometricaCTE As Integer = 0, dValorAlturaCapital As Double = 0
    ''' <summary>
    ''' Each path runs as current directory, then imagenes, then mapas, then the file name, joined
    ''' with the platform separator. For example, a working directory of C:\app gives
    ''' C:\app\imagenes\mapas\ followed by the name. Field initializers run before the constructor
    ''' body, so the directory is read once per new form.
    ''' </summary>
    Public fich_mapa_grados_dia As String = System.IO.Directory.GetCurrentDirectory + System.IO.Path.DirectorySeparatorChar + "imagenes" + System.IO.Path.DirectorySeparatorChar + "mapas" + System.IO.Path.DirectorySeparatorChar + "Galiza e colindantes - graos dia.png"
    Public fich_mapa_provincias As String = System.IO.Directory.GetCurrentDirectory + System.IO.Path.DirectorySeparatorChar + "imagenes" + System.IO.Path.DirectorySeparatorChar + "mapas" + System.IO.Path.DirectorySeparatorChar + "Galiza e colindantes - provincias.png"
    Public fich_mapa_provincias_cor As String = System.IO.Directory.GetCurrentDirectory + System.IO.Path.DirectorySeparatorChar + "imagenes" + System.IO.Path.DirectorySeparatorChar + "mapas" + System.IO.Path.DirectorySeparatorChar + "Galiza e colindantes - provincias con cor.png"
    Public fich_mapa_zonas_climaticas As String = System.IO.Directory.GetCurrentDirectory + System.IO.Path.DirectorySeparatorChar + "imagenes" + System.IO.Path.DirectorySeparatorChar + "mapas" + System.IO.Path.DirectorySeparatorChar + "Galiza e colindantes - zoas climaticas.png"
    Public fich_mapa_zonas_eolicas As String = System.IO.Directory.GetCurrentDirectory + System.IO.Path.DirectorySeparatorChar + "imagenes" + System.IO.Path.DirectorySeparatorChar + "mapas" + System.IO.Path.DirectorySeparatorChar + "Galiza e colindantes - Zoa eolica.png"
    Public fich_mapa_zonas_raios_CTE As String = System.IO.Directory.GetCurrentDirectory + System.IO.Path.DirectorySeparatorChar + "imagenes" + System.IO.Path.DirectorySeparatorChar + "mapas" + System.IO.Path.DirectorySeparatorChar + "Galiza e colindantes - Densidade impactos de raios sobre o terreo ao ano por km2.png"
    Public fich_mapa_zonas_climaticas_CTE As String = System.IO.Directory.GetCurrentDirectory + System.IO.Path.DirectorySeparatorChar + "imagenes" + System.IO.Path.DirectorySeparatorChar + "mapas" + System.IO.Path.DirectorySeparatorChar + "Galiza e colindantes - zoas climaticas CTE.png"
    Public fich_mapa_zonas_eolicas_CTE As String = System.IO.Directory.GetCurrentDirectory + System.IO.Path.DirectorySeparatorChar + "imagenes" + System.IO.Path.DirectorySeparatorChar + "mapas" + System.IO.Path.DirectorySeparatorChar + "Mapa_Zona_Eolica_CTE_cores.png"
    Public fich_mapa_zonas_pluviometricas_CTE As String = System.IO.Directory.GetCurrentDirectory + System.IO.Path.DirectorySeparatorChar + "imagenes" + System.IO.Path.DirectorySeparatorChar + "mapas" + System.IO.Path.DirectorySeparatorChar + "Mapa_Zona_Pluviometrica_CTE_cores.png"
    ''' <summary>
    ''' This second group of paths points into the same imagenes\mapas folder but uses other file
    ''' names and a mix of .jpg and .png. The exact file names, spaces included, must match the
    ''' files on disk.
    ''' </summary>
    Public mapa_zona_grados_dia As String = System.IO.Directory.GetCurrentDirectory + System.IO.Path.DirectorySeparatorChar + "imagenes" + System.IO.Path.DirectorySeparatorChar + "mapas" + System.IO.Path.DirectorySeparatorChar + "mapa_zona_grados_dia.jpg"
    Public mapa_zona_eolicas As String = System.IO.Directory.GetCurrentDirectory + System.IO.Path.DirectorySeparatorChar + "imagenes" + System.IO.Path.DirectorySeparatorChar + "mapas" + System.IO.Path.DirectorySeparatorChar + "mapa_zona_eolica.jpg"
    Public mapa_zona_temp_minima As String = System.IO.Directory.GetCurrentDirectory + System.IO.Path.DirectorySeparatorChar + "imagenes" + System.IO.Path.DirectorySeparatorChar + "mapas" + System.IO.Path.DirectorySeparatorChar + "mapa_zonas_climaticas.jpg"
    Public mapa_zona_sismica As String = System.IO.Directory.GetCurrentDirectory + System.IO.Path.DirectorySeparatorChar + "imagenes" + System.IO.Path.DirectorySeparatorChar + "mapas" + System.IO.Path.DirectorySeparatorChar + "mapa_zona_sismica.jpg"
    Public mapa_zona_raios As String = System.IO.Directory.GetCurrentDirectory + System.IO.Path.DirectorySeparatorChar + "imagenes" + System.IO.Path.DirectorySeparatorChar + "mapas" + System.IO.Path.DirectorySeparatorChar + "mapa_zona_Densidade impactos de raios sobre o terreo ao ano por km2.png"
    Public mapa_zonas_climaticas_CTE As String = System.IO.Directory.GetCurrentDirectory + System.IO.Path.DirectorySeparatorChar + "imagenes" + System.IO.Path.DirectorySeparatorChar + "mapas" + System.IO.Path.DirectorySeparatorChar + "Mapa_Zona_Climatica_CTE.png"
    Public mapa_zona_eolicas_CTE As String = System.IO.Directory.GetCurrentDirectory + System.IO.Path.DirectorySeparatorChar + "imagenes" + System.IO.Path.DirectorySeparatorChar + "mapas" + System.IO.Path.DirectorySeparatorChar + "Mapa_Zona_Eolica_CTE_gs.png"
    Public mapa_zonas_pluviometricas_CTE As String = System.IO.Directory.GetCurrentDirectory + System.IO.Path.DirectorySeparatorChar + "imagenes" + System.IO.Path.DirectorySeparatorChar + "mapas" + System.IO.Path.DirectorySeparatorChar + "Mapa_Zona_Pluviometrica_CTE.jpg"
    ''' <summary>
    ''' Both fields are set on one line and start at 100 and 115.
    ''' </summary>
    Public x_mapa As Integer = 100, y_mapa As Integer = 115
    Public x_UTM As Double
    Public y_UTM As Double
    ''' <summary>
    ''' The UTM value stored here is an Integer, while the two coordinates above it are Doubles.
    ''' </summary>
    Public h_UTM As Integer
    ''' <summary>
    ''' The caller passes these connections in through the constructor. The Dispose override in this
    ''' class does not close them.
    ''' </summary>
    Private conexion_CAT As OleDb.OleDbConnection
    Private conexion_P As OleDb.OleDbConnection
    Private conexion_G As OleDb.OleDbConnection
    ''' <summary>
    ''' The constructor copies this from gardar_in and never changes it.
    ''' </summary>
    Private gardar As Boolean

    Private g_old As Graphics
    Private punto_visible As Boolean = False
    ''' <summary>
    ''' This starts at -1 rather than 0, so a valid value of 0 can be told apart from one never
    ''' assigned.
    ''' </summary>
    Private _id_provincia As Integer = -1
    Private _ZonaTermicaMenos800 As String = ""
    Private _ZonaTermicaMas800 As String = ""

    ''' <summary>
    ''' A class-level Dim is Private. Each form instance gets its own funciones object, created
    ''' before the constructor body runs.
    ''' </summary>
    Dim funcion As New funciones.funciones
    ''' <summary>
    ''' The conexion_P parameter has the same name as a field, so Me.conexion_P is needed to reach
    ''' the field. The other assignments use names that do not clash.
    ''' </summary>
    Public Sub New(ByVal conexion_Cat As OleDb.OleDbConnection, ByVal conexion_P As OleDb.OleDbConnection, ByVal conn_G As OleDb.OleDbConnection, ByVal gardar_in As Boolean)
        InitializeComponent()
        Me.conexion_CAT = conexion_Cat
        Me.conexion_P = conexion_P
        conexion_G = conn_G
        gardar = gardar_in
        ' This call comes after all four assignments and after InitializeComponent, so both the
        ' controls and the connections exist when it starts.
        Me.Inicializar_mapa()
    End Sub

#Region " Código generado por el Diseñador de Windows Forms "

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Puede modificarse utilizando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only on an explicit Dispose (disposing True), not when called
        ' from finalization.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base class's Dispose runs in both cases, after this class's own cleanup.
        MyBase.Dispose(disposing)
    End Sub


    ''' <summary>
    ''' WithEvents lets handlers elsewhere in the partial class use Handles clauses for these
    ''' controls' events.
    ''' </summary>
    Friend WithEvents btn_Cancelar As System.Windows.Forms.Button
    Friend WithEvents btn_Aceptar As System.Windows.Forms.Button
    Friend WithEvents pnl_mapa As System.Windows.Forms.Panel
    Friend WithEvents pnl_punto As controles.PanelCircular
    Friend WithEvents gbx_coordenadasUTM As controles.Groupb
    Friend WithEvents gbx_Temperaturas As controles.Groupb
    Friend WithEvents lbl_temp_terreno As System.Windows.Forms.Label
    Friend WithEvents txt_valor_temp_terreno As System.Windows.Forms.TextBox
    Friend WithEvents gbx_zonas As controles.Groupb
    Friend WithEvents lbl_zona_eolica As System.Windows.Forms.Label
    Friend WithEvents lbl_zona_grados_dia As System.Windows.Forms.Label
    Friend WithEvents Txt_valor_zona_climatica_radiacion As System.Windows.Forms.TextBox
    Friend WithEvents lbl_info As System.Windows.Forms.Label
    Friend WithEvents Lbl_zona_climatica_radiacion As System.Windows.Forms.Label
    Friend WithEvents Txt_valor_zona_pluviometrica_CTE As System.Windows.Forms.TextBox
    Friend WithEvents Txt_valor_zona_climatica As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_zona_climatica As System.Windows.Forms.Label
    Friend WithEvents gbx_Datos_CTE As controles.Groupb
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Txt_zona_termica As System.Windows.Forms.TextBox
    Friend WithEvents Groupb1 As controles.Groupb
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Lbl_altura As System.Windows.Forms.Label
    Friend WithEvents txt_valor_zona_eolica_CTE As System.Windows.Forms.TextBox
    Friend WithEvents lbl_zona_eolica_CTE As System.Windows.Forms.Label
    Friend WithEvents lbl_zona_sismica As System.Windows.Forms.Label
    Friend WithEvents txt_valor_zona_sismica As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_zona_raios As System.Windows.Forms.Label
    Friend WithEvents Txt_valor_zona_raios As System.Windows.Forms.TextBox
    Friend WithEvents txt_minimas_media As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The map selector is a custom combo type from the controles library, not a standard ComboBox.
    ''' </summary>
    Friend WithEvents cbx_tipo_mapa As controles.control_combo_flat
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txt_valor_zona_eolica As System.Windows.Forms.TextBox
    Friend WithEvents txt_valor_zona_grados_dia As System.Windows.Forms.TextBox
    Friend WithEvents lbl_zona_temp_minima As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lbl_mapa As System.Windows.Forms.Label

    Friend WithEvents txt_valor_zona_temp_minima As System.Windows.Forms.TextBox
    Friend WithEvents gbx_localizacion As controles.Groupb
    Friend WithEvents lbl_provincia As System.Windows.Forms.Label
    Friend WithEvents lbl_municipio As System.Windows.Forms.Label
#End Region
End Class
