' Declares the fields, constructor, cleanup, two properties and three events of a form that
' presents technical code questions as panels, each pairing labels and group boxes with a Si/No
' pair of flat radio buttons. The constructor sets all state fields to defaults before the
' designer builds the controls and Inicio runs. The project type is held as an enum but read and
' written as text. Setting the basement count also pushes it into the Control_muros control, so
' that property can only be set once the controls exist.
Imports funciones_configuracion_instalaciones
Imports files_xsd_configuration_installations
Imports files_xsd_configuration_work
Imports calculo_acs
Imports Funciones_calculo
Imports Tipos_de_datos.Enumerados
Imports Tipos_de_datos.Class_ficheros_a_gestionar
Imports Funciones_google_maps
Imports Tipos_de_datos
Partial Public Class Form_Codigo_Tecnico_DB_HS
    Inherits formulario_resx.form_resx

    ''' <summary>
    ''' Controls come in sets named by a question number, such as P74 or P06_inicial: a panel,
    ''' labels, nested group boxes, a Si/No radio pair and sometimes an information or warning
    ''' control. WithEvents lets handlers attach to them with Handles clauses. Only lb_titulo is
    ''' Public; the rest are Friend.
    ''' </summary>
    Public WithEvents lb_titulo As System.Windows.Forms.Label
    Friend WithEvents Panel_DB_HS_06_inicial As System.Windows.Forms.Panel
    Friend WithEvents Lbl_P06_inicial_01 As System.Windows.Forms.Label
    Friend WithEvents Groupb_P06_inicial_01 As controles.Groupb
    Friend WithEvents Groupb_P06_inicial_02 As controles.Groupb
    Friend WithEvents Lbl_P06_inicial_02 As System.Windows.Forms.Label
    Friend WithEvents Radio_P06_inicial_01_No As controles.control_radio_flat
    Friend WithEvents Radio_P06_inicial_01_Si As controles.control_radio_flat
    Friend WithEvents Panel_DB_HS_05_inicial As System.Windows.Forms.Panel
    Friend WithEvents Lbl_P05_inicial_01 As System.Windows.Forms.Label
    Friend WithEvents Groupb_P05_inicial_01 As controles.Groupb
    Friend WithEvents Groupb_P05_inicial_02 As controles.Groupb
    Friend WithEvents Lbl_P05_inicial_02 As System.Windows.Forms.Label
    Friend WithEvents Radio_P05_inicial_01_No As controles.control_radio_flat
    Friend WithEvents Radio_P05_inicial_01_Si As controles.control_radio_flat
    Friend WithEvents Panel_DB_HS_04_inicial As System.Windows.Forms.Panel
    Friend WithEvents Lbl_P04_inicial_01 As System.Windows.Forms.Label
    Friend WithEvents Groupb_P04_inicial_01 As controles.Groupb
    Friend WithEvents Groupb_P04_inicial_02 As controles.Groupb
    Friend WithEvents Lbl_P04_inicial_02 As System.Windows.Forms.Label
    Friend WithEvents Radio_P04_inicial_01_No As controles.control_radio_flat
    Friend WithEvents Radio_P04_inicial_01_Si As controles.control_radio_flat
    Friend WithEvents Lbl_P76_01 As System.Windows.Forms.Label
    Friend WithEvents Groupb_P76_01 As controles.Groupb
    Friend WithEvents Groupb_P76_01_01 As controles.Groupb
    Friend WithEvents Radio_P76_01_Si As controles.control_radio_flat
    Friend WithEvents Radio_P76_01_No As controles.control_radio_flat
    Friend WithEvents Label_P76_02 As System.Windows.Forms.Label
    Friend WithEvents Control_informacion_P76_01 As controles.Control_informacion
    Friend WithEvents Panel_DB_HS_76 As System.Windows.Forms.Panel
    Friend WithEvents Lbl_P75_01 As System.Windows.Forms.Label
    Friend WithEvents Groupb_P75_01 As controles.Groupb
    Friend WithEvents Groupb_P75_01_01 As controles.Groupb
    Friend WithEvents Control_advertencia_P75_01 As controles.control_advertencia
    Friend WithEvents Radio_P75_01_Si As controles.control_radio_flat
    Friend WithEvents Radio_P75_01_No As controles.control_radio_flat
    Friend WithEvents Label_P75_02 As System.Windows.Forms.Label
    Friend WithEvents Control_informacion_P75_01 As controles.Control_informacion
    Friend WithEvents Panel_DB_HS_75 As System.Windows.Forms.Panel
    Friend WithEvents Panel_DB_HS_74 As System.Windows.Forms.Panel
    Friend WithEvents Lbl_P74_01 As System.Windows.Forms.Label
    Friend WithEvents Groupb_P74_01 As controles.Groupb
    Friend WithEvents Groupb_P74_01_01 As controles.Groupb
    Friend WithEvents Control_advertencia_P74_01 As controles.control_advertencia
    Friend WithEvents Radio_P74_01_Si As controles.control_radio_flat
    Friend WithEvents Radio_P74_01_No As controles.control_radio_flat
    Friend WithEvents Label_P74_02 As System.Windows.Forms.Label
    Friend WithEvents Control_informacion_P74_01 As controles.Control_informacion
    Friend WithEvents Groupb_P74_01_02 As controles.Groupb
    Friend WithEvents Control_advertencia_P74_02 As controles.control_advertencia
    Friend WithEvents Radio_P74_02_Si As controles.control_radio_flat
    Friend WithEvents Radio_P74_02_No As controles.control_radio_flat
    Friend WithEvents Label_P74_03 As System.Windows.Forms.Label
    Friend WithEvents Groupb_P74_01_03 As controles.Groupb
    Friend WithEvents Radio_P74_03_Si As controles.control_radio_flat
    Friend WithEvents Radio_P74_03_No As controles.control_radio_flat
    Friend WithEvents Control_advertencia_P74_03 As controles.control_advertencia
    Friend WithEvents Label_P74_04 As System.Windows.Forms.Label
    Friend WithEvents Groupb_P74_02 As controles.Groupb

    ''' <summary>
    ''' The defaults are assigned first, so they are already in place when InitializeComponent and
    ''' Inicio run and either can read them.
    ''' </summary>
    Public Sub New()
        ' The upper bound is 1, so the array holds two panels at indices 0 and 1. panel_actual
        ' starts at the first one.
        paneles = New System.Windows.Forms.Panel(1) {}
        panel_actual = 0
        acceso_bd = New Acceso_datos.Acceso_datos()
        ' Numero_de_sotos returns -1 until a count is assigned. Writing the field instead of the
        ' property leaves Control_muros untouched.
        _num_sotos = -1
        funciones_recursos = New Funciones_Instalaciones()
        ' Directorio is placed between _ruta_proxecto and the path separator in every file path
        ' that xerar_rtf_HS builds.
        F = Nothing
        Fichero = ""
        Directorio = ""
        func = New funciones.funciones()
        ' xerar_rtf_HS passes Id_Form_DB_HS to get_fichero_rtf to find this form's final RTF name.
        ' The other five ids also start at 0.
        Id_Form_DB_HS = 0
        Id_Form_DB_HS1 = 0
        Id_Form_DB_HS2 = 0
        Id_Form_DB_HS3 = 0
        Id_Form_DB_HS4 = 0
        Id_Form_DB_HS5 = 0
        _Visualizar = True
        Es_de_aplicacion = False
        InitializeComponent()
        Inicio()
    End Sub

    ''' <summary>
    ''' This follows the standard dispose pattern. The designer's components container is released
    ''' only on an explicit Dispose call (disposing True), and the base form is disposed in both
    ''' cases.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If components IsNot Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

