' Builds the XML fragment for section 1 of the DB SU report from the answers currently set on this
' form's radio buttons and check boxes. Questions are visited in a fixed order. Each one appends
' its element holding text read from the Textos_xml_DB_SU resources in the language given by
' idiomaToInt, or a single space when the answer does not apply, and some also append a figure
' read in full from an embedded resource. Boolean flags raised along the way record which
' subsections received content. Only after every question has been processed are the matching
' title elements appended, so titles come after all body elements in the string. The result is a
' run of sibling elements with no enclosing root, returned as plain text.
Imports System.IO
Imports Tipos_de_datos
Imports funciones
Imports Idiomas

Partial Public Class Form_Codigo_Tecnico_DB_SU
    Inherits formulario_resx.form_resx
    ''' <summary>
    ''' Takes no arguments: every input comes from controls and fields of the form (radio buttons,
    ''' check boxes, _tipo_de_obra) at the moment of the call, so it reflects whatever answers are
    ''' set then. The output is built by string concatenation in one pass, with no XML document
    ''' object involved, so element order is exactly the order of the blocks below and the caller
    ''' must supply any wrapping element.
    ''' </summary>
    Private Function XML_DB_SU_Seccion_1() As String
        ' Accumulator for the whole fragment. The first block assigns to it in every branch
        ' instead of appending, and every later block appends, so that first block must stay first
        ' or the variable would be read before it holds a value.
        Dim TextoEnXML As String
        ' Subsection title flags. Each starts False and is only read at the end, where each True
        ' flag adds one title element. Wherever a flag is raised below, all of its ancestors are
        ' raised with it (for example seccion_1_3_2_1 together with seccion_1_3_2, seccion_1_3 and
        ' seccion_1), which matches the nested tests at the end that only look at a child once its
        ' parent is True.
        Dim seccion_1 As Boolean = False
        Dim seccion_1_1 As Boolean = False
        Dim seccion_1_2 As Boolean = False
        Dim seccion_1_3 As Boolean = False
        Dim seccion_1_3_1 As Boolean = False
        Dim seccion_1_3_2 As Boolean = False
        Dim seccion_1_3_2_1 As Boolean = False
        Dim seccion_1_3_2_2 As Boolean = False
        Dim seccion_1_3_2_3 As Boolean = False
        Dim seccion_1_3_2_4 As Boolean = False
        Dim seccion_1_4 As Boolean = False
        Dim seccion_1_4_1 As Boolean = False
        Dim seccion_1_4_2 As Boolean = False
        Dim seccion_1_4_2_1 As Boolean = False
        Dim seccion_1_4_2_2 As Boolean = False
        Dim seccion_1_4_2_3 As Boolean = False
        ' Shared by every figure read. Each use opens a new reader on the resource whose name is
        ' the figure key followed by get_extension_del_idioma for the current language, and texto
        ' receives the whole resource content, which is placed between the figure's tags without
        ' any conversion.
        Dim sr As StreamReader
        Dim texto As String
        ' Slip-resistance text needs both Radio_P01_01_Si and Radio_P01_02_Si checked; any other
        ' combination writes the element with a single space. This is the only block that raises
        ' seccion_1_1, so the 1.1 title depends on it alone.
        If Radio_P01_01_Si.Checked Then
            If Radio_P01_02_Si.Checked Then
                seccion_1 = True ' Leer seccion_1 Titulo
                seccion_1_1 = True
                ' The resx text goes through clase_xml.pasar_texto_a_texto_xml before it is
                ' wrapped, and the element name matches the resource key with an _01 suffix on the
                ' key.
                TextoEnXML = "<DB_SU_resbaladicidade_dos_chans>" & clase_xml.pasar_texto_a_texto_xml(IdiomasUtilidades.leer_arquivo_resx("DB_SU_resbaladicidade_dos_chans_01", CType(idiomaToInt(), IdiomasUtilidades.Idiomas), "Textos_xml_DB_SU", False)) & "</DB_SU_resbaladicidade_dos_chans>"
            Else
                TextoEnXML = "<DB_SU_resbaladicidade_dos_chans> </DB_SU_resbaladicidade_dos_chans>"
            End If
        Else
            TextoEnXML = "<DB_SU_resbaladicidade_dos_chans> </DB_SU_resbaladicidade_dos_chans>"
        End If
        ' Subsection 1.2 is fed by three independent questions, each writing its own numbered
        ' element (01, 02, 03) whether filled or empty. Any one of them producing text raises
        ' seccion_1_2, so the 1.2 title appears if at least one applies.
        If Radio_P01_03_Si.Checked Then
            seccion_1 = True ' Leer seccion_1 Titulo
            seccion_1_2 = True
            TextoEnXML = TextoEnXML & "<DB_SU_discontinuidades_no_pavimento_01>" & clase_xml.pasar_texto_a_texto_xml(IdiomasUtilidades.leer_arquivo_resx("DB_SU_discontinuidades_no_pavimento_01", CType(idiomaToInt(), IdiomasUtilidades.Idiomas), "Textos_xml_DB_SU", False)) & "</DB_SU_discontinuidades_no_pavimento_01>"
        Else
            TextoEnXML = TextoEnXML & "<DB_SU_discontinuidades_no_pavimento_01> </DB_SU_discontinuidades_no_pavimento_01>"
        End If
        ' The inner Radio_P02_01_Si_Si only counts while the outer Radio_P02_01_Si is checked, so
        ' an inner selection left over from an earlier Si has no effect once the outer answer
        ' becomes something else.
        If Radio_P02_01_Si.Checked Then
            If Radio_P02_01_Si_Si.Checked Then
                seccion_1 = True ' Leer seccion_1 Titulo
                seccion_1_2 = True
                TextoEnXML = TextoEnXML & "<DB_SU_discontinuidades_no_pavimento_02>" & clase_xml.pasar_texto_a_texto_xml(IdiomasUtilidades.leer_arquivo_resx("DB_SU_discontinuidades_no_pavimento_02", CType(idiomaToInt(), IdiomasUtilidades.Idiomas), "Textos_xml_DB_SU", False)) & "</DB_SU_discontinuidades_no_pavimento_02>"
            Else
                TextoEnXML = TextoEnXML & "<DB_SU_discontinuidades_no_pavimento_02> </DB_SU_discontinuidades_no_pavimento_02>"
            End If
        Else
            TextoEnXML = TextoEnXML & "<DB_SU_discontinuidades_no_pavimento_02> </DB_SU_discontinuidades_no_pavimento_02>"
        End If
        ' Same nested pattern for element 03: text only when both the outer and the inner Si are
        ' checked, otherwise a single-space element.
        If Radio_P02_02_Si.Checked Then
            If Radio_P02_02_Si_Si.Checked Then
                seccion_1 = True ' Leer seccion_1 Titulo
                seccion_1_2 = True
                TextoEnXML = TextoEnXML & "<DB_SU_discontinuidades_no_pavimento_03>" & IdiomasUtilidades.leer_arquivo_resx("DB_SU_discontinuidades_no_pavimento_03", CType(idiomaToInt(), IdiomasUtilidades.Idiomas), "Textos_xml_DB_SU", False) & "</DB_SU_discontinuidades_no_pavimento_03>"
            Else
                TextoEnXML = TextoEnXML & "<DB_SU_discontinuidades_no_pavimento_03> </DB_SU_discontinuidades_no_pavimento_03>"
            End If
        Else
            TextoEnXML = TextoEnXML & "<DB_SU_discontinuidades_no_pavimento_03> </DB_SU_discontinuidades_no_pavimento_03>"
        End If
        ' Both sub-answers write text under the same element: Si_Si reads key _01_01 and anything
        ' else reads _01_02. Either one marks subsection 1.3.1, so only Radio_P03_01_Si decides
        ' whether text appears.
        If Radio_P03_01_Si.Checked Then
            If Radio_P03_01_Si_Si.Checked Then
                seccion_1 = True ' Leer seccion_1 Titulo
                seccion_1_3 = True
                seccion_1_3_1 = True
                TextoEnXML = TextoEnXML & "<DB_SU_proteccion_de_los_desniveles_01>" & clase_xml.pasar_texto_a_texto_xml(IdiomasUtilidades.leer_arquivo_resx("DB_SU_proteccion_de_los_desniveles_01_01", CType(idiomaToInt(), IdiomasUtilidades.Idiomas), "Textos_xml_DB_SU", False)) & "</DB_SU_proteccion_de_los_desniveles_01>"
            Else
                seccion_1 = True ' Leer seccion_1 Titulo
                seccion_1_3 = True
                seccion_1_3_1 = True
                TextoEnXML = TextoEnXML & "<DB_SU_proteccion_de_los_desniveles_01>" & clase_xml.pasar_texto_a_texto_xml(IdiomasUtilidades.leer_arquivo_resx("DB_SU_proteccion_de_los_desniveles_01_02", CType(idiomaToInt(), IdiomasUtilidades.Idiomas), "Textos_xml_DB_SU", False)) & "</DB_SU_proteccion_de_los_desniveles_01>"
            End If
        Else
            TextoEnXML = TextoEnXML & "<DB_SU_proteccion_de_los_desniveles_01> </DB_SU_proteccion_de_los_desniveles_01>"
        End If
        ' Second protection question; it marks 1.3.1 just as the previous block does, so the 1.3.1
        ' title appears when either of the two applies.
        If Radio_P03_02_Si.Checked Then
            seccion_1 = True ' Leer seccion_1 Titulo
            seccion_1_3 = True
            seccion_1_3_1 = True
            TextoEnXML = TextoEnXML & "<DB_SU_proteccion_de_los_desniveles_02>" & clase_xml.pasar_texto_a_texto_xml(IdiomasUtilidades.leer_arquivo_resx("DB_SU_proteccion_de_los_desniveles_02", CType(idiomaToInt(), IdiomasUtilidades.Idiomas), "Textos_xml_DB_SU", False)) & "</DB_SU_proteccion_de_los_desniveles_02>"
        Else
            TextoEnXML = TextoEnXML & "<DB_SU_proteccion_de_los_desniveles_02> </DB_SU_proteccion_de_los_desniveles_02>"
        End If
        If Radio_P04_01_Si.Checked Then
            seccion_1 = True
            seccion_1_3 = True
            seccion_1_3_2 = True
            seccion_1_3_2_1 = True
            ' The figure is chosen by language: the key DB_SU_seccion_1_figura_3_1 plus the
            ' extension returned for the current idiomaToInt value names the embedded resource, so
            ' a language change reads a different resource.
            sr = New StreamReader(IdiomasUtilidades.Get_Stream_Recurso_Incrustado("DB_SU_seccion_1_figura_3_1" & IdiomasUtilidades.get_extension_del_idioma(CType(idiomaToInt(), IdiomasUtilidades.Idiomas))))
            texto = sr.ReadToEnd()
            TextoEnXML = TextoEnXML & "<DB_SU_altura>" & IdiomasUtilidades.leer_arquivo_resx("DB_SU_altura", CType(idiomaToInt(), IdiomasUtilidades.Idiomas), "Textos_xml_DB_SU", False) & "</DB_SU_altura>"
            TextoEnXML = TextoEnXML & "<DB_SU_seccion_1_figura_3_1>" & texto & "</DB_SU_seccion_1_figura_3_1>"
        Else
            TextoEnXML = TextoEnXML & "<DB_SU_altura> </DB_SU_altura>"
        End If
        If Radio_P04_02_Si.Checked Then
            seccion_1 = True
            seccion_1_3 = True
            seccion_1_3_2 = True
            seccion_1_3_2_2 = True
            TextoEnXML = TextoEnXML & "<DB_SU_resistencia>" & IdiomasUtilidades.leer_arquivo_resx("DB_SU_resistencia", CType(idiomaToInt(), IdiomasUtilidades.Idiomas), "Textos_xml_DB_SU", False) & "</DB_SU_resistencia>"
        Else
            TextoEnXML = TextoEnXML & "<DB_SU_resistencia> </DB_SU_resistencia>"
        End If
        ' Both branches fill the same DB_SU_caracteristicas_constructivas element, with key _01
        ' and figure 3_2 after Si then Si, or key _02 and figure 3_2_b after No then Si; the two
        ' figures use different element names. When neither Radio_P05_01_Si nor Radio_P05_01_No is
        ' checked, no caracteristicas element is written at all.
        If Radio_P05_01_Si.Checked Then
            If Radio_P05_01_Si_Si.Checked Then
                seccion_1 = True
                seccion_1_3 = True
                seccion_1_3_2 = True
                seccion_1_3_2_3 = True
                sr = New StreamReader(IdiomasUtilidades.Get_Stream_Recurso_Incrustado("DB_SU_seccion_1_figura_3_2" & IdiomasUtilidades.get_extension_del_idioma(CType(idiomaToInt(), IdiomasUtilidades.Idiomas))))
                texto = sr.ReadToEnd()
                TextoEnXML = TextoEnXML & "<DB_SU_caracteristicas_constructivas>" & IdiomasUtilidades.leer_arquivo_resx("DB_SU_caracteristicas_constructivas_01", CType(idiomaToInt(), IdiomasUtilidades.Idiomas), "Textos_xml_DB_SU", False) & "</DB_SU_caracteristicas_constructivas>"
                TextoEnXML = TextoEnXML & "<DB_SU_seccion_1_figura_3_2>" & texto & "</DB_SU_seccion_1_figura_3_2>"
            Else
                TextoEnXML = TextoEnXML & "<DB_SU_caracteristicas_constructivas> </DB_SU_caracteristicas_constructivas>"
            End If
        Else
            ' The No path mirrors the Si path one level down: only its inner Radio_P05_01_No_Si
            ' decides between text plus figure 3_2_b and an empty element.
            If Radio_P05_01_No.Checked Then
                If Radio_P05_01_No_Si.Checked Then
                    seccion_1 = True
                    seccion_1_3 = True
                    seccion_1_3_2 = True
                    seccion_1_3_2_3 = True
                    sr = New StreamReader(IdiomasUtilidades.Get_Stream_Recurso_Incrustado("DB_SU_seccion_1_figura_3_2_b" & IdiomasUtilidades.get_extension_del_idioma(CType(idiomaToInt(), IdiomasUtilidades.Idiomas))))
                    texto = sr.ReadToEnd()
                    TextoEnXML = TextoEnXML & "<DB_SU_caracteristicas_constructivas>" & IdiomasUtilidades.leer_arquivo_resx("DB_SU_caracteristicas_constructivas_02", CType(idiomaToInt(), IdiomasUtilidades.Idiomas), "Textos_xml_DB_SU", False) & "</DB_SU_caracteristicas_constructivas>"
                    TextoEnXML = TextoEnXML & "<DB_SU_seccion_1_figura_3_2_b>" & texto & "</DB_SU_seccion_1_figura_3_2_b>"
                Else
                    TextoEnXML = TextoEnXML & "<DB_SU_caracteristicas_constructivas> </DB_SU_caracteristicas_constructivas>"
                End If
            End If
        End If
        If Radio_P05_02_Si.Checked Then
            If Radio_P05_02_Si_Si.Checked Then
                seccion_1 = True
                seccion_1_3 = True
                seccion_1_3_2 = True
                seccion_1_3_2_4 = True
                sr = New StreamReader(IdiomasUtilidades.Get_Stream_Recurso_Incrustado("DB_SU_seccion_1_figura_3_3" & IdiomasUtilidades.get_extension_del_idioma(CType(idiomaToInt(), IdiomasUtilidades.Idiomas))))
                texto = sr.ReadToEnd()
                TextoEnXML = TextoEnXML & "<DB_SU_barrera_asientos>" & IdiomasUtilidades.leer_arquivo_resx("DB_SU_barrera_asientos", CType(idiomaToInt(), IdiomasUtilidades.Idiomas), "Textos_xml_DB_SU", False) & "</DB_SU_barrera_asientos>"
                TextoEnXML = TextoEnXML & "<DB_SU_seccion_1_figura_3_3>" & texto & "</DB_SU_seccion_1_figura_3_3>"
            Else
                TextoEnXML = TextoEnXML & "<DB_SU_barrera_asientos> </DB_SU_barrera_asientos>"
            End If
        Else
            TextoEnXML = TextoEnXML & "<DB_SU_barrera_asientos> </DB_SU_barrera_asientos>"
        End If
        ' Ckb_P06_01 gates four independent questions. Unchecked, all four elements are written
        ' empty so the element names match the checked path; checked, each Si answer adds its own
        ' text and raises 1.4.1, and each other answer leaves its element empty.
        If Ckb_P06_01.Checked Then
            If Radio_P06_01_Si.Checked Then
                seccion_1 = True
                seccion_1_4 = True
                seccion_1_4_1 = True
                TextoEnXML = TextoEnXML & "<DB_SU_escaleras_uso_restringido_01>" & IdiomasUtilidades.leer_arquivo_resx("DB_SU_escaleras_uso_restringido_01", CType(idiomaToInt(), IdiomasUtilidades.Idiomas), "Textos_xml_DB_SU", False) & "</DB_SU_escaleras_uso_restringido_01>"
            Else
                TextoEnXML = TextoEnXML & "<DB_SU_escaleras_uso_restringido_01> </DB_SU_escaleras_uso_restringido_01>"
            End If
            If Radio_P06_02_Si.Checked Then
                seccion_1 = True
                seccion_1_4 = True
                seccion_1_4_1 = True
                TextoEnXML = TextoEnXML & "<DB_SU_escaleras_uso_restringido_02>" & IdiomasUtilidades.leer_arquivo_resx("DB_SU_escaleras_uso_restringido_02", CType(idiomaToInt(), IdiomasUtilidades.Idiomas), "Textos_xml_DB_SU", False) & "</DB_SU_escaleras_uso_restringido_02>"
            Else
                TextoEnXML = TextoEnXML & "<DB_SU_escaleras_uso_restringido_02> </DB_SU_escaleras_uso_restringido_02>"
            End If
            ' Question 03 is the only one here that carries a figure; figure 4_1 is written after
            ' its text, and only when Radio_P06_03_Si is checked.
            If Radio_P06_03_Si.Checked Then
                seccion_1 = True
                seccion_1_4 = True
                seccion_1_4_1 = True
                TextoEnXML = TextoEnXML & "<DB_SU_escaleras_uso_restringido_03>" & IdiomasUtilidades.leer_arquivo_resx("DB_SU_escaleras_uso_restringido_03", CType(idiomaToInt(), IdiomasUtilidades.Idiomas), "Textos_xml_DB_SU", False) & "</DB_SU_escaleras_uso_restringido_03>"
                sr = New StreamReader(IdiomasUtilidades.Get_Stream_Recurso_Incrustado("DB_SU_seccion_1_figura_4_1" & IdiomasUtilidades.get_extension_del_idioma(CType(idiomaToInt(), IdiomasUtilidades.Idiomas))))
                texto = sr.ReadToEnd()
                TextoEnXML = TextoEnXML & "<DB_SU_seccion_1_figura_4_1>" & texto & "</DB_SU_seccion_1_figura_4_1>"
            Else
                TextoEnXML = TextoEnXML & "<DB_SU_escaleras_uso_restringido_03> </DB_SU_escaleras_uso_restringido_03>"
            End If
            If Radio_P06_04_Si.Checked Then
                seccion_1 = True
                seccion_1_4 = True
                seccion_1_4_1 = True
                TextoEnXML = TextoEnXML & "<DB_SU_escaleras_uso_restringido_04>" & IdiomasUtilidades.leer_arquivo_resx("DB_SU_escaleras_uso_restringido_04", CType(idiomaToInt(), IdiomasUtilidades.Idiomas), "Textos_xml_DB_SU", False) & "</DB_SU_escaleras_uso_restringido_04>"
            Else
                TextoEnXML = TextoEnXML & "<DB_SU_escaleras_uso_restringido_04> </DB_SU_escaleras_uso_restringido_04>"
            End If
        Else
            TextoEnXML = TextoEnXML & "<DB_SU_escaleras_uso_restringido_01> </DB_SU_escaleras_uso_restringido_01>"
            TextoEnXML = TextoEnXML & "<DB_SU_escaleras_uso_restringido_02> </DB_SU_escaleras_uso_restringido_02>"
            TextoEnXML = TextoEnXML & "<DB_SU_escaleras_uso_restringido_03> </DB_SU_escaleras_uso_restringido_03>"
            TextoEnXML = TextoEnXML & "<DB_SU_escaleras_uso_restringido_04> </DB_SU_escaleras_uso_restringido_04>"

        End If
        ' Declared outside the work-type Select so that it is still available to the element 04
        ' block further down. It is loaded whenever Ckb_P07_01 is checked and the work type is not
        ' OALT, even when the A or B answer is not Si; for OALT it stays an empty string, and the
        ' figura_4_2_02 element written later is then empty.
        Dim texto_figura_4_2 As String = ""
        ' With Ckb_P07_01 checked, elements 01 to 10 are each written once, filled or empty, in
        ' ascending order; unchecked, the Else branch writes all ten empty and no figure elements.
        If Ckb_P07_01.Checked Then
            ' The work type picks both the figure and the answer that counts. OALC, OPLT and PIST
            ' read figura_4_2_170 and look only at Radio_P07_01_A_Si. Every other type except OALT
            ' reads figura_4_2_185 and looks only at Radio_P07_01_B_Si. OALT always gets the
            ' placeholder and never raises a flag here.
            Select Case _tipo_de_obra ' Texto en funcion del tipo de obra.
                Case Enumerados.Tipo_de_obras.OALT
                    TextoEnXML = TextoEnXML & "<DB_SU_escaleras_uso_xeral_01> </DB_SU_escaleras_uso_xeral_01>"
                Case Enumerados.Tipo_de_obras.OALC, Enumerados.Tipo_de_obras.OPLT, Enumerados.Tipo_de_obras.PIST
                    sr = New StreamReader(IdiomasUtilidades.Get_Stream_Recurso_Incrustado("DB_SU_seccion_1_figura_4_2_170" & IdiomasUtilidades.get_extension_del_idioma(CType(idiomaToInt(), IdiomasUtilidades.Idiomas))))
                    texto_figura_4_2 = sr.ReadToEnd()
                    If Radio_P07_01_A_Si.Checked Then
                        seccion_1 = True
                        seccion_1_4 = True
                        seccion_1_4_2 = True
                        seccion_1_4_2_1 = True
                        TextoEnXML = TextoEnXML & "<DB_SU_escaleras_uso_xeral_01>" & IdiomasUtilidades.leer_arquivo_resx("DB_SU_escaleras_uso_xeral_01_A", CType(idiomaToInt(), IdiomasUtilidades.Idiomas), "Textos_xml_DB_SU", False) & "</DB_SU_escaleras_uso_xeral_01>"
                        TextoEnXML = TextoEnXML & "<DB_SU_seccion_1_figura_4_2_170>" & texto_figura_4_2 & "</DB_SU_seccion_1_figura_4_2_170>"
                    Else
                        TextoEnXML = TextoEnXML & "<DB_SU_escaleras_uso_xeral_01> </DB_SU_escaleras_uso_xeral_01>"
                    End If
                Case Else
                    sr = New StreamReader(IdiomasUtilidades.Get_Stream_Recurso_Incrustado("DB_SU_seccion_1_figura_4_2_185" & IdiomasUtilidades.get_extension_del_idioma(CType(idiomaToInt(), IdiomasUtilidades.Idiomas))))
                    texto_figura_4_2 = sr.ReadToEnd()
                    If Radio_P07_01_B_Si.Checked Then
                        seccion_1 = True
                        seccion_1_4 = True
                        seccion_1_4_2 = True
                        seccion_1_4_2_1 = True
                        TextoEnXML = TextoEnXML & "<DB_SU_escaleras_uso_xeral_01>" & IdiomasUtilidades.leer_arquivo_resx("DB_SU_escaleras_uso_xeral_01_B", CType(idiomaToInt(), IdiomasUtilidades.Idiomas), "Textos_xml_DB_SU", False) & "</DB_SU_escaleras_uso_xeral_01>"
                        TextoEnXML = TextoEnXML & "<DB_SU_seccion_1_figura_4_2_185>" & texto_figura_4_2 & "</DB_SU_seccion_1_figura_4_2_185>"
                    Else
                        TextoEnXML = TextoEnXML & "<DB_SU_escaleras_uso_xeral_01> </DB_SU_escaleras_uso_xeral_01>"
                    End If
            End Select
            If Radio_P07_03_Si.Checked Then
                If Radio_P07_03_Si_Si.Checked Then
                    seccion_1 = True
                    seccion_1_4 = True
                    seccion_1_4_2 = True
                    seccion_1_4_2_1 = True
                    TextoEnXML = TextoEnXML & "<DB_SU_escaleras_uso_xeral_02>" & IdiomasUtilidades.leer_arquivo_resx("DB_SU_escaleras_uso_xeral_02", CType(idiomaToInt(), IdiomasUtilidades.Idiomas), "Textos_xml_DB_SU", False) & "</DB_SU_escaleras_uso_xeral_02>"
                    sr = New StreamReader(IdiomasUtilidades.Get_Stream_Recurso_Incrustado("DB_SU_seccion_1_figura_4_3" & IdiomasUtilidades.get_extension_del_idioma(CType(idiomaToInt(), IdiomasUtilidades.Idiomas))))
                    texto = sr.ReadToEnd()
                    TextoEnXML = TextoEnXML & "<DB_SU_seccion_1_figura_4_3>" & texto & "</DB_SU_seccion_1_figura_4_3>"
                Else
                    TextoEnXML = TextoEnXML & "<DB_SU_escaleras_uso_xeral_02> </DB_SU_escaleras_uso_xeral_02>"
                End If
            Else
                TextoEnXML = TextoEnXML & "<DB_SU_escaleras_uso_xeral_02> </DB_SU_escaleras_uso_xeral_02>"
            End If
            If Radio_P07_02_No.Checked Then
                seccion_1 = True
                seccion_1_4 = True
                seccion_1_4_2 = True
                seccion_1_4_2_1 = True
                TextoEnXML = TextoEnXML & "<DB_SU_escaleras_uso_xeral_03>" & IdiomasUtilidades.leer_arquivo_resx("DB_SU_escaleras_uso_xeral_03", CType(idiomaToInt(), IdiomasUtilidades.Idiomas), "Textos_xml_DB_SU", False) & "</DB_SU_escaleras_uso_xeral_03>"
            Else
                TextoEnXML = TextoEnXML & "<DB_SU_escaleras_uso_xeral_03> </DB_SU_escaleras_uso_xeral_03>"
            End If
            If Radio_P07_04_Si.Checked Then
                seccion_1 = True
                seccion_1_4 = True
                seccion_1_4_2 = True
                seccion_1_4_2_2 = True
                TextoEnXML = TextoEnXML & "<DB_SU_escaleras_uso_xeral_04>" & IdiomasUtilidades.leer_arquivo_resx("DB_SU_escaleras_uso_xeral_04", CType(idiomaToInt(), IdiomasUtilidades.Idiomas), "Textos_xml_DB_SU", False) & "</DB_SU_escaleras_uso_xeral_04>"
                TextoEnXML = TextoEnXML & "<DB_SU_seccion_1_figura_4_2_02>" & texto_figura_4_2 & "</DB_SU_seccion_1_figura_4_2_02>"
            Else
                TextoEnXML = TextoEnXML & "<DB_SU_escaleras_uso_xeral_04> </DB_SU_escaleras_uso_xeral_04>"
            End If
            ' Questions P08_01, P08_03 and P08_02 fill elements 05, 06 and 07 in that order, so
            ' the element number follows position in the output, not question number; each one
            ' raises 1.4.2.2.
            If Radio_P08_01_Si.Checked Then
                seccion_1 = True
                seccion_1_4 = True
                seccion_1_4_2 = True
                seccion_1_4_2_2 = True
                TextoEnXML = TextoEnXML & "<DB_SU_escaleras_uso_xeral_05>" & IdiomasUtilidades.leer_arquivo_resx("DB_SU_escaleras_uso_xeral_05", CType(idiomaToInt(), IdiomasUtilidades.Idiomas), "Textos_xml_DB_SU", False) & "</DB_SU_escaleras_uso_xeral_05>"
            Else
                TextoEnXML = TextoEnXML & "<DB_SU_escaleras_uso_xeral_05> </DB_SU_escaleras_uso_xeral_05>"
            End If
            If Radio_P08_03_Si.Checked Then
                seccion_1 = True
                seccion_1_4 = True
                seccion_1_4_2 = True
                seccion_1_4_2_2 = True
                TextoEnXML = TextoEnXML & "<DB_SU_escaleras_uso_xeral_06>" & IdiomasUtilidades.leer_arquivo_resx("DB_SU_escaleras_uso_xeral_06", CType(idiomaToInt(), IdiomasUtilidades.Idiomas), "Textos_xml_DB_SU", False) & "</DB_SU_escaleras_uso_xeral_06>"
            Else
                TextoEnXML = TextoEnXML & "<DB_SU_escaleras_uso_xeral_06> </DB_SU_escaleras_uso_xeral_06>"
            End If
            If Radio_P08_02_Si.Checked Then
                seccion_1 = True
                seccion_1_4 = True
                seccion_1_4_2 = True
                seccion_1_4_2_2 = True
                TextoEnXML = TextoEnXML & "<DB_SU_escaleras_uso_xeral_07>" & IdiomasUtilidades.leer_arquivo_resx("DB_SU_escaleras_uso_xeral_07", CType(idiomaToInt(), IdiomasUtilidades.Idiomas), "Textos_xml_DB_SU", False) & "</DB_SU_escaleras_uso_xeral_07>"
            Else
                TextoEnXML = TextoEnXML & "<DB_SU_escaleras_uso_xeral_07> </DB_SU_escaleras_uso_xeral_07>"
            End If
            If Radio_P08_04_Si.Checked Then
                seccion_1 = True
                seccion_1_4 = True
                seccion_1_4_2 = True
                seccion_1_4_2_2 = True
                TextoEnXML = TextoEnXML & "<DB_SU_escaleras_uso_xeral_08>" & IdiomasUtilidades.leer_arquivo_resx("DB_SU_escaleras_uso_xeral_08", CType(idiomaToInt(), IdiomasUtilidades.Idiomas), "Textos_xml_DB_SU", False) & "</DB_SU_escaleras_uso_xeral_08>"
            Else
                TextoEnXML = TextoEnXML & "<DB_SU_escaleras_uso_xeral_08> </DB_SU_escaleras_uso_xeral_08>"
            End If
            ' Both P09 questions are nested Si/Si pairs that raise 1.4.2.3. Only the second adds a
            ' figure, 4_4, written after its text.
            If Radio_P09_01_Si.Checked Then
                If Radio_P09_01_Si_Si.Checked Then
                    seccion_1 = True
                    seccion_1_4 = True
                    seccion_1_4_2 = True
                    seccion_1_4_2_3 = True
                    TextoEnXML = TextoEnXML & "<DB_SU_escaleras_uso_xeral_09>" & IdiomasUtilidades.leer_arquivo_resx("DB_SU_escaleras_uso_xeral_09", CType(idiomaToInt(), IdiomasUtilidades.Idiomas), "Textos_xml_DB_SU", False) & "</DB_SU_escaleras_uso_xeral_09>"
                Else
                    TextoEnXML = TextoEnXML & "<DB_SU_escaleras_uso_xeral_09> </DB_SU_escaleras_uso_xeral_09>"
                End If
            Else
                TextoEnXML = TextoEnXML & "<DB_SU_escaleras_uso_xeral_09> </DB_SU_escaleras_uso_xeral_09>"
            End If
            If Radio_P09_02_Si.Checked Then
                If Radio_P09_02_Si_Si.Checked Then
                    seccion_1 = True
                    seccion_1_4 = True
                    seccion_1_4_2 = True
                    seccion_1_4_2_3 = True
                    TextoEnXML = TextoEnXML & "<DB_SU_escaleras_uso_xeral_10>" & IdiomasUtilidades.leer_arquivo_resx("DB_SU_escaleras_uso_xeral_10", CType(idiomaToInt(), IdiomasUtilidades.Idiomas), "Textos_xml_DB_SU", False) & "</DB_SU_escaleras_uso_xeral_10>"
                    sr = New StreamReader(IdiomasUtilidades.Get_Stream_Recurso_Incrustado("DB_SU_seccion_1_figura_4_4" & IdiomasUtilidades.get_extension_del_idioma(CType(idiomaToInt(), IdiomasUtilidades.Idiomas))))
                    texto = sr.ReadToEnd()
                    TextoEnXML = TextoEnXML & "<DB_SU_seccion_1_figura_4_4>" & texto & "</DB_SU_seccion_1_figura_4_4>"
                Else
                    TextoEnXML = TextoEnXML & "<DB_SU_escaleras_uso_xeral_10> </DB_SU_escaleras_uso_xeral_10>"
                End If
            Else
                TextoEnXML = TextoEnXML & "<DB_SU_escaleras_uso_xeral_10> </DB_SU_escaleras_uso_xeral_10>"
            End If
        Else
            TextoEnXML = TextoEnXML & "<DB_SU_escaleras_uso_xeral_01> </DB_SU_escaleras_uso_xeral_01>"
            TextoEnXML = TextoEnXML & "<DB_SU_escaleras_uso_xeral_02> </DB_SU_escaleras_uso_xeral_02>"
            TextoEnXML = TextoEnXML & "<DB_SU_escaleras_uso_xeral_03> </DB_SU_escaleras_uso_xeral_03>"
            TextoEnXML = TextoEnXML & "<DB_SU_escaleras_uso_xeral_04> </DB_SU_escaleras_uso_xeral_04>"
            TextoEnXML = TextoEnXML & "<DB_SU_escaleras_uso_xeral_05> </DB_SU_escaleras_uso_xeral_05>"
            TextoEnXML = TextoEnXML & "<DB_SU_escaleras_uso_xeral_06> </DB_SU_escaleras_uso_xeral_06>"
            TextoEnXML = TextoEnXML & "<DB_SU_escaleras_uso_xeral_07> </DB_SU_escaleras_uso_xeral_07>"
            TextoEnXML = TextoEnXML & "<DB_SU_escaleras_uso_xeral_08> </DB_SU_escaleras_uso_xeral_08>"
            TextoEnXML = TextoEnXML & "<DB_SU_escaleras_uso_xeral_09> </DB_SU_escaleras_uso_xeral_09>"
            TextoEnXML = TextoEnXML & "<DB_SU_escaleras_uso_xeral_10> </DB_SU_escaleras_uso_xeral_10>"
        End If
        ' Ramp flags form their own group: they control ramp titles written right after the ramp
        ' block and never raise a seccion_1_x flag, although every ramp answer that produces text
        ' also sets seccion_1.
        Dim seccion_rampas As Boolean = False
        Dim seccion_rampa_uso_general As Boolean = False
        Dim seccion_rampa_uso_general_pendiente As Boolean = False
        Dim seccion_rampa_tramos As Boolean = False
        Dim seccion_rampa_mesetas As Boolean = False
        Dim seccion_rampa_pasamanos As Boolean = False
        ' When Radio_P10_01_Si is not checked the whole ramp questionnaire is skipped and none of
        ' its body elements is written, not even empty; only the empty DB_SU_rampas element from
        ' the next block appears.
        If Radio_P10_01_Si.Checked Then
            If Ckb_P10_01.Checked Then
                ' The general-use introduction is written as soon as Ckb_P10_01 is checked, before
                ' any sub-answer is looked at, and it raises no flag by itself. So it can be
                ' present while no ramp title is.
                TextoEnXML = TextoEnXML & "<DB_SU_rampas_uso_general>" & IdiomasUtilidades.leer_arquivo_resx("DB_SU_rampas_uso_general", CType(idiomaToInt(), IdiomasUtilidades.Idiomas), "Textos_xml_DB_SU", False) & "</DB_SU_rampas_uso_general>"
                If Radio_P11_01_Si.Checked Then
                    seccion_1 = True
                    seccion_rampas = True
                    seccion_rampa_uso_general_pendiente = True
                    seccion_rampa_uso_general = True
                    TextoEnXML = TextoEnXML & "<DB_SU_rampas_pendiente_01>" & IdiomasUtilidades.leer_arquivo_resx("DB_SU_rampas_pendiente_01", CType(idiomaToInt(), IdiomasUtilidades.Idiomas), "Textos_xml_DB_SU", False) & "</DB_SU_rampas_pendiente_01>"
                Else
                    TextoEnXML = TextoEnXML & "<DB_SU_rampas_pendiente_01> </DB_SU_rampas_pendiente_01>"
                End If
                ' Radio_P12_01_Si controls both tramos_01 and tramos_02, each raising
                ' seccion_rampa_tramos; Radio_P12_02_Si controls tramos_03.
                If Radio_P12_01_Si.Checked Then
                    seccion_1 = True
                    seccion_rampas = True
                    seccion_rampa_tramos = True
                    seccion_rampa_uso_general = True
                    TextoEnXML = TextoEnXML & "<DB_SU_rampas_tramos_01>" & IdiomasUtilidades.leer_arquivo_resx("DB_SU_rampas_tramos_01", CType(idiomaToInt(), IdiomasUtilidades.Idiomas), "Textos_xml_DB_SU", False) & "</DB_SU_rampas_tramos_01>"
                Else
                    TextoEnXML = TextoEnXML & "<DB_SU_rampas_tramos_01> </DB_SU_rampas_tramos_01>"
                End If
                If Radio_P12_01_Si.Checked Then
                    seccion_rampas = True
                    seccion_1 = True
                    seccion_rampa_tramos = True
                    seccion_rampa_uso_general = True
                    TextoEnXML = TextoEnXML & "<DB_SU_rampas_tramos_02>" & IdiomasUtilidades.leer_arquivo_resx("DB_SU_rampas_tramos_02", CType(idiomaToInt(), IdiomasUtilidades.Idiomas), "Textos_xml_DB_SU", False) & "</DB_SU_rampas_tramos_02>"
                Else
                    TextoEnXML = TextoEnXML & "<DB_SU_rampas_tramos_02> </DB_SU_rampas_tramos_02>"
                End If
                If Radio_P12_02_Si.Checked Then
                    seccion_rampas = True
                    seccion_1 = True
                    seccion_rampa_tramos = True
                    seccion_rampa_uso_general = True
                    TextoEnXML = TextoEnXML & "<DB_SU_rampas_tramos_03>" & IdiomasUtilidades.leer_arquivo_resx("DB_SU_rampas_tramos_03", CType(idiomaToInt(), IdiomasUtilidades.Idiomas), "Textos_xml_DB_SU", False) & "</DB_SU_rampas_tramos_03>"
                Else
                    TextoEnXML = TextoEnXML & "<DB_SU_rampas_tramos_03> </DB_SU_rampas_tramos_03>"
                End If
                ' Landings: once Radio_P13_01_Si is checked, the three inner answers are tested
                ' independently and each one that is Si raises seccion_rampa_mesetas; otherwise
                ' all three elements are written empty.
                If Radio_P13_01_Si.Checked Then
                    If Radio_P13_01_Si_01_Si.Checked Then
                        seccion_rampas = True
                        seccion_1 = True
                        seccion_rampa_mesetas = True
                        seccion_rampa_uso_general = True
                        TextoEnXML = TextoEnXML & "<DB_SU_rampas_mesetas_01>" & IdiomasUtilidades.leer_arquivo_resx("DB_SU_rampas_mesetas_01", CType(idiomaToInt(), IdiomasUtilidades.Idiomas), "Textos_xml_DB_SU", False) & "</DB_SU_rampas_mesetas_01>"
                    Else
                        TextoEnXML = TextoEnXML & "<DB_SU_rampas_mesetas_01> </DB_SU_rampas_mesetas_01>"
                    End If
                    If Radio_P13_01_Si_02_Si.Checked Then
                        seccion_rampas = True
                        seccion_1 = True
                        seccion_rampa_mesetas = True
                        seccion_rampa_uso_general = True
                        TextoEnXML = TextoEnXML & "<DB_SU_rampas_mesetas_02>" & IdiomasUtilidades.leer_arquivo_resx("DB_SU_rampas_mesetas_02", CType(idiomaToInt(), IdiomasUtilidades.Idiomas), "Textos_xml_DB_SU", False) & "</DB_SU_rampas_mesetas_02>"
                    Else
                        TextoEnXML = TextoEnXML & "<DB_SU_rampas_mesetas_02> </DB_SU_rampas_mesetas_02>"
                    End If
                    If Radio_P13_01_Si_03_Si.Checked Then
                        seccion_rampas = True
                        seccion_1 = True
                        seccion_rampa_mesetas = True
                        seccion_rampa_uso_general = True
                        TextoEnXML = TextoEnXML & "<DB_SU_rampas_mesetas_03>" & IdiomasUtilidades.leer_arquivo_resx("DB_SU_rampas_mesetas_03", CType(idiomaToInt(), IdiomasUtilidades.Idiomas), "Textos_xml_DB_SU", False) & "</DB_SU_rampas_mesetas_03>"
                    Else
                        TextoEnXML = TextoEnXML & "<DB_SU_rampas_mesetas_03> </DB_SU_rampas_mesetas_03>"
                    End If
                Else
                    TextoEnXML = TextoEnXML & "<DB_SU_rampas_mesetas_01> </DB_SU_rampas_mesetas_01>"
                    TextoEnXML = TextoEnXML & "<DB_SU_rampas_mesetas_02> </DB_SU_rampas_mesetas_02>"
                    TextoEnXML = TextoEnXML & "<DB_SU_rampas_mesetas_03> </DB_SU_rampas_mesetas_03>"
                End If
                ' Handrails are three levels deep: the three inner answers count only when both
                ' Radio_P14_01_Si and Radio_P14_01_Si_01_Si are checked. A different answer at
                ' either outer level writes all three elements empty.
                If Radio_P14_01_Si.Checked Then
                    If Radio_P14_01_Si_01_Si.Checked Then
                        If Radio_P14_01_Si_01_Si_01_Si.Checked Then
                            seccion_rampas = True
                            seccion_1 = True
                            seccion_rampa_pasamanos = True
                            seccion_rampa_uso_general = True
                            TextoEnXML = TextoEnXML & "<DB_SU_rampas_pasamanos_01>" & IdiomasUtilidades.leer_arquivo_resx("DB_SU_rampas_pasamanos_01", CType(idiomaToInt(), IdiomasUtilidades.Idiomas), "Textos_xml_DB_SU", False) & "</DB_SU_rampas_pasamanos_01>"
                        Else
                            TextoEnXML = TextoEnXML & "<DB_SU_rampas_pasamanos_01> </DB_SU_rampas_pasamanos_01>"
                        End If
                        If Radio_P14_01_Si_01_Si_02_Si.Checked Then
                            seccion_rampas = True
                            seccion_1 = True
                            seccion_rampa_pasamanos = True
                            seccion_rampa_uso_general = True
                            TextoEnXML = TextoEnXML & "<DB_SU_rampas_pasamanos_02>" & IdiomasUtilidades.leer_arquivo_resx("DB_SU_rampas_pasamanos_02", CType(idiomaToInt(), IdiomasUtilidades.Idiomas), "Textos_xml_DB_SU", False) & "</DB_SU_rampas_pasamanos_02>"
                        Else
                            TextoEnXML = TextoEnXML & "<DB_SU_rampas_pasamanos_02> </DB_SU_rampas_pasamanos_02>"
                        End If
                        If Radio_P14_01_Si_01_Si_03_Si.Checked Then
                            seccion_rampas = True
                            seccion_1 = True
                            seccion_rampa_pasamanos = True
                            seccion_rampa_uso_general = True
                            TextoEnXML = TextoEnXML & "<DB_SU_rampas_pasamanos_03>" & IdiomasUtilidades.leer_arquivo_resx("DB_SU_rampas_pasamanos_03", CType(idiomaToInt(), IdiomasUtilidades.Idiomas), "Textos_xml_DB_SU", False) & "</DB_SU_rampas_pasamanos_03>"
                        Else
                            TextoEnXML = TextoEnXML & "<DB_SU_rampas_pasamanos_03> </DB_SU_rampas_pasamanos_03>"
                        End If
                    Else
                        TextoEnXML = TextoEnXML & "<DB_SU_rampas_pasamanos_01> </DB_SU_rampas_pasamanos_01>"
                        TextoEnXML = TextoEnXML & "<DB_SU_rampas_pasamanos_02> </DB_SU_rampas_pasamanos_02>"
                        TextoEnXML = TextoEnXML & "<DB_SU_rampas_pasamanos_03> </DB_SU_rampas_pasamanos_03>"
                    End If
                Else
                    TextoEnXML = TextoEnXML & "<DB_SU_rampas_pasamanos_01> </DB_SU_rampas_pasamanos_01>"
                    TextoEnXML = TextoEnXML & "<DB_SU_rampas_pasamanos_02> </DB_SU_rampas_pasamanos_02>"
                    TextoEnXML = TextoEnXML & "<DB_SU_rampas_pasamanos_03> </DB_SU_rampas_pasamanos_03>"
                End If
            Else
                TextoEnXML = TextoEnXML & "<DB_SU_rampas_uso_general> </DB_SU_rampas_uso_general>"
            End If
            ' Restricted-use ramps are tested whether or not Ckb_P10_01 is checked. They set
            ' seccion_rampas but not seccion_rampa_uso_general, so with only this box checked the
            ' output gets the DB_SU_rampas text followed by the five empty general-use title
            ' elements.
            If Ckb_P10_02.Checked Then
                seccion_rampas = True
                seccion_1 = True
                TextoEnXML = TextoEnXML & "<DB_SU_rampas_uso_restringido>" & IdiomasUtilidades.leer_arquivo_resx("DB_SU_rampas_uso_restringido", CType(idiomaToInt(), IdiomasUtilidades.Idiomas), "Textos_xml_DB_SU", False) & "</DB_SU_rampas_uso_restringido>"
            Else
                TextoEnXML = TextoEnXML & "<DB_SU_rampas_uso_restringido> </DB_SU_rampas_uso_restringido>"
            End If
        End If
        ' Ramp titles follow all ramp bodies. With seccion_rampa_uso_general True, each sub-title
        ' is written only when its own flag is set and is left out otherwise; with it False, all
        ' five title elements are written empty instead.
        If seccion_rampas Then
            TextoEnXML = TextoEnXML & "<DB_SU_rampas>" & IdiomasUtilidades.leer_arquivo_resx("DB_SU_rampas", CType(idiomaToInt(), IdiomasUtilidades.Idiomas), "Textos_xml_DB_SU", False) & "</DB_SU_rampas>"
            If seccion_rampa_uso_general Then
                TextoEnXML = TextoEnXML & "<Titulo_rampas_uso_general>" & IdiomasUtilidades.leer_arquivo_resx("Titulo_rampas_uso_general", CType(idiomaToInt(), IdiomasUtilidades.Idiomas), "Textos_xml_DB_SU", False) & "</Titulo_rampas_uso_general>"
                If seccion_rampa_uso_general_pendiente Then
                    TextoEnXML = TextoEnXML & "<Titulo_rampas_uso_general_pendiente>" & IdiomasUtilidades.leer_arquivo_resx("Titulo_rampas_uso_general_pendiente", CType(idiomaToInt(), IdiomasUtilidades.Idiomas), "Textos_xml_DB_SU", False) & "</Titulo_rampas_uso_general_pendiente>"
                End If
                If seccion_rampa_tramos Then
                    TextoEnXML = TextoEnXML & "<Titulo_rampas_tramos>" & IdiomasUtilidades.leer_arquivo_resx("Titulo_rampas_tramos", CType(idiomaToInt(), IdiomasUtilidades.Idiomas), "Textos_xml_DB_SU", False) & "</Titulo_rampas_tramos>"
                End If
                If seccion_rampa_mesetas Then
                    TextoEnXML = TextoEnXML & "<Titulo_rampas_mesetas>" & IdiomasUtilidades.leer_arquivo_resx("Titulo_rampas_mesetas", CType(idiomaToInt(), IdiomasUtilidades.Idiomas), "Textos_xml_DB_SU", False) & "</Titulo_rampas_mesetas>"
                End If
                If seccion_rampa_pasamanos Then
                    TextoEnXML = TextoEnXML & "<Titulo_rampas_pasamanos>" & IdiomasUtilidades.leer_arquivo_resx("Titulo_rampas_pasamanos", CType(idiomaToInt(), IdiomasUtilidades.Idiomas), "Textos_xml_DB_SU", False) & "</Titulo_rampas_pasamanos>"
                End If
            Else
                TextoEnXML = TextoEnXML & "<Titulo_rampas_uso_general_pendiente> </Titulo_rampas_uso_general_pendiente>"
                TextoEnXML = TextoEnXML & "<Titulo_rampas_tramos> </Titulo_rampas_tramos>"
                TextoEnXML = TextoEnXML & "<Titulo_rampas_mesetas> </Titulo_rampas_mesetas>"
                TextoEnXML = TextoEnXML & "<Titulo_rampas_pasamanos> </Titulo_rampas_pasamanos>"
                TextoEnXML = TextoEnXML & "<Titulo_rampas_uso_general> </Titulo_rampas_uso_general>"
            End If
        Else
            TextoEnXML = TextoEnXML & "<DB_SU_rampas> </DB_SU_rampas>"
        End If
        ' Stepped aisles: the introduction is written on Radio_P15_01_Si whatever the two inner
        ' answers are, while the title is filled only when at least one inner answer is Si. These
        ' answers raise seccion_1 but no numbered subsection flag, and when the outer answer is
        ' not Si only the empty introduction element is written.
        Dim seccion_pasillo_escalonado As Boolean = False
        If Radio_P15_01_Si.Checked Then
            TextoEnXML = TextoEnXML & "<DB_SU_pasillos_escalonados>" & IdiomasUtilidades.leer_arquivo_resx("DB_SU_pasillos_escalonados", CType(idiomaToInt(), IdiomasUtilidades.Idiomas), "Textos_xml_DB_SU", False) & "</DB_SU_pasillos_escalonados>"
            If Radio_P15_01_Si_01_Si.Checked Then
                seccion_pasillo_escalonado = True
                seccion_1 = True
                TextoEnXML = TextoEnXML & "<DB_SU_pasillos_escalonados_01>" & IdiomasUtilidades.leer_arquivo_resx("DB_SU_pasillos_escalonados_01", CType(idiomaToInt(), IdiomasUtilidades.Idiomas), "Textos_xml_DB_SU", False) & "</DB_SU_pasillos_escalonados_01>"
            Else
                TextoEnXML = TextoEnXML & "<DB_SU_pasillos_escalonados_01> </DB_SU_pasillos_escalonados_01>"
            End If
            If Radio_P15_01_Si_02_Si.Checked Then
                seccion_pasillo_escalonado = True
                seccion_1 = True
                TextoEnXML = TextoEnXML & "<DB_SU_pasillos_escalonados_02>" & IdiomasUtilidades.leer_arquivo_resx("DB_SU_pasillos_escalonados_02", CType(idiomaToInt(), IdiomasUtilidades.Idiomas), "Textos_xml_DB_SU", False) & "</DB_SU_pasillos_escalonados_02>"
            Else
                TextoEnXML = TextoEnXML & "<DB_SU_pasillos_escalonados_02> </DB_SU_pasillos_escalonados_02>"
            End If
            If seccion_pasillo_escalonado Then
                TextoEnXML = TextoEnXML & "<Titulo_pasillos_escalonados>" & IdiomasUtilidades.leer_arquivo_resx("Titulo_pasillos_escalonados", CType(idiomaToInt(), IdiomasUtilidades.Idiomas), "Textos_xml_DB_SU", False) & "</Titulo_pasillos_escalonados>"
            Else
                TextoEnXML = TextoEnXML & "<Titulo_pasillos_escalonados> </Titulo_pasillos_escalonados>"
            End If
        Else
            TextoEnXML = TextoEnXML & "<DB_SU_pasillos_escalonados> </DB_SU_pasillos_escalonados>"
        End If
        ' Fixed ladders: text and then figure 4_5 when Ckb_P16_01 and Radio_P16_01_Si are both
        ' checked; only seccion_1 is raised, so no numbered 1.x title is tied to this part.
        If Ckb_P16_01.Checked Then
            If Radio_P16_01_Si.Checked Then
                seccion_1 = True
                TextoEnXML = TextoEnXML & "<DB_SU_escalas_fijas>" & IdiomasUtilidades.leer_arquivo_resx("DB_SU_escalas_fijas", CType(idiomaToInt(), IdiomasUtilidades.Idiomas), "Textos_xml_DB_SU", False) & "</DB_SU_escalas_fijas>"
                sr = New StreamReader(IdiomasUtilidades.Get_Stream_Recurso_Incrustado("DB_SU_seccion_1_figura_4_5" & IdiomasUtilidades.get_extension_del_idioma(CType(idiomaToInt(), IdiomasUtilidades.Idiomas))))
                texto = sr.ReadToEnd()
                TextoEnXML = TextoEnXML & "<DB_SU_seccion_1_figura_4_5>" & texto & "</DB_SU_seccion_1_figura_4_5>"
            Else
                TextoEnXML = TextoEnXML & "<DB_SU_escalas_fijas> </DB_SU_escalas_fijas>"
            End If
        Else
            TextoEnXML = TextoEnXML & "<DB_SU_escalas_fijas> </DB_SU_escalas_fijas>"
        End If
        ' seccion_1_5_opcional decides whether the exterior glazing cleaning part and its titles
        ' are written at all; seccion_1_5 decides whether paragraph 01 uses key _01, which happens
        ' only when one of the two check boxes produced text.
        Dim seccion_1_5_opcional As Boolean = False
        Dim seccion_1_5 As Boolean = False
        ' The Si path has two outcomes. Si then Si writes 01_01 and 01_02 from the two check
        ' boxes, and if neither box is ticked both are empty and the section stays off. Si with
        ' any other inner answer writes both empty but still turns the section on, with
        ' seccion_1_5 explicitly False.
        If Radio_P17_01_Si.Checked Then
            If Radio_P17_01_Si_Si.Checked Then
                If Ckb_P17_01.Checked Then
                    seccion_1 = True
                    seccion_1_5_opcional = True
                    seccion_1_5 = True
                    TextoEnXML = TextoEnXML & "<DB_SU_limpieza_acristalamientos_exteriores_01_01>" & IdiomasUtilidades.leer_arquivo_resx("DB_SU_limpieza_acristalamientos_exteriores_01_01", CType(idiomaToInt(), IdiomasUtilidades.Idiomas), "Textos_xml_DB_SU", False) & "</DB_SU_limpieza_acristalamientos_exteriores_01_01>"
                Else
                    TextoEnXML = TextoEnXML & "<DB_SU_limpieza_acristalamientos_exteriores_01_01> </DB_SU_limpieza_acristalamientos_exteriores_01_01>"
                End If
                If Ckb_P17_02.Checked Then
                    seccion_1 = True
                    seccion_1_5_opcional = True
                    seccion_1_5 = True
                    TextoEnXML = TextoEnXML & "<DB_SU_limpieza_acristalamientos_exteriores_01_02>" & IdiomasUtilidades.leer_arquivo_resx("DB_SU_limpieza_acristalamientos_exteriores_01_02", CType(idiomaToInt(), IdiomasUtilidades.Idiomas), "Textos_xml_DB_SU", False) & "</DB_SU_limpieza_acristalamientos_exteriores_01_02>"
                Else
                    TextoEnXML = TextoEnXML & "<DB_SU_limpieza_acristalamientos_exteriores_01_02> </DB_SU_limpieza_acristalamientos_exteriores_01_02>"
                End If
            Else
                ' The section is turned on here even though no check box text exists, so the block
                ' after this chain writes the glazing titles and, because Radio_P17_01_Si is
                ' checked, uses key _05 for the 01 paragraph.
                seccion_1 = True
                seccion_1_5_opcional = True
                seccion_1_5 = False
                TextoEnXML = TextoEnXML & "<DB_SU_limpieza_acristalamientos_exteriores_01_01> </DB_SU_limpieza_acristalamientos_exteriores_01_01>"
                TextoEnXML = TextoEnXML & "<DB_SU_limpieza_acristalamientos_exteriores_01_02> </DB_SU_limpieza_acristalamientos_exteriores_01_02>"
            End If
        Else
            ' The No path is a chain: No_01_Si gives text 02; otherwise No_01_No_01_Si (text 03
            ' plus figure 5_1) and No_01_No_02_Si (text 04) are tested independently and may both
            ' apply. Elements from this path are written only when they apply, with no empty
            ' placeholders, and 01_01 and 01_02 are not written at all here.
            If Radio_P17_01_No_01_Si.Checked Then
                seccion_1 = True
                seccion_1_5_opcional = True
                TextoEnXML = TextoEnXML & "<DB_SU_limpieza_acristalamientos_exteriores_02>" & IdiomasUtilidades.leer_arquivo_resx("DB_SU_limpieza_acristalamientos_exteriores_02", CType(idiomaToInt(), IdiomasUtilidades.Idiomas), "Textos_xml_DB_SU", False) & "</DB_SU_limpieza_acristalamientos_exteriores_02>"
            Else
                If Radio_P17_01_No_01_No_01_Si.Checked Then
                    seccion_1 = True
                    seccion_1_5_opcional = True
                    TextoEnXML = TextoEnXML & "<DB_SU_limpieza_acristalamientos_exteriores_03>" & IdiomasUtilidades.leer_arquivo_resx("DB_SU_limpieza_acristalamientos_exteriores_03", CType(idiomaToInt(), IdiomasUtilidades.Idiomas), "Textos_xml_DB_SU", False) & "</DB_SU_limpieza_acristalamientos_exteriores_03>"
                    sr = New StreamReader(IdiomasUtilidades.Get_Stream_Recurso_Incrustado("DB_SU_seccion_1_figura_5_1" & IdiomasUtilidades.get_extension_del_idioma(CType(idiomaToInt(), IdiomasUtilidades.Idiomas))))
                    texto = sr.ReadToEnd()
                    TextoEnXML = TextoEnXML & "<DB_SU_seccion_1_figura_5_1>" & texto & "</DB_SU_seccion_1_figura_5_1>"
                End If
                If Radio_P17_01_No_01_No_02_Si.Checked Then
                    seccion_1 = True
                    seccion_1_5_opcional = True
                    TextoEnXML = TextoEnXML & "<DB_SU_limpieza_acristalamientos_exteriores_04>" & IdiomasUtilidades.leer_arquivo_resx("DB_SU_limpieza_acristalamientos_exteriores_04", CType(idiomaToInt(), IdiomasUtilidades.Idiomas), "Textos_xml_DB_SU", False) & "</DB_SU_limpieza_acristalamientos_exteriores_04>"
                End If
            End If
        End If
        ' Traced cases for the 01 paragraph: Si, Si_Si and Ckb_P17_01 ticked gives key _01; Si
        ' with another inner answer gives key _05 under the 01 element; any No path that produced
        ' text gives an empty 01 element; a path that produced nothing skips this whole block.
        If seccion_1_5_opcional Then
            TextoEnXML = TextoEnXML & "<DB_SU_limpieza_acristalamientos_exteriores>" & IdiomasUtilidades.leer_arquivo_resx("DB_SU_limpieza_acristalamientos_exteriores", CType(idiomaToInt(), IdiomasUtilidades.Idiomas), "Textos_xml_DB_SU", False) & "</DB_SU_limpieza_acristalamientos_exteriores>"
            TextoEnXML = TextoEnXML & "<Titulo_limpieza_acristalamientos_exteriores>" & IdiomasUtilidades.leer_arquivo_resx("Titulo_limpieza_acristalamientos_exteriores", CType(idiomaToInt(), IdiomasUtilidades.Idiomas), "Textos_xml_DB_SU", False) & "</Titulo_limpieza_acristalamientos_exteriores>"
            If seccion_1_5 Then
                TextoEnXML = TextoEnXML & "<DB_SU_limpieza_acristalamientos_exteriores_01>" & IdiomasUtilidades.leer_arquivo_resx("DB_SU_limpieza_acristalamientos_exteriores_01", CType(idiomaToInt(), IdiomasUtilidades.Idiomas), "Textos_xml_DB_SU", False) & "</DB_SU_limpieza_acristalamientos_exteriores_01>"
            Else
                ' Only reachable with seccion_1_5 False; here the answer chosen earlier decides
                ' between the alternative key _05 and an empty element, both under the same
                ' DB_SU_limpieza_acristalamientos_exteriores_01 name.
                If Radio_P17_01_Si.Checked Then
                    TextoEnXML = TextoEnXML & "<DB_SU_limpieza_acristalamientos_exteriores_01>" & IdiomasUtilidades.leer_arquivo_resx("DB_SU_limpieza_acristalamientos_exteriores_05", CType(idiomaToInt(), IdiomasUtilidades.Idiomas), "Textos_xml_DB_SU", False) & "</DB_SU_limpieza_acristalamientos_exteriores_01>"
                Else
                    TextoEnXML = TextoEnXML & "<DB_SU_limpieza_acristalamientos_exteriores_01> </DB_SU_limpieza_acristalamientos_exteriores_01>"
                End If
            End If
        End If
        ' Section titles come last and only for flags raised above. When seccion_1 is False no
        ' title element is written at all, not even empty, unlike the body elements, which mostly
        ' do get placeholders.
        If seccion_1 Then
            TextoEnXML = TextoEnXML & "<DB_SU_S1_titulo>" & IdiomasUtilidades.leer_arquivo_resx("DB_SU_S1_titulo", CType(idiomaToInt(), IdiomasUtilidades.Idiomas), "Textos_xml_DB_SU", False) & "</DB_SU_S1_titulo>"
            ' Titles 1.1 and 1.2 depend only on their own flags; the 1.3 and 1.4 trees below test
            ' each child only after its parent, in the same nesting used when the flags were
            ' raised.
            If seccion_1_1 Then
                TextoEnXML = TextoEnXML & "<DB_SU_S1_1_titulo>" & IdiomasUtilidades.leer_arquivo_resx("DB_SU_S1_1_titulo", CType(idiomaToInt(), IdiomasUtilidades.Idiomas), "Textos_xml_DB_SU", False) & "</DB_SU_S1_1_titulo>"
            End If
            If seccion_1_2 Then
                TextoEnXML = TextoEnXML & "<DB_SU_S1_2_titulo>" & IdiomasUtilidades.leer_arquivo_resx("DB_SU_S1_2_titulo", CType(idiomaToInt(), IdiomasUtilidades.Idiomas), "Textos_xml_DB_SU", False) & "</DB_SU_S1_2_titulo>"
            End If
            If seccion_1_3 Then
                TextoEnXML = TextoEnXML & "<DB_SU_S1_3_titulo>" & IdiomasUtilidades.leer_arquivo_resx("DB_SU_S1_3_titulo", CType(idiomaToInt(), IdiomasUtilidades.Idiomas), "Textos_xml_DB_SU", False) & "</DB_SU_S1_3_titulo>"
                If seccion_1_3_1 Then
                    TextoEnXML = TextoEnXML & "<DB_SU_S1_3_1_titulo>" & IdiomasUtilidades.leer_arquivo_resx("DB_SU_S1_3_1_titulo", CType(idiomaToInt(), IdiomasUtilidades.Idiomas), "Textos_xml_DB_SU", False) & "</DB_SU_S1_3_1_titulo>"
                End If
                If seccion_1_3_2 Then
                    TextoEnXML = TextoEnXML & "<DB_SU_S1_3_2_titulo>" & IdiomasUtilidades.leer_arquivo_resx("DB_SU_S1_3_2_titulo", CType(idiomaToInt(), IdiomasUtilidades.Idiomas), "Textos_xml_DB_SU", False) & "</DB_SU_S1_3_2_titulo>"
                    If seccion_1_3_2_1 Then
                        TextoEnXML = TextoEnXML & "<DB_SU_S1_3_2_1_titulo>" & IdiomasUtilidades.leer_arquivo_resx("DB_SU_S1_3_2_1_titulo", CType(idiomaToInt(), IdiomasUtilidades.Idiomas), "Textos_xml_DB_SU", False) & "</DB_SU_S1_3_2_1_titulo>"
                    End If
                    If seccion_1_3_2_2 Then
                        TextoEnXML = TextoEnXML & "<DB_SU_S1_3_2_2_titulo>" & IdiomasUtilidades.leer_arquivo_resx("DB_SU_S1_3_2_2_titulo", CType(idiomaToInt(), IdiomasUtilidades.Idiomas), "Textos_xml_DB_SU", False) & "</DB_SU_S1_3_2_2_titulo>"
                    End If
                    If seccion_1_3_2_3 Then
                        TextoEnXML = TextoEnXML & "<DB_SU_S1_3_2_3_titulo>" & IdiomasUtilidades.leer_arquivo_resx("DB_SU_S1_3_2_3_titulo", CType(idiomaToInt(), IdiomasUtilidades.Idiomas), "Textos_xml_DB_SU", False) & "</DB_SU_S1_3_2_3_titulo>"
                    End If
                    If seccion_1_3_2_4 Then
                        TextoEnXML = TextoEnXML & "<DB_SU_S1_3_2_4_titulo>" & IdiomasUtilidades.leer_arquivo_resx("DB_SU_S1_3_2_4_titulo", CType(idiomaToInt(), IdiomasUtilidades.Idiomas), "Textos_xml_DB_SU", False) & "</DB_SU_S1_3_2_4_titulo>"
                    End If
                End If
            End If
            ' Subsection 1.4 titles are written in the order 1.4, 1.4.1, 1.4.2 and then its three
            ' children, each only if its flag was raised by the stair blocks above.
            If seccion_1_4 Then
                TextoEnXML = TextoEnXML & "<DB_SU_S1_4_titulo>" & IdiomasUtilidades.leer_arquivo_resx("DB_SU_S1_4_titulo", CType(idiomaToInt(), IdiomasUtilidades.Idiomas), "Textos_xml_DB_SU", False) & "</DB_SU_S1_4_titulo>"
                If seccion_1_4_1 Then
                    TextoEnXML = TextoEnXML & "<DB_SU_S1_4_1_titulo>" & IdiomasUtilidades.leer_arquivo_resx("DB_SU_S1_4_1_titulo", CType(idiomaToInt(), IdiomasUtilidades.Idiomas), "Textos_xml_DB_SU", False) & "</DB_SU_S1_4_1_titulo>"
                End If
                If seccion_1_4_2 Then
                    TextoEnXML = TextoEnXML & "<DB_SU_S1_4_2_titulo>" & IdiomasUtilidades.leer_arquivo_resx("DB_SU_S1_4_2_titulo", CType(idiomaToInt(), IdiomasUtilidades.Idiomas), "Textos_xml_DB_SU", False) & "</DB_SU_S1_4_2_titulo>"
                    If seccion_1_4_2_1 Then
                        TextoEnXML = TextoEnXML & "<DB_SU_S1_4_2_1_titulo>" & IdiomasUtilidades.leer_arquivo_resx("DB_SU_S1_4_2_1_titulo", CType(idiomaToInt(), IdiomasUtilidades.Idiomas), "Textos_xml_DB_SU", False) & "</DB_SU_S1_4_2_1_titulo>"
                    End If
                    If seccion_1_4_2_2 Then
                        TextoEnXML = TextoEnXML & "<DB_SU_S1_4_2_2_titulo>" & IdiomasUtilidades.leer_arquivo_resx("DB_SU_S1_4_2_2_titulo", CType(idiomaToInt(), IdiomasUtilidades.Idiomas), "Textos_xml_DB_SU", False) & "</DB_SU_S1_4_2_2_titulo>"
                    End If
                    If seccion_1_4_2_3 Then
                        TextoEnXML = TextoEnXML & "<DB_SU_S1_4_2_3_titulo>" & IdiomasUtilidades.leer_arquivo_resx("DB_SU_S1_4_2_3_titulo", CType(idiomaToInt(), IdiomasUtilidades.Idiomas), "Textos_xml_DB_SU", False) & "</DB_SU_S1_4_2_3_titulo>"
                    End If
                End If
            End If
        End If
        ' The returned string is the concatenation in block order. Example: with every answer
        ' unset, each block takes its empty path, so the result contains only single-space
        ' placeholder elements and no titles or figures.
        Return TextoEnXML
    End Function
End Class
