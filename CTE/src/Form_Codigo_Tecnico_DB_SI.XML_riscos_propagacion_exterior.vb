' Builds the XML fragment saved for section 1.1, exterior propagation, as one concatenated string.
' It reads the option chosen in Ctrl_risco_propagacion_por_cuberta. When that option is between 0
' and 8, it emits the roof-facade text for the current language, a fixed height and distance pair
' for that option, and a requirements text chosen by the control's Cumpre_requisitos flag. Any
' other option yields only an empty risco_propagacion_exterior element.
Option Strict On
Imports funciones
Partial Public Class Form_Codigo_Tecnico_DB_SI
    Inherits formulario_resx.form_resx

    ''' <summary>
    ''' Obiene o texto a gardar correspondente ao apartado 1.1 Propagación exterior
    ''' </summary>
    Private Function XML_riscos_propagacion_exterior() As String
        Dim resultado As String = ""
        ' Both requirement texts are loaded before the option is checked, so they are fetched even
        ' when neither ends up in the result.
        Dim texto_requisitos As String = Idiomas.IdiomasUtilidades.cargar_mensaxe(CStr(22), CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas))
        Dim texto_non_cumpre_requisitos As String = Idiomas.IdiomasUtilidades.cargar_mensaxe(CStr(23), CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas))
        Dim engadiuse_texto As Boolean = False
        Dim opc_seleccionada As Integer = 0
        opc_seleccionada = Ctrl_risco_propagacion_por_cuberta.Opcion_Seleccionada
        Dim eRF_cuberta_overhang As Boolean = False
        Dim i As Integer = 0

        ' The loop only tests whether the option is one of 0 to 8. The matching pass appends
        ' everything and leaves through Exit For, so at most one block is emitted.
        For i = 0 To 8
            If opc_seleccionada = i Then
                ' The resource name is the base name plus the current language's extension.
                ' Finally closes the reader even if ReadToEnd throws.
                Dim reader As System.IO.StreamReader = New System.IO.StreamReader(Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado("DB_SI_encontro_cuberta_fachada" & Idiomas.IdiomasUtilidades.get_extension_del_idioma(CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas))))
                Dim str_texto As String
                Try
                    str_texto = reader.ReadToEnd
                Finally
                    reader.Close()
                End Try
                ' The resource text goes through pasar_texto_a_texto_xml before it is wrapped, so
                ' the element content stays valid XML.
                resultado &= "<risco_propagacion_exterior>" & clase_xml.pasar_texto_a_texto_xml(str_texto) & "</risco_propagacion_exterior>"
                ' Each option maps to a fixed pair in which the height rises as the distance
                ' falls. For example, option 3 gives altura 2.00 and d = 1.50, and option 8 gives
                ' 5.00 and = 0. Both values are written as literal text, spaces and '=' included.
                Select Case opc_seleccionada
                    Case 0
                        resultado &= "<altura_encontro_fachada> 0 </altura_encontro_fachada>"
                        resultado &= "<d_encontro_fachada> =2.50 </d_encontro_fachada>"
                    Case 1
                        resultado &= "<altura_encontro_fachada> 1.00 </altura_encontro_fachada>"
                        resultado &= "<d_encontro_fachada> =2.00 </d_encontro_fachada>"
                    Case 2
                        resultado &= "<altura_encontro_fachada> 1.50 </altura_encontro_fachada>"
                        resultado &= "<d_encontro_fachada> = 1.75 </d_encontro_fachada>"
                    Case 3
                        resultado &= "<altura_encontro_fachada> 2.00 </altura_encontro_fachada>"
                        resultado &= "<d_encontro_fachada> = 1.50 </d_encontro_fachada>"
                    Case 4
                        resultado &= "<altura_encontro_fachada> 2.50 </altura_encontro_fachada>"
                        resultado &= "<d_encontro_fachada> = 1.25 </d_encontro_fachada>"
                    Case 5
                        resultado &= "<altura_encontro_fachada> 3.00 </altura_encontro_fachada>"
                        resultado &= "<d_encontro_fachada> = 1.00 </d_encontro_fachada>"
                    Case 6
                        resultado &= "<altura_encontro_fachada> 3.50 </altura_encontro_fachada>"
                        resultado &= "<d_encontro_fachada> = 0.75 </d_encontro_fachada>"
                    Case 7
                        resultado &= "<altura_encontro_fachada> 4.00 </altura_encontro_fachada>"
                        resultado &= "<d_encontro_fachada> = 0.50 </d_encontro_fachada>"
                    Case 8
                        resultado &= "<altura_encontro_fachada> 5.00 </altura_encontro_fachada>"
                        resultado &= "<d_encontro_fachada> = 0 </d_encontro_fachada>"
                    Case Else
                        resultado &= "<altura_encontro_fachada> </altura_encontro_fachada>"
                        resultado &= "<d_encontro_fachada> </d_encontro_fachada>"

                End Select
                ' When the requirements are not met, the cumpre element is still written, holding
                ' only a space, so the same elements appear either way.
                If Ctrl_risco_propagacion_por_cuberta.Cumpre_requisitos Then
                    resultado &= "<requisitos_encontro_fachada>" & texto_requisitos & "</requisitos_encontro_fachada>"
                    resultado &= "<cumpre_riscos_propagacion_exterior>" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("cumpre_riscos_propagacion_exterior", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), _
                 "textos_xml", True) & "</cumpre_riscos_propagacion_exterior>"
                Else
                    resultado &= "<requisitos_encontro_fachada>" & texto_non_cumpre_requisitos & "</requisitos_encontro_fachada>"
                    resultado &= "<cumpre_riscos_propagacion_exterior> </cumpre_riscos_propagacion_exterior>"
                End If
                engadiuse_texto = True
                Exit For
            End If
        Next


        ' Reached only when the option lies outside 0 to 8. No height, distance or requirements
        ' elements are written then.
        If Not engadiuse_texto Then
            resultado &= "<risco_propagacion_exterior> </risco_propagacion_exterior>"
        End If
        Return resultado
    End Function


End Class
