' Keeps the form's shared state: a data-access object, arrays of panels, text boxes and radio
' buttons with matching warning-icon arrays, and a modified flag that the closing handler checks
' before saving data and state.
Imports formularios = formulario_resx
Imports acceso = Acceso_datos

Partial Public Class Form_Proyecto_Basico_habitabilidad_viviendas_galicia
    Inherits formularios.form_resx

#Region "Declaraciones sobre objetos"
    Dim oAcceso_datos As New acceso.Acceso_datos()
    Dim paneles(11) As Panel
    Dim modificado As Boolean = False
    ''' <summary>
    ''' In Visual Basic the bound 47 gives 48 slots, 0 to 47, the same range as advertencias_tb.
    ''' </summary>
    Dim array_textbox(47) As tb_habitabilidad
    Dim array_radio(46) As rd_habitabilidad
#End Region

#Region "Traducciones"
    Private funciones As New funciones.funciones
    Private meses As String() = {"Enero", "Febrero", "Marzo", "Abril", "Mayo", "Junio", "Julio", "Agosto", "Septiembre", "Octubre", "Noviembre", "Diciembre"}
#End Region

#Region "Array de advertencias"
    Dim advertencias_tb(47) As System.Windows.Forms.PictureBox
    Dim advertencias_rb(46) As System.Windows.Forms.PictureBox
#End Region

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Disposes the designer container only on an explicit dispose, then lets the base form release
    ''' the rest.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub


    Private Sub Form_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        If modificado Then
            grabar_datos()
            grabar_estado()
        End If
    End Sub
End Class
