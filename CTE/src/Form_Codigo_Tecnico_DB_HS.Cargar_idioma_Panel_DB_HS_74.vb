' Loads the rich-text information for panel 74 in the chosen language from an embedded resource
' into that panel's information control.
Partial Public Class Form_Codigo_Tecnico_DB_HS
    Inherits formulario_resx.form_resx

#Region " Definicion de los Objetos que aparecen en el Panel "
#End Region

#Region " Codigo Añadido al Diseño "
    Private Const RTF_P74_01 As String = "DB_HS_5_2_info_01"
#End Region

#Region " Cargar recursos "
    Private Sub Cargar_idioma_Panel_DB_HS_74(ByVal idioma As Idiomas.IdiomasUtilidades.Idiomas)
        ' The resource name is the base constant followed by the RTF extension for the given
        ' language, so each language needs its own embedded file under that base name.
        Dim strm_R01 As System.IO.Stream = Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(RTF_P74_01 + Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(idioma))
        ' The stream is read as rich text, with the optional arguments left at their defaults and
        ' the display mode set to ata_que_se_peche.
        Call Control_informacion_P74_01.Cargar_RTF(strm_R01, _
                                                  RichTextBoxStreamType.RichText, , _
                                                    , _
                                                   , _
                                                   controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
    End Sub
#End Region

End Class
