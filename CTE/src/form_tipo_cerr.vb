' Holds the construction, disposal and field declarations of a form derived from form_resx. The
' constructor keeps three OleDb connections, a connection type and an access mode in private
' fields, and only then builds the designer controls. Dispose releases the designer component
' container before handing off to the base form. The remaining fields hold images, structure and
' material values and a loading flag, and the WithEvents declarations give the rest of the partial
' class its labels, panels, picture boxes and radio controls.
Imports Acceso_a_datos
Imports Tipos_de_datos
Imports funciones
Imports forms_comunes
Imports LORVORIX.Cte.presentaciones
Imports CTE.Geometria.Cambio
Partial Public Class form_tipo_cerr
    Inherits formulario_resx.form_resx

#Region " Código generado por el Diseñador de Windows Forms "

    Private funciones As New funciones.funciones

    Public Sub New(ByVal conexion_cat As OleDb.OleDbConnection, ByVal conexionG As OleDb.OleDbConnection, ByVal conexionP As OleDb.OleDbConnection, ByVal tipo_conexion As Tipos_de_datos.Enumerados.tipo_conexion, ByVal forma_acceso As Enumerados.tipo_acceso)
        MyBase.New()

        ' The connections and modes are assigned before InitializeComponent, so these fields are
        ' already set if any code reached while the controls are being created reads them.
        Me.conexionG = conexionG
        Me.conexionP = conexionP
        Me.conexionCat = conexion_cat
        Me.tipo_conexion = tipo_conexion
        Me.forma_acceso = forma_acceso

        'Required for Windows Form Designer support
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The component container is released only on an explicit Dispose call. During
        ' finalization, when disposing is False, managed objects are left alone, and components
        ' stays Nothing if the designer added no components.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base form's Dispose runs whichever way disposing is set.
        MyBase.Dispose(disposing)
    End Sub

#End Region

    Private _nombre As String
    Private _peche As New estructuras.peche
    Private tipo_conexion As Enumerados.tipo_conexion
    Private forma_acceso As Enumerados.tipo_acceso
    Private conexionG As OleDb.OleDbConnection
    Private conexionP As OleDb.OleDbConnection
    Private conexionCat As OleDb.OleDbConnection

    ''' <summary>
    ''' Starts as an empty string rather than Nothing until some other value is assigned.
    ''' </summary>
    Private error_txt As String = ""

    Private funciones_recursos As New Funciones_Instalaciones

    Private imagen_caso1_aislamiento_horizontal As Image
    Private imagen_caso1_aislamiento_vertical As Image
    Private imagen_caso2 As Image
    Private imagen_tipo1 As Image
    Private imagen_tipo2 As Image
    Private imagen_tipo3 As Image

    Private imagen_camara_sanitaria As Image

    Private _peche_solo As estructuras.peches_solos
    Private _material As estructuras.material

    ''' <summary>
    ''' Starts False, so the form begins outside the loading state.
    ''' </summary>
    Private cargando As Boolean = False

#Region " Código generado por el Diseñador de Windows Forms "

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Groupb1 As controles.Groupb
    Friend WithEvents radio_mas_medio_metro As controles.control_radio_flat
    Friend WithEvents radio_menos_medio_metro As controles.control_radio_flat
    Friend WithEvents radio_caso1_vertical As controles.control_radio_flat
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents radio_caso1_horizontal As controles.control_radio_flat
    Friend WithEvents lb_titulo_suelos_contacto_terreno As System.Windows.Forms.Label
    Friend WithEvents TransPanel1 As controles.TransPanel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Pict_Imaxe_Peche_caso1 As System.Windows.Forms.PictureBox
    Friend WithEvents Pict_Imaxe_Peche_caso2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TransPanel2 As controles.TransPanel
    Friend WithEvents Groupb2 As controles.Groupb
    Friend WithEvents Label1 As System.Windows.Forms.Label
#End Region

End Class
