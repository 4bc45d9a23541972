' Holds the state behind this form: a work type parsed from text, two panels with a current-panel
' index, data-access and helper objects, and several form ids starting at 0. Construction builds
' the designer controls and then runs Inicio.
Imports Tipos_de_datos
Imports formularios.funciones_codigo_tecnico
Imports funciones

Partial Public Class Form_Codigo_Tecnico_DB_HS_S2
    Inherits formulario_resx.form_resx

    'Eventos/////////////////////////////////////////////
    'Propiedades//////////////////////////////////////////
    Public Property Tipo_de_Obra() As String
        Get
            Return _tipo_de_obra
        End Get
        Set(ByVal value As String)
            ' Any text that Integer.Parse rejects, such as "abc", Nothing or a number beyond
            ' Integer range, sets the work type to obra_nueva; "2" is stored as enum value 2.
            Try
                _tipo_de_obra = Integer.Parse(value)
            Catch ex As Exception
                _tipo_de_obra = Tipos_de_datos.Enumerados.Tipo_de_obras.obra_nueva
            End Try
        End Set
    End Property
    'Variables privadas///////////////////////////////////
    Private modificado As Boolean = False
    Private _tipo_de_obra As Tipos_de_datos.Enumerados.Tipo_de_obras = Enumerados.Tipo_de_obras.obra_nueva
    ''' <summary>
    ''' An upper bound of 1 gives two slots, indices 0 and 1, which panel_actual indexes starting
    ''' from 0.
    ''' </summary>
    Private paneles(1) As Panel
    Private panel_actual As Integer = 0
    Private acceso_bd As New Acceso_datos.Acceso_datos
    Private _num_sotos As Integer = -1
    Private Plantilla As String = ""
    Private funciones_recursos As New Funciones_Instalaciones
    Private Fichero As String = "", Directorio As String = ""
    Private func As New funciones.funciones
    'Ficheros
    Public Id_Form_DB_HS As Integer = 0
    Public Id_Form_DB_HS1 As Integer = 0
    Public Id_Form_DB_HS2 As Integer = 0
    Public Id_Form_DB_HS3 As Integer = 0
    Public Id_Form_DB_HS4 As Integer = 0
    Private Id_Form_DB_HS5 As Integer = 0
    'Por configuracion
    Private _Visualizar As Boolean = True
    Public Es_de_aplicacion As Boolean = False
#Region " Código generado por el Diseñador de Windows Forms "

    Public Sub New()
        MyBase.New()

        'El Diseñador de Windows Forms requiere esta llamada.
        InitializeComponent()
        ' Inicio runs after InitializeComponent, so the controls built there already exist when it
        ' starts.
        Inicio()
        'Agregar cualquier inicialización después de la llamada a InitializeComponent()

    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The component list is released only when disposing is True, not on a finalizer call.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Public WithEvents lb_titulo As System.Windows.Forms.Label
    'Requerido por el Diseñador de Windows Forms

#End Region
End Class