#Region "--PROPIEDADES--"
    Property modificado As Boolean = False
#Region "Tipos de obra"
    ''' <summary>
    ''' Starting at 0 matches the fallback in the Tipo_de_Obra setter, so a failed parse returns the
    ''' field to its initial value.
    ''' </summary>
    Private _tipo_de_obra As Tipos_de_datos.Enumerados.Tipo_de_obras = 0
    ''' <summary>
    ''' The value is exposed as text but stored as the enum. Converting the enum to String yields
    ''' its number, so a value set as "3" reads back as "3".
    ''' </summary>
    Public Property Tipo_de_Obra() As String
        Get
            ' Returning the enum where a String is declared depends on implicit conversion, which
            ' requires Option Strict to be Off.
            Return _tipo_de_obra
        End Get
        Set(ByVal value As String)
            ' Text that is null, empty, non-numeric or outside the Integer range makes Parse
            ' throw, and the value falls back to 0. A number that parses is kept even when no
            ' Tipo_de_obras member has that value.
            Try
                ' For example, "2" and " 2 " both store 2, because Parse accepts surrounding
                ' whitespace and a sign. "2.5" throws a FormatException and stores 0. The
                ' narrowing from Integer to the enum is also implicit.
                _tipo_de_obra = Integer.Parse(value)
            Catch ex As Exception
                _tipo_de_obra = 0
            End Try
        End Set
    End Property
#End Region

    Public Property Numero_de_sotos() As Integer
        Get
            Return _num_sotos
        End Get
        Set(ByVal value As Integer)
            ' Each set also copies the count into Control_muros, so the two stay equal. Any value,
            ' including a negative one, is passed on unchanged.
            _num_sotos = value
            ' The field is written before the control. If passing the count to Control_muros
            ' throws, _num_sotos already holds the new value.
            Me.Control_muros.Numero_de_sotos = value
        End Set
    End Property

#End Region
#Region "Eventos"

    ''' <summary>
    ''' The delegate types are declared in the xerar_rtf_HS part of this class. Evento_ir_a_seccion
    ''' carries a section number, evento_estado carries a menu string, and Evento_HS_e_de_aplicacion
    ''' carries no arguments.
    ''' </summary>
    Public Event Evento_ir_a_seccion As Evento_ir_a_seccionEventHandler
    Public Event evento_estado As evento_estadoEventHandler
    Public Event Evento_HS_e_de_aplicacion As Evento_HS_e_de_aplicacionEventHandler


#End Region
#Region "Desarrollo"


#End Region
#Region "SECCIONES"

#Region "HS"


#End Region


#End Region

End Class
