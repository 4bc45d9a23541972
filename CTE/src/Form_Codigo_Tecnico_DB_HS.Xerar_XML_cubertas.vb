' Builds a string of XML-style tags from the checked state of the form's radio buttons and
' checkboxes, plus one text box. Each tag wraps the text that leer_arquivo_resx returns for a key
' of the same name, using idiomaToInt and the "textos_xml_db_hs" table. The answers therefore
' decide which tags appear, while the wording comes from that lookup. Answers are grouped into
' blocks: a block writes its own heading only when at least one of its passages follows, and it
' raises a local flag. Parent headings are appended last from those flags, so tag order in the
' string is not section order.
Imports System.Windows.Forms
Imports Idiomas.IdiomasUtilidades
Imports CTE.enumeracions.funcions_modulos
Imports TXTextControl
Imports System.Runtime.InteropServices
Imports cte_enderezos_web
Imports cte_db_hs_xml

Partial Public Class Form_Codigo_Tecnico_DB_HS
    Inherits formulario_resx.form_resx

    ''' <summary>
    ''' Builds the result by appending to texto along the path the answers select and returns it at
    ''' the end. Nothing is ever removed or returned early, so every tag appended along that path
    ''' stays in the result. With Radio_P07_01_Si unchecked, the result holds only the opening tag
    ''' and one fallback tag.
    ''' </summary>
    Private Function Xerar_XML_cubertas() As String
        ' Accumulates every fragment in append order. Each tag is opened and closed in the same
        ' statement, so the string never holds a half-written tag between statements.
        Dim texto As String = ""
        Dim titulofinal As String = ""

        ' These flags are raised by the blocks below and read only after the main If/Else, where
        ' each true flag appends one parent heading. They start False, so a path that raises none,
        ' the Else branch included, adds no heading at the end.
        Dim existe_2_4_2 As Boolean = False
        Dim existe_2_4_3_1 As Boolean = False
        Dim existe_2_4_4_1 As Boolean = False
        Dim existe_2_4_4_2 As Boolean = False

        ' Every block in the Ckb_P12_01 group raises this flag together with existe_2_4_4_1, and
        ' no block in the Ckb_P12_02 group raises it. That is what lets the end code tell the two
        ' sub-headings apart while they share one parent flag.
        Dim existe_2_4_4_1_4 As Boolean = False 'NOVO

        ' Written first and unconditionally, so every result, including the Else path, starts with
        ' this tag.
        texto &= "<db_hs_cubertas>" & leer_arquivo_resx("db_hs_cubertas_01", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_cubertas>"

        ' Main gate for all the content. Everything from the 2.4.2 block down to the register
        ' headings lies inside this branch. When it is unchecked, only the fallback in the Else
        ' branch runs.
        If (Radio_P07_01_Si.Checked) Then

            ' The guard is the OR of the seventeen passage conditions below, one term per passage,
            ' so the heading is written only when at least one passage follows. VB gives And a
            ' higher precedence than Or, so the first line reads A Or (B And C). For example, with
            ' only Radio_P07_01_Si_02_Si checked and its follow-up unchecked, that term is False,
            ' which matches the second passage's own check. Any new passage needs its condition
            ' added both here and at the passage.
            If (
            (Radio_P07_01_Si_01_Si.Checked Or
            Radio_P07_01_Si_02_Si.Checked And Radio_P07_01_Si_02_Si_01_Si.Checked) Or
            (Radio_P08_01_Si.Checked And Radio_P08_01_Si_01_Si.Checked) Or
            (Radio_P08_01_Si.Checked And Radio_P08_01_Si_02_Si.Checked) Or
            Radio_P08_02_Si.Checked Or
            (Radio_P08_03_Si.Checked And Radio_P08_03_Si_01_Si.Checked) Or
            (Radio_P09_01_Si.Checked And Radio_P09_01_Si_01_Si.Checked) Or
            (Radio_P10_01_Si.Checked And Radio_P10_01_Si_01_Si.Checked) Or
            (Radio_P10_02_Si.Checked And Radio_P10_02_Si_01_Si.Checked) Or
            (Radio_P10_03_Si.Checked And Radio_P10_03_Si_01_Si.Checked) Or
            (Radio_P11_01_Si.Checked And Radio_P11_01_Si_01_Si.Checked) Or
            (Radio_P11_02_Si.Checked And Radio_P11_02_Si_01_Si.Checked) Or
            (Radio_P11_03_Si.Checked And Radio_P11_03_Si_01_Si.Checked) Or
            (Ckb_P12_01.Checked And Radio_P12_01_Si.Checked) Or
            (Ckb_P12_01.Checked And Radio_P12_01_No.Checked And Radio_P12_01_Si_01_Si.Checked) Or
            (Ckb_P12_02.Checked And Radio_P12_02_Si.Checked) Or
            Radio_P12_03_Si.Checked
            ) Then
                ' Raising this flag makes the closing code append db_hs_2_4_2_titulo again.
                ' Whenever this block runs, that tag therefore appears twice in the result: once
                ' just below, ahead of its passages, and once near the end.
                existe_2_4_2 = True

                ' The heading goes ahead of the passages, so within this block the string is in
                ' reading order.
                texto &=
                    "<db_hs_2_4_2_titulo>" & leer_arquivo_resx("db_hs_2_4_2_titulo", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_2_titulo>"

                ' These passages do not recheck Radio_P07_01_Si, because they run only inside that
                ' outer yes branch.
                If (Radio_P07_01_Si_01_Si.Checked) Then _
                texto &= "<db_hs_2_4_2_01>" & leer_arquivo_resx("db_hs_2_4_2_01", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_2_01>"

                ' Here the pairing is explicit, giving the same B And C grouping the guard gets
                ' from operator precedence. The follow-up alone writes nothing.
                If (Radio_P07_01_Si_02_Si.Checked And Radio_P07_01_Si_02_Si_01_Si.Checked) Then _
                texto &= "<db_hs_2_4_2_02>" & leer_arquivo_resx("db_hs_2_4_2_02", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_2_02>"

                ' Passages 03 and 04 share Radio_P08_01_Si and differ only in the follow-up. With
                ' both follow-ups checked, both passages are written, 03 first.
                If (Radio_P08_01_Si.Checked And Radio_P08_01_Si_01_Si.Checked) Then _
                texto &= "<db_hs_2_4_2_03>" & leer_arquivo_resx("db_hs_2_4_2_03", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_2_03>"

                If (Radio_P08_01_Si.Checked And Radio_P08_01_Si_02_Si.Checked) Then _
                texto &= "<db_hs_2_4_2_04>" & leer_arquivo_resx("db_hs_2_4_2_04", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_2_04>"

                ' Radio_P08_02_Si needs no follow-up. It alone is enough both for the guard and
                ' for this passage.
                If (Radio_P08_02_Si.Checked) Then _
                texto &= "<db_hs_2_4_2_05>" & leer_arquivo_resx("db_hs_2_4_2_05", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_2_05>"

                If (Radio_P08_03_Si.Checked And Radio_P08_03_Si_01_Si.Checked) Then _
                texto &= "<db_hs_2_4_2_06>" & leer_arquivo_resx("db_hs_2_4_2_06", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_2_06>"

                ' From P09 through P11, each passage pairs a question's yes button with its own
                ' Si_01 follow-up, and the tag numbers climb by one per pair, from 07 to 13.
                If (Radio_P09_01_Si.Checked And Radio_P09_01_Si_01_Si.Checked) Then _
                texto &= "<db_hs_2_4_2_07>" & leer_arquivo_resx("db_hs_2_4_2_07", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_2_07>"

                If (Radio_P10_01_Si.Checked And Radio_P10_01_Si_01_Si.Checked) Then _
                texto &= "<db_hs_2_4_2_08>" & leer_arquivo_resx("db_hs_2_4_2_08", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_2_08>"

                If (Radio_P10_02_Si.Checked And Radio_P10_02_Si_01_Si.Checked) Then _
                texto &= "<db_hs_2_4_2_09>" & leer_arquivo_resx("db_hs_2_4_2_09", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_2_09>"

                If (Radio_P10_03_Si.Checked And Radio_P10_03_Si_01_Si.Checked) Then _
                texto &= "<db_hs_2_4_2_10>" & leer_arquivo_resx("db_hs_2_4_2_10", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_2_10>"

                If (Radio_P11_01_Si.Checked And Radio_P11_01_Si_01_Si.Checked) Then _
                texto &= "<db_hs_2_4_2_11>" & leer_arquivo_resx("db_hs_2_4_2_11", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_2_11>"

                If (Radio_P11_02_Si.Checked And Radio_P11_02_Si_01_Si.Checked) Then _
                texto &= "<db_hs_2_4_2_12>" & leer_arquivo_resx("db_hs_2_4_2_12", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_2_12>"

                If (Radio_P11_03_Si.Checked And Radio_P11_03_Si_01_Si.Checked) Then _
                texto &= "<db_hs_2_4_2_13>" & leer_arquivo_resx("db_hs_2_4_2_13", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_2_13>"

                If (Ckb_P12_01.Checked And Radio_P12_01_Si.Checked) Then _
                texto &= "<db_hs_2_4_2_14>" & leer_arquivo_resx("db_hs_2_4_2_14", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_2_14>"

                ' Passage 15 needs the No button of P12_01 together with the follow-up named
                ' Radio_P12_01_Si_01_Si, and all three controls must be checked.
                If (Ckb_P12_01.Checked And Radio_P12_01_No.Checked And Radio_P12_01_Si_01_Si.Checked) Then _
                texto &= "<db_hs_2_4_2_15>" & leer_arquivo_resx("db_hs_2_4_2_15", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_2_15>"

                If (Ckb_P12_02.Checked And Radio_P12_02_Si.Checked) Then _
                texto &= "<db_hs_2_4_2_16>" & leer_arquivo_resx("db_hs_2_4_2_16", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_2_16>"

                ' Radio_P12_03_Si counts on its own, with no checkbox or follow-up.
                If (Radio_P12_03_Si.Checked) Then _
                texto &= "<db_hs_2_4_2_17>" & leer_arquivo_resx("db_hs_2_4_2_17", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_2_17>"


            End If

            ' Same pattern as above: the guard is the OR of the four passage conditions. The first
            ' term is stricter than the first passage's own check, which is Radio_P13_01_Si alone.
            If (
            (Radio_P13_01_Si.Checked And Radio_P13_02_Si.Checked And Radio_P13_02_Si_01_Si.Checked) Or
            (Ckb_P12_01.Checked And Radio_P14_01_Si.Checked) Or
            (Ckb_P12_02.Checked And Radio_P15_01_No.Checked And Radio_P15_01_Si_01_Si.Checked)
            ) Then
                ' This block and every block after it through the P19 block raise existe_2_4_3_1.
                ' At the end that flag adds the single parent heading db_hs_2_4_3_titulo, while
                ' each block still writes its own sub-heading here.
                existe_2_4_3_1 = True

                texto &=
                    "<db_hs_2_4_3_1_titulo>" & leer_arquivo_resx("db_hs_2_4_3_1_titulo", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_3_1_titulo>"

                ' Reached only when the guard holds. When Radio_P13_01_Si is the only yes in this
                ' group, neither the heading nor this passage is written.
                If (Radio_P13_01_Si.Checked) Then _
                texto &= "<db_hs_2_4_3_1_01>" & leer_arquivo_resx("db_hs_2_4_3_1_01", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_3_1_01>"

                If (Radio_P13_02_Si.Checked And Radio_P13_02_Si_01_Si.Checked) Then _
                texto &= "<db_hs_2_4_3_1_02>" & leer_arquivo_resx("db_hs_2_4_3_1_02", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_3_1_02>"

                ' Ckb_P12_01 appears again here, so a yes on P14 counts only when that checkbox is
                ' ticked.
                If (Ckb_P12_01.Checked And Radio_P14_01_Si.Checked) Then _
                texto &= "<db_hs_2_4_3_1_03>" & leer_arquivo_resx("db_hs_2_4_3_1_03", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_3_1_03>"

                ' Passage 04 needs the No button of P15_01 together with a follow-up named under
                ' its Si branch. Both must be checked, along with Ckb_P12_02.
                If (Ckb_P12_02.Checked And Radio_P15_01_No.Checked And Radio_P15_01_Si_01_Si.Checked) Then _
                texto &= "<db_hs_2_4_3_1_04>" & leer_arquivo_resx("db_hs_2_4_3_1_04", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_3_1_04>"

            End If

            ' The guard is the OR of the three passage conditions. Radio_P16_01_Si counts alone,
            ' while P16_02 and P16_03 each also need their Si_01 follow-up.
            If (
            Radio_P16_01_Si.Checked Or
            (Radio_P16_02_Si.Checked And Radio_P16_02_Si_01_Si.Checked) Or
            (Radio_P16_03_Si.Checked And Radio_P16_03_Si_01_Si.Checked)
            ) Then
                ' This block raises the shared flag and has none of its own, so the end code
                ' cannot tell which 2.4.3 block produced content.
                existe_2_4_3_1 = True

                ' Sub-heading for this block, written before its passages.
                texto &= "<db_hs_2_4_3_2_titulo>" & leer_arquivo_resx("db_hs_2_4_3_2_titulo", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_3_2_titulo>"

                If (Radio_P16_01_Si.Checked) Then _
                texto &= "<db_hs_2_4_3_2_01>" & leer_arquivo_resx("db_hs_2_4_3_2_01", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_3_2_01>"

                If (Radio_P16_02_Si.Checked And Radio_P16_02_Si_01_Si.Checked) Then _
                texto &= "<db_hs_2_4_3_2_02>" & leer_arquivo_resx("db_hs_2_4_3_2_02", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_3_2_02>"

                If (Radio_P16_03_Si.Checked And Radio_P16_03_Si_01_Si.Checked) Then _
                texto &= "<db_hs_2_4_3_2_03>" & leer_arquivo_resx("db_hs_2_4_3_2_03", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_3_2_03>"

            End If

            ' Each of the first five terms pairs a checkbox Ckb_P17_01_0n with a radio from a
            ' separate question, P17_0(n+1)_01. The sixth checkbox counts alone. For example,
            ' Ckb_P17_01_03 ticked with Radio_P17_04_01_Si checked writes this heading and passage
            ' 03 only.
            If (
            (Ckb_P17_01_01.Checked And Radio_P17_02_01_Si.Checked) Or
            (Ckb_P17_01_02.Checked And Radio_P17_03_01_Si.Checked) Or
            (Ckb_P17_01_03.Checked And Radio_P17_04_01_Si.Checked) Or
            (Ckb_P17_01_04.Checked And Radio_P17_05_01_Si.Checked) Or
            (Ckb_P17_01_05.Checked And Radio_P17_06_01_Si.Checked) Or
            (Ckb_P17_01_06.Checked)
            ) Then
                existe_2_4_3_1 = True

                ' The heading is written before the checkbox passages, and each passage below
                ' repeats its guard term unchanged.
                texto &= "<db_hs_2_4_3_3_titulo>" & leer_arquivo_resx("db_hs_2_4_3_3_titulo", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_3_3_titulo>"

                If (Ckb_P17_01_01.Checked And Radio_P17_02_01_Si.Checked) Then _
                texto &= "<db_hs_2_4_3_3_01>" & leer_arquivo_resx("db_hs_2_4_3_3_01", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_3_3_01>"

                If (Ckb_P17_01_02.Checked And Radio_P17_03_01_Si.Checked) Then _
                texto &= "<db_hs_2_4_3_3_02>" & leer_arquivo_resx("db_hs_2_4_3_3_02", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_3_3_02>"

                If (Ckb_P17_01_03.Checked And Radio_P17_04_01_Si.Checked) Then _
                texto &= "<db_hs_2_4_3_3_03>" & leer_arquivo_resx("db_hs_2_4_3_3_03", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_3_3_03>"

                If (Ckb_P17_01_04.Checked And Radio_P17_05_01_Si.Checked) Then _
                texto &= "<db_hs_2_4_3_3_04>" & leer_arquivo_resx("db_hs_2_4_3_3_04", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_3_3_04>"

                If (Ckb_P17_01_05.Checked And Radio_P17_06_01_Si.Checked) Then _
                texto &= "<db_hs_2_4_3_3_05>" & leer_arquivo_resx("db_hs_2_4_3_3_05", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_3_3_05>"

                ' Passage 06 is the only tag that carries typed text. The looked-up text is
                ' followed, inside the same tag, by Txt_P17_07_01.Text after it passes through
                ' funciones.funciones.pasar_texto_a_texto_xml_rtf.
                If (Ckb_P17_01_06.Checked) Then _
                texto &= "<db_hs_2_4_3_3_06>" & leer_arquivo_resx("db_hs_2_4_3_3_06", idiomaToInt, "textos_xml_db_hs", True) & funciones.funciones.pasar_texto_a_texto_xml_rtf(Txt_P17_07_01.Text) & "</db_hs_2_4_3_3_06>"

            End If

            ' The block has a single passage, so one combined condition writes both the heading
            ' and the passage.
            If (Radio_P18_01_Si.Checked And Radio_P18_01_Si_01_Si.Checked) Then
                existe_2_4_3_1 = True

                texto &= "<db_hs_2_4_3_4_titulo>" & leer_arquivo_resx("db_hs_2_4_3_4_titulo", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_3_4_titulo>"
                texto &= "<db_hs_2_4_3_4_01>" & leer_arquivo_resx("db_hs_2_4_3_4_01", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_3_4_01>"

            End If

            ' Radio_P19_01_Si gates the whole block, including the P20 to P23 sub-blocks nested
            ' inside it. A yes on P20 to P23 produces nothing unless P19_01 is also yes.
            If (
            Radio_P19_01_Si.Checked And
            (Radio_P19_01_Si_01_Si.Checked Or Radio_P19_01_Si_02_Si.Checked Or
            (Radio_P20_01_Si.Checked And ((Ckb_P20_01.Checked And Radio_P20_01_01_Si.Checked) Or Ckb_P20_02.Checked)) Or
            (Radio_P21_01_Si.Checked And Radio_P21_01_Si_01_Si.Checked) Or
            (Radio_P22_01_Si.Checked And (Ckb_P22_01.Checked Or Ckb_P22_02.Checked Or Ckb_P22_03.Checked)) Or
            (Radio_P23_01_Si.Checked And (Ckb_P23_01.Checked Or Ckb_P23_02.Checked Or Ckb_P23_03.Checked Or Ckb_P23_04.Checked)))
            ) Then
                ' The P19 block raises the 2.4.3 flag once for all its sub-blocks. The P20 to P24
                ' sub-blocks inside it raise no flag of their own.
                existe_2_4_3_1 = True

                ' Written whenever the guard holds, including when the only matching term belongs
                ' to a P20 to P23 sub-block. The 5 heading then comes first and the sub-block's
                ' own heading follows.
                texto &= "<db_hs_2_4_3_5_titulo>" & leer_arquivo_resx("db_hs_2_4_3_5_titulo", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_3_5_titulo>"

                ' No recheck of Radio_P19_01_Si is needed here, because the guard already requires
                ' it.
                If (Radio_P19_01_Si_01_Si.Checked) Then _
                texto &= "<db_hs_2_4_3_5_01>" & leer_arquivo_resx("db_hs_2_4_3_5_01", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_3_5_01>"

                ' Radio_P19_01_Si_02_Si is checked on its own here, so with both follow-ups
                ' checked, passages 01 and 02 are both written.
                If (Radio_P19_01_Si_02_Si.Checked) Then _
                texto &= "<db_hs_2_4_3_5_02>" & leer_arquivo_resx("db_hs_2_4_3_5_02", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_3_5_02>"

                ' Same condition as the P20 term of the block guard. The sub-heading therefore
                ' appears only when at least one P20 passage follows.
                If (Radio_P20_01_Si.Checked And ((Ckb_P20_01.Checked And Radio_P20_01_01_Si.Checked) Or Ckb_P20_02.Checked)) Then
                    texto &= "<db_hs_2_4_3_5_1_titulo>" & leer_arquivo_resx("db_hs_2_4_3_5_1_titulo", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_3_5_1_titulo>"

                    ' Passage 01 needs the first checkbox together with its radio. Ticking the
                    ' checkbox without that radio writes nothing here.
                    If (Ckb_P20_01.Checked And Radio_P20_01_01_Si.Checked) Then _
                    texto &= "<db_hs_2_4_3_5_1_01>" & leer_arquivo_resx("db_hs_2_4_3_5_1_01", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_3_5_1_01>"

                    ' Under Ckb_P20_02, passage 02 is always written. Passages 03 and 04 are added
                    ' by two radios that no guard checks, so those radios can never open the block
                    ' by themselves.
                    If (Ckb_P20_02.Checked) Then
                        texto &= "<db_hs_2_4_3_5_1_02>" & leer_arquivo_resx("db_hs_2_4_3_5_1_02", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_3_5_1_02>"

                        If (Radio_P20_01_02_Si.Checked) Then _
                        texto &= "<db_hs_2_4_3_5_1_03>" & leer_arquivo_resx("db_hs_2_4_3_5_1_03", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_3_5_1_03>"

                        If (Radio_P20_01_03_Si.Checked) Then _
                        texto &= "<db_hs_2_4_3_5_1_04>" & leer_arquivo_resx("db_hs_2_4_3_5_1_04", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_3_5_1_04>"

                    End If

                End If

                ' Single-passage sub-block: the heading and the passage share one condition.
                If (Radio_P21_01_Si.Checked And Radio_P21_01_Si_01_Si.Checked) Then
                    texto &= "<db_hs_2_4_3_5_2_titulo>" & leer_arquivo_resx("db_hs_2_4_3_5_2_titulo", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_3_5_2_titulo>"
                    texto &= "<db_hs_2_4_3_5_2_01>" & leer_arquivo_resx("db_hs_2_4_3_5_2_01", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_3_5_2_01>"

                End If

                ' The guard needs only one of the three checkboxes. The Radio_P2201_0n and
                ' Radio_P2202_01 radios add passages but never open the sub-block alone. For
                ' example, Ckb_P22_02 ticked with Radio_P2202_01_Si checked writes this heading,
                ' passage 06 and passage 07.
                If (Radio_P22_01_Si.Checked And (Ckb_P22_01.Checked Or Ckb_P22_02.Checked Or Ckb_P22_03.Checked)) Then
                    texto &= "<db_hs_2_4_3_5_3_titulo>" & leer_arquivo_resx("db_hs_2_4_3_5_3_titulo", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_3_5_3_titulo>"

                    If (Ckb_P22_01.Checked) Then
                        texto &= "<db_hs_2_4_3_5_3_01>" & leer_arquivo_resx("db_hs_2_4_3_5_3_01", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_3_5_3_01>"

                        ' The four P2201 radios are checked independently, so any combination of
                        ' passages 02 to 05 may follow passage 01.
                        If (Radio_P2201_01_Si.Checked) Then _
                        texto &= "<db_hs_2_4_3_5_3_02>" & leer_arquivo_resx("db_hs_2_4_3_5_3_02", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_3_5_3_02>"

                        If (Radio_P2201_02_Si.Checked) Then _
                        texto &= "<db_hs_2_4_3_5_3_03>" & leer_arquivo_resx("db_hs_2_4_3_5_3_03", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_3_5_3_03>"

                        If (Radio_P2201_03_Si.Checked) Then _
                        texto &= "<db_hs_2_4_3_5_3_04>" & leer_arquivo_resx("db_hs_2_4_3_5_3_04", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_3_5_3_04>"

                        If (Radio_P2201_04_Si.Checked) Then _
                        texto &= "<db_hs_2_4_3_5_3_05>" & leer_arquivo_resx("db_hs_2_4_3_5_3_05", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_3_5_3_05>"

                    End If

                    If (Ckb_P22_02.Checked) Then
                        texto &= "<db_hs_2_4_3_5_3_06>" & leer_arquivo_resx("db_hs_2_4_3_5_3_06", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_3_5_3_06>"

                        If (Radio_P2202_01_Si.Checked) Then _
                        texto &= "<db_hs_2_4_3_5_3_07>" & leer_arquivo_resx("db_hs_2_4_3_5_3_07", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_3_5_3_07>"

                    End If

                    ' The third checkbox has no follow-up radio and writes a single passage.
                    If (Ckb_P22_03.Checked) Then _
                    texto &= "<db_hs_2_4_3_5_3_08>" & leer_arquivo_resx("db_hs_2_4_3_5_3_08", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_3_5_3_08>"

                End If

                ' Same shape as the P22 sub-block: a checkbox opens each part. Only Ckb_P23_01 has
                ' follow-up radios, and each of them also needs its own Si_01 answer.
                If (Radio_P23_01_Si.Checked And (Ckb_P23_01.Checked Or Ckb_P23_02.Checked Or Ckb_P23_03.Checked Or Ckb_P23_04.Checked)) Then
                    texto &= "<db_hs_2_4_3_5_4_titulo>" & leer_arquivo_resx("db_hs_2_4_3_5_4_titulo", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_3_5_4_titulo>"

                    If (Ckb_P23_01.Checked) Then
                        texto &= "<db_hs_2_4_3_5_4_01>" & leer_arquivo_resx("db_hs_2_4_3_5_4_01", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_3_5_4_01>"

                        ' The two P2301 pairs are independent, so either passage, both or neither
                        ' may follow passage 01.
                        If (Radio_P2301_01_Si.Checked And Radio_P2301_01_Si_01_Si.Checked) Then _
                        texto &= "<db_hs_2_4_3_5_4_02>" & leer_arquivo_resx("db_hs_2_4_3_5_4_02", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_3_5_4_02>"

                        If (Radio_P2301_02_Si.Checked And Radio_P2301_02_Si_01_Si.Checked) Then _
                        texto &= "<db_hs_2_4_3_5_4_03>" & leer_arquivo_resx("db_hs_2_4_3_5_4_03", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_3_5_4_03>"

                    End If

                    If (Ckb_P23_02.Checked) Then _
                    texto &= "<db_hs_2_4_3_5_4_04>" & leer_arquivo_resx("db_hs_2_4_3_5_4_04", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_3_5_4_04>"

                    If (Ckb_P23_03.Checked) Then _
                    texto &= "<db_hs_2_4_3_5_4_05>" & leer_arquivo_resx("db_hs_2_4_3_5_4_05", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_3_5_4_05>"

                    If (Ckb_P23_04.Checked) Then _
                    texto &= "<db_hs_2_4_3_5_4_06>" & leer_arquivo_resx("db_hs_2_4_3_5_4_06", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_3_5_4_06>"

                End If

                ' This sub-block sits inside the P19 branch, but its condition is not part of that
                ' branch's guard. P24 answers therefore write nothing unless the P19 guard already
                ' holds through another term. The sub-block raises no flag and relies on the one
                ' the P19 block raised.
                If (
                (Radio_P24_01_Si.Checked And (Radio_P24_01_Si_01_Si.Checked Or Radio_P24_01_Si_02_Si.Checked Or Radio_P24_01_Si_03_Si.Checked))
               ) Then

                    ' Heading for the P24 part, followed by one passage per checked P24 follow-up.
                    texto &=
                        "<db_hs_2_4_3_6_titulo>" & leer_arquivo_resx("db_hs_2_4_3_6_titulo", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_3_6_titulo>"

                    If (Radio_P24_01_Si_01_Si.Checked) Then _
                    texto &= "<db_hs_2_4_3_6_01>" & leer_arquivo_resx("db_hs_2_4_3_6_01", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_3_6_01>"

                    If (Radio_P24_01_Si_02_Si.Checked) Then _
                    texto &= "<db_hs_2_4_3_6_02>" & leer_arquivo_resx("db_hs_2_4_3_6_02", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_3_6_02>"

                    If (Radio_P24_01_Si_03_Si.Checked) Then _
                    texto &= "<db_hs_2_4_3_6_03>" & leer_arquivo_resx("db_hs_2_4_3_6_03", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_3_6_03>"

                End If

            End If

            If (Ckb_P12_01.Checked) Then


                'NOVO
                If (Radio_P25_01_Si.Checked) Then

                    existe_2_4_4_1 = True
                    existe_2_4_4_1_4 = True

                    texto &= "<db_hs_2_4_4_1_01>" & leer_arquivo_resx("db_hs_2_4_4_1_01", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_4_1_01>"

                End If


                ' Radio_P25_02_Si gates the whole block. The P26 passages below do not repeat it,
                ' but they are reached only through this guard, so they still depend on it.
                If (
                Radio_P25_02_Si.Checked And
                (Radio_P25_02_Si_01_Si.Checked Or
                Radio_P25_02_Si_02_Si.Checked Or
                (Radio_P26_01_Si.Checked And Radio_P26_01_Si_01_Si.Checked) Or
                Radio_P26_02_Si.Checked Or
                Radio_P26_03_Si.Checked Or
                Radio_P26_04_Si.Checked)
                ) Then

                    existe_2_4_4_1 = True
                    existe_2_4_4_1_4 = True

                    ' Sub-heading 1_1, written before any of the six passages.
                    texto &= "<db_hs_2_4_4_1_1_titulo>" & leer_arquivo_resx("db_hs_2_4_4_1_1_titulo", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_4_1_1_titulo>"

                    ' This repeats Radio_P25_02_Si, which the guard already requires, so the
                    ' repeat does not change the output.
                    If (Radio_P25_02_Si.Checked And Radio_P25_02_Si_01_Si.Checked) Then _
                    texto &= "<db_hs_2_4_4_1_1_01>" & leer_arquivo_resx("db_hs_2_4_4_1_1_01", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_4_1_1_01>"

                    If (Radio_P25_02_Si.Checked And Radio_P25_02_Si_02_Si.Checked) Then _
                    texto &= "<db_hs_2_4_4_1_1_02>" & leer_arquivo_resx("db_hs_2_4_4_1_1_02", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_4_1_1_02>"

                    If (Radio_P26_01_Si.Checked And Radio_P26_01_Si_01_Si.Checked) Then _
                    texto &= "<db_hs_2_4_4_1_1_03>" & leer_arquivo_resx("db_hs_2_4_4_1_1_03", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_4_1_1_03>"

                    If (Radio_P26_02_Si.Checked) Then _
                    texto &= "<db_hs_2_4_4_1_1_04>" & leer_arquivo_resx("db_hs_2_4_4_1_1_04", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_4_1_1_04>"

                    If (Radio_P26_03_Si.Checked) Then _
                    texto &= "<db_hs_2_4_4_1_1_05>" & leer_arquivo_resx("db_hs_2_4_4_1_1_05", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_4_1_1_05>"

                    If (Radio_P26_04_Si.Checked) Then _
                    texto &= "<db_hs_2_4_4_1_1_06>" & leer_arquivo_resx("db_hs_2_4_4_1_1_06", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_4_1_1_06>"

                End If

                'NOVO
                If (
                (Radio_P27_01_Si.Checked And Radio_P27_01_Si_01_Si.Checked) Or
                Radio_P28_01_Si.Checked Or
                Radio_P28_02_Si.Checked
                ) Then

                    ' The guard is the OR of the three passage conditions. Radio_P28_01_Si and
                    ' Radio_P28_02_Si need no follow-up, while P27 needs its Si_01 answer.
                    existe_2_4_4_1 = True
                    existe_2_4_4_1_4 = True

                    texto &= "<db_hs_2_4_4_1_2_titulo>" & leer_arquivo_resx("db_hs_2_4_4_1_2_titulo", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_4_1_2_titulo>"

                    If (Radio_P27_01_Si.Checked And Radio_P27_01_Si_01_Si.Checked) Then _
                    texto &= "<db_hs_2_4_4_1_2_01>" & leer_arquivo_resx("db_hs_2_4_4_1_2_01", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_4_1_2_01>"

                    If (Radio_P28_01_Si.Checked) Then _
                    texto &= "<db_hs_2_4_4_1_2_02>" & leer_arquivo_resx("db_hs_2_4_4_1_2_02", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_4_1_2_02>"

                    If (Radio_P28_02_Si.Checked) Then _
                    texto &= "<db_hs_2_4_4_1_2_03>" & leer_arquivo_resx("db_hs_2_4_4_1_2_03", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_4_1_2_03>"

                End If

                'NOVO
                If (
                Radio_P29_01_Si.Checked And (Ckb_P29_01.Checked Or Ckb_P29_02.Checked)
                ) Then
                    existe_2_4_4_1 = True
                    existe_2_4_4_1_4 = True

                    texto &= "<db_hs_2_4_4_1_3_titulo>" & leer_arquivo_resx("db_hs_2_4_4_1_3_titulo", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_4_1_3_titulo>"

                    ' Passage 01 goes with the heading on every guard match. Passages 02 and 03
                    ' then add one tag per ticked P29 checkbox, so with both checkboxes ticked the
                    ' block writes four tags: heading, 01, 02, 03.
                    texto &= "<db_hs_2_4_4_1_3_01>" & leer_arquivo_resx("db_hs_2_4_4_1_3_01", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_4_1_3_01>"

                    If (Radio_P29_01_Si.Checked And Ckb_P29_01.Checked) Then _
                    texto &= "<db_hs_2_4_4_1_3_02>" & leer_arquivo_resx("db_hs_2_4_4_1_3_02", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_4_1_3_02>"

                    If (Radio_P29_01_Si.Checked And Ckb_P29_02.Checked) Then _
                    texto &= "<db_hs_2_4_4_1_3_03>" & leer_arquivo_resx("db_hs_2_4_4_1_3_03", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_4_1_3_03>"

                End If

                'NOVO
                If (
                Radio_P29_02_Si.Checked And
                (Radio_P29_02_Si_01_Si.Checked Or
                Radio_P30_01_Si.Checked Or
                Radio_P30_02_Si.Checked Or
                Radio_P30_03_Si.Checked Or
                Radio_P30_04_Si.Checked Or
                Radio_P31_01_Si.Checked Or
                Radio_P31_02_Si.Checked Or
                Radio_P31_03_Si.Checked And Radio_P31_03_Si_01_Si.Checked Or
                Radio_P32_01_Si.Checked And Radio_P32_01_Si_01_Si.Checked Or
                Radio_P32_01_Si.Checked And Radio_P32_01_Si_02_Si.Checked And Radio_P32_01_Si_02_Si_01_Si.Checked
                )
                ) Then
                    ' This guard relies on the same And-before-Or precedence as the 2.4.2 guard.
                    ' Its last three terms read as (P31_03 And its follow-up) Or (P32_01 And
                    ' Si_01) Or (P32_01 And Si_02 And Si_02_01), each matching one passage below.
                    existe_2_4_4_1 = True
                    existe_2_4_4_1_4 = True

                    texto &= "<db_hs_2_4_4_1_4_titulo>" & leer_arquivo_resx("db_hs_2_4_4_1_4_titulo", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_4_1_4_titulo>"

                    ' Every passage here repeats Radio_P29_02_Si, which the guard already requires,
                    ' so removing the repeat would not change the output.
                    If (Radio_P29_02_Si.Checked And Radio_P29_02_Si_01_Si.Checked) Then _
                    texto &= "<db_hs_2_4_4_1_4_01>" & leer_arquivo_resx("db_hs_2_4_4_1_4_01", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_4_1_4_01>"

                    If (Radio_P29_02_Si.Checked And Radio_P30_01_Si.Checked) Then _
                    texto &= "<db_hs_2_4_4_1_4_02>" & leer_arquivo_resx("db_hs_2_4_4_1_4_02", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_4_1_4_02>"

                    If (Radio_P29_02_Si.Checked And Radio_P30_02_Si.Checked) Then _
                    texto &= "<db_hs_2_4_4_1_4_03>" & leer_arquivo_resx("db_hs_2_4_4_1_4_03", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_4_1_4_03>"

                    If (Radio_P29_02_Si.Checked And Radio_P30_03_Si.Checked) Then _
                    texto &= "<db_hs_2_4_4_1_4_04>" & leer_arquivo_resx("db_hs_2_4_4_1_4_04", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_4_1_4_04>"

                    ' The tag numbers do not follow the question order here. Radio_P30_04_Si
                    ' writes tag 06 and Radio_P31_01_Si writes tag 05, so when all are checked the
                    ' string carries 04, 06, 05, 07.
                    If (Radio_P29_02_Si.Checked And Radio_P30_04_Si.Checked) Then _
                    texto &= "<db_hs_2_4_4_1_4_06>" & leer_arquivo_resx("db_hs_2_4_4_1_4_06", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_4_1_4_06>"

                    If (Radio_P29_02_Si.Checked And Radio_P31_01_Si.Checked) Then _
                    texto &= "<db_hs_2_4_4_1_4_05>" & leer_arquivo_resx("db_hs_2_4_4_1_4_05", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_4_1_4_05>"

                    If (Radio_P29_02_Si.Checked And Radio_P31_02_Si.Checked) Then _
                    texto &= "<db_hs_2_4_4_1_4_07>" & leer_arquivo_resx("db_hs_2_4_4_1_4_07", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_4_1_4_07>"

                    If (Radio_P29_02_Si.Checked And Radio_P31_03_Si.Checked And Radio_P31_03_Si_01_Si.Checked) Then _
                    texto &= "<db_hs_2_4_4_1_4_08>" & leer_arquivo_resx("db_hs_2_4_4_1_4_08", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_4_1_4_08>"

                    If (Radio_P29_02_Si.Checked And Radio_P32_01_Si.Checked And Radio_P32_01_Si_01_Si.Checked) Then _
                    texto &= "<db_hs_2_4_4_1_4_09>" & leer_arquivo_resx("db_hs_2_4_4_1_4_09", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_4_1_4_09>"

                    ' The deepest condition in this block: P32_01 yes, its Si_02 follow-up and
                    ' that follow-up's own Si_01 must all be checked.
                    If (Radio_P29_02_Si.Checked And Radio_P32_01_Si.Checked And Radio_P32_01_Si_02_Si.Checked And Radio_P32_01_Si_02_Si_01_Si.Checked) Then _
                    texto &= "<db_hs_2_4_4_1_4_10>" & leer_arquivo_resx("db_hs_2_4_4_1_4_10", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_4_1_4_10>"

                End If

                ' The guard accepts either the P33 yes path with its follow-up or the P33 No
                ' answer. Either path also needs Radio_P33_01_Si_01_Si_01_Si and at least one P34
                ' yes.
                If (
                ((Radio_P33_01_Si.Checked And Radio_P33_01_Si_01_Si.Checked) Or Radio_P33_01_No.Checked) And Radio_P33_01_Si_01_Si_01_Si.Checked And
               (Radio_P34_01_Si.Checked Or
                Radio_P34_02_Si.Checked Or
                Radio_P34_03_Si.Checked)
                ) Then

                    ' Raises both flags, like every other block of this group.
                    existe_2_4_4_1 = True
                    existe_2_4_4_1_4 = True

                    texto &= "<db_hs_2_4_4_1_5_titulo>" & leer_arquivo_resx("db_hs_2_4_4_1_5_titulo", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_4_1_5_titulo>"

                    ' The P34 passages sit inside this nested check, which requires the whole P33
                    ' yes chain. A P34 answer reaches the text only along that chain.
                    If (Radio_P33_01_Si.Checked And Radio_P33_01_Si_01_Si.Checked And Radio_P33_01_Si_01_Si_01_Si.Checked) Then
                        texto &= "<db_hs_2_4_4_1_5_01>" & leer_arquivo_resx("db_hs_2_4_4_1_5_01", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_4_1_5_01>"

                        ' The three P34 radios are independent, so any combination of passages 02
                        ' to 04 may follow passage 01.
                        If (Radio_P34_01_Si.Checked) Then _
                        texto &= "<db_hs_2_4_4_1_5_02>" & leer_arquivo_resx("db_hs_2_4_4_1_5_02", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_4_1_5_02>"

                        If (Radio_P34_02_Si.Checked) Then _
                        texto &= "<db_hs_2_4_4_1_5_03>" & leer_arquivo_resx("db_hs_2_4_4_1_5_03", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_4_1_5_03>"

                        If (Radio_P34_03_Si.Checked) Then _
                        texto &= "<db_hs_2_4_4_1_5_04>" & leer_arquivo_resx("db_hs_2_4_4_1_5_04", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_4_1_5_04>"

                    End If

                End If

                ' Each passage repeats the Radio_P35_01_Si check from the guard; at least one of the
                ' two is written whenever the heading is.
                If (
                Radio_P35_01_Si.Checked And
                (Radio_P35_01_Si_01_Si.Checked Or
                Radio_P35_01_Si_02_Si.Checked)
                ) Then
                    existe_2_4_4_1 = True
                    existe_2_4_4_1_4 = True

                    ' Sub-heading 1_6, then one passage per checked P35_01 follow-up.
                    texto &= "<db_hs_2_4_4_1_6_titulo>" & leer_arquivo_resx("db_hs_2_4_4_1_6_titulo", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_4_1_6_titulo>"
                    If (Radio_P35_01_Si.Checked And Radio_P35_01_Si_01_Si.Checked) Then _
                    texto &= "<db_hs_2_4_4_1_6_01>" & leer_arquivo_resx("db_hs_2_4_4_1_6_01", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_4_1_6_01>"

                    If (Radio_P35_01_Si.Checked And Radio_P35_01_Si_02_Si.Checked) Then _
                    texto &= "<db_hs_2_4_4_1_6_02>" & leer_arquivo_resx("db_hs_2_4_4_1_6_02", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_4_1_6_02>"

                End If

                'NOVO
                If (
                Radio_P35_02_Si.Checked And (Ckb_P35_01.Checked Or Ckb_P35_02.Checked)
                ) Then
                    ' Each passage repeats the Radio_P35_02_Si check from the guard; at least one of
                    ' the two is written whenever the heading is.
                    existe_2_4_4_1 = True
                    existe_2_4_4_1_4 = True

                    ' Sub-heading 1_7, then one passage per ticked P35 checkbox.
                    texto &= "<db_hs_2_4_4_1_7_titulo>" & leer_arquivo_resx("db_hs_2_4_4_1_7_titulo", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_4_1_7_titulo>"
                    If (Radio_P35_02_Si.Checked And Ckb_P35_01.Checked) Then _
                    texto &= "<db_hs_2_4_4_1_7_01>" & leer_arquivo_resx("db_hs_2_4_4_1_7_01", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_4_1_7_01>"

                    If (Radio_P35_02_Si.Checked And Ckb_P35_02.Checked) Then _
                    texto &= "<db_hs_2_4_4_1_7_02>" & leer_arquivo_resx("db_hs_2_4_4_1_7_02", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_4_1_7_02>"

                End If

                If (
                (Radio_P36_01_Si.Checked And Radio_P36_01_Si_01_Si.Checked)
                ) Then
                    ' Single-passage block: heading 1_8 and passage 1_8_01 share one condition.
                    existe_2_4_4_1 = True
                    existe_2_4_4_1_4 = True

                    texto &= "<db_hs_2_4_4_1_8_titulo>" & leer_arquivo_resx("db_hs_2_4_4_1_8_titulo", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_4_1_8_titulo>"
                    texto &= "<db_hs_2_4_4_1_8_01>" & leer_arquivo_resx("db_hs_2_4_4_1_8_01", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_4_1_8_01>"

                End If

                ' This block mixes two questions: P36_02 with either of its checkboxes, or the P37
                ' pair. For example, with only the P37 pair checked, it writes the 1_9 heading and
                ' passage 03 alone.
                If (
                (Radio_P36_02_Si.Checked And (Ckb_P36_01.Checked Or Ckb_P36_02.Checked)) Or
                (Radio_P37_01_Si.Checked And Radio_P37_01_Si_01_Si.Checked)
                ) Then
                    existe_2_4_4_1 = True
                    existe_2_4_4_1_4 = True

                    texto &= "<db_hs_2_4_4_1_9_titulo>" & leer_arquivo_resx("db_hs_2_4_4_1_9_titulo", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_4_1_9_titulo>"
                    If (Radio_P36_02_Si.Checked And Ckb_P36_01.Checked) Then _
                    texto &= "<db_hs_2_4_4_1_9_01>" & leer_arquivo_resx("db_hs_2_4_4_1_9_01", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_4_1_9_01>"

                    If (Radio_P36_02_Si.Checked And Ckb_P36_02.Checked) Then _
                    texto &= "<db_hs_2_4_4_1_9_02>" & leer_arquivo_resx("db_hs_2_4_4_1_9_02", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_4_1_9_02>"

                    If (Radio_P37_01_Si.Checked And Radio_P37_01_Si_01_Si.Checked) Then _
                    texto &= "<db_hs_2_4_4_1_9_03>" & leer_arquivo_resx("db_hs_2_4_4_1_9_03", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_4_1_9_03>"

                End If

            End If

            If (Ckb_P12_02.Checked) Then

                ' Like the P25_01 passage, this writes a lone passage with no sub-heading of its
                ' own.
                If (Radio_P38_01_Si.Checked) Then
                    existe_2_4_4_1 = True
                    existe_2_4_4_2 = True

                    texto &= "<db_hs_2_4_4_2_01>" & leer_arquivo_resx("db_hs_2_4_4_2_01", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_4_2_01>"

                End If

                ' The P39 pair sits inside the Radio_P38_02_Si term, so the P39 passage also needs
                ' P38_02 yes, as its own condition repeats.
                If (
                Radio_P38_02_Si.Checked And
                (Radio_P38_02_Si_01_Si.Checked Or Radio_P38_02_Si_02_Si.Checked Or (Radio_P38_02_Si_03_Si.Checked And Radio_P38_02_Si_03_Si_01_Si.Checked) Or
                (Radio_P39_01_Si.Checked And Radio_P39_01_Si_01_Si.Checked))
                ) Then
                    existe_2_4_4_1 = True
                    existe_2_4_4_2 = True

                    ' Sub-heading 2_1, written before the four passages, each of which repeats one
                    ' term of the guard.
                    texto &= "<db_hs_2_4_4_2_1_titulo>" & leer_arquivo_resx("db_hs_2_4_4_2_1_titulo", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_4_2_1_titulo>"
                    If (Radio_P38_02_Si.Checked And Radio_P38_02_Si_01_Si.Checked) Then _
                    texto &= "<db_hs_2_4_4_2_1_01>" & leer_arquivo_resx("db_hs_2_4_4_2_1_01", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_4_2_1_01>"

                    If (Radio_P38_02_Si.Checked And Radio_P38_02_Si_02_Si.Checked) Then _
                    texto &= "<db_hs_2_4_4_2_1_02>" & leer_arquivo_resx("db_hs_2_4_4_2_1_02", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_4_2_1_02>"

                    If (Radio_P38_02_Si.Checked And (Radio_P38_02_Si_03_Si.Checked And Radio_P38_02_Si_03_Si_01_Si.Checked)) Then _
                    texto &= "<db_hs_2_4_4_2_1_03>" & leer_arquivo_resx("db_hs_2_4_4_2_1_03", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_4_2_1_03>"

                    If (Radio_P38_02_Si.Checked And (Radio_P39_01_Si.Checked And Radio_P39_01_Si_01_Si.Checked)) Then _
                    texto &= "<db_hs_2_4_4_2_1_04>" & leer_arquivo_resx("db_hs_2_4_4_2_1_04", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_4_2_1_04>"

                End If

                ' The guard is P40_01 yes with either follow-up path. The second path needs both
                ' Si_02 and its Si_02_01 answer.
                If (
                (Radio_P40_01_Si.Checked And (Radio_P40_01_Si_01_Si.Checked Or (Radio_P40_01_Si_02_Si.Checked And Radio_P40_01_Si_02_Si_01_Si.Checked)))
                ) Then
                    existe_2_4_4_1 = True
                    existe_2_4_4_2 = True

                    texto &= "<db_hs_2_4_4_2_2_titulo>" & leer_arquivo_resx("db_hs_2_4_4_2_2_titulo", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_4_2_2_titulo>"

                    If (Radio_P40_01_Si.Checked And Radio_P40_01_Si_01_Si.Checked) Then _
                    texto &= "<db_hs_2_4_4_2_2_01>" & leer_arquivo_resx("db_hs_2_4_4_2_2_01", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_4_2_2_01>"

                    If (Radio_P40_01_Si.Checked And Radio_P40_01_Si_02_Si.Checked And Radio_P40_01_Si_02_Si_01_Si.Checked) Then _
                    texto &= "<db_hs_2_4_4_2_2_02>" & leer_arquivo_resx("db_hs_2_4_4_2_2_02", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_4_2_2_02>"

                End If

                ' Only Radio_P41_01_Si gates this block. The heading and passage 01 are written even
                ' when no P41 checkbox is ticked.
                If (
                (Radio_P41_01_Si.Checked)
                ) Then
                    ' Both flags are raised even when no P41 checkbox is ticked, because the guard
                    ' looks only at the radio.
                    existe_2_4_4_1 = True
                    existe_2_4_4_2 = True

                    texto &= "<db_hs_2_4_4_2_3_titulo>" & leer_arquivo_resx("db_hs_2_4_4_2_3_titulo", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_4_2_3_titulo>"
                    texto &= "<db_hs_2_4_4_2_3_01>" & leer_arquivo_resx("db_hs_2_4_4_2_3_01", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_4_2_3_01>"

                    If (Radio_P41_01_Si.Checked And Ckb_P41_01.Checked) Then _
                    texto &= "<db_hs_2_4_4_2_3_02>" & leer_arquivo_resx("db_hs_2_4_4_2_3_02", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_4_2_3_02>"

                    ' Passages 03 and 04 each need Ckb_P41_02 plus one of its two sub-checkboxes.
                    ' Ticking Ckb_P41_02 alone adds nothing beyond passage 01.
                    If (Radio_P41_01_Si.Checked And Ckb_P41_02.Checked And Ckb_P41_02_01.Checked) Then _
                    texto &= "<db_hs_2_4_4_2_3_03>" & leer_arquivo_resx("db_hs_2_4_4_2_3_03", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_4_2_3_03>"

                    If (Radio_P41_01_Si.Checked And Ckb_P41_02.Checked And Ckb_P41_02_02.Checked) Then _
                    texto &= "<db_hs_2_4_4_2_3_04>" & leer_arquivo_resx("db_hs_2_4_4_2_3_04", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_4_2_3_04>"

                End If

                ' Each checked P42 follow-up adds one passage, and the heading needs at least one
                ' of them.
                If (
                (Radio_P42_01_Si.Checked And (Radio_P42_01_Si_01_Si.Checked Or Radio_P42_01_Si_02_Si.Checked Or Radio_P42_01_Si_03_Si.Checked))
                ) Then
                    existe_2_4_4_1 = True
                    existe_2_4_4_2 = True

                    texto &= "<db_hs_2_4_4_2_4_titulo>" & leer_arquivo_resx("db_hs_2_4_4_2_4_titulo", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_4_2_4_titulo>"
                    If (Radio_P42_01_Si.Checked And Radio_P42_01_Si_01_Si.Checked) Then _
                    texto &= "<db_hs_2_4_4_2_4_01>" & leer_arquivo_resx("db_hs_2_4_4_2_4_01", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_4_2_4_01>"

                    If (Radio_P42_01_Si.Checked And Radio_P42_01_Si_02_Si.Checked) Then _
                    texto &= "<db_hs_2_4_4_2_4_02>" & leer_arquivo_resx("db_hs_2_4_4_2_4_02", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_4_2_4_02>"

                    If (Radio_P42_01_Si.Checked And Radio_P42_01_Si_03_Si.Checked) Then _
                    texto &= "<db_hs_2_4_4_2_4_03>" & leer_arquivo_resx("db_hs_2_4_4_2_4_03", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_4_2_4_03>"

                End If

                ' Same pattern for P43: the first two follow-ups count alone, while the third also
                ' needs its own Si_01 answer.
                If (
                ((Radio_P43_01_Si.Checked) And
                (Radio_P43_01_Si_01_Si.Checked Or
                Radio_P43_01_Si_02_Si.Checked Or
                (Radio_P43_01_Si_03_Si.Checked And Radio_P43_01_Si_03_Si_01_Si.Checked)
                ))
                ) Then
                    existe_2_4_4_1 = True
                    existe_2_4_4_2 = True

                    texto &= "<db_hs_2_4_4_2_5_titulo>" & leer_arquivo_resx("db_hs_2_4_4_2_5_titulo", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_4_2_5_titulo>"
                    If (Radio_P43_01_Si.Checked And Radio_P43_01_Si_01_Si.Checked) Then _
                    texto &= "<db_hs_2_4_4_2_5_01>" & leer_arquivo_resx("db_hs_2_4_4_2_5_01", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_4_2_5_01>"

                    If (Radio_P43_01_Si.Checked And Radio_P43_01_Si_02_Si.Checked) Then _
                    texto &= "<db_hs_2_4_4_2_5_02>" & leer_arquivo_resx("db_hs_2_4_4_2_5_02", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_4_2_5_02>"

                    If (Radio_P43_01_Si.Checked And Radio_P43_01_Si_03_Si.Checked And Radio_P43_01_Si_03_Si_01_Si.Checked) Then _
                    texto &= "<db_hs_2_4_4_2_5_03>" & leer_arquivo_resx("db_hs_2_4_4_2_5_03", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_4_2_5_03>"

                End If

                ' The first follow-up here is keyed on its No button, Radio_P44_01_Si_01_No, while
                ' the other two are keyed on Si. Passage 01 is written on that No answer.
                If (
                (Radio_P44_01_Si.Checked And (Radio_P44_01_Si_01_No.Checked Or Radio_P44_01_Si_02_Si.Checked Or Radio_P44_01_Si_03_Si.Checked))
               ) Then

                    existe_2_4_4_1 = True
                    existe_2_4_4_2 = True

                    texto &= "<db_hs_2_4_4_2_6_titulo>" & leer_arquivo_resx("db_hs_2_4_4_2_6_titulo", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_4_2_6_titulo>"
                    If (Radio_P44_01_Si.Checked And Radio_P44_01_Si_01_No.Checked) Then _
                    texto &= "<db_hs_2_4_4_2_6_01>" & leer_arquivo_resx("db_hs_2_4_4_2_6_01", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_4_2_6_01>"

                    If (Radio_P44_01_Si.Checked And Radio_P44_01_Si_02_Si.Checked) Then _
                    texto &= "<db_hs_2_4_4_2_6_02>" & leer_arquivo_resx("db_hs_2_4_4_2_6_02", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_4_2_6_02>"

                    If (Radio_P44_01_Si.Checked And Radio_P44_01_Si_03_Si.Checked) Then _
                    texto &= "<db_hs_2_4_4_2_6_03>" & leer_arquivo_resx("db_hs_2_4_4_2_6_03", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_4_2_6_03>"

                End If

                ' Two follow-ups, each adding one passage, and the heading needs at least one of
                ' them.
                If (
                (Radio_P45_01_Si.Checked And (Radio_P45_01_Si_01_Si.Checked Or Radio_P45_01_Si_02_Si.Checked))
               ) Then

                    existe_2_4_4_1 = True
                    existe_2_4_4_2 = True

                    texto &= "<db_hs_2_4_4_2_7_titulo>" & leer_arquivo_resx("db_hs_2_4_4_2_7_titulo", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_4_2_7_titulo>"
                    If (Radio_P45_01_Si.Checked And Radio_P45_01_Si_01_Si.Checked) Then _
                    texto &= "<db_hs_2_4_4_2_7_01>" & leer_arquivo_resx("db_hs_2_4_4_2_7_01", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_4_2_7_01>"

                    If (Radio_P45_01_Si.Checked And Radio_P45_01_Si_02_Si.Checked) Then _
                    texto &= "<db_hs_2_4_4_2_7_02>" & leer_arquivo_resx("db_hs_2_4_4_2_7_02", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_4_2_7_02>"

                End If

                ' As with P44, the first follow-up is keyed on its No button and writes passage 01
                ' on that answer.
                If (
                (Radio_P46_01_Si.Checked And (Radio_P46_01_Si_01_No.Checked Or Radio_P46_01_Si_02_Si.Checked))
               ) Then
                    existe_2_4_4_1 = True
                    existe_2_4_4_2 = True

                    texto &= "<db_hs_2_4_4_2_8_titulo>" & leer_arquivo_resx("db_hs_2_4_4_2_8_titulo", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_4_2_8_titulo>"
                    If (Radio_P46_01_Si.Checked And Radio_P46_01_Si_01_No.Checked) Then _
                    texto &= "<db_hs_2_4_4_2_8_01>" & leer_arquivo_resx("db_hs_2_4_4_2_8_01", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_4_2_8_01>"

                    If (Radio_P46_01_Si.Checked And Radio_P46_01_Si_02_Si.Checked) Then _
                    texto &= "<db_hs_2_4_4_2_8_02>" & leer_arquivo_resx("db_hs_2_4_4_2_8_02", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_4_2_8_02>"

                End If

                ' The heading opens on Radio_P47_01_Si alone or on the P49 pair. The P48 pair is
                ' not in the guard, so passage 06 is written only when one of those two already
                ' holds. Any P47 yes writes passage 01, and its follow-ups add 02 to 05.
                If (
                (Radio_P47_01_Si.Checked Or
                (Radio_P49_01_Si.Checked And Radio_P49_01_Si_01_Si.Checked))
               ) Then

                    existe_2_4_4_1 = True
                    existe_2_4_4_2 = True

                    texto &= "<db_hs_2_4_4_2_9_titulo>" & leer_arquivo_resx("db_hs_2_4_4_2_9_titulo", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_4_2_9_titulo>"
                    If (Radio_P47_01_Si.Checked) Then _
                    texto &= "<db_hs_2_4_4_2_9_01>" & leer_arquivo_resx("db_hs_2_4_4_2_9_01", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_4_2_9_01>"

                    If (Radio_P47_01_Si.Checked And Radio_P47_01_Si_01_Si.Checked) Then _
                    texto &= "<db_hs_2_4_4_2_9_02>" & leer_arquivo_resx("db_hs_2_4_4_2_9_02", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_4_2_9_02>"

                    If (Radio_P47_01_Si.Checked And Radio_P47_01_Si_02_Si.Checked) Then _
                    texto &= "<db_hs_2_4_4_2_9_03>" & leer_arquivo_resx("db_hs_2_4_4_2_9_03", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_4_2_9_03>"

                    If (Radio_P47_01_Si.Checked And Radio_P47_01_Si_03_Si.Checked) Then _
                    texto &= "<db_hs_2_4_4_2_9_04>" & leer_arquivo_resx("db_hs_2_4_4_2_9_04", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_4_2_9_04>"

                    ' Passage 05 needs the fourth P47 follow-up together with that follow-up's own
                    ' Si_01 answer.
                    If (Radio_P47_01_Si.Checked And Radio_P47_01_Si_04_Si.Checked And Radio_P47_01_Si_04_Si_01_Si.Checked) Then _
                    texto &= "<db_hs_2_4_4_2_9_05>" & leer_arquivo_resx("db_hs_2_4_4_2_9_05", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_4_2_9_05>"

                    If (Radio_P48_01_Si.Checked And Radio_P48_01_Si_01_Si.Checked) Then _
                    texto &= "<db_hs_2_4_4_2_9_06>" & leer_arquivo_resx("db_hs_2_4_4_2_9_06", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_4_2_9_06>"

                    If (Radio_P49_01_Si.Checked And Radio_P49_01_Si_01_Si.Checked) Then _
                    texto &= "<db_hs_2_4_4_2_9_07>" & leer_arquivo_resx("db_hs_2_4_4_2_9_07", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_4_2_9_07>"

                End If

            End If

            ' These flags live inside the main yes branch, so the register headings can only
            ' appear there. All five checks below raise bool_registros, bool_5_1 and bool_5_1_4
            ' together, so those three always hold the same value.
            Dim bool_registros As Boolean = False
            Dim bool_5_1 As Boolean = False
            Dim bool_5_1_4 As Boolean = False
            Dim bool_5_1_4_1 As Boolean = False
            Dim bool_5_1_4_2 As Boolean = False
            Dim bool_5_1_4_3 As Boolean = False
            Dim bool_5_1_4_4 As Boolean = False
            Dim bool_5_1_4_5 As Boolean = False


            'REXISTROS TITULO
            '----------------
            If (Radio_P72_01_Si.Checked And Radio_P72_01_Si_01_Si.Checked) Then
                ' Each register passage is appended before any of the 5 headings, because the
                ' headings are added only after all five checks. For example, with only the P73_03
                ' pair checked, the order is 5_1_4_5_01, 5_titulo, 5_1_titulo, 5_1_01,
                ' 5_1_4_titulo, 5_1_4_5_titulo.
                texto &= "<db_hs_5_1_4_1_01>" & leer_arquivo_resx("db_hs_5_1_4_1_01", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_5_1_4_1_01>"
                bool_registros = True
                bool_5_1 = True
                bool_5_1_4 = True
                bool_5_1_4_1 = True
            End If

            ' Second register passage. Its own flag, bool_5_1_4_2, adds the matching sub-heading
            ' at the end.
            If (Radio_P72_02_Si.Checked And Radio_P72_02_Si_01_Si.Checked) Then
                texto &= "<db_hs_5_1_4_2_01>" & leer_arquivo_resx("db_hs_5_1_4_2_01", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_5_1_4_2_01>"
                bool_registros = True
                bool_5_1 = True
                bool_5_1_4 = True
                bool_5_1_4_2 = True
            End If

            If (Radio_P72_03_Si.Checked And Radio_P72_03_Si_01_Si.Checked) Then
                texto &= "<db_hs_5_1_4_3_01>" & leer_arquivo_resx("db_hs_5_1_4_3_01", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_5_1_4_3_01>"
                bool_registros = True
                bool_5_1 = True
                bool_5_1_4 = True
                bool_5_1_4_3 = True
            End If

            ' The fourth and fifth checks use the P73_01 and P73_03 pairs and feed bool_5_1_4_4
            ' and bool_5_1_4_5.
            If (Radio_P73_01_Si.Checked And Radio_P73_01_Si_01_Si.Checked) Then
                texto &= "<db_hs_5_1_4_4_01>" & leer_arquivo_resx("db_hs_5_1_4_4_01", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_5_1_4_4_01>"
                bool_registros = True
                bool_5_1 = True
                bool_5_1_4 = True
                bool_5_1_4_4 = True
            End If

            If (Radio_P73_03_Si.Checked And Radio_P73_03_Si_01_Si.Checked) Then
                texto &= "<db_hs_5_1_4_5_01>" & leer_arquivo_resx("db_hs_5_1_4_5_01", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_5_1_4_5_01>"
                bool_registros = True
                bool_5_1 = True
                bool_5_1_4 = True
                bool_5_1_4_5 = True
            End If

            ' Runs after all five checks, so in the string this heading follows the passages it
            ' introduces.
            If (bool_registros) Then _
            texto &= "<db_hs_5_titulo>" & leer_arquivo_resx("db_hs_5_titulo", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_5_titulo>"

            ' bool_5_1 also brings in the introductory passage db_hs_5_1_01 alongside its heading,
            ' and this pair is written only once however many checks matched.
            If (bool_5_1) Then
                texto &= "<db_hs_5_1_titulo>" & leer_arquivo_resx("db_hs_5_1_titulo", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_5_1_titulo>"
                texto &= "<db_hs_5_1_01>" & leer_arquivo_resx("db_hs_5_1_01", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_5_1_01>"
            End If

            If (bool_5_1_4) Then _
            texto &= "<db_hs_5_1_4_titulo>" & leer_arquivo_resx("db_hs_5_1_4_titulo", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_5_1_4_titulo>"

            ' Each subsection flag is raised by only one of the checks above. Each sub-heading
            ' therefore appears at most once, in order 1 to 5, whatever order the passages came
            ' in.
            If (bool_5_1_4_1) Then _
            texto &= "<db_hs_5_1_4_1_titulo>" & leer_arquivo_resx("db_hs_5_1_4_1_titulo", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_5_1_4_1_titulo>"

            If (bool_5_1_4_2) Then _
            texto &= "<db_hs_5_1_4_2_titulo>" & leer_arquivo_resx("db_hs_5_1_4_2_titulo", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_5_1_4_2_titulo>"

            If (bool_5_1_4_3) Then _
            texto &= "<db_hs_5_1_4_3_titulo>" & leer_arquivo_resx("db_hs_5_1_4_3_titulo", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_5_1_4_3_titulo>"

            If (bool_5_1_4_4) Then _
            texto &= "<db_hs_5_1_4_4_titulo>" & leer_arquivo_resx("db_hs_5_1_4_4_titulo", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_5_1_4_4_titulo>"

            If (bool_5_1_4_5) Then _
            texto &= "<db_hs_5_1_4_5_titulo>" & leer_arquivo_resx("db_hs_5_1_4_5_titulo", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_5_1_4_5_titulo>"

        Else
            ' Fallback for an unchecked Radio_P07_01_Si: the text looked up under db_hs_2_4_NO
            ' goes into the tag db_hs_2_4_2_01, the same tag name the first 2.4.2 passage uses. No
            ' flag is raised on this path, so no closing heading follows and the result holds two
            ' tags.
            texto &= "<db_hs_2_4_2_01>" & leer_arquivo_resx("db_hs_2_4_NO", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_2_01>"
        End If

        If (existe_2_4_2) Then _
            texto &= "<db_hs_2_4_2_titulo>" & leer_arquivo_resx("db_hs_2_4_2_titulo", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_2_titulo>"

        ' Any block from P13 through P19 raises this flag, and despite its 2_4_3_1 name it
        ' produces the 2.4.3 parent heading.
        If (existe_2_4_3_1) Then _
            texto &= "<db_hs_2_4_3_titulo>" & leer_arquivo_resx("db_hs_2_4_3_titulo", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_3_titulo>"

        ' Both checkbox groups raise existe_2_4_4_1, so this parent heading appears when either
        ' group wrote something.
        If (existe_2_4_4_1) Then _
            texto &= "<db_hs_2_4_4_titulo>" & leer_arquivo_resx("db_hs_2_4_4_titulo", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_4_titulo>"

        If (existe_2_4_4_1_4) Then _
           texto &= "<db_hs_2_4_4_1_titulo>" & leer_arquivo_resx("db_hs_2_4_4_1_titulo", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_4_1_titulo>"

        ' Raised only by the Ckb_P12_02 group, so this heading appears only when Ckb_P12_02 was
        ' ticked and one of its blocks matched.
        If (existe_2_4_4_2) Then _
            texto &= "<db_hs_2_4_4_2_titulo>" & leer_arquivo_resx("db_hs_2_4_4_2_titulo", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_2_4_4_2_titulo>"

        ' The string is a sequence of sibling tags with no single element wrapping them all.
        Return texto
    End Function

End Class
