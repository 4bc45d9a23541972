' A Sí/No radio pair shows or hides three panels, and an information box loads a language-specific
' embedded RTF resource.
Partial Public Class Form_Codigo_Tecnico_DB_HS
    Inherits formulario_resx.form_resx

    Const RTF_P53_01 As String = "DB_HS_Apendice_C"


    Private Sub Cargar_idioma_Panel_DB_HS_53(ByVal idioma As Idiomas.IdiomasUtilidades.Idiomas)
        ' The resource name is this base constant plus the extension returned for the chosen
        ' language, loaded as rich text.
        Control_informacion_P53_01.Cargar_RTF(
        Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(RTF_P53_01 & Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(idioma)), RichTextBoxStreamType.RichText)
    End Sub


    Private Sub Radio_P53_01_Si_CheckedChanged(sender As Object, e As EventArgs) Handles Radio_P53_01_Si.CheckedChanged
        ' CheckedChanged also fires on the button being unchecked, so each handler acts only when
        ' its own button becomes checked.
        If Radio_P53_01_Si.Checked Then
            TPanel_P53_01.mostrar_des()
            TPanel_P53_01.Visible = True
            TPanel_P53_02.mostrar_des()
            TPanel_P53_02.Visible = True
            TPanel_P53_03.mostrar_des()
            TPanel_P53_03.Visible = True
        End If
    End Sub
    Private Sub Radio_P53_01_No_CheckedChanged(sender As Object, e As EventArgs) Handles Radio_P53_01_No.CheckedChanged
        If Radio_P53_01_No.Checked Then


            ' This mirrors the Sí handler, calling ocultar_des before hiding each panel.
            TPanel_P53_01.ocultar_des()
            TPanel_P53_01.Visible = False
            TPanel_P53_02.ocultar_des()
            TPanel_P53_02.Visible = False
            TPanel_P53_03.ocultar_des()
            TPanel_P53_03.Visible = False

        End If
    End Sub


End Class
