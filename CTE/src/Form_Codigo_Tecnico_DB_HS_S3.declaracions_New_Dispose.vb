' Gathers this form's shared state, construction and disposal: panel, record ID and count fields
' used by the class's other partial parts, a constructor that builds the designer controls, and a
' Dispose that frees them.
Imports Acceso_datos
Imports Tipos_datos
Imports funciones
Imports TXTextControl

Partial Public Class Form_Codigo_Tecnico_DB_HS_S3
    Inherits formulario_resx.form_resx
    Dim modificado As Boolean = False

    Dim func As New funciones.funciones
    Dim acceso_bd As New Acceso_datos.Acceso_datos()

    Dim Plantilla As String = "plantilla_A_T2"

    ''' <summary>
    ''' An upper bound of 1 gives two slots, so panel_actual should stay at 0 or 1.
    ''' </summary>
    Dim Paneles(1) As Windows.Forms.Panel
    Dim panel_actual As Integer = 0

    Public Id_Form_DB_HS As Integer = 0
    Public Id_Form_DB_HS1 As Integer = 0
    Public Id_Form_DB_HS2 As Integer = 0
    Public Id_Form_DB_HS3 As Integer = 0
    Public Id_Form_DB_HS4 As Integer = 0
    Public Id_Form_DB_HS5 As Integer = 0

    Private _Visualizar As Boolean = True
    Private _n_plazas As Integer = 0
    Private _n_redes_proyecto As Integer = 0

    Private _n_redes_DB_HS3 As Integer = 1


    Public Es_de_aplicacion As Boolean = False

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Components are released only on an explicit dispose, not during finalization, and the base
    ''' call runs in both cases.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If components IsNot Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Public WithEvents lbl_titulo As System.Windows.Forms.Label
End Class
