' Defines a form built on form_resx that attaches an empty Paint handler to one panel.
Imports System.Drawing.Imaging
Public Class Form_paneles_CTE_creados
    Inherits formulario_resx.form_resx


    ''' <summary>
    ''' The Handles clause binds this to Panel_he4_condicones_generales's Paint event despite the
    ''' Panel1 name.
    ''' </summary>
    Private Sub Panel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel_he4_condicones_generales.Paint

    End Sub
End Class
