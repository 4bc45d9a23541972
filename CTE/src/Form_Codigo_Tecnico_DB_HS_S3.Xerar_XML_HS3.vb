' Turns the HS3 questionnaire answers on the form into one string of sibling elements. Each
' element body is a localised text read by key from the Textos_xml_DB_HS3 resource, except for a
' few typed values and the output of helper methods. Xerar_XML_HS3 walks the question groups in a
' fixed order, reading radio buttons, checkboxes, text boxes, control visibility and the Paneles
' array, and appends one element per qualifying answer. Each group raises local section flags, and
' small block-local flags decide whether a group heading is appended after that group's items.
' Once all content is written, the section flags drive a final run of title elements, each nested
' title only under its parent flag.
Imports System.Xml
Imports Idiomas

Partial Public Class Form_Codigo_Tecnico_DB_HS_S3
    Inherits formulario_resx.form_resx

#Region "Xeración do XML"

#Region "Xerar_XML_HS3"

    ''' <summary>
    ''' Builds the HS3 section as a flat run of sibling XML elements with no root element. The
    ''' content elements come first and the title elements come last, so whatever reads this must
    ''' find elements by tag name, not by position. Each bln_db_hs_* flag marks a section number
    ''' that received at least one content element, and the flags are read only in the titles block
    ''' at the end.
    ''' </summary>
    Private Function Xerar_XML_HS3() As String
        ' Declared without an initializer, so as a local Boolean it already starts False, and it
        ' is set False again just before the water-treatment group. It only decides whether the
        ' 3.3.1.1.03 heading follows the treatment items, and the titles block never reads it.
        Dim bln_db_hs_03_01_01_01 As Boolean
        ' Holds the whole output. Every step appends to the end, so element order is exactly the
        ' order in which the steps below run, and nothing is ever inserted earlier in the text.
        Dim resultado As String
        ' Section flags read by the titles block at the end. The digits follow the section
        ' numbering, so _03_01_02 sits under _03_01, which sits under _03. Content steps set a
        ' flag together with all its ancestors, because the titles block tests the parent first
        ' and a child flag set alone would never produce its title.
        Dim bln_db_hs_02 = False
        Dim bln_db_hs_03 = False
        Dim bln_db_hs_03_01 = False
        Dim bln_db_hs_03_01_01 = False
        Dim bln_db_hs_03_01_02 = False
        Dim bln_db_hs_03_01_03 = False
        Dim bln_db_hs_03_01_04 = False
        Dim bln_db_hs_03_02 = False
        Dim bln_db_hs_03_02_01 = False
        Dim bln_db_hs_03_02_02 = False
        Dim bln_db_hs_03_02_03 = False
        Dim bln_db_hs_03_02_04 = False
        Dim bln_db_hs_03_02_05 = False
        Dim bln_db_hs_03_02_06 = False
        ' The 3.4 flags are set only inside the Paneles-gated blocks: when a helper returns a
        ' non-empty string, or when a P39 answer is Si.
        Dim bln_db_hs_04 = False
        Dim bln_db_hs_04_01 = False
        Dim bln_db_hs_04_02 = False
        Dim bln_db_hs_04_02_01 = False
        Dim bln_db_hs_04_02_02 = False
        Dim bln_db_hs_04_03 = False
        Dim bln_db_hs_04_04 = False
        ' Only the P41 answers set the 3.5 flags.
        Dim bln_db_hs_05 = False
        Dim bln_db_hs_05_01 = False
        Dim bln_db_hs_06 = False
        Dim bln_db_hs_06_01 = False
        Dim bln_db_hs_06_01_01 = False
        Dim bln_db_hs_06_01_02 = False
        Dim bln_db_hs_06_01_03 = False
        ' Only P48_01 Si sets this flag. The annex element from P49 sets no flag, so it never
        ' brings in a title.
        Dim bln_db_hs_07 = False

        ' The intro element is always written, whatever is answered, so the returned text is never
        ' empty. The & operator treats the unassigned resultado (Nothing) as an empty string, so
        ' this first append starts the text.
        resultado = resultado & "<texto_rtf>" &
                    funciones.funciones.pasar_texto_a_texto_xml_rtf(IdiomasUtilidades.leer_arquivo_resx("db_hs_seccion_03_texto_01", idiomaToInt(), "Textos_xml_DB_HS3", True)) &
                    "</texto_rtf>"

        ' 3.2.1.- Exixencias xenerais
        If Radio_P03_01_Si.Checked = True Then
            ' This is the only step that sets the 3.2 flag. The 3.2 title element comes near the
            ' end of the output, after all content, not next to this element.
            bln_db_hs_02 = True
            ' This text goes through pasar_texto_a_texto_xml_rtf before it is wrapped. Most other
            ' resource texts in this method are inserted as read.
            resultado = resultado & "<db_hs_s3_2_1>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(
                        IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_2_1", idiomaToInt(), "Textos_xml_DB_HS3", True)) &
                        "</db_hs_s3_2_1>"
        End If

        ' 3.3.1.1.- Provisión de auga fría
        If Radio_P04_01_Si.Checked Then

            ' The two cold-water checkboxes are read only when P04_01 is Si. Under any other
            ' P04_01 answer, a ticked box adds nothing and sets no flag.
            If Ckb_P04_01.Checked Then
                bln_db_hs_03 = True
                bln_db_hs_03_01 = True
                bln_db_hs_03_01_01 = True


                resultado = resultado & "<db_hs_s3_3_1_1_01>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_1_1_01", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_1_1_01>"
            End If

            ' Tested independently of the first box, so both elements can appear, always 01 before
            ' 02. Setting the flags again has no further effect.
            If Ckb_P04_02.Checked Then
                bln_db_hs_03 = True
                bln_db_hs_03_01 = True
                bln_db_hs_03_01_01 = True

                resultado = resultado & "<db_hs_s3_3_1_1_02>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_1_1_02", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_1_1_02>"
            End If
        End If

        ' 3.3.1.1.3.- Sistemas de tratamento de auga
        bln_db_hs_03_01_01_01 = False
        ' The three treatment radios are tested one by one. Any combination of them can add
        ' elements, always in the fixed order 03_01, 03_02, 03_03.
        If Radio_P05_01_Si.Checked Then
            bln_db_hs_03 = True
            bln_db_hs_03_01 = True
            bln_db_hs_03_01_01 = True
            ' Unlike the section flags, this one only decides the group heading written after the
            ' treatment items.
            bln_db_hs_03_01_01_01 = True

            resultado = resultado & "<db_hs_s3_3_1_1_03_01>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_1_1_03_01", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_1_1_03_01>"
        End If
        If Radio_P05_02_Si.Checked Then
            bln_db_hs_03 = True
            bln_db_hs_03_01 = True
            bln_db_hs_03_01_01 = True
            bln_db_hs_03_01_01_01 = True

            resultado = resultado & "<db_hs_s3_3_1_1_03_02>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_1_1_03_02", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_1_1_03_02>"
        End If
        If Radio_P05_03_Si.Checked Then
            bln_db_hs_03 = True
            bln_db_hs_03_01 = True
            bln_db_hs_03_01_01 = True
            bln_db_hs_03_01_01_01 = True

            resultado = resultado & "<db_hs_s3_3_1_1_03_03>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_1_1_03_03", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_1_1_03_03>"
        End If
        ' The group heading element is appended after its items, and only when at least one of
        ' P05_01..P05_03 was Si. With none of them, neither items nor heading appear.
        If bln_db_hs_03_01_01_01 Then
            ' Example: Si for P05_02 alone writes 03_02 and then this 03 heading. Si for P05_01
            ' and P05_03 writes 03_01, 03_03 and then 03.
            resultado = resultado & "<db_hs_s3_3_1_1_03>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_1_1_03", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_1_1_03>"
        End If

        ' 3.3.1.1.4.- Aparatos de contaxe
        If Radio_P05_04_Si.Checked And Radio_P05_04_Si_01_Si.Checked Then
            ' Both radios are read, and the 06 element needs P05_04 Si together with its follow-up
            ' Si. Si with any other follow-up adds nothing and sets no flag.
            bln_db_hs_03 = True
            bln_db_hs_03_01 = True
            bln_db_hs_03_01_01 = True

            resultado = resultado & "<db_hs_s3_3_1_1_06>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_1_1_06", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_1_1_06>"
        End If

        ' 3.3.1.1.5.- Característica das redes de distribución interiores
        '3.3.1.1.5.1-protección anti retorno
        If Ckb_P06_01.Checked Then
            ' Local to this block. It is True only when one of the three back-flow options was
            ' ticked, and only then is the 07 heading written after them.
            Dim bln_db_hs_03_01_01_07_09_11 As Boolean = False
            ' The three option boxes give the 08, 09 and 11 elements in box order. The 10 element
            ' can only follow 09. With only the outer Ckb_P06_01 ticked, nothing is written for
            ' this group, not even the 07 heading.
            If Ckb_P06_01_01.Checked Then
                bln_db_hs_03 = True
                bln_db_hs_03_01 = True
                bln_db_hs_03_01_01 = True
                bln_db_hs_03_01_01_07_09_11 = True
                resultado = resultado & "<db_hs_s3_3_1_1_08>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_1_1_08", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_1_1_08>"
            End If
            If Ckb_P06_01_02.Checked Then
                bln_db_hs_03 = True
                bln_db_hs_03_01 = True
                bln_db_hs_03_01_01 = True
                bln_db_hs_03_01_01_07_09_11 = True
                resultado = resultado & "<db_hs_s3_3_1_1_09>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_1_1_09", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_1_1_09>"
                ' P06_01 Si adds the 10 element only when option 02 is ticked, and it always
                ' follows the 09 element.
                If Radio_P06_01_Si.Checked Then
                    ' The 10 element sets no flag itself. It relies on the enclosing option-02
                    ' branch having already set the section flags and the block flag.
                    resultado = resultado & "<db_hs_s3_3_1_1_10>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_1_1_10", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_1_1_10>"
                End If
            End If
            If Ckb_P06_01_03.Checked Then
                bln_db_hs_03 = True
                bln_db_hs_03_01 = True
                bln_db_hs_03_01_01 = True
                bln_db_hs_03_01_01_07_09_11 = True
                resultado = resultado & "<db_hs_s3_3_1_1_11>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_1_1_11", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_1_1_11>"
            End If
            If bln_db_hs_03_01_01_07_09_11 Then
                ' Example: only option 01 ticked gives 08 and then this 07 heading. Options 02 and
                ' 03 with P06_01 Si give 09, 10, 11 and then 07.
                resultado = resultado & "<db_hs_s3_3_1_1_07>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_1_1_07", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_1_1_07>"
            End If
        End If

        ' Trampilla percorrible para inspección ou gatera para revisión.
        If Ckb_P06_02.Checked Then
            ' Local to this block. It is True only when one of the three inspection-access options
            ' was ticked, and only then is the 12 heading written after them.
            Dim bln_db_hs_03_01_01_13_14_16 As Boolean = False
            ' Same layout as the back-flow group: options 01, 02 and 03 give 13, 14 and 16, 15 can
            ' only follow 14, and the 12 heading comes last.
            If Ckb_P06_02_01.Checked Then
                bln_db_hs_03 = True
                bln_db_hs_03_01 = True
                bln_db_hs_03_01_01 = True
                bln_db_hs_03_01_01_13_14_16 = True
                resultado = resultado & "<db_hs_s3_3_1_1_13>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_1_1_13", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_1_1_13>"
            End If
            If Ckb_P06_02_02.Checked Then
                bln_db_hs_03 = True
                bln_db_hs_03_01 = True
                bln_db_hs_03_01_01 = True
                bln_db_hs_03_01_01_13_14_16 = True
                resultado = resultado & "<db_hs_s3_3_1_1_14>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_1_1_14", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_1_1_14>"
                ' P06_02 Si adds the 15 element only when option 02 is ticked, and it always
                ' follows the 14 element.
                If Radio_P06_02_Si.Checked Then
                    ' Like the 10 element in the back-flow group, the 15 element sets no flag of
                    ' its own.
                    resultado = resultado & "<db_hs_s3_3_1_1_15>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_1_1_15", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_1_1_15>"
                End If
            End If
            If Ckb_P06_02_03.Checked Then
                bln_db_hs_03 = True
                bln_db_hs_03_01 = True
                bln_db_hs_03_01_01 = True
                bln_db_hs_03_01_01_13_14_16 = True
                resultado = resultado & "<db_hs_s3_3_1_1_16>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_1_1_16", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_1_1_16>"
            End If
            If bln_db_hs_03_01_01_13_14_16 Then
                ' Example: only option 03 ticked gives 16 and then this 12 heading.
                resultado = resultado & "<db_hs_s3_3_1_1_12>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_1_1_12", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_1_1_12>"
            End If
        End If

        ' Posibilidade de esvaio por completo da instalación de subministro de auga
        If Radio_P06_03_Si.Checked Then
            bln_db_hs_03 = True
            bln_db_hs_03_01 = True
            bln_db_hs_03_01_01 = True

            resultado = resultado & "<db_hs_s3_3_1_1_17>" & _
                            IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_1_1_17", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_1_1_17>"
        ElseIf Radio_P06_03_No.Checked Then
            bln_db_hs_03 = True
            bln_db_hs_03_01 = True
            bln_db_hs_03_01_01 = True

            resultado = resultado & "<db_hs_s3_3_1_1_18>" & _
                            IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_1_1_18", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_1_1_18>"
        End If

        ' 3.3.1.1.6.- Establecementos sanitarios ou/e edificios oficiais
        If Radio_P06_04_Si.Checked Then
            ' All P07 answers count only when P06_04 is Si.
            If Radio_P07_01_Si.Checked Then
                ' The radios from P07_01 to P07_04 are each tested on their own and add 19 to 22
                ' in that order. Any mix of them can appear.
                bln_db_hs_03 = True
                bln_db_hs_03_01 = True
                bln_db_hs_03_01_01 = True

                resultado = resultado & "<db_hs_s3_3_1_1_19>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_1_1_19", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_1_1_19>"
            End If
            If Radio_P07_02_Si.Checked Then
                bln_db_hs_03 = True
                bln_db_hs_03_01 = True
                bln_db_hs_03_01_01 = True

                resultado = resultado & "<db_hs_s3_3_1_1_20>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_1_1_20", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_1_1_20>"
            End If
            If Radio_P07_03_Si.Checked Then
                bln_db_hs_03 = True
                bln_db_hs_03_01 = True
                bln_db_hs_03_01_01 = True

                resultado = resultado & "<db_hs_s3_3_1_1_21>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_1_1_21", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_1_1_21>"
            End If
            If Radio_P07_04_Si.Checked Then
                bln_db_hs_03 = True
                bln_db_hs_03_01 = True
                bln_db_hs_03_01_01 = True

                resultado = resultado & "<db_hs_s3_3_1_1_22>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_1_1_22", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_1_1_22>"
            End If
            ' Si adds the 23 text only when its follow-up is also Si. No adds the 24 text. Si with
            ' any other follow-up adds nothing.
            If Radio_P07_05_Si.Checked And Radio_P07_05_Si_01_Si.Checked Then
                bln_db_hs_03 = True
                bln_db_hs_03_01 = True
                bln_db_hs_03_01_01 = True

                resultado = resultado & "<db_hs_s3_3_1_1_23>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_1_1_23", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_1_1_23>"
            ElseIf Radio_P07_05_No.Checked Then
                bln_db_hs_03 = True
                bln_db_hs_03_01 = True
                bln_db_hs_03_01_01 = True

                resultado = resultado & "<db_hs_s3_3_1_1_24>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_1_1_24", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_1_1_24>"
            End If
        End If

        ' 3.3.1.1.7.- Outros sistemas de aproveitamento de auga
        If Radio_P08_01_Si.Checked Then
            ' P08_01 and P08_02 are independent, so 25 and 26 can both appear, in that order.
            bln_db_hs_03 = True
            bln_db_hs_03_01 = True
            bln_db_hs_03_01_01 = True

            resultado = resultado & "<db_hs_s3_3_1_1_25>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_1_1_25", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_1_1_25>"
        End If
        If Radio_P08_02_Si.Checked Then
            bln_db_hs_03 = True
            bln_db_hs_03_01 = True
            bln_db_hs_03_01_01 = True

            resultado = resultado & "<db_hs_s3_3_1_1_26>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_1_1_26", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_1_1_26>"
            ' The 27 element needs P08_02 Si and its follow-up Si, and it always comes right after
            ' 26. It sets no flag, relying on the flags the enclosing branch already set.
            If Radio_P08_02_Si_01_Si.Checked Then resultado = resultado & "<db_hs_s3_3_1_1_27>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_1_1_27", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_1_1_27>"
        End If

        ' 3.3.1.2.- Provisión de auga acumulada
        If Radio_P09_01_Si.Checked Then
            ' Set by ticking any tank type on its own, before any sub-answer is checked. The
            ' 3.3.1.2.02 heading below therefore appears whenever at least one type box is ticked.
            Dim bln_db_hs_03_01_02_02 As Boolean = False
            bln_db_hs_03 = True
            bln_db_hs_03_01 = True
            bln_db_hs_03_01_02 = True

            resultado = resultado & "<db_hs_s3_3_1_2_01>" & _
                                    IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_1_2_01", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_1_2_01>"
            ' Tipos de depósitos
            If Ckb_P09_01.Checked Then
                ' Cubertos: P10_01 e P10_02
                Dim bln_db_hs_03_02_02_01 As Boolean = False
                ' Ticking the covered-tank box writes its element even when none of the P10
                ' sub-answers is Si.
                bln_db_hs_03_01_02_02 = True
                ' Output for covered tanks runs 02_01, then any of 02_01_01_01 and 02_01_01_02,
                ' then the 02_01_01 heading if either sub-answer qualified.
                resultado = resultado & "<db_hs_s3_3_1_2_02_01>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_1_2_02_01", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_1_2_02_01>"

                ' Each covered-tank sub-answer needs its own Si together with its follow-up Si.
                ' These steps set only the block flag, because the section flags were already set
                ' at the start of this branch.
                If Radio_P10_01_Si.Checked And Radio_P10_01_Si_01_Si.Checked Then
                    bln_db_hs_03_02_02_01 = True
                    resultado = resultado & "<db_hs_s3_3_1_2_02_01_01_01>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_1_2_02_01_01_01", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_1_2_02_01_01_01>"
                End If
                If Radio_P10_02_Si.Checked And Radio_P10_02_Si_01_Si.Checked Then
                    bln_db_hs_03_02_02_01 = True
                    resultado = resultado & "<db_hs_s3_3_1_2_02_01_01_02>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_1_2_02_01_01_02", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_1_2_02_01_01_02>"
                End If
                ' The heading reads a flag declared inside the covered-tank block, so answers from
                ' the pressurized or atmospheric blocks cannot bring it in.
                If bln_db_hs_03_02_02_01 Then
                    resultado = resultado & "<db_hs_s3_3_1_2_02_01_01>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_1_2_02_01_01", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_1_2_02_01_01>"
                End If
            End If
            If Ckb_P09_02.Checked Then
                ' Presurizados: P11_01, P11_02, P12_01
                Dim bln_db_hs_03_02_02_02_01 As Boolean = False
                ' Ticking the pressurized-tank box writes its element even when none of the
                ' P11/P12 sub-answers is Si.
                bln_db_hs_03_01_02_02 = True
                resultado = resultado & "<db_hs_s3_3_1_2_02_02>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_1_2_02_02", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_1_2_02_02>"

                ' For pressurized tanks, P11_01 gives 01_01, P11_02's three follow-ups give 01_02
                ' to 01_04, and P12_01's two follow-ups give 01_05 and 01_06.
                If Radio_P11_01_Si.Checked And Radio_P11_01_Si_01_Si.Checked Then
                    bln_db_hs_03_02_02_02_01 = True
                    resultado = resultado & "<db_hs_s3_3_1_2_02_02_01_01>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_1_2_02_02_01_01", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_1_2_02_02_01_01>"
                End If
                ' The P12_01 answers sit inside the P11_02 Si branch, so they add nothing unless
                ' P11_02 is answered Si.
                If Radio_P11_02_Si.Checked Then
                    If Radio_P11_02_Si_01_Si.Checked Then
                        bln_db_hs_03_02_02_02_01 = True
                        resultado = resultado & "<db_hs_s3_3_1_2_02_02_01_02>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_1_2_02_02_01_02", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_1_2_02_02_01_02>"
                    End If
                    If Radio_P11_02_Si_02_Si.Checked Then
                        bln_db_hs_03_02_02_02_01 = True
                        resultado = resultado & "<db_hs_s3_3_1_2_02_02_01_03>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_1_2_02_02_01_03", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_1_2_02_02_01_03>"
                    End If
                    If Radio_P11_02_Si_03_Si.Checked Then
                        bln_db_hs_03_02_02_02_01 = True
                        resultado = resultado & "<db_hs_s3_3_1_2_02_02_01_04>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_1_2_02_02_01_04", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_1_2_02_02_01_04>"
                    End If
                    ' P12_01 is nested under P11_02 Si but does not depend on P11_02's own
                    ' follow-ups, so 01_05 or 01_06 can appear without any of 01_02 to 01_04.
                    If Radio_P12_01_Si.Checked Then
                        If Radio_P12_01_Si_01_Si.Checked Then
                            bln_db_hs_03_02_02_02_01 = True
                            resultado = resultado & "<db_hs_s3_3_1_2_02_02_01_05>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_1_2_02_02_01_05", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_1_2_02_02_01_05>"
                        End If
                        If Radio_P12_01_Si_02_Si.Checked Then
                            bln_db_hs_03_02_02_02_01 = True
                            resultado = resultado & "<db_hs_s3_3_1_2_02_02_01_06>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_1_2_02_02_01_06", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_1_2_02_02_01_06>"
                        End If
                    End If
                End If
                ' Example: P11_01 Si with follow-up Si and P11_02 No writes 02_02, 02_02_01_01 and
                ' then this 02_02_01 heading.
                If bln_db_hs_03_02_02_02_01 Then
                    resultado = resultado & "<db_hs_s3_3_1_2_02_02_01>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_1_2_02_02_01", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_1_2_02_02_01>"
                End If
            End If
            If Ckb_P09_03.Checked Then
                ' Atmosféricos: P13_01, P13_02, P14_01
                Dim bln_db_hs_03_02_02_03_01 As Boolean = False
                ' Ticking the atmospheric-tank box writes its element even when none of the
                ' P13/P14 sub-answers is Si.
                bln_db_hs_03_01_02_02 = True
                resultado = resultado & "<db_hs_s3_3_1_2_02_03>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_1_2_02_03", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_1_2_02_03>"

                ' Unlike the other sub-answers in this method, this one needs the follow-up radio
                ' ending in No, so P13_01 Si with follow-up Si adds nothing here.
                If Radio_P13_01_Si.Checked And Radio_P13_01_Si_01_No.Checked Then
                    bln_db_hs_03_02_02_03_01 = True
                    resultado = resultado & "<db_hs_s3_3_1_2_02_03_01_01>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_1_2_02_03_01_01", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_1_2_02_03_01_01>"
                End If
                ' The P14_01 answers sit inside the P13_02 Si branch, so they add nothing unless
                ' P13_02 is answered Si.
                If Radio_P13_02_Si.Checked Then
                    If Radio_P13_02_Si_01_Si.Checked Then
                        bln_db_hs_03_02_02_03_01 = True
                        ' The tag belongs to the atmospheric block, but the body is read with the
                        ' pressurized-tank key 02_02_01_02. The same holds for the next four
                        ' elements, so each one carries the same text as its pressurized
                        ' counterpart.
                        resultado = resultado & "<db_hs_s3_3_1_2_02_03_01_02>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_1_2_02_02_01_02", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_1_2_02_03_01_02>"
                    End If
                    If Radio_P13_02_Si_02_Si.Checked Then
                        bln_db_hs_03_02_02_03_01 = True
                        resultado = resultado & "<db_hs_s3_3_1_2_02_03_01_03>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_1_2_02_02_01_03", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_1_2_02_03_01_03>"
                    End If
                    If Radio_P13_02_Si_03_Si.Checked Then
                        bln_db_hs_03_02_02_03_01 = True
                        resultado = resultado & "<db_hs_s3_3_1_2_02_03_01_04>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_1_2_02_02_01_04", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_1_2_02_03_01_04>"
                    End If
                    If Radio_P14_01_Si.Checked Then
                        If Radio_P14_01_Si_01_Si.Checked Then
                            bln_db_hs_03_02_02_03_01 = True
                            resultado = resultado & "<db_hs_s3_3_1_2_02_03_01_05>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_1_2_02_02_01_05", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_1_2_02_03_01_05>"
                        End If
                        If Radio_P14_01_Si_02_Si.Checked Then
                            bln_db_hs_03_02_02_03_01 = True
                            resultado = resultado & "<db_hs_s3_3_1_2_02_03_01_06>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_1_2_02_02_01_06", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_1_2_02_03_01_06>"
                        End If
                    End If
                End If
                If bln_db_hs_03_02_02_03_01 Then
                    resultado = resultado & "<db_hs_s3_3_1_2_02_03_01>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_1_2_02_03_01", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_1_2_02_03_01>"
                End If

            End If
            ' This heading comes after every tank-type element. Example: ticking only Ckb_P09_03
            ' with no qualifying sub-answer gives 3_1_2_01, 3_1_2_02_03 and then this 3_1_2_02.
            If bln_db_hs_03_01_02_02 Then
                resultado = resultado & "<db_hs_s3_3_1_2_02>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_1_2_02", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_1_2_02>"
            End If
        End If
        '3.3.1.3.- Características do sistema de bombeo e impulsión de auga acumulada fría
        If Radio_P15_01_Si.Checked Then
            ' Set by each of the three pump-type boxes, so the shared 3.3.1.3.02 heading appears
            ' when any pump type is ticked.
            Dim bln_db_hs_03_03_01_02_03_06 As Boolean = False
            bln_db_hs_03 = True
            bln_db_hs_03_01 = True
            bln_db_hs_03_01_03 = True

            ' The 01 element leads the pump group whenever P15_01 is Si. With no pump type ticked,
            ' it is the only element the group writes.
            resultado = resultado & "<db_hs_s3_3_1_3_01>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_1_3_01", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_1_3_01>"

            '3.3.1.3.2.1.- Bombas non Sumerxidas (Montadas na Superficie)
            If Ckb_P15_01.Checked Then
                ' Local to the surface-pump block. It controls only that block's 02_01_01 heading.
                Dim bln_db_hs_03_01_01_01_04_09 As Boolean = False
                ' Marks the shared pump heading before any P16 answer is read, so ticking the
                ' surface-pump box is enough to bring that heading in.
                bln_db_hs_03_03_01_02_03_06 = True
                resultado = resultado & "<db_hs_s3_3_1_3_02_01>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_1_3_02_01", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_1_3_02_01>"

                '--- P16_01
                If Radio_P16_01_Si.Checked Then
                    ' P16_01 needs only Si, while P16_02 and P16_03 also need their follow-up Si.
                    ' The three give 01_01, 01_02 and 01_03 in that order.
                    bln_db_hs_03_01_01_01_04_09 = True
                    resultado = resultado & "<db_hs_s3_3_1_3_02_01_01_01>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_1_3_02_01_01_01", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_1_3_02_01_01_01>"
                End If
                '--- P16_02, P16_02_01
                If Radio_P16_02_Si.Checked And Radio_P16_02_Si_01_Si.Checked Then
                    bln_db_hs_03_01_01_01_04_09 = True
                    resultado = resultado & "<db_hs_s3_3_1_3_02_01_01_02>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_1_3_02_01_01_02", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_1_3_02_01_01_02>"
                End If
                '--- P16_03, P16_03_01
                If Radio_P16_03_Si.Checked And Radio_P16_03_Si_01_Si.Checked Then
                    bln_db_hs_03_01_01_01_04_09 = True
                    resultado = resultado & "<db_hs_s3_3_1_3_02_01_01_03>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_1_3_02_01_01_03", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_1_3_02_01_01_03>"
                End If

                If bln_db_hs_03_01_01_01_04_09 Then
                    resultado = resultado & "<db_hs_s3_3_1_3_02_01_01>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_1_3_02_01_01", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_1_3_02_01_01>"
                End If

            End If
            '3.3.1.3.2.2.- Bombas Sumerxidas
            If Ckb_P15_02.Checked Then
                ' Local to the submerged-pump block. It controls only that block's 02_02_01
                ' heading.
                Dim bln_db_hs_03_01_03_01_03 As Boolean = False
                bln_db_hs_03_03_01_02_03_06 = True
                resultado = resultado & "<db_hs_s3_3_1_3_02_02>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_1_3_02_02", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_1_3_02_02>"
                '--- P17_01
                If Radio_P17_01_Si.Checked And Radio_P17_01_Si_01_Si.Checked Then
                    ' P17_01's follow-ups are read only together with P17_01 Si, and either one
                    ' also sets the block flag.
                    bln_db_hs_03_01_03_01_03 = True
                    resultado = resultado & "<db_hs_s3_3_1_3_02_02_01_01>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_1_3_02_02_01_01", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_1_3_02_02_01_01>"
                End If
                ' Each follow-up of P17_01 is tested on its own, so both elements can appear.
                ' Elements here are appended in answer order, not tag order: 01_01, 01_02, 01_04,
                ' 01_03, 01_05, 01_06, 01_07.
                If Radio_P17_01_Si.Checked And Radio_P17_01_Si_02_Si.Checked Then
                    bln_db_hs_03_01_03_01_03 = True
                    resultado = resultado & "<db_hs_s3_3_1_3_02_02_01_02>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_1_3_02_02_01_02", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_1_3_02_02_01_02>"
                End If
                '--- P17_02, P17_02_01
                If Radio_P17_02_Si.Checked And Radio_P17_02_Si_01_Si.Checked Then
                    bln_db_hs_03_01_03_01_03 = True
                    resultado = resultado & "<db_hs_s3_3_1_3_02_02_01_04>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_1_3_02_02_01_04", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_1_3_02_02_01_04>"
                End If
                '--- P18_01
                If Radio_P18_01_Si.Checked Then
                    bln_db_hs_03_01_03_01_03 = True
                    resultado = resultado & "<db_hs_s3_3_1_3_02_02_01_03>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_1_3_02_02_01_03", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_1_3_02_02_01_03>"
                End If
                '--- P18_02
                If Radio_P18_02_Si.Checked Then
                    bln_db_hs_03_01_03_01_03 = True
                    resultado = resultado & "<db_hs_s3_3_1_3_02_02_01_05>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_1_3_02_02_01_05", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_1_3_02_02_01_05>"
                End If
                '--- P18_03
                If Radio_P18_03_Si.Checked Then
                    bln_db_hs_03_01_03_01_03 = True
                    resultado = resultado & "<db_hs_s3_3_1_3_02_02_01_06>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_1_3_02_02_01_06", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_1_3_02_02_01_06>"
                End If
                '--- P18_04
                If Radio_P18_04_Si.Checked And Radio_P18_04_Si_01_Si.Checked Then
                    bln_db_hs_03_01_03_01_03 = True
                    resultado = resultado & "<db_hs_s3_3_1_3_02_02_01_07>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_1_3_02_02_01_07", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_1_3_02_02_01_07>"
                End If

                ' The 02_02_01 heading comes after every submerged-pump item that qualified, from
                ' P17_01 to P18_04, and only if at least one did.
                If bln_db_hs_03_01_03_01_03 Then
                    resultado = resultado & "<db_hs_s3_3_1_3_02_02_01>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_1_3_02_02_01", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_1_3_02_02_01>"
                End If
            End If
            '3.3.1.3.2.3.- Bombas con depósitos de inercia estancos
            If Ckb_P15_03.Checked Then
                ' Local to the inertia-tank pump block. It controls only that block's 02_03_01
                ' heading.
                Dim bln_db_hs_03_03_01_03_01_02_03_05_06 As Boolean = False
                bln_db_hs_03_03_01_02_03_06 = True
                resultado = resultado & "<db_hs_s3_3_1_3_02_03>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_1_3_02_03", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_1_3_02_03>"

                '--- P19_01
                If Radio_P19_01_Si.Checked And Radio_P19_01_Si_01_Si.Checked Then
                    ' For inertia-tank pumps, P19_01's follow-ups give 01_01 and 01_02, P19_02
                    ' gives 01_04, and P20_01 to P20_03 give 01_03, 01_05 and 01_06, in answer
                    ' order.
                    bln_db_hs_03_03_01_03_01_02_03_05_06 = True
                    resultado = resultado & "<db_hs_s3_3_1_3_02_03_01_01>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_1_3_02_03_01_01", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_1_3_02_03_01_01>"
                End If
                If Radio_P19_01_Si.Checked And Radio_P19_01_Si_02_Si.Checked Then
                    bln_db_hs_03_03_01_03_01_02_03_05_06 = True
                    ' As in the atmospheric-tank block, several bodies here are read with
                    ' submerged-pump keys 02_02_01_xx while the tags use 02_03_01_xx. Only 01_01
                    ' and 01_04 use keys that match their own tags.
                    resultado = resultado & "<db_hs_s3_3_1_3_02_03_01_02>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_1_3_02_02_01_02", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_1_3_02_03_01_02>"
                End If
                '--- P19_02, P19_02_01
                If Radio_P19_02_Si.Checked And Radio_P19_02_Si_01_Si.Checked Then
                    bln_db_hs_03_03_01_03_01_02_03_05_06 = True
                    resultado = resultado & "<db_hs_s3_3_1_3_02_03_01_04>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_1_3_02_03_01_04", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_1_3_02_03_01_04>"
                End If
                '--- P20_01
                If Radio_P20_01_Si.Checked Then
                    bln_db_hs_03_03_01_03_01_02_03_05_06 = True
                    resultado = resultado & "<db_hs_s3_3_1_3_02_03_01_03>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_1_3_02_02_01_03", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_1_3_02_03_01_03>"
                End If
                '--- P20_02
                If Radio_P20_02_Si.Checked Then
                    bln_db_hs_03_03_01_03_01_02_03_05_06 = True
                    resultado = resultado & "<db_hs_s3_3_1_3_02_03_01_05>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_1_3_02_02_01_05", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_1_3_02_03_01_05>"
                End If
                '--- P20_03
                If radio_P20_03_Si.Checked Then
                    bln_db_hs_03_03_01_03_01_02_03_05_06 = True
                    resultado = resultado & "<db_hs_s3_3_1_3_02_03_01_06>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_1_3_02_02_01_06", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_1_3_02_03_01_06>"
                End If

                If bln_db_hs_03_03_01_03_01_02_03_05_06 Then
                    resultado = resultado & "<db_hs_s3_3_1_3_02_03_01>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_1_3_02_03_01", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_1_3_02_03_01>"
                End If
            End If

            ' The pump heading follows all per-type elements and is written only when at least one
            ' pump type was ticked.
            If bln_db_hs_03_03_01_02_03_06 Then
                ' Example: with only Ckb_P15_02 ticked and P18_01 Si, the group writes 3_1_3_01,
                ' 3_1_3_02_02, 3_1_3_02_02_01_03, 3_1_3_02_02_01 and then this 3_1_3_02.
                resultado = resultado & "<db_hs_s3_3_1_3_02>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_1_3_02", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_1_3_02>"
            End If
        End If

        '3.3.1.4.- Aparatos e elementos de distribución de auga fría
        If Radio_P21_01_Si.Checked Then
            ' Set when either equipment group is ticked. It controls the 3.3.1.4.02 heading
            ' written after both groups.
            Dim bln_db_hs_03_04_01_02_03_04_07 As Boolean = False
            bln_db_hs_03 = True
            bln_db_hs_03_01 = True
            bln_db_hs_03_01_04 = True

            resultado = resultado & "<db_hs_s3_3_1_4_01>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_1_4_01", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_1_4_01>"

            '3.3.1.4.2.1.- Aparatos instalados aceptados con carácter xeral
            If Ckb_P21_01.Checked Then
                ' Local to the general-equipment group. It is True when any of the three toilet
                ' answers produced text.
                Dim bln_db_hs_03_04_01_02_01_01_01_01 As Boolean = False
                ' Ticking Ckb_P21_01 writes 02_01 and marks the shared 02 heading even when no
                ' toilet answer qualifies.
                bln_db_hs_03_04_01_02_03_04_07 = True
                resultado = resultado & "<db_hs_s3_3_1_4_02_01>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_1_4_02_01", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_1_4_02_01>"
                ' Se ten inodoros con cisterna ou secantes
                If Radio_P22_01_Si.Checked And Radio_P22_01_Si_01_Si.Checked Then
                    bln_db_hs_03_04_01_02_01_01_01_01 = True
                    resultado = resultado & "<db_hs_s3_3_1_4_02_01_01_01>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_1_4_02_01_01_01", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_1_4_02_01_01_01>"
                End If
                ' Se ten inodoro sen cisterna con conexión calquera
                If Radio_P22_01_Si.Checked And Radio_P22_01_Si_02_Si.Checked And Radio_P22_01_Si_02_Si_01_Si.Checked Then
                    ' The 01_02 element needs three radios: P22_01 Si, its second follow-up Si and
                    ' that follow-up's own follow-up Si. It can appear together with 01_01. Items
                    ' 01_01 and 01_02 need P22_01 Si, while 01_03 and 01_04 need P22_01 No, so the
                    ' two pairs never mix.
                    bln_db_hs_03_04_01_02_01_01_01_01 = True
                    resultado = resultado & "<db_hs_s3_3_1_4_02_01_01_02>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_1_4_02_01_01_02", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_1_4_02_01_01_02>"
                End If
                ' Se NON ten inodoros con cisterna ou secantes
                If Radio_P22_01_No.Checked And Radio_P22_01_No_01_Si.Checked And Not Control_advertencia_P22_03.Visible Then
                    ' Control_advertencia_P22_03.Visible is True only while the control and its
                    ' parents are displayed, so the choice between 03 and 04 follows what is on
                    ' screen when this runs.
                    bln_db_hs_03_04_01_02_01_01_01_01 = True
                    ' When both branches' radio conditions hold, the warning's visibility alone
                    ' decides between the 03 and 04 elements. Exactly one of them is written.
                    resultado = resultado & "<db_hs_s3_3_1_4_02_01_01_03>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_1_4_02_01_01_03", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_1_4_02_01_01_03>"
                ElseIf Radio_P22_01_No.Checked And Radio_P22_01_No_01_Si.Checked And Control_advertencia_P22_03.Visible Then

                    ' Se NON ten inodoros con cisterna ou secantes e se amosa a advertencia
                    bln_db_hs_03_04_01_02_01_01_01_01 = True
                    resultado = resultado & "<db_hs_s3_3_1_4_02_01_01_04>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_1_4_02_01_01_04", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_1_4_02_01_01_04>"

                End If
                ' The 02_01_01 heading follows its items and appears only when at least one toilet
                ' answer produced text.
                If bln_db_hs_03_04_01_02_01_01_01_01 Then
                    resultado = resultado & "<db_hs_s3_3_1_4_02_01_01>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_1_4_02_01_01", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_1_4_02_01_01>"
                End If

            End If
            '3.3.1.4.2.2.- Aparatos a instalar con autorización da administración hidráulica e/ou provedor do servizo
            If Ckb_P21_02.Checked Then
                ' This single flag serves two groups in turn: the flush-valve answers
                ' (P23_01/P23_02) and the prior-tank answers (P23_03/P23_04/Txt_P23_01). It is set
                ' back to False after each group writes its heading, so the second group's heading
                ' depends only on its own answers. Removing either reset would let the first
                ' group's answers add the second group's heading.
                Dim bln_db_hs_03_01_08_02_01_02_03_04_05_03_01_03_05_09_02 As Boolean = False
                bln_db_hs_03_04_01_02_03_04_07 = True
                resultado = resultado & "<db_hs_s3_3_1_4_02_02>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_1_4_02_02", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_1_4_02_02>"
                ' The 02_02 and 02_02_01 elements are always written together once P21_02 is
                ' ticked, before any sub-answer is checked.
                resultado = resultado & "<db_hs_s3_3_1_4_02_02_01>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_1_4_02_02_01", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_1_4_02_02_01>"

                ' Ventilation by depression for the car park's own use (3.1.4.2.1); its options
                ' P23_01/P23_02 show only when that answer is Si.
                If Radio_P23_01_Si.Checked Then
                    ' The 01_01 element is written on P23_01 Si alone, whether or not either
                    ' option box below is ticked.
                    resultado = resultado & "<db_hs_s3_3_1_4_02_02_01_01>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_1_4_02_02_01_01", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_1_4_02_02_01_01>"

                    If Ckb_P23_01.Checked Then
                        bln_db_hs_03_01_08_02_01_02_03_04_05_03_01_03_05_09_02 = True
                        resultado = resultado & "<db_hs_s3_3_1_4_02_02_01_02_01>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_1_4_02_02_01_02_01", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_1_4_02_02_01_02_01>"
                    End If
                    If Ckb_P23_02.Checked Then
                        bln_db_hs_03_01_08_02_01_02_03_04_05_03_01_03_05_09_02 = True
                        resultado = resultado & "<db_hs_s3_3_1_4_02_02_01_02_02>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_1_4_02_02_01_02_02", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_1_4_02_02_01_02_02>"
                    End If
                    ' The flush-valve heading follows its options and appears only when P23_01 or
                    ' P23_02 is ticked.
                    If bln_db_hs_03_01_08_02_01_02_03_04_05_03_01_03_05_09_02 Then
                        resultado = resultado & "<db_hs_s3_3_1_4_02_02_01_02>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_1_4_02_02_01_02", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_1_4_02_02_01_02>"
                        ' Resets the shared flag so the prior-tank group below starts from False.
                        bln_db_hs_03_01_08_02_01_02_03_04_05_03_01_03_05_09_02 = False
                    End If
                End If

                ' Depósito previo
                If Ckb_P23_03.Checked Then
                    ' Example: P23_01 Si with Ckb_P23_01 ticked and nothing in the prior-tank
                    ' group gives 01_01, 01_02_01 and 01_02. The 01_03 heading does not appear,
                    ' because the flag was reset after 01_02.
                    bln_db_hs_03_01_08_02_01_02_03_04_05_03_01_03_05_09_02 = True
                    resultado = resultado & "<db_hs_s3_3_1_4_02_02_01_03_01>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_1_4_02_02_01_03_01", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_1_4_02_02_01_03_01>"
                End If
                If Ckb_P23_04.Checked Then
                    bln_db_hs_03_01_08_02_01_02_03_04_05_03_01_03_05_09_02 = True
                    resultado = resultado & "<db_hs_s3_3_1_4_02_02_01_03_02>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_1_4_02_02_01_03_02", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_1_4_02_02_01_03_02>"
                End If
                ' The free text is added only when Ckb_P23_04 is ticked and the box holds more
                ' than whitespace after Trim. For example, "   " adds nothing, while " 20 l " adds
                ' an element with the text untrimmed.
                If Ckb_P23_04.Checked And Txt_P23_01.Text.Trim <> "" Then
                    bln_db_hs_03_01_08_02_01_02_03_04_05_03_01_03_05_09_02 = True
                    ' The literal "\par \par " puts two RTF paragraph breaks before the typed
                    ' text. The typed text is converted with pasar_texto_a_texto_xml_rtf and is
                    ' not read from the resource file.
                    resultado = resultado & "<db_hs_s3_3_1_4_02_02_01_03_03> \par \par " & funciones.funciones.pasar_texto_a_texto_xml_rtf(Txt_P23_01.Text) & "</db_hs_s3_3_1_4_02_02_01_03_03>"
                End If
                ' The prior-tank heading appears when P23_03 or P23_04 is ticked, or when typed
                ' text was added.
                If bln_db_hs_03_01_08_02_01_02_03_04_05_03_01_03_05_09_02 Then
                    resultado = resultado & "<db_hs_s3_3_1_4_02_02_01_03>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_1_4_02_02_01_03", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_1_4_02_02_01_03>"
                    ' Resets the shared flag again after the prior-tank heading has been written.
                    bln_db_hs_03_01_08_02_01_02_03_04_05_03_01_03_05_09_02 = False
                End If

                ' Instalación mediante grupo de presión
                If Radio_P23_02_Si.Checked Then
                    ' Radio_P23_02_Si is a separate control from Ckb_P23_02 above. This radio adds
                    ' 01_04 on its own, with no flag and no heading.
                    resultado = resultado & "<db_hs_s3_3_1_4_02_02_01_04>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_1_4_02_02_01_04", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_1_4_02_02_01_04>"
                End If
                'Colocación de válvula anti retorno
                If Radio_P24_01_Si.Checked And Radio_P24_01_Si_01_Si.Checked Then
                    ' This element needs P24_01 Si and its follow-up Si. It sets no flag.
                    resultado = resultado & "<db_hs_s3_3_1_4_02_02_01_05>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_1_4_02_02_01_05", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_1_4_02_02_01_05>"
                End If
                ' The 01_06 element is written on every pass through this branch, with no answer
                ' controlling it.
                resultado = resultado & "<db_hs_s3_3_1_4_02_02_01_06>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_1_4_02_02_01_06", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_1_4_02_02_01_06>"
                ' These three count elements are written whenever P21_02 is ticked, even when the
                ' text boxes are empty. In that case they come out as empty elements. The values
                ' go in as typed.
                ' Their captions in the user's language, printed before each count written
                resultado &= "<etiquetas_garaxe>" & IdiomasUtilidades.etiquetas_xml("db_hs_s3_garaxe_", idiomaToInt(), "Textos_xml_DB_HS3", "num_plazas", "num_redes_db_hs3", "num_redes_proxecto") & "</etiquetas_garaxe>"
                ' The typed count is concatenated directly, without the
                ' pasar_texto_a_texto_xml_rtf conversion that is applied to Txt_P23_01.
                resultado = resultado & "<DB_HS3_num_plazas>" & Txt_plazas_garage.Text & "</DB_HS3_num_plazas>"
                resultado = resultado & "<DB_HS3_num_redes_DBHS>" & Txt_P24_n_redes_DB_HS3.Text & "</DB_HS3_num_redes_DBHS>"
                resultado = resultado & "<DB_HS3_num_redes_proyecto>" & Txt_P24_n_redes_proyecto.Text & "</DB_HS3_num_redes_proyecto>"

                ' _n_plazas is a field and is not parsed from Txt_plazas_garage here, so the two
                ' may differ. The comparison is strict: 5 places gives no text and 6 places gives
                ' the 07 element. And evaluates both operands, which are both plain reads here.
                If _n_plazas > 5 And Radio_P24_02_Si.Checked Then
                    resultado = resultado & "<db_hs_s3_3_1_4_02_02_01_07>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_1_4_02_02_01_07", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_1_4_02_02_01_07>"
                End If

            End If
            ' Example: ticking only Ckb_P21_02 still writes 02_02, 02_02_01, 01_06, the garage
            ' captions and the three count elements, followed by this 02 heading.
            If bln_db_hs_03_04_01_02_03_04_07 Then
                resultado = resultado & "<db_hs_s3_3_1_4_02>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_1_4_02", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_1_4_02>"
            End If
        End If

        '3.3.2.1. Consideracións xerais dos sistemas de ACS
        If Ckb_P25_01.Checked Or Ckb_P25_02.Checked Or Ckb_P25_03.Checked Then
            ' The hot-water steps set bln_db_hs_03_02 and bln_db_hs_03 but never bln_db_hs_03_01.
            ' The cold-water titles therefore stay out unless cold-water content was also written.
            bln_db_hs_03_02 = True
            ' Any of the three boxes writes the 01 group element first, then one element per
            ' ticked box in box order: 01_01, 01_02, 01_03.
            bln_db_hs_03_02_01 = True
            bln_db_hs_03 = True
            resultado = resultado & "<db_hs_s3_3_2_1_01>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_2_1_01", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_2_1_01>"
            If Ckb_P25_01.Checked Then
                resultado = resultado & "<db_hs_s3_3_2_1_01_01>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_2_1_01_01", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_2_1_01_01>"
            End If
            If Ckb_P25_02.Checked Then
                resultado = resultado & "<db_hs_s3_3_2_1_01_02>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_2_1_01_02", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_2_1_01_02>"
            End If
            If Ckb_P25_03.Checked Then
                resultado = resultado & "<db_hs_s3_3_2_1_01_03>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_2_1_01_03", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_2_1_01_03>"
            End If
            ' This radio is read only inside the checkbox branch, so with none of the three boxes
            ' ticked its 01_04 element never appears.
            If Radio_P25_01_Si.Checked Then
                resultado = resultado & "<db_hs_s3_3_2_1_01_04>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_2_1_01_04", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_2_1_01_04>"
            End If
        End If

        ' Montaxe dos equipos, aparatos e tubaxes
        If Ckb_P25_04.Checked Or Ckb_P25_05.Checked Then
            ' Same pattern as the block above: the 02 group element first, then one item per
            ' ticked box, 02_01 and then 02_02.
            bln_db_hs_03_02 = True
            bln_db_hs_03_02_01 = True
            bln_db_hs_03 = True
            resultado = resultado & "<db_hs_s3_3_2_1_02>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_2_1_02", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_2_1_02>"
            If Ckb_P25_04.Checked Then
                resultado = resultado & "<db_hs_s3_3_2_1_02_01>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_2_1_02_01", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_2_1_02_01>"
            End If
            If Ckb_P25_05.Checked Then
                resultado = resultado & "<db_hs_s3_3_2_1_02_02>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_2_1_02_02", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_2_1_02_02>"
            End If
        End If

        ' Unlike its sub-answers below, the 03 element depends only on Radio_P26_02_Si and is
        ' written even when GBox_P26_01 is hidden.
        If Radio_P26_02_Si.Checked Then
            bln_db_hs_03_02_01 = True
            bln_db_hs_03_02 = True
            bln_db_hs_03 = True
            resultado = resultado & "<db_hs_s3_3_2_1_03>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_2_1_03", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_2_1_03>"
        End If
        ' GBox_P26_01.Visible reflects the on-screen state of the group box and its parents. The
        ' 04 and 05 sub-answers are included only while that group is shown, even if the radios
        ' underneath are still checked from an earlier session.
        If GBox_P26_01.Visible Then
            If Radio_P26_02_Si.Checked Then
                If Radio_P26_02_Si_01_Si.Checked Then
                    ' This sits inside the same Radio_P26_02_Si condition as the 03 step, so
                    ' reaching it means the 03 element was already written and the flags already
                    ' set. With both follow-ups Si, the output runs 03, 04, 05.
                    bln_db_hs_03_02_01 = True
                    bln_db_hs_03_02 = True
                    bln_db_hs_03 = True
                    resultado = resultado & "<db_hs_s3_3_2_1_04>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_2_1_04", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_2_1_04>"
                End If
                If Radio_P26_02_Si_02_Si.Checked Then
                    bln_db_hs_03_02_01 = True
                    bln_db_hs_03_02 = True
                    bln_db_hs_03 = True
                    resultado = resultado & "<db_hs_s3_3_2_1_05>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_2_1_05", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_2_1_05>"
                End If
            End If
        End If

        ' Panels that are not in Paneles are not part of the current questionnaire route. Their
        ' answers are ignored even if left checked, because Array.IndexOf returns -1 for a missing
        ' panel. Array.IndexOf throws ArgumentNullException if Paneles is Nothing, so Paneles must
        ' be set before this runs.
        If Array.IndexOf(Paneles, Panel_DB_HS3_27) > -1 Then
            If Radio_P27_01_Si.Checked Then
                bln_db_hs_03_02_01 = True
                bln_db_hs_03_02 = True
                bln_db_hs_03 = True
                resultado = resultado & "<db_hs_s3_3_2_1_06>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_2_1_06", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_2_1_06>"
            End If
        End If

        ' 3.3.2.2.- Acumulación de ACS
        If Array.IndexOf(Paneles, Panel_DB_HS3_28) > -1 Then
            If Radio_P28_01_Si.Checked Then
                bln_db_hs_03_02_02 = True
                bln_db_hs_03_02 = True
                bln_db_hs_03 = True
                resultado = resultado & "<db_hs_s3_3_2_2_01>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_2_2_01", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_2_2_01>"
            End If
            If Radio_P28_02_Si.Checked Then
                bln_db_hs_03_02_02 = True
                bln_db_hs_03_02 = True
                bln_db_hs_03 = True
                resultado = resultado & "<db_hs_s3_3_2_2_02>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_2_2_02", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_2_2_02>"
            End If
        End If
        ' 3.3.2.3.- Bombas de recirculación
        If Array.IndexOf(Paneles, Panel_DB_HS3_29) > -1 Then
            If Radio_P29_01_Si.Checked Then
                bln_db_hs_03_02_03 = True
                bln_db_hs_03_02 = True
                bln_db_hs_03 = True
                resultado = resultado & "<db_hs_s3_3_2_3_01>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_2_3_01", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_2_3_01>"
            End If
            If Radio_P29_02_Si.Checked Then
                bln_db_hs_03_02_03 = True
                bln_db_hs_03_02 = True
                bln_db_hs_03 = True
                resultado = resultado & "<db_hs_s3_3_2_3_02>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_2_3_02", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_2_3_02>"
            End If
            ' The P30 answers sit inside the P29_03 Si branch, so they add nothing unless P29_03
            ' is Si.
            If Radio_P29_03_Si.Checked Then
                If Radio_P29_03_Si_01_Si.Checked Then
                    bln_db_hs_03_02_03 = True
                    bln_db_hs_03_02 = True
                    bln_db_hs_03 = True
                    resultado = resultado & "<db_hs_s3_3_2_3_03>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_2_3_03", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_2_3_03>"
                End If
                If Radio_P29_03_Si_02_Si.Checked Then
                    bln_db_hs_03_02_03 = True
                    bln_db_hs_03_02 = True
                    bln_db_hs_03 = True
                    ' The three follow-ups of P29_03 give tags 03, 05 and 08, and P30_01 to P30_03
                    ' give 06, 04 and 07.
                    resultado = resultado & "<db_hs_s3_3_2_3_05>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_2_3_05", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_2_3_05>"
                End If
                If Radio_P29_03_Si_03_Si.Checked Then
                    bln_db_hs_03_02_03 = True
                    bln_db_hs_03_02 = True
                    bln_db_hs_03 = True
                    resultado = resultado & "<db_hs_s3_3_2_3_08>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_2_3_08", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_2_3_08>"
                End If
                ' Elements in this branch are appended in answer order, not tag-number order.
                If Radio_P30_01_Si.Checked Then
                    bln_db_hs_03_02_03 = True
                    bln_db_hs_03_02 = True
                    bln_db_hs_03 = True
                    resultado = resultado & "<db_hs_s3_3_2_3_06>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_2_3_06", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_2_3_06>"
                End If
                If Radio_P30_02_Si.Checked Then
                    bln_db_hs_03_02_03 = True
                    bln_db_hs_03_02 = True
                    bln_db_hs_03 = True
                    resultado = resultado & "<db_hs_s3_3_2_3_04>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_2_3_04", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_2_3_04>"
                End If
                If Radio_P30_03_Si.Checked Then
                    bln_db_hs_03_02_03 = True
                    bln_db_hs_03_02 = True
                    bln_db_hs_03 = True
                    resultado = resultado & "<db_hs_s3_3_2_3_07>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_2_3_07", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_2_3_07>"
                End If
            End If

        End If

        '3.3.2.4.- Aparatos e elementos de distribución de auga quente
        If Array.IndexOf(Paneles, Panel_DB_HS3_31) > -1 Then
            ' Every answer in this block sets _03_02_04. P31_01 to P31_03 each add one element, 01
            ' to 03, on Si alone.
            If Radio_P31_01_Si.Checked Then
                bln_db_hs_03_02_04 = True
                bln_db_hs_03_02 = True
                bln_db_hs_03 = True
                resultado = resultado & "<db_hs_s3_3_2_4_01>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_2_4_01", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_2_4_01>"
            End If
            If Radio_P31_02_Si.Checked Then
                bln_db_hs_03_02_04 = True
                bln_db_hs_03_02 = True
                bln_db_hs_03 = True
                resultado = resultado & "<db_hs_s3_3_2_4_02>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_2_4_02", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_2_4_02>"
            End If
            If Radio_P31_03_Si.Checked Then
                bln_db_hs_03_02_04 = True
                bln_db_hs_03_02 = True
                bln_db_hs_03 = True
                resultado = resultado & "<db_hs_s3_3_2_4_03>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_2_4_03", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_2_4_03>"
            End If
            If Radio_P32_01_Si.Checked Then
                bln_db_hs_03_02_04 = True
                bln_db_hs_03_02 = True
                bln_db_hs_03 = True
                resultado = resultado & "<db_hs_s3_3_2_4_04>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_2_4_04", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_2_4_04>"
            End If

            ' The 05 text needs both P32_02 Si and its follow-up Si. Si with any other follow-up
            ' adds nothing.
            If Radio_P32_02_Si.Checked Then
                If Radio_P32_02_Si_01_Si.Checked Then
                    bln_db_hs_03_02_04 = True
                    bln_db_hs_03_02 = True
                    bln_db_hs_03 = True
                    resultado = resultado & "<db_hs_s3_3_2_4_05>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_2_4_05", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_2_4_05>"
                End If
            End If
            ' P32_03 adds 07 and P33_01 adds 06, so 07 comes before 06 in the output when both
            ' apply.
            If Radio_P32_03_Si.Checked Then
                bln_db_hs_03_02_04 = True
                bln_db_hs_03_02 = True
                bln_db_hs_03 = True
                resultado = resultado & "<db_hs_s3_3_2_4_07>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_2_4_07", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_2_4_07>"
            End If
            If Radio_P33_01_Si.Checked Then
                bln_db_hs_03_02_04 = True
                bln_db_hs_03_02 = True
                bln_db_hs_03 = True
                resultado = resultado & "<db_hs_s3_3_2_4_06>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_2_4_06", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_2_4_06>"
            End If
            ' The 08 text needs both P34_01 Si and its follow-up Si.
            If Radio_P34_01_Si.Checked Then
                If Radio_P34_01_Si_01_Si.Checked Then
                    bln_db_hs_03_02_04 = True
                    bln_db_hs_03_02 = True
                    bln_db_hs_03 = True
                    resultado = resultado & "<db_hs_s3_3_2_4_08>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_2_4_08", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_2_4_08>"
                End If
            End If
        End If

        ' 3.3.2.5.
        If Radio_P35_01_Si.Checked Then
            If Radio_P35_01_Si_01_Si.Checked Then
                bln_db_hs_03_02_05 = True
                bln_db_hs_03_02 = True
                bln_db_hs_03 = True
                resultado = resultado & "<db_hs_s3_3_2_5_01>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_2_5_01", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_2_5_01>"
            End If
            If Radio_P35_01_Si_02_Si.Checked Then
                bln_db_hs_03_02_05 = True
                bln_db_hs_03_02 = True
                bln_db_hs_03 = True
                resultado = resultado & "<db_hs_s3_3_2_5_02>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_2_5_02", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_2_5_02>"
            End If
            If Radio_P35_01_Si_03_Si.Checked Then
                bln_db_hs_03_02_05 = True
                bln_db_hs_03_02 = True
                bln_db_hs_03 = True
                resultado = resultado & "<db_hs_s3_3_2_5_03>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_2_5_03", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_2_5_03>"
            End If

        End If

        '3.3.2.6.
        If Radio_P35_02_Si.Checked Then
            If Radio_P35_02_Si_01_Si.Checked Then
                bln_db_hs_03_02_06 = True
                bln_db_hs_03_02 = True
                bln_db_hs_03 = True
                resultado = resultado & "<db_hs_s3_3_2_6_01>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_2_6_01", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_2_6_01>"
            End If

        End If

        '3.4.1.
        If Array.IndexOf(Paneles, Panel_DB_HS3_36) > -1 Then
            Dim resultado_locais_aberturas_ventilacion As String
            ' The helper's output is appended as returned. An empty string means nothing to
            ' report, so the 3.4 and 3.4.1 title flags stay False.
            resultado_locais_aberturas_ventilacion = XML_locais_aberturas_ventilacion()
            ' VB string comparison treats Nothing as equal to "", so a Nothing return from the
            ' helper is also skipped here.
            If resultado_locais_aberturas_ventilacion <> "" Then

                bln_db_hs_04 = True
                bln_db_hs_04_01 = True
                ' Only a non-empty result is appended, so the title flags stay in step with what
                ' was actually written.
                resultado = resultado & resultado_locais_aberturas_ventilacion
            End If
        End If

        '3.4.2.1.- Condutos de extracción híbrida
        If Array.IndexOf(Paneles, Panel_DB_HS3_37) > -1 Then
            Dim resultado_condutos_natural As String
            ' The helper's string is appended whole, and no tags are added around it here.
            resultado_condutos_natural = XML_tramos_conds_extraccion_hibrida()
            If resultado_condutos_natural <> "" Then
                bln_db_hs_04 = True
                bln_db_hs_04_02 = True
                bln_db_hs_04_02_01 = True
                resultado = resultado & resultado_condutos_natural
            End If
        End If

        ' 3.4.2.2.- Condutos de extracción mecánica
        If Array.IndexOf(Paneles, Panel_Db_HS3_38) > -1 Then
            Dim resultado_condutos_mecanica As String
            resultado_condutos_mecanica = XML_tramos_conds_extraccion_mecanica()
            If resultado_condutos_mecanica <> "" Then
                bln_db_hs_04 = True
                bln_db_hs_04_02 = True
                bln_db_hs_04_02_02 = True
                resultado = resultado & resultado_condutos_mecanica
            End If
        End If

        ' 3.4.3.
        If Array.IndexOf(Paneles, Panel_DB_HS3_39) > -1 Then
            ' Either P39 answer sets the 3.4.3 title. The two elements are independent.
            If Radio_P39_01_Si.Checked Then
                bln_db_hs_04 = True
                bln_db_hs_04_03 = True

                resultado = resultado & "<db_hs_s3_4_3_01>" &
                            IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_4_3_01", idiomaToInt(), "Textos_xml_DB_HS3", True) &
                        "</db_hs_s3_4_3_01>"
            End If
            If Radio_P39_02_Si.Checked Then
                bln_db_hs_04 = True
                bln_db_hs_04_03 = True
                resultado = resultado & "<db_hs_s3_4_3_02>" &
                            IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_4_3_02", idiomaToInt(), "Textos_xml_DB_HS3", True) &
                        "</db_hs_s3_4_3_02>"
            End If
        End If

        ' 3.4.4.
        If Array.IndexOf(Paneles, Panel_DB_HS3_40) > -1 Then
            Dim resultado_locais_aberturas_vermello As String
            ' Same rule: only a non-empty return sets the 3.4 and 3.4.4 titles.
            resultado_locais_aberturas_vermello = XML_locais_ventas_portas()
            If resultado_locais_aberturas_vermello <> "" Then
                bln_db_hs_04 = True
                bln_db_hs_04_04 = True
                resultado = resultado & resultado_locais_aberturas_vermello
            End If
        End If

        ' 3.5.1.

        If Radio_P41_01_Si.Checked Then
            ' Section 3.5 has no Paneles check. P41_01 Si alone adds the 01 element.
            bln_db_hs_05 = True
            bln_db_hs_05_01 = True

            resultado = resultado & "<db_hs_s3_5_1_01>" &
                        IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_5_1_01", idiomaToInt(), "Textos_xml_DB_HS3", True) &
                    "</db_hs_s3_5_1_01>"
        End If
        ' The 02 text needs both P41_02 Si and its follow-up Si.
        If Radio_P41_02_Si.Checked Then
            ' With P41_02 Si but a follow-up other than Si, nothing is added for P41_02, though
            ' P41_01 may still have set the 3.5 flags.
            If Radio_P41_02_Si_01_Si.Checked Then
                bln_db_hs_05 = True
                bln_db_hs_05_01 = True

                resultado = resultado & "<db_hs_s3_5_1_02>" &
                            IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_5_1_02", idiomaToInt(), "Textos_xml_DB_HS3", True) &
                        "</db_hs_s3_5_1_02>"
            End If
        End If

        ' 3.6.1.1.
        If Radio_P43_01_Si.Checked Then
            ' The P43_01 follow-ups are tested independently, so both the 01 and 02 elements can
            ' appear together.
            If Radio_P43_01_Si_01_Si.Checked Then
                bln_db_hs_06 = True
                bln_db_hs_06_01 = True
                bln_db_hs_06_01_01 = True

                resultado = resultado & "<db_hs_s3_6_1_1_01>" &
                            IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_6_1_1_01", idiomaToInt(), "Textos_xml_DB_HS3", True) &
                        "</db_hs_s3_6_1_1_01>"
            End If
            If Radio_P43_01_Si_02_Si.Checked Then
                bln_db_hs_06 = True
                bln_db_hs_06_01 = True
                bln_db_hs_06_01_01 = True
                resultado = resultado & "<db_hs_s3_6_1_1_02>" &
                            IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_6_1_1_02", idiomaToInt(), "Textos_xml_DB_HS3", True) &
                            "</db_hs_s3_6_1_1_02>"
            End If
        End If
        ' guión 43.2
        If Radio_P43_02_Si.Checked Then
            If Radio_P43_02_Si_01_Si.Checked Then
                bln_db_hs_06 = True
                bln_db_hs_06_01 = True
                bln_db_hs_06_01_01 = True
                resultado = resultado & "<db_hs_s3_6_1_1_03>" &
                            IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_6_1_1_03", idiomaToInt(), "Textos_xml_DB_HS3", True) &
                            "</db_hs_s3_6_1_1_03>"
            End If
        End If
        ' 3.6.1.2.
        ' guión 44.1
        If Radio_P44_01_Si.Checked Then
            bln_db_hs_06 = True
            bln_db_hs_06_01 = True
            bln_db_hs_06_01_02 = True

            resultado = resultado & "<db_hs_s3_6_1_2_01>" &
                                IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_6_1_2_01", idiomaToInt(), "Textos_xml_DB_HS3", True) &
                            "</db_hs_s3_6_1_2_01>"
        End If
        ' guión 44.2
        If Radio_P44_02_Si.Checked Then
            bln_db_hs_06 = True
            bln_db_hs_06_01 = True
            bln_db_hs_06_01_02 = True
            resultado = resultado & "<db_hs_s3_6_1_2_02>" &
                        IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_6_1_2_02", idiomaToInt(), "Textos_xml_DB_HS3", True) &
                        "</db_hs_s3_6_1_2_02>"
        End If
        'guión  44.3
        If Radio_P44_03_Si.Checked Then
            bln_db_hs_06 = True
            bln_db_hs_06_01 = True
            bln_db_hs_06_01_02 = True
            resultado = resultado & "<db_hs_s3_6_1_2_03>" &
                        IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_6_1_2_03", idiomaToInt(), "Textos_xml_DB_HS3", True) &
                        "</db_hs_s3_6_1_2_03>"
        End If

        'guión 44.4
        If Radio_P44_04_Si.Checked Then
            bln_db_hs_06 = True
            bln_db_hs_06_01 = True
            bln_db_hs_06_01_02 = True
            resultado = resultado & "<db_hs_s3_6_1_2_04>" &
                            IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_6_1_2_04", idiomaToInt(), "Textos_xml_DB_HS3", True) &
                            "</db_hs_s3_6_1_2_04>"
        End If
        ' guión 44.5
        If Radio_P44_05_Si.Checked Then
            ' The 07 element needs P44_05 Si and its follow-up Si. It is appended before 05 and
            ' 06, which come from P45.
            If Radio_P44_05_Si_01_Si.Checked Then
                bln_db_hs_06 = True
                bln_db_hs_06_01 = True
                bln_db_hs_06_01_02 = True
                resultado = resultado & "<db_hs_s3_6_1_2_07>" &
                            IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_6_1_2_07", idiomaToInt(), "Textos_xml_DB_HS3", True) &
                            "</db_hs_s3_6_1_2_07>"
            End If
        End If

        ' The P45_01 and P45_02 radios count only while their checkboxes are ticked. P45_03 below
        ' has no checkbox and is read directly.
        If Ckb_P45_01.Checked Then
            If Radio_P45_01_Si.Checked Then
                bln_db_hs_06 = True
                bln_db_hs_06_01 = True
                bln_db_hs_06_01_02 = True

                resultado = resultado & "<db_hs_s3_6_1_2_05>" &
                            IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_6_1_2_05", idiomaToInt(), "Textos_xml_DB_HS3", True) &
                            "</db_hs_s3_6_1_2_05>"
            End If
        End If
        If Ckb_P45_02.Checked Then
            If Radio_P45_02_Si.Checked Then
                bln_db_hs_06 = True
                bln_db_hs_06_01 = True
                bln_db_hs_06_01_02 = True
                resultado = resultado & "<db_hs_s3_6_1_2_06>" &
                            IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_6_1_2_06", idiomaToInt(), "Textos_xml_DB_HS3", True) &
                            "</db_hs_s3_6_1_2_06>"


            End If
        End If
        If Radio_P45_03_Si.Checked Then
            If Radio_P45_03_Si_01_Si.Checked Then
                bln_db_hs_06 = True
                bln_db_hs_06_01 = True
                bln_db_hs_06_01_02 = True
                resultado = resultado & "<db_hs_s3_6_1_2_08>" &
                            IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_6_1_2_08", idiomaToInt(), "Textos_xml_DB_HS3", True) &
                            "</db_hs_s3_6_1_2_08>"
            End If
        End If

        '3.6.1.3.
        If Radio_P46_01_Si.Checked Then
            bln_db_hs_06 = True
            bln_db_hs_06_01 = True
            bln_db_hs_06_01_03 = True
            resultado = resultado & "<db_hs_s3_6_1_3_01>" &
                        IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_6_1_3_01", idiomaToInt(), "Textos_xml_DB_HS3", True) &
                        "</db_hs_s3_6_1_3_01>"
        End If
        If Radio_P46_02_Si.Checked Then
            bln_db_hs_06 = True
            bln_db_hs_06_01 = True
            bln_db_hs_06_01_03 = True
            resultado = resultado & "<db_hs_s3_6_1_3_02>" &
                        IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_6_1_3_02", idiomaToInt(), "Textos_xml_DB_HS3", True) &
                        "</db_hs_s3_6_1_3_02>"
        End If
        If Radio_P46_03_Si.Checked Then
            bln_db_hs_06 = True
            bln_db_hs_06_01 = True
            bln_db_hs_06_01_03 = True
            resultado = resultado & "<db_hs_s3_6_1_3_03>" &
                        IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_6_1_3_03", idiomaToInt(), "Textos_xml_DB_HS3", True) &
                        "</db_hs_s3_6_1_3_03>"
        End If

        '3.7.- Infraestructuras para a recuperación de recursos
        If Radio_P48_01_Si.Checked Then
            ' No other answer sets _07, and section 3.7 has no sub-titles.
            bln_db_hs_07 = True
            resultado = resultado & "<db_hs_s3_7_01>" &
                    IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_7_01", idiomaToInt(), "Textos_xml_DB_HS3", True) &
                "</db_hs_s3_7_01>"
        End If

        ' Anexo
        If Radio_P49_01_Si.Checked Then
            ' Like the intro and 3.2.1 texts, the annex body goes through
            ' pasar_texto_a_texto_xml_rtf. It is the last content element before the titles.
            resultado = resultado & "<db_hs_s3_anexo_a>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(
                        IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_anexo_a", idiomaToInt(), "Textos_xml_DB_HS3", True)) &
                        "</db_hs_s3_anexo_a>"
        End If

        ' Títulos
        ' db_hs_02
        If bln_db_hs_02 Then
            ' From here on only title elements are appended, in section order 3.2, 3.3, 3.4, 3.5,
            ' 3.6, 3.7, whatever order the content came in.
            resultado = resultado & "<db_hs_s3_2_titulo>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_2_titulo", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_2_titulo>"
        End If
        ' db_hs_03
        If bln_db_hs_03 Then
            ' The 3.3 title is written first. The 3.3.1.x and 3.3.2.x titles follow only under
            ' their parent flags.
            resultado = resultado & "<db_hs_s3_3_titulo>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_titulo", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_titulo>"
            If bln_db_hs_03_01 Then
                resultado = resultado & "<db_hs_s3_3_1_titulo>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_1_titulo", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_1_titulo>"
                ' The sub-titles come out in numeric order, 1 to 4, each only under the 3.3.1
                ' flag.
                If bln_db_hs_03_01_01 Then
                    resultado = resultado & "<db_hs_s3_3_1_1_titulo>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_1_1_titulo", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_1_1_titulo>"
                End If
                If bln_db_hs_03_01_02 Then
                    resultado = resultado & "<db_hs_s3_3_1_2_titulo>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_1_2_titulo", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_1_2_titulo>"
                End If
                If bln_db_hs_03_01_03 Then
                    resultado = resultado & "<db_hs_s3_3_1_3_titulo>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_1_3_titulo", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_1_3_titulo>"
                End If
                If bln_db_hs_03_01_04 Then
                    resultado = resultado & "<db_hs_s3_3_1_4_titulo>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_1_4_titulo", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_1_4_titulo>"
                End If
            End If
            If bln_db_hs_03_02 Then
                resultado = resultado & "<db_hs_s3_3_2_titulo>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_2_titulo", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_2_titulo>"
                ' The hot-water sub-titles follow the same rule, 1 to 6 in order, each only under
                ' the 3.3.2 flag.
                If bln_db_hs_03_02_01 Then
                    resultado = resultado & "<db_hs_s3_3_2_1_titulo>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_2_1_titulo", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_2_1_titulo>"
                End If
                If bln_db_hs_03_02_02 Then
                    resultado = resultado & "<db_hs_s3_3_2_2_titulo>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_2_2_titulo", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_2_2_titulo>"
                End If
                If bln_db_hs_03_02_03 Then
                    resultado = resultado & "<db_hs_s3_3_2_3_titulo>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_2_3_titulo", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_2_3_titulo>"
                End If
                If bln_db_hs_03_02_04 Then
                    resultado = resultado & "<db_hs_s3_3_2_4_titulo>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_2_4_titulo", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_2_4_titulo>"
                End If
                If bln_db_hs_03_02_05 Then
                    resultado = resultado & "<db_hs_s3_3_2_5_titulo>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_2_5_titulo", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_2_5_titulo>"
                End If
                If bln_db_hs_03_02_06 Then
                    resultado = resultado & "<db_hs_s3_3_2_6_titulo>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_3_2_6_titulo", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_3_2_6_titulo>"
                End If
            End If
        End If
        ' db_hs_04
        If bln_db_hs_04 Then
            ' The 3.4 titles come out in the order 4, 4_1, 4_2, 4_2_1, 4_2_2, 4_3, 4_4. Each one
            ' needs its own flag as well as its parent's.
            resultado = resultado & "<db_hs_s3_4_titulo>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_4_titulo", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_4_titulo>"
            If bln_db_hs_04_01 Then
                resultado = resultado & "<db_hs_s3_4_1_titulo>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_4_1_titulo", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_4_1_titulo>"
            End If
            If bln_db_hs_04_02 Then
                resultado = resultado & "<db_hs_s3_4_2_titulo>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_4_2_titulo", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_4_2_titulo>"
                If bln_db_hs_04_02_01 Then
                    resultado = resultado & "<db_hs_s3_4_2_1_titulo>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_4_2_1_titulo", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_4_2_1_titulo>"
                End If
                If bln_db_hs_04_02_02 Then
                    resultado = resultado & "<db_hs_s3_4_2_2_titulo>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_4_2_2_titulo", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_4_2_2_titulo>"
                End If
            End If
            If bln_db_hs_04_03 Then
                resultado = resultado & "<db_hs_s3_4_3_titulo>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_4_3_titulo", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_4_3_titulo>"
            End If
            If bln_db_hs_04_04 Then
                resultado = resultado & "<db_hs_s3_4_4_titulo>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_4_4_titulo", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_4_4_titulo>"
            End If
        End If
        ' db_hs_05
        If bln_db_hs_05 Then
            ' Both P41 steps set _05 and _05_01 together, so these two titles always appear as a
            ' pair.
            resultado = resultado & "<db_hs_s3_5_titulo>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_5_titulo", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_5_titulo>"
            If bln_db_hs_05_01 Then
                resultado = resultado & "<db_hs_s3_5_1_titulo>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_5_1_titulo", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_5_1_titulo>"
            End If
        End If
        ' db_hs_06
        If bln_db_hs_06 Then
            ' Within section 3.6, the three 3.6.1.x titles are reachable only through
            ' bln_db_hs_06_01. Every P43..P46 step sets it.
            resultado = resultado & "<db_hs_s3_6_titulo>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_6_titulo", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_6_titulo>"

            If bln_db_hs_06_01 Then
                resultado = resultado & "<db_hs_s3_6_1_titulo>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_6_1_titulo", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_6_1_titulo>"

                If bln_db_hs_06_01_01 Then
                    resultado = resultado & "<db_hs_s3_6_1_1_titulo>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_6_1_1_titulo", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_6_1_1_titulo>"
                End If
                If bln_db_hs_06_01_02 Then
                    resultado = resultado & "<db_hs_s3_6_1_2_titulo>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_6_1_2_titulo", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_6_1_2_titulo>"
                End If
                If bln_db_hs_06_01_03 Then
                    resultado = resultado & "<db_hs_s3_6_1_3_titulo>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_6_1_3_titulo", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_6_1_3_titulo>"
                End If
            End If

        End If
        ' db_hs_07
        If bln_db_hs_07 Then
            ' The 3.7 title is the last element of the output when P48_01 is Si.
            resultado = resultado & "<db_hs_s3_7_titulo>" & IdiomasUtilidades.leer_arquivo_resx("db_hs_s3_7_titulo", idiomaToInt(), "Textos_xml_DB_HS3", True) & "</db_hs_s3_7_titulo>"
        End If

        ' Always returns at least the intro element. Nothing here catches exceptions, so an
        ' exception from a resource read propagates to the caller.
        Return resultado
    End Function

#End Region

#End Region

End Class
