' Holds the form's working fields for the waste-management screen, builds it through the
' designer's InitializeComponent and releases designer components on disposal.
Partial Public Class frm_LE_Xestion_Residuos
    Inherits formulario_resx.form_resx


#Region "Declaraciones"

    Dim error_txt As String = ""
    Dim modificado As Boolean = False
    Dim paneles(0) As System.Windows.Forms.Panel
    Dim func As New funciones.funciones
    Dim acceso_bd As New Acceso_datos.Acceso_datos

#End Region

#Region "Declaraciones XestionResiduos"

    Dim Plantilla As String = "Plantilla"

    Dim ArrayResiduos_NivelI(2) As controles.Ctrl_Xestion_Residuos_Elemento_MAM
    Dim ArrayResiduos_NivelII(53) As controles.Ctrl_Xestion_Residuos_Elemento_MAM

    Dim oResiduosI(2) As Libro_Edificio.frm_LE_Xestion_Residuos.ResiduoNiv
    ''' <summary>
    ''' These arrays use the same bounds as the control arrays above.
    ''' </summary>
    Dim oResiduosII(53) As Libro_Edificio.frm_LE_Xestion_Residuos.ResiduoNiv

#End Region

#Region "Eventos"

#End Region

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Designer components are released only on an explicit Dispose call, not during
        ' finalization.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Public WithEvents lbl_titulo As System.Windows.Forms.Label

End Class
