' Builds the form through InitializeComponent and, on disposal, releases its components container
' before handing cleanup to the base form; the fields hold form-level state such as panels,
' current panel index and a modified flag.
Imports Tipos_de_datos
Imports Tipos_de_datos.Extension_tipos_datos
Imports Tipos_de_datos.Constantes_y_forms
Imports Acceso_datos.tabla_generica
Imports Acceso_datos
Partial Public Class Form_Codigo_Tecnico_DB_SE
    Inherits formulario_resx.form_resx

    ''' <summary>
    ''' Upper bound 1 gives two slots, indices 0 and 1.
    ''' </summary>
    Private paneles(1) As Panel
    Private panel_actual As Integer = 0
    Private modificado As Boolean = False
    Private _tipo_de_obra As Tipos_de_datos.Enumerados.Tipo_de_obras = 0
    Private acceso_bd As New Acceso_datos.Acceso_datos
    Private _Visualizar As Boolean = True

    Public WithEvents lb_titulo As System.Windows.Forms.Label

#Region " *INICIALIZACIÓN* "

    ''' <summary>
    ''' <<<<<<<<<<INICIALIZA EL FORMULARIO>>>>>>>>>>>>>
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()
        InitializeComponent()
    End Sub

#End Region

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            ' Skipped when no components container exists or when disposing is False.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
