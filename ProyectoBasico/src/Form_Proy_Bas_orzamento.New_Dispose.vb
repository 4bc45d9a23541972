' Creates the form, releases its designer components when disposed, and holds the panels, control
' arrays, data access object, load and change flags and RTF viewer that the form's other parts
' share.
Option Explicit On 
Imports controles
Imports VisualizadorRTF
Imports Acceso_datos

Partial Public Class Form_Proy_Bas_orzamento
    Inherits formulario_resx.form_resx
#Region " Windows Form Designer generated code "

    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            ' components stays Nothing when no container was created, so it is checked before
            ' disposing.
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

#End Region

    ''' <summary>
    ''' VB array bounds are inclusive, so this holds four panels.
    ''' </summary>
    Private paneles(3) As Panel
    Dim array_textbox(63) As ctrls
    ''' <summary>
    ''' An upper bound of -1 gives an empty array of Length 0 rather than Nothing.
    ''' </summary>
    Dim arrayTxtPorcentaxe(-1) As ctrls

    Dim Controles_radio(1) As controles.control_radio_flat
    Dim oAcceso_datos As New Acceso_datos.Acceso_datos()
    Dim cargado As Boolean = False
    Public modificado As Boolean = False

    Private form_visualizador As New VisualizadorRTF.visualizadorRTF
End Class
