' Partial form class that tracks the selected work type and the form's state fields, sets its
' progress control to 33 steps after building its controls, and releases its components on
' disposal.
Imports formularios_resx.formularios_resx
Imports TXTextControl
Imports formularios_comunes.forms_comunes
Imports Tipos_de_datos.Enumerados

Partial Public Class Form_Codigo_Tecnico_DB_SU
    Inherits formulario_resx.form_resx


#Region "Declaraciones"
    Dim modificado As Boolean = False
    Dim _tipo_de_obra As Tipos_de_datos.Enumerados.Tipo_de_obras = Tipo_de_obras.Ninguna
    ''' <summary>
    ''' A Visual Basic array bound of 33 gives 34 slots, indices 0 to 33.
    ''' </summary>
    Dim paneles(33) As Panel
    Dim panel_actual As Integer = 0
    Dim acceso_bd As New Acceso_datos.Acceso_datos


#End Region

#Region "Propiedades"

    Dim _situacion_do_edificio As Integer = -1
    Dim _tipo_cuberta As Integer = -1
    Dim _tipo_estructura As Integer = -1
    Dim _contido_do_edificio As Integer = -1
    Dim _uso_do_edificio As Integer = -1
    Dim _actividade_do_edificio As Integer = -1
    Dim _Visualizar As Boolean = True


#End Region

#Region "Propiedades"

    Public Property Tipo_de_Obra() As String
        Get
            ' The enum is returned as its numeric text, so a stored value of 2 reads back as "2".
            Return _tipo_de_obra
        End Get
        Set(ByVal Value As String)
            Try
                ' Any integer text is stored, even one not defined in the enum; text that isn't an
                ' integer, or Nothing, throws and falls back to Ninguna.
                _tipo_de_obra = Integer.Parse(Value)
            Catch ex As Exception
                _tipo_de_obra = Tipo_de_obras.Ninguna
            End Try
        End Set
    End Property

#End Region

    Public Sub New()
        MyBase.New()
        InitializeComponent()
        ' The progress control exists only after InitializeComponent, so this must follow it.
        progressCaracteristicas.PasosTotales = 33
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The components container is disposed only on an explicit dispose, but the base Dispose
        ' always runs.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub


    Public WithEvents lb_titulo As System.Windows.Forms.Label

End Class
