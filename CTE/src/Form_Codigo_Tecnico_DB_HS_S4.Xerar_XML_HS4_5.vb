' Turns the form's current yes/no answers into an XML text fragment for section 5, reading each
' clause's wording from the Textos_xml_DB_HS4 resources in the language idiomaToInt selects.
' Xerar_XML_HS4_5 walks the radio buttons and checkboxes in a fixed ORDEN sequence. Each
' qualifying answer appends one element named after its resource key and raises Boolean flags for
' the headings above it. A second pass reads those flags through nested checks and appends the
' heading elements. The flags are the only state the two passes share, and they are locals that
' start over on every call. The Imports of the functions module let the calls below name
' pasar_texto_a_texto_xml_rtf and leer_arquivo_resx without a prefix.
Imports funciones.funciones
Imports CTE.Idiomas.IdiomasUtilidades
Imports funciones

Partial Public Class Form_Codigo_Tecnico_DB_HS_S4
    Inherits formulario_resx.form_resx
    ''' <summary>
    ''' Builds the fragment in two passes. First it writes one element per clause that applies, in
    ''' ORDEN order, and names each element after the resource key whose text it holds. Then it
    ''' writes one heading element for every section and subsection that got at least one clause.
    ''' All headings therefore come after all clause text in the string. Example: with only
    ''' Radio_P60_01_Si checked, the result is the clause db_hs_s4_5_1_1_3_3_01 followed by the
    ''' headings 5, 5_1, 5_1_1, 5_1_1_3 and 5_1_1_3_3, six elements in all.
    ''' </summary>
    Private Function Xerar_XML_HS4_5() As String

        ' Not initialised. VB treats Nothing as an empty string in &, so the first append works.
        ' But when no answer qualifies, no append runs and the method returns Nothing, not an
        ' empty string.
        Dim resultado As String

        ' Raised by every clause block and gates every heading. With no qualifying answer, neither
        ' clauses nor headings are written.
        Dim mostrarSeccion As Boolean = False

        ' The other flags are not initialised. VB Boolean locals start False, and the code only
        ' ever sets them to True, so several blocks raising the same flag have the same effect as
        ' one. Each flag maps to one heading key: mostrarSubseccion1 to 5_1 and
        ' mostrarSubseccion11 to 5_1_1. mostrarxxx1young1, 2 and 3 map to 5_1_1_1, 5_1_1_2 and
        ' 5_1_1_3. mostrarxxx1young_ maps to 5_1_1_3_1, and mostrarxxx1young4 to 7 map to
        ' 5_1_1_3_2 to 5_1_1_3_5. A block that raises a child flag must also raise every ancestor
        ' flag.
        Dim mostrarSubseccion1, mostrarSubseccion11 As Boolean
        ' In VB.NET, a Dim that lists several names before one As clause gives every one of those
        ' names that type, so all four here are Boolean and start False.
        Dim mostrarxxx1young1, mostrarxxx1young2, mostrarxxx1young3, mostrarxxx1young_ As Boolean
        ' mostrarxxx1young4 to 7 are raised by ORDEN 28 to 29, 30 to 31, 33 to 39 and 40 to 41 in
        ' turn. Every one of those blocks also raises mostrarxxx1young3, mostrarSubseccion11,
        ' mostrarSubseccion1 and mostrarSeccion, so a clause under 5_1_1_3_2 to 5_1_1_3_5 always
        ' brings the 5_1_1_3 heading with it.
        Dim mostrarxxx1young4, mostrarxxx1young5, mostrarxxx1young6, mostrarxxx1young7 As Boolean
        ' mostrarSubseccion12 maps to heading 5_1_1_4, which is checked inside the 5_1_1 block,
        ' not as 5_1_2. mostrartanque1 and mostrartanque2 map to 5_1_1_4_1 and 5_1_1_4_2.
        Dim mostrarSubseccion12, mostrartanque1, mostrartanque2 As Boolean

        ' mostrarSubseccion2 maps to 5_1_2; mostrarxxx21 and mostrarxxx22 map to 5_1_2_1 and
        ' 5_1_2_2.
        Dim mostrarSubseccion2, mostrarxxx21, mostrarxxx22 As Boolean

        ' mostrarSubseccion3 maps to 5_1_3, mostrarSubseccion31 to 5_1_3_1, and mostrarxxx31young1
        ' to 3 to 5_1_3_1_1 to 5_1_3_1_3.
        Dim mostrarSubseccion3, mostrarSubseccion31 As Boolean
        ' mostrarxxx31young1, 2 and 3 are raised by ORDEN 57 to 64, 65 to 72 and 73 to 83 in turn.
        ' Each of those blocks also raises mostrarSubseccion31 and mostrarSubseccion3, which the
        ' heading pass needs before it will read these three.
        Dim mostrarxxx31young1, mostrarxxx31young2, mostrarxxx31young3 As Boolean
        ' mostrarxxx32 and mostrarxxx33 map to 5_1_3_2 and 5_1_3_3. They are read directly under
        ' 5_1_3, so they do not need mostrarSubseccion31.
        Dim mostrarxxx32, mostrarxxx33 As Boolean

        ' mostrarSubseccion4 maps to 5_1_4; mostrarSubseccion41 and mostrarSubseccion42 map to
        ' 5_1_4_1 and 5_1_4_2.
        Dim mostrarSubseccion4, mostrarSubseccion41, mostrarSubseccion42 As Boolean

        ' These map to the 5_2 branch, not 5_1_5. mostrarSubseccion5 is 5_2, mostrarSubtitulo21 is
        ' 5_2_1, mostrarSubseccion511 is 5_2_1_1 and mostrartanque512 is 5_2_1_2. This branch is a
        ' sibling of 5_1 and does not need mostrarSubseccion1.
        Dim mostrarSubseccion5, mostrarSubtitulo21, mostrarSubseccion511, mostrartanque512 As Boolean

        'ORDEN   1-

        If Radio_P49_01_Si.Checked Then

            ' CType throws InvalidCastException if a field is not a RadioButton, or a CheckBox
            ' where one is cast below. The checks only read Checked and change no control.
            mostrarSeccion = True

            ' Worked example: with only Radio_P49_01_Si checked, the result is clause
            ' db_hs_s4_5_1_01 followed by headings 5 and 5_1, three elements in all. No 5_1_1
            ' heading appears because mostrarSubseccion11 stays False.
            mostrarSubseccion1 = True

            ' These clauses sit directly under 5_1, so only the section flag and
            ' mostrarSubseccion1 are raised.
            resultado = resultado & "<db_hs_s4_5_1_01>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(leer_arquivo_resx("db_hs_s4_5_1_01", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_5_1_01>"

        End If

        'ORDEN   2-

        If Radio_P49_02_Si.Checked Then

            mostrarSeccion = True

            ' ORDEN 2 raises exactly the flags ORDEN 1 raises, so checking both adds a second
            ' clause but no extra heading. The flags only record that a heading is needed, not how
            ' many clauses sit under it.
            mostrarSubseccion1 = True

            ' This call names the module in full, while ORDEN 3 onwards rely on the Imports at the
            ' top. Both forms reach the same pasar_texto_a_texto_xml_rtf, so either style works
            ' when a block is added.
            resultado = resultado & "<db_hs_s4_5_1_02>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(leer_arquivo_resx("db_hs_s4_5_1_02", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_5_1_02>"

        End If

        'ORDEN   3-

        If Radio_P50_01_Si.Checked Then

            mostrarSeccion = True

            mostrarSubseccion1 = True

            mostrarSubseccion11 = True

            ' From ORDEN 3 on, the clauses sit three levels down, so four flags are raised:
            ' section, 5_1, 5_1_1 and 5_1_1_1. Dropping any of the upper three would hide the
            ' 5_1_1_1 heading, because its check is nested inside theirs.
            mostrarxxx1young1 = True

            ' The resource key, the opening tag name and the closing tag name are the same string
            ' written three times. A new block must keep all three equal, or the fragment gets a
            ' mismatched or wrongly named element.
            resultado = resultado & "<db_hs_s4_5_1_1_1_01>" & pasar_texto_a_texto_xml_rtf(leer_arquivo_resx("db_hs_s4_5_1_1_1_01", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_5_1_1_1_01>"

        End If

        'ORDEN   4-

        If Radio_P50_02_Si.Checked And _
             Radio_P50_02_Si_01_Si.Checked Then

            ' VB And and Or always evaluate both sides. With plain Checked reads this changes
            ' nothing, but any side effect added to either operand would run even when the other
            ' side is False.
            mostrarSeccion = True

            ' The parent radio and its sub-answer must both be checked. A sub-answer still checked
            ' after its parent moved away from yes adds nothing here, because the parent's Checked
            ' is False.
            mostrarSubseccion1 = True

            mostrarSubseccion11 = True

            mostrarxxx1young1 = True

            ' idiomaToInt is written without parentheses, which VB allows for a parameterless call
            ' or property. It is evaluated again at every lookup, so all lookups in one call use
            ' whatever it returns at that moment.
            resultado = resultado & "<db_hs_s4_5_1_1_1_02>" & pasar_texto_a_texto_xml_rtf(leer_arquivo_resx("db_hs_s4_5_1_1_1_02", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_5_1_1_1_02>"

        End If

        'ORDEN   5-

        If Radio_P51_01_Si.Checked And _
             Radio_P51_01_Si_01_Si.Checked Then

            mostrarSeccion = True

            mostrarSubseccion1 = True

            mostrarSubseccion11 = True

            mostrarxxx1young1 = True

            ' ORDEN 5 follows the same two-control pattern as ORDEN 4, with the P51_01 pair, and
            ' writes under the same 5_1_1_1 heading. When both apply, clause 1_1_1_02 comes before
            ' 1_1_1_03.
            resultado = resultado & "<db_hs_s4_5_1_1_1_03>" & pasar_texto_a_texto_xml_rtf(leer_arquivo_resx("db_hs_s4_5_1_1_1_03", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_5_1_1_1_03>"

        End If

        'ORDEN   6-

        If Radio_P51_02_Si.Checked And _
           Radio_P51_02_Si_01_Si.Checked Then

            mostrarSeccion = True

            mostrarSubseccion1 = True

            mostrarSubseccion11 = True

            mostrarxxx1young1 = True

            ' ORDEN 6 and 7 both start from Radio_P51_02_Si but test different sub-answers, _01_Si
            ' and _02_Si. Each is tested on its own, so when both read as checked, 1_1_1_04 is
            ' followed by 1_1_1_05.
            resultado = resultado & "<db_hs_s4_5_1_1_1_04>" & pasar_texto_a_texto_xml_rtf(leer_arquivo_resx("db_hs_s4_5_1_1_1_04", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_5_1_1_1_04>"

        End If

        'ORDEN   7-

        If Radio_P51_02_Si.Checked And _
       Radio_P51_02_Si_02_Si.Checked Then

            mostrarSeccion = True

            mostrarSubseccion1 = True

            mostrarSubseccion11 = True

            mostrarxxx1young1 = True

            resultado = resultado & "<db_hs_s4_5_1_1_1_05>" & pasar_texto_a_texto_xml_rtf(leer_arquivo_resx("db_hs_s4_5_1_1_1_05", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_5_1_1_1_05>"

        End If

        'ORDEN   8-

        If Radio_P52_01_Si.Checked Then

            mostrarSeccion = True

            mostrarSubseccion1 = True

            mostrarSubseccion11 = True

            ' ORDEN 8 switches to mostrarxxx1young2, the 5_1_1_2 heading. With ORDEN 3 to 7 this
            ' gives two sibling headings under 5_1_1. The heading pass writes 5_1_1_1 first,
            ' whatever order the clauses came in.
            mostrarxxx1young2 = True

            resultado = resultado & "<db_hs_s4_5_1_1_2_01>" & pasar_texto_a_texto_xml_rtf(leer_arquivo_resx("db_hs_s4_5_1_1_2_01", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_5_1_1_2_01>"

        End If

        'ORDEN   9-

        If Radio_P52_02_Si.Checked Then

            mostrarSeccion = True

            mostrarSubseccion1 = True

            mostrarSubseccion11 = True

            mostrarxxx1young2 = True

            ' ORDEN 9 has no sub-answer: Radio_P52_02_Si alone adds clause 2_02.
            resultado = resultado & "<db_hs_s4_5_1_1_2_02>" & pasar_texto_a_texto_xml_rtf(leer_arquivo_resx("db_hs_s4_5_1_1_2_02", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_5_1_1_2_02>"

        End If

        'ORDEN   10-
        If Radio_P52_03_Si.Checked Then

            ' ORDEN 10 to 14 all sit inside the Radio_P52_03_Si check. P53 answers count only when
            ' P52_03 is answered yes.
            If Radio_P52_03_Si_01_Si.Checked Then

                mostrarSeccion = True

                mostrarSubseccion1 = True

                mostrarSubseccion11 = True

                mostrarxxx1young2 = True

                ' Reaching this line needs both Radio_P52_03_Si and Radio_P52_03_Si_01_Si. ORDEN
                ' 11 to 14 below do not depend on this sub-answer, only on Radio_P52_03_Si.
                resultado = resultado & "<db_hs_s4_5_1_1_2_03>" & pasar_texto_a_texto_xml_rtf(leer_arquivo_resx("db_hs_s4_5_1_1_2_03", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_5_1_1_2_03>"

            End If

            'ORDEN   11-
            If Radio_P53_01_Si.Checked Then

                ' Reached only when both Radio_P52_03_Si and Radio_P53_01_Si are checked. ORDEN 12
                ' below shares that double guard.
                If Radio_P53_01_Si_01_Si.Checked Then

                    mostrarSeccion = True

                    mostrarSubseccion1 = True

                    mostrarSubseccion11 = True

                    mostrarxxx1young2 = True

                    ' Three checked controls lead here: Radio_P52_03_Si, Radio_P53_01_Si and
                    ' Radio_P53_01_Si_01_Si. ORDEN 12 needs four: the same first two plus its own
                    ' pair.
                    resultado = resultado & "<db_hs_s4_5_1_1_2_04>" & pasar_texto_a_texto_xml_rtf(leer_arquivo_resx("db_hs_s4_5_1_1_2_04", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_5_1_1_2_04>"

                End If

                'ORDEN   12-

                If Radio_P53_01_Si_02_Si.Checked And _
                    Radio_P53_01_Si_02_Si_01_Si.Checked Then

                    mostrarSeccion = True

                    mostrarSubseccion1 = True

                    mostrarSubseccion11 = True

                    mostrarxxx1young2 = True

                    ' Worked example: with Radio_P52_03_Si, Radio_P53_01_Si, Radio_P53_01_Si_02_Si
                    ' and Radio_P53_01_Si_02_Si_01_Si checked and nothing else, the result is
                    ' clause 2_05 followed by headings 5, 5_1, 5_1_1 and 5_1_1_2, five elements.
                    resultado = resultado & "<db_hs_s4_5_1_1_2_05>" & pasar_texto_a_texto_xml_rtf(leer_arquivo_resx("db_hs_s4_5_1_1_2_05", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_5_1_1_2_05>"

                End If

            End If

            'ORDEN   13-
            If Radio_P53_02_Si.Checked And _
                Radio_P53_02_Si_01_Si.Checked Then

                ' This block is outside the P53_01 check but still inside P52_03. P53_02 and
                ' P53_03 need P52_03 yes, not P53_01 yes.
                mostrarSeccion = True

                mostrarSubseccion1 = True

                mostrarSubseccion11 = True

                mostrarxxx1young2 = True

                resultado = resultado & "<db_hs_s4_5_1_1_2_06>" & pasar_texto_a_texto_xml_rtf(leer_arquivo_resx("db_hs_s4_5_1_1_2_06", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_5_1_1_2_06>"

            End If

            'ORDEN   14-
            If Radio_P53_03_Si.Checked And _
                Radio_P53_03_Si_01_Si.Checked Then

                mostrarSeccion = True

                mostrarSubseccion1 = True

                mostrarSubseccion11 = True

                mostrarxxx1young2 = True

                ' ORDEN 13 and 14 each pair a P53 answer with its own sub-answer. Clause 2_06 is
                ' written before 2_07 when both apply.
                resultado = resultado & "<db_hs_s4_5_1_1_2_07>" & pasar_texto_a_texto_xml_rtf(leer_arquivo_resx("db_hs_s4_5_1_1_2_07", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_5_1_1_2_07>"

            End If

        End If

        'ORDEN   15-

        If Radio_P54_01_Si.Checked Then

            ' With the question answered yes but neither box ticked, nothing is written, not even
            ' the lead-in clause 2_08. With either box ticked, 2_08 comes first, followed by 2_09
            ' and/or 2_10 in checkbox order.
            If Ckb_P54_01.Checked Or _
                Ckb_P54_02.Checked Then

                mostrarSeccion = True

                mostrarSubseccion1 = True

                mostrarSubseccion11 = True

                mostrarxxx1young2 = True

                resultado = resultado & "<db_hs_s4_5_1_1_2_08>" & pasar_texto_a_texto_xml_rtf(leer_arquivo_resx("db_hs_s4_5_1_1_2_08", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_5_1_1_2_08>"

                ' These two clauses raise no flags of their own; the enclosing check already
                ' raised the headings they need.
                If Ckb_P54_01.Checked Then

                    ' Example: with Radio_P54_01_Si checked and only Ckb_P54_02 ticked, the output
                    ' gets 2_08 then 2_10. With both boxes ticked it gets 2_08, 2_09 and 2_10, in
                    ' that order.
                    resultado = resultado & "<db_hs_s4_5_1_1_2_09>" & pasar_texto_a_texto_xml_rtf(leer_arquivo_resx("db_hs_s4_5_1_1_2_09", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_5_1_1_2_09>"

                End If

                ' This check stands apart from the one above rather than being an ElseIf, so both
                ' checkbox clauses can be written in one call.
                If Ckb_P54_02.Checked Then

                    resultado = resultado & "<db_hs_s4_5_1_1_2_10>" & pasar_texto_a_texto_xml_rtf(leer_arquivo_resx("db_hs_s4_5_1_1_2_10", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_5_1_1_2_10>"

                End If

            End If
        End If

        'ORDEN   16-
        If Radio_P54_02_Si.Checked And _
            Radio_P54_02_Si_01_Si.Checked Then

            mostrarSeccion = True

            mostrarSubseccion1 = True

            mostrarSubseccion11 = True

            mostrarxxx1young2 = True

            ' ORDEN 16 is outside the Radio_P54_01_Si check. The P54_02 pair alone adds 2_11, even
            ' when P54_01 is not yes.
            resultado = resultado & "<db_hs_s4_5_1_1_2_11>" & pasar_texto_a_texto_xml_rtf(leer_arquivo_resx("db_hs_s4_5_1_1_2_11", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_5_1_1_2_11>"

        End If

        'ORDEN   17-

        If Radio_P55_01_Si.Checked Then

            ' ORDEN 17 to 27 all sit inside Radio_P55_01_Si, so P56, P57 and P58 answers count only
            ' when P55_01 is yes. Each of these blocks raises both mostrarxxx1young3 and
            ' mostrarxxx1young_, because heading 5_1_1_3_1 is only checked inside 5_1_1_3.
            If Radio_P55_01_Si_01_Si.Checked Then

                mostrarSeccion = True

                mostrarSubseccion1 = True

                mostrarSubseccion11 = True

                mostrarxxx1young3 = True

                ' mostrarxxx1young_ is raised only by ORDEN 17 to 27. The 5_1_1_3_1 heading
                ' therefore appears only when at least one clause inside the Radio_P55_01_Si check
                ' was written.
                mostrarxxx1young_ = True

                ' From this clause on, the resource text is concatenated without
                ' pasar_texto_a_texto_xml_rtf. Any markup characters stored in these entries go
                ' into the XML exactly as stored, unlike ORDEN 1 to 16.
                resultado = resultado & "<db_hs_s4_5_1_1_3_1_01>" & leer_arquivo_resx("db_hs_s4_5_1_1_3_1_01", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_5_1_1_3_1_01>"

            End If

            'ORDEN   18-

            If Radio_P56_01_Si.Checked And _
                Radio_P56_01_Si_01_Si.Checked Then

                ' ORDEN 18 needs Radio_P55_01_Si from the enclosing check and the P56_01 pair, but
                ' not Radio_P55_01_Si_01_Si. It can write 3_1_02 without 3_1_01.
                mostrarSeccion = True

                mostrarSubseccion1 = True

                mostrarSubseccion11 = True

                mostrarxxx1young3 = True

                mostrarxxx1young_ = True

                resultado = resultado & "<db_hs_s4_5_1_1_3_1_02>" & leer_arquivo_resx("db_hs_s4_5_1_1_3_1_02", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_5_1_1_3_1_02>"

            End If

            'ORDEN   19-

            If Radio_P56_02_Si.Checked And _
                Radio_P56_02_Si_01_Si.Checked Then

                mostrarSeccion = True

                mostrarSubseccion1 = True

                mostrarSubseccion11 = True

                mostrarxxx1young3 = True

                mostrarxxx1young_ = True

                ' ORDEN 19 to 21 follow the same pair pattern with the P56_02 to P56_04 answers
                ' and write 3_1_03 to 3_1_05 in question order.
                resultado = resultado & "<db_hs_s4_5_1_1_3_1_03>" & leer_arquivo_resx("db_hs_s4_5_1_1_3_1_03", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_5_1_1_3_1_03>"

            End If

            'ORDEN   20-

            If Radio_P56_03_Si.Checked And _
                Radio_P56_03_Si_01_Si.Checked Then

                mostrarSeccion = True

                mostrarSubseccion1 = True

                mostrarSubseccion11 = True

                mostrarxxx1young3 = True

                mostrarxxx1young_ = True

                resultado = resultado & "<db_hs_s4_5_1_1_3_1_04>" & leer_arquivo_resx("db_hs_s4_5_1_1_3_1_04", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_5_1_1_3_1_04>"

            End If

            'ORDEN   21-

            If Radio_P56_04_Si.Checked And _
                Radio_P56_04_Si_01_Si.Checked Then

                mostrarSeccion = True

                mostrarSubseccion1 = True

                mostrarSubseccion11 = True

                mostrarxxx1young3 = True

                mostrarxxx1young_ = True

                resultado = resultado & "<db_hs_s4_5_1_1_3_1_05>" & leer_arquivo_resx("db_hs_s4_5_1_1_3_1_05", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_5_1_1_3_1_05>"

            End If

            'ORDEN   22-

            If Radio_P57_01_Si.Checked And _
                Radio_P57_01_Si_01_Si.Checked Then

                mostrarSeccion = True

                mostrarSubseccion1 = True

                mostrarSubseccion11 = True

                mostrarxxx1young3 = True

                mostrarxxx1young_ = True

                ' ORDEN 22 to 24 do the same for P57_01 to P57_03 and write 3_1_06 to 3_1_08.
                resultado = resultado & "<db_hs_s4_5_1_1_3_1_06>" & leer_arquivo_resx("db_hs_s4_5_1_1_3_1_06", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_5_1_1_3_1_06>"

            End If

            'ORDEN   23-

            If Radio_P57_02_Si.Checked And _
                Radio_P57_02_Si_01_Si.Checked Then

                mostrarSeccion = True

                mostrarSubseccion1 = True

                mostrarSubseccion11 = True

                mostrarxxx1young3 = True

                mostrarxxx1young_ = True

                resultado = resultado & "<db_hs_s4_5_1_1_3_1_07>" & leer_arquivo_resx("db_hs_s4_5_1_1_3_1_07", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_5_1_1_3_1_07>"

            End If

            'ORDEN   24-

            If Radio_P57_03_Si.Checked And _
                Radio_P57_03_Si_01_Si.Checked Then

                mostrarSeccion = True

                mostrarSubseccion1 = True

                mostrarSubseccion11 = True

                mostrarxxx1young3 = True

                mostrarxxx1young_ = True

                resultado = resultado & "<db_hs_s4_5_1_1_3_1_08>" & leer_arquivo_resx("db_hs_s4_5_1_1_3_1_08", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_5_1_1_3_1_08>"

            End If

            'ORDEN   25-

            If Radio_P58_02_Si.Checked And _
                Radio_P58_02_Si_01_Si.Checked Then

                mostrarSeccion = True

                mostrarSubseccion1 = True

                mostrarSubseccion11 = True

                mostrarxxx1young3 = True

                mostrarxxx1young_ = True

                ' ORDEN 25 to 27 use the P58_02 to P58_04 pairs for keys 3_1_09 to 3_1_11, the
                ' last keys in this group.
                resultado = resultado & "<db_hs_s4_5_1_1_3_1_09>" & leer_arquivo_resx("db_hs_s4_5_1_1_3_1_09", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_5_1_1_3_1_09>"

            End If

            'ORDEN   26-

            If Radio_P58_03_Si.Checked And _
                   Radio_P58_03_Si_01_Si.Checked Then

                mostrarSeccion = True

                mostrarSubseccion1 = True

                mostrarSubseccion11 = True

                mostrarxxx1young3 = True

                mostrarxxx1young_ = True

                resultado = resultado & "<db_hs_s4_5_1_1_3_1_10>" & leer_arquivo_resx("db_hs_s4_5_1_1_3_1_10", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_5_1_1_3_1_10>"

            End If

            'ORDEN   27-

            If Radio_P58_04_Si.Checked And _
                 Radio_P58_04_Si_01_Si.Checked Then

                mostrarSeccion = True

                mostrarSubseccion1 = True

                mostrarSubseccion11 = True

                mostrarxxx1young3 = True

                mostrarxxx1young_ = True

                ' Worked example: with Radio_P55_01_Si, Radio_P58_04_Si and Radio_P58_04_Si_01_Si
                ' checked alone, the output is clause 3_1_11, then headings 5, 5_1, 5_1_1, 5_1_1_3
                ' and 5_1_1_3_1, six elements.
                resultado = resultado & "<db_hs_s4_5_1_1_3_1_11>" & leer_arquivo_resx("db_hs_s4_5_1_1_3_1_11", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_5_1_1_3_1_11>"

            End If

        End If

        'ORDEN   28-

        If Radio_P59_01_Si.Checked Then

            mostrarSeccion = True

            mostrarSubseccion1 = True

            mostrarSubseccion11 = True

            mostrarxxx1young3 = True

            ' ORDEN 28 is outside the Radio_P55_01_Si check and leaves mostrarxxx1young_ alone.
            ' Its clauses bring the 5_1_1_3 and 5_1_1_3_2 headings, but not 5_1_1_3_1.
            mostrarxxx1young4 = True

            ' A yes yields 3_2_01, then 3_2_02 when Radio_P59_01_Si_01_Si is also checked; ORDEN 29
            ' (the materials of 5.1.1.3.2.3, question P59_02) follows them.
            resultado = resultado & "<db_hs_s4_5_1_1_3_2_01>" & leer_arquivo_resx("db_hs_s4_5_1_1_3_2_01", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_5_1_1_3_2_01>"

            ' The follow-up adds text only and raises no flag, because the enclosing block already
            ' raised them.
            If Radio_P59_01_Si_01_Si.Checked Then

                resultado = resultado & "<db_hs_s4_5_1_1_3_2_02>" & leer_arquivo_resx("db_hs_s4_5_1_1_3_2_02", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_5_1_1_3_2_02>"
            End If

        End If

        'ORDEN   29-

        If Radio_P59_02_Si.Checked Then

            mostrarSeccion = True

            mostrarSubseccion1 = True

            mostrarSubseccion11 = True

            mostrarxxx1young3 = True

            ' ORDEN 29 does not depend on Radio_P59_01_Si. Radio_P59_02_Si alone writes 3_2_03 and
            ' raises the same five flags as ORDEN 28.
            mostrarxxx1young4 = True

            ' This runs after ORDEN 28, so 3_2_03 always comes after the optional 3_2_02.
            resultado = resultado & "<db_hs_s4_5_1_1_3_2_03>" & leer_arquivo_resx("db_hs_s4_5_1_1_3_2_03", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_5_1_1_3_2_03>"

        End If

        'ORDEN   30-

        If Radio_P60_01_Si.Checked Then

            mostrarSeccion = True

            mostrarSubseccion1 = True

            mostrarSubseccion11 = True

            mostrarxxx1young3 = True

            mostrarxxx1young5 = True

            resultado = resultado & "<db_hs_s4_5_1_1_3_3_01>" & leer_arquivo_resx("db_hs_s4_5_1_1_3_3_01", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_5_1_1_3_3_01>"

        End If

        'ORDEN   31-

        If Radio_P60_02_Si.Checked And _
            Radio_P60_02_Si_01_Si.Checked Then

            mostrarSeccion = True

            mostrarSubseccion1 = True

            mostrarSubseccion11 = True

            mostrarxxx1young3 = True

            mostrarxxx1young5 = True

            ' ORDEN 31 needs the P60_02 pair, not Radio_P60_01_Si. When both apply, 3_3_02 follows
            ' 3_3_01.
            resultado = resultado & "<db_hs_s4_5_1_1_3_3_02>" & leer_arquivo_resx("db_hs_s4_5_1_1_3_3_02", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_5_1_1_3_3_02>"

        End If

        'ORDEN  32-

        If Radio_P61_01_Si.Checked Then

            'ORDEN   33-

            If Radio_P62_01_Si.Checked Then

                ' ORDEN 33 to 35 require Radio_P61_01_Si. ORDEN 36 to 39 write into the same
                ' subsection 5_1_1_3_4 without that guard.
                mostrarSeccion = True

                mostrarSubseccion1 = True

                mostrarSubseccion11 = True

                mostrarxxx1young3 = True

                mostrarxxx1young6 = True

                ' Example: with Radio_P61_01_Si and Radio_P62_01_Si checked, clause 3_4_01 is
                ' written. With Radio_P62_01_Si checked but Radio_P61_01_Si not, nothing from
                ' ORDEN 33 to 35 is written.
                resultado = resultado & "<db_hs_s4_5_1_1_3_4_01>" & leer_arquivo_resx("db_hs_s4_5_1_1_3_4_01", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_5_1_1_3_4_01>"

            End If

            'ORDEN   34-

            If Radio_P62_02_Si.Checked And _
                Radio_P62_02_Si_01_Si.Checked Then

                mostrarSeccion = True

                mostrarSubseccion1 = True

                mostrarSubseccion11 = True

                mostrarxxx1young3 = True

                mostrarxxx1young6 = True

                resultado = resultado & "<db_hs_s4_5_1_1_3_4_02>" & leer_arquivo_resx("db_hs_s4_5_1_1_3_4_02", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_5_1_1_3_4_02>"

            End If

            'ORDEN   35-

            If Radio_P62_03_Si.Checked And _
                Radio_P62_03_Si_01_Si.Checked Then

                mostrarSeccion = True

                mostrarSubseccion1 = True

                mostrarSubseccion11 = True

                mostrarxxx1young3 = True

                mostrarxxx1young6 = True

                ' ORDEN 34 and 35 each need their P62 pair inside the Radio_P61_01_Si check, and
                ' they write 3_4_02 and 3_4_03 in that order.
                resultado = resultado & "<db_hs_s4_5_1_1_3_4_03>" & leer_arquivo_resx("db_hs_s4_5_1_1_3_4_03", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_5_1_1_3_4_03>"

            End If

        End If

        'ORDEN   36-

        If Radio_P63_01_Si.Checked And _
            Radio_P63_01_Si_01_Si.Checked Then

            mostrarSeccion = True

            mostrarSubseccion1 = True

            mostrarSubseccion11 = True

            mostrarxxx1young3 = True

            mostrarxxx1young6 = True

            ' Among ORDEN 36 to 39, only ORDEN 36 needs a sub-answer; 37 to 39 need just their
            ' single radio. Each writes the next 3_4 key, from 04 to 07.
            resultado = resultado & "<db_hs_s4_5_1_1_3_4_04>" & leer_arquivo_resx("db_hs_s4_5_1_1_3_4_04", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_5_1_1_3_4_04>"

        End If

        'ORDEN   37-

        If Radio_P63_02_Si.Checked Then

            mostrarSeccion = True

            mostrarSubseccion1 = True

            mostrarSubseccion11 = True

            mostrarxxx1young3 = True

            mostrarxxx1young6 = True

            resultado = resultado & "<db_hs_s4_5_1_1_3_4_05>" & leer_arquivo_resx("db_hs_s4_5_1_1_3_4_05", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_5_1_1_3_4_05>"

        End If

        'ORDEN   38-

        If Radio_P63_03_Si.Checked Then

            mostrarSeccion = True

            mostrarSubseccion1 = True

            mostrarSubseccion11 = True

            mostrarxxx1young3 = True

            mostrarxxx1young6 = True

            resultado = resultado & "<db_hs_s4_5_1_1_3_4_06>" & leer_arquivo_resx("db_hs_s4_5_1_1_3_4_06", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_5_1_1_3_4_06>"

        End If

        'ORDEN   39-

        If Radio_P63_04_Si.Checked Then

            mostrarSeccion = True

            mostrarSubseccion1 = True

            mostrarSubseccion11 = True

            mostrarxxx1young3 = True

            mostrarxxx1young6 = True

            ' When every answer from ORDEN 33 to 39 applies, the 5_1_1_3_4 group holds seven
            ' clauses, 01 to 07 in key order. The single 5_1_1_3_4 heading for them comes later,
            ' in the heading pass.
            resultado = resultado & "<db_hs_s4_5_1_1_3_4_07>" & leer_arquivo_resx("db_hs_s4_5_1_1_3_4_07", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_5_1_1_3_4_07>"

        End If

        'ORDEN   40-

        If Radio_P64_01_Si.Checked Then

            mostrarSeccion = True

            mostrarSubseccion1 = True

            mostrarSubseccion11 = True

            mostrarxxx1young3 = True

            mostrarxxx1young7 = True

            ' mostrarxxx1young7 is raised only by ORDEN 40 and 41, and it controls the 5_1_1_3_5
            ' heading.
            resultado = resultado & "<db_hs_s4_5_1_1_3_5_01>" & leer_arquivo_resx("db_hs_s4_5_1_1_3_5_01", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_5_1_1_3_5_01>"

        End If

        'ORDEN   41-

        If Radio_P64_02_Si.Checked And _
            Radio_P64_02_Si_01_Si.Checked Then

            mostrarSeccion = True

            mostrarSubseccion1 = True

            mostrarSubseccion11 = True

            mostrarxxx1young3 = True

            mostrarxxx1young7 = True

            resultado = resultado & "<db_hs_s4_5_1_1_3_5_02>" & leer_arquivo_resx("db_hs_s4_5_1_1_3_5_02", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_5_1_1_3_5_02>"

        End If

        'ORDEN   42-

        If Radio_P65_01_Si.Checked Then

            ' ORDEN 42 to 44 sit inside Radio_P65_01_Si, so their sub-answers count only when it
            ' is yes.
            If Radio_P65_01_Si_01_Si.Checked Then

                ' mostrarSubseccion11 is raised here as well. The 5_1_1_4 heading check sits
                ' inside the 5_1_1 heading block, so without it the tank headings would be
                ' dropped.
                mostrarSeccion = True

                mostrarSubseccion1 = True

                mostrarSubseccion11 = True

                mostrarSubseccion12 = True

                ' mostrartanque1 is raised only by ORDEN 42 to 44, and it controls heading
                ' 5_1_1_4_1.
                mostrartanque1 = True

                resultado = resultado & "<db_hs_s4_5_1_1_4_1_01>" & leer_arquivo_resx("db_hs_s4_5_1_1_4_1_01", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_5_1_1_4_1_01>"

            End If

            'ORDEN   43-

            If Radio_P65_01_Si_02_Si.Checked Then

                mostrarSeccion = True

                mostrarSubseccion1 = True

                mostrarSubseccion11 = True

                mostrarSubseccion12 = True

                mostrartanque1 = True

                ' ORDEN 43 tests one sub-answer with no further level. ORDEN 44 needs a sub-answer
                ' and that sub-answer's own follow-up.
                resultado = resultado & "<db_hs_s4_5_1_1_4_1_02>" & leer_arquivo_resx("db_hs_s4_5_1_1_4_1_02", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_5_1_1_4_1_02>"

            End If

            'ORDEN   44-

            If Radio_P65_01_Si_03_Si.Checked And _
                Radio_P65_01_Si_03_Si_01_Si.Checked Then

                mostrarSeccion = True

                mostrarSubseccion1 = True

                mostrarSubseccion11 = True

                mostrarSubseccion12 = True

                mostrartanque1 = True

                resultado = resultado & "<db_hs_s4_5_1_1_4_1_03>" & leer_arquivo_resx("db_hs_s4_5_1_1_4_1_03", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_5_1_1_4_1_03>"

            End If

        End If

        'ORDEN   45-

        If Radio_P66_01_Si.Checked Then

            mostrarSeccion = True

            mostrarSubseccion1 = True

            mostrarSubseccion11 = True

            mostrarSubseccion12 = True

            mostrartanque2 = True

            ' Worked example: with only Radio_P66_01_Si checked, the output is clause 4_2_01, then
            ' headings 5, 5_1, 5_1_1, 5_1_1_4 and 5_1_1_4_2, six elements, with none of the
            ' 5_1_1_1 to 5_1_1_3 headings.
            resultado = resultado & "<db_hs_s4_5_1_1_4_2_01>" & leer_arquivo_resx("db_hs_s4_5_1_1_4_2_01", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_5_1_1_4_2_01>"

        End If

        'ORDEN   46-

        If Radio_P66_02_Si.Checked And _
           Radio_P66_02_Si_01_No.Checked And _
           Radio_P66_02_Si_01_No_01_Si.Checked Then

            ' Clause 4_2_02 needs the whole chain: yes, then No at the second level, then Si under
            ' that No. Only if the chain fails does the ElseIf give 4_2_03 when Radio_P66_02_No is
            ' checked. At most one of the two is written per call.
            mostrarSeccion = True

            mostrarSubseccion1 = True

            mostrarSubseccion11 = True

            mostrarSubseccion12 = True

            mostrartanque2 = True

            resultado = resultado & "<db_hs_s4_5_1_1_4_2_02>" & leer_arquivo_resx("db_hs_s4_5_1_1_4_2_02", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_5_1_1_4_2_02>"

        ElseIf Radio_P66_02_No.Checked Then

            mostrarSeccion = True

            mostrarSubseccion1 = True

            mostrarSubseccion11 = True

            mostrarSubseccion12 = True

            mostrartanque2 = True

            ' Both branches of ORDEN 46 raise the same five flags. The headings are therefore the
            ' same whichever of 4_2_02 or 4_2_03 was written; only the clause text differs.
            resultado = resultado & "<db_hs_s4_5_1_1_4_2_03>" & leer_arquivo_resx("db_hs_s4_5_1_1_4_2_03", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_5_1_1_4_2_03>"

        End If

        'ORDEN   47-

        If Radio_P66_03_Si.Checked Then

            mostrarSeccion = True

            mostrarSubseccion1 = True

            mostrarSubseccion11 = True

            mostrarSubseccion12 = True

            mostrartanque2 = True

            resultado = resultado & "<db_hs_s4_5_1_1_4_2_04>" & leer_arquivo_resx("db_hs_s4_5_1_1_4_2_04", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_5_1_1_4_2_04>"

        End If

        'ORDEN   48-

        If Radio_P66_04_Si.Checked Then

            mostrarSeccion = True

            mostrarSubseccion1 = True

            mostrarSubseccion11 = True

            mostrarSubseccion12 = True

            mostrartanque2 = True

            ' ORDEN 47 and 48 each need one radio and write 4_2_04 and 4_2_05. With ORDEN 45 and
            ' 46, this gives up to four clauses under 5_1_1_4_2.
            resultado = resultado & "<db_hs_s4_5_1_1_4_2_05>" & leer_arquivo_resx("db_hs_s4_5_1_1_4_2_05", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_5_1_1_4_2_05>"

        End If

        'ORDEN   49-

        If Radio_P67_01_Si.Checked Then

            ' 5_1_2 clauses raise mostrarSubseccion1 and mostrarSubseccion2 but not
            ' mostrarSubseccion11. The 5_1_1 heading appears only if some 5_1_1 clause also
            ' applied.
            mostrarSeccion = True

            mostrarSubseccion1 = True

            mostrarSubseccion2 = True

            mostrarxxx21 = True

            ' Worked example: with only Radio_P67_01_Si checked, the output is clause 5_1_2_1_01,
            ' then headings 5, 5_1, 5_1_2 and 5_1_2_1, five elements.
            resultado = resultado & "<db_hs_s4_5_1_2_1_01>" & leer_arquivo_resx("db_hs_s4_5_1_2_1_01", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_5_1_2_1_01>"

        End If

        'ORDEN   50-

        If Radio_P67_02_Si.Checked Then

            mostrarSeccion = True

            mostrarSubseccion1 = True

            mostrarSubseccion2 = True

            mostrarxxx21 = True

            resultado = resultado & "<db_hs_s4_5_1_2_1_02>" & leer_arquivo_resx("db_hs_s4_5_1_2_1_02", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_5_1_2_1_02>"

        End If

        'ORDEN   51-

        If Radio_P67_03_Si.Checked Then

            mostrarSeccion = True

            mostrarSubseccion1 = True

            mostrarSubseccion2 = True

            mostrarxxx21 = True

            resultado = resultado & "<db_hs_s4_5_1_2_1_03>" & leer_arquivo_resx("db_hs_s4_5_1_2_1_03", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_5_1_2_1_03>"

        End If

        'ORDEN   52-

        If Radio_P67_04_Si.Checked Then

            mostrarSeccion = True

            mostrarSubseccion1 = True

            mostrarSubseccion2 = True

            mostrarxxx21 = True

            resultado = resultado & "<db_hs_s4_5_1_2_1_04>" & leer_arquivo_resx("db_hs_s4_5_1_2_1_04", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_5_1_2_1_04>"

        End If

        'ORDEN   53-

        If Radio_P68_01_Si.Checked Then

            mostrarSeccion = True

            mostrarSubseccion1 = True

            mostrarSubseccion2 = True

            mostrarxxx21 = True

            ' ORDEN 53 and 54 read the P68 answers but write under the same 5_1_2_1 heading as the
            ' P67 answers, continuing the keys at 05 and 06.
            resultado = resultado & "<db_hs_s4_5_1_2_1_05>" & leer_arquivo_resx("db_hs_s4_5_1_2_1_05", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_5_1_2_1_05>"

        End If

        'ORDEN   54-

        If Radio_P68_02_Si.Checked Then

            mostrarSeccion = True

            mostrarSubseccion1 = True

            mostrarSubseccion2 = True

            mostrarxxx21 = True

            resultado = resultado & "<db_hs_s4_5_1_2_1_06>" & leer_arquivo_resx("db_hs_s4_5_1_2_1_06", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_5_1_2_1_06>"

        End If

        'ORDEN   55-

        If Radio_P69_01_Si.Checked Then

            ' ORDEN 55 and 56 sit inside Radio_P69_01_Si. Each checked sub-answer adds its own
            ' clause under 5_1_2_2.
            If Radio_P69_01_Si_01_Si.Checked Then

                mostrarSeccion = True

                mostrarSubseccion1 = True

                mostrarSubseccion2 = True

                ' mostrarxxx22 is raised only here and in ORDEN 56.
                mostrarxxx22 = True

                resultado = resultado & "<db_hs_s4_5_1_2_2_01>" & leer_arquivo_resx("db_hs_s4_5_1_2_2_01", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_5_1_2_2_01>"

            End If

            'ORDEN   56-

            If Radio_P69_01_Si_02_Si.Checked Then

                mostrarSeccion = True

                mostrarSubseccion1 = True

                mostrarSubseccion2 = True

                mostrarxxx22 = True

                resultado = resultado & "<db_hs_s4_5_1_2_2_02>" & leer_arquivo_resx("db_hs_s4_5_1_2_2_02", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_5_1_2_2_02>"

            End If

        End If

        'ORDEN   57-

        If Radio_P70_01_Si.Checked Then

            ' ORDEN 57 to 64 require Radio_P70_01_Si; the P71 and P72 answers count only then.
            If Radio_P71_01_Si.Checked Then

                mostrarSeccion = True

                mostrarSubseccion1 = True

                mostrarSubseccion3 = True

                ' The 5_1_3 branch starts at ORDEN 57. mostrarSubseccion11 and mostrarSubseccion2
                ' are not raised, so a lone clause here yields headings 5, 5_1, 5_1_3, 5_1_3_1 and
                ' 5_1_3_1_1.
                mostrarSubseccion31 = True

                mostrarxxx31young1 = True

                ' Each & builds a new string, so the whole fragment built so far is copied at
                ' every append. The cost grows with both the number of qualifying answers and the
                ' length already built.
                resultado = resultado & "<db_hs_s4_5_1_3_1_1_01>" & leer_arquivo_resx("db_hs_s4_5_1_3_1_1_01", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_5_1_3_1_1_01>"

            End If

            'ORDEN   58-

            If Radio_P71_02_Si.Checked Then

                mostrarSeccion = True

                mostrarSubseccion1 = True

                mostrarSubseccion3 = True

                mostrarSubseccion31 = True

                mostrarxxx31young1 = True

                resultado = resultado & "<db_hs_s4_5_1_3_1_1_02>" & leer_arquivo_resx("db_hs_s4_5_1_3_1_1_02", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_5_1_3_1_1_02>"

            End If

            'ORDEN   59-

            If Radio_P71_03_Si.Checked Then

                mostrarSeccion = True

                mostrarSubseccion1 = True

                mostrarSubseccion3 = True

                mostrarSubseccion31 = True

                mostrarxxx31young1 = True

                resultado = resultado & "<db_hs_s4_5_1_3_1_1_03>" & leer_arquivo_resx("db_hs_s4_5_1_3_1_1_03", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_5_1_3_1_1_03>"

            End If

            'ORDEN   60-

            If Radio_P71_04_Si.Checked Then

                mostrarSeccion = True

                mostrarSubseccion1 = True

                mostrarSubseccion3 = True

                mostrarSubseccion31 = True

                mostrarxxx31young1 = True

                resultado = resultado & "<db_hs_s4_5_1_3_1_1_04>" & leer_arquivo_resx("db_hs_s4_5_1_3_1_1_04", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_5_1_3_1_1_04>"

            End If

            'ORDEN   61-

            If Radio_P72_01_Si.Checked And _
                Radio_P72_01_Si_01_Si.Checked Then

                mostrarSeccion = True

                mostrarSubseccion1 = True

                mostrarSubseccion3 = True

                mostrarSubseccion31 = True

                mostrarxxx31young1 = True

                ' ORDEN 61 is the only block among 57 to 64 that needs a sub-answer. The others
                ' need only their single radio inside the Radio_P70_01_Si check.
                resultado = resultado & "<db_hs_s4_5_1_3_1_1_05>" & leer_arquivo_resx("db_hs_s4_5_1_3_1_1_05", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_5_1_3_1_1_05>"

            End If

            'ORDEN   62-

            If Radio_P72_02_Si.Checked Then

                mostrarSeccion = True

                mostrarSubseccion1 = True

                mostrarSubseccion3 = True

                mostrarSubseccion31 = True

                mostrarxxx31young1 = True

                resultado = resultado & "<db_hs_s4_5_1_3_1_1_06>" & leer_arquivo_resx("db_hs_s4_5_1_3_1_1_06", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_5_1_3_1_1_06>"

            End If

            'ORDEN   63-

            If Radio_P72_03_Si.Checked Then

                mostrarSeccion = True

                mostrarSubseccion1 = True

                mostrarSubseccion3 = True

                mostrarSubseccion31 = True

                mostrarxxx31young1 = True

                resultado = resultado & "<db_hs_s4_5_1_3_1_1_07>" & leer_arquivo_resx("db_hs_s4_5_1_3_1_1_07", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_5_1_3_1_1_07>"

            End If

            'ORDEN   64-

            If Radio_P72_04_Si.Checked Then

                mostrarSeccion = True

                mostrarSubseccion1 = True

                mostrarSubseccion3 = True

                mostrarSubseccion31 = True

                mostrarxxx31young1 = True

                resultado = resultado & "<db_hs_s4_5_1_3_1_1_08>" & leer_arquivo_resx("db_hs_s4_5_1_3_1_1_08", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_5_1_3_1_1_08>"

            End If

        End If

        'ORDEN   65-

        If Radio_P73_01_Si.Checked Then

            ' ORDEN 65 to 72 require Radio_P73_01_Si; the P74 and P75 answers count only then.
            If Radio_P74_01_Si.Checked Then

                mostrarSeccion = True

                mostrarSubseccion1 = True

                mostrarSubseccion3 = True

                mostrarSubseccion31 = True

                mostrarxxx31young2 = True

                ' mostrarxxx31young2 controls heading 5_1_3_1_2. ORDEN 65 to 72 all raise it
                ' together with mostrarSubseccion31.
                resultado = resultado & "<db_hs_s4_5_1_3_1_2_01>" & leer_arquivo_resx("db_hs_s4_5_1_3_1_2_01", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_5_1_3_1_2_01>"

            End If

            'ORDEN   66-

            If Radio_P74_02_Si.Checked Then

                mostrarSeccion = True

                mostrarSubseccion1 = True

                mostrarSubseccion3 = True

                mostrarSubseccion31 = True

                mostrarxxx31young2 = True

                resultado = resultado & "<db_hs_s4_5_1_3_1_2_02>" & leer_arquivo_resx("db_hs_s4_5_1_3_1_2_02", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_5_1_3_1_2_02>"

            End If

            'ORDEN   67-

            If Radio_P74_03_Si.Checked Then

                mostrarSeccion = True

                mostrarSubseccion1 = True

                mostrarSubseccion3 = True

                mostrarSubseccion31 = True

                mostrarxxx31young2 = True

                resultado = resultado & "<db_hs_s4_5_1_3_1_2_03>" & leer_arquivo_resx("db_hs_s4_5_1_3_1_2_03", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_5_1_3_1_2_03>"

            End If

            'ORDEN   68-

            If Radio_P74_04_Si.Checked Then

                mostrarSeccion = True

                mostrarSubseccion1 = True

                mostrarSubseccion3 = True

                mostrarSubseccion31 = True

                mostrarxxx31young2 = True

                resultado = resultado & "<db_hs_s4_5_1_3_1_2_04>" & leer_arquivo_resx("db_hs_s4_5_1_3_1_2_04", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_5_1_3_1_2_04>"

            End If

            'ORDEN   69-

            If Radio_P75_01_Si.Checked Then

                mostrarSeccion = True

                mostrarSubseccion1 = True

                mostrarSubseccion3 = True

                mostrarSubseccion31 = True

                mostrarxxx31young2 = True

                ' ORDEN 69 to 71 read the P75 answers but continue the same key run, 2_05 to 2_07.
                resultado = resultado & "<db_hs_s4_5_1_3_1_2_05>" & leer_arquivo_resx("db_hs_s4_5_1_3_1_2_05", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_5_1_3_1_2_05>"

            End If

            'ORDEN   70-

            If Radio_P75_02_Si.Checked Then

                mostrarSeccion = True

                mostrarSubseccion1 = True

                mostrarSubseccion3 = True

                mostrarSubseccion31 = True

                mostrarxxx31young2 = True

                resultado = resultado & "<db_hs_s4_5_1_3_1_2_06>" & leer_arquivo_resx("db_hs_s4_5_1_3_1_2_06", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_5_1_3_1_2_06>"

            End If

            'ORDEN   71-

            If Radio_P75_03_Si.Checked Then

                mostrarSeccion = True

                mostrarSubseccion1 = True

                mostrarSubseccion3 = True

                mostrarSubseccion31 = True

                mostrarxxx31young2 = True

                resultado = resultado & "<db_hs_s4_5_1_3_1_2_07>" & leer_arquivo_resx("db_hs_s4_5_1_3_1_2_07", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_5_1_3_1_2_07>"

            End If

            'ORDEN   72-

            If Radio_P75_04_Si.Checked And _
                Radio_P75_04_Si_01_Si.Checked Then

                ' Yes with follow-up Si gives 2_08, and yes with follow-up No gives 2_09. If both
                ' follow-ups read as checked, only 2_08 is written. Yes with neither follow-up
                ' checked gives nothing.
                mostrarSeccion = True

                mostrarSubseccion1 = True

                mostrarSubseccion3 = True

                mostrarSubseccion31 = True

                mostrarxxx31young2 = True

                resultado = resultado & "<db_hs_s4_5_1_3_1_2_08>" & leer_arquivo_resx("db_hs_s4_5_1_3_1_2_08", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_5_1_3_1_2_08>"

            ElseIf Radio_P75_04_Si.Checked And _
                Radio_P75_04_Si_01_No.Checked Then

                mostrarSeccion = True

                mostrarSubseccion1 = True

                mostrarSubseccion3 = True

                mostrarSubseccion31 = True

                mostrarxxx31young2 = True

                ' Both branches of ORDEN 72 raise the same flags, so the headings do not depend on
                ' which branch ran.
                resultado = resultado & "<db_hs_s4_5_1_3_1_2_09>" & leer_arquivo_resx("db_hs_s4_5_1_3_1_2_09", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_5_1_3_1_2_09>"

            End If

        End If

        'ORDEN   73-

        If Radio_P76_01_Si.Checked Then

            ' ORDEN 73 to 83 require Radio_P76_01_Si; the P77, P78 and P79 answers count only then.
            If Radio_P77_01_Si.Checked Then

                mostrarSeccion = True

                mostrarSubseccion1 = True

                mostrarSubseccion3 = True

                mostrarSubseccion31 = True

                mostrarxxx31young3 = True

                ' mostrarxxx31young3 controls heading 5_1_3_1_3 and is raised only by ORDEN 73 to
                ' 83.
                resultado = resultado & "<db_hs_s4_5_1_3_1_3_01>" & leer_arquivo_resx("db_hs_s4_5_1_3_1_3_01", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_5_1_3_1_3_01>"

            End If

            'ORDEN   74-

            If Radio_P77_02_Si.Checked Then

                mostrarSeccion = True

                mostrarSubseccion1 = True

                mostrarSubseccion3 = True

                mostrarSubseccion31 = True

                mostrarxxx31young3 = True

                resultado = resultado & "<db_hs_s4_5_1_3_1_3_02>" & leer_arquivo_resx("db_hs_s4_5_1_3_1_3_02", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_5_1_3_1_3_02>"

            End If

            'ORDEN   75-

            If Radio_P77_03_Si.Checked Then

                mostrarSeccion = True

                mostrarSubseccion1 = True

                mostrarSubseccion3 = True

                mostrarSubseccion31 = True

                mostrarxxx31young3 = True

                ' Keys in this group are not written in numeric order. ORDEN 75 writes 3_04, ORDEN
                ' 80 writes 3_11, ORDEN 81 writes 3_03, and ORDEN 82 and 83 write 3_09 and 3_10.
                ' The position in the fragment follows the ORDEN sequence, so moving a block moves
                ' its text.
                resultado = resultado & "<db_hs_s4_5_1_3_1_3_04>" & leer_arquivo_resx("db_hs_s4_5_1_3_1_3_04", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_5_1_3_1_3_04>"

            End If

            'ORDEN   76-

            If Radio_P77_04_Si.Checked Then

                mostrarSeccion = True

                mostrarSubseccion1 = True

                mostrarSubseccion3 = True

                mostrarSubseccion31 = True

                mostrarxxx31young3 = True

                resultado = resultado & "<db_hs_s4_5_1_3_1_3_05>" & leer_arquivo_resx("db_hs_s4_5_1_3_1_3_05", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_5_1_3_1_3_05>"

            End If

            'ORDEN   77-

            If Radio_P78_01_Si.Checked Then

                mostrarSeccion = True

                mostrarSubseccion1 = True

                mostrarSubseccion3 = True

                mostrarSubseccion31 = True

                mostrarxxx31young3 = True

                ' ORDEN 77 to 79 use the P78_01 to P78_03 answers for keys 3_06 to 3_08.
                resultado = resultado & "<db_hs_s4_5_1_3_1_3_06>" & leer_arquivo_resx("db_hs_s4_5_1_3_1_3_06", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_5_1_3_1_3_06>"

            End If

            'ORDEN   78-

            If Radio_P78_02_Si.Checked Then

                mostrarSeccion = True

                mostrarSubseccion1 = True

                mostrarSubseccion3 = True

                mostrarSubseccion31 = True

                mostrarxxx31young3 = True

                resultado = resultado & "<db_hs_s4_5_1_3_1_3_07>" & leer_arquivo_resx("db_hs_s4_5_1_3_1_3_07", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_5_1_3_1_3_07>"

            End If

            'ORDEN   79-

            If Radio_P78_03_Si.Checked Then

                mostrarSeccion = True

                mostrarSubseccion1 = True

                mostrarSubseccion3 = True

                mostrarSubseccion31 = True

                mostrarxxx31young3 = True

                resultado = resultado & "<db_hs_s4_5_1_3_1_3_08>" & leer_arquivo_resx("db_hs_s4_5_1_3_1_3_08", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_5_1_3_1_3_08>"

            End If

            'ORDEN   80-

            If Radio_P78_04_Si.Checked Then

                mostrarSeccion = True

                mostrarSubseccion1 = True

                mostrarSubseccion3 = True

                mostrarSubseccion31 = True

                mostrarxxx31young3 = True

                resultado = resultado & "<db_hs_s4_5_1_3_1_3_11>" & leer_arquivo_resx("db_hs_s4_5_1_3_1_3_11", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_5_1_3_1_3_11>"

            End If

            'ORDEN   81-

            If Radio_P79_01_Si.Checked And _
                Radio_P79_01_Si_01_Si.Checked Then

                mostrarSeccion = True

                mostrarSubseccion1 = True

                mostrarSubseccion3 = True

                mostrarSubseccion31 = True

                mostrarxxx31young3 = True

                ' ORDEN 81 is the only block among 73 to 83 with a radio sub-answer. It writes
                ' 3_03 after any clauses from ORDEN 73 to 80.
                resultado = resultado & "<db_hs_s4_5_1_3_1_3_03>" & leer_arquivo_resx("db_hs_s4_5_1_3_1_3_03", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_5_1_3_1_3_03>"

            End If

            'ORDEN   82-

            If Radio_P79_02_Si.Checked And _
                Ckb_P79_01.Checked Then

                ' ORDEN 82 and 83 share Radio_P79_02_Si. Each ticked checkbox adds its own clause,
                ' 3_09 before 3_10, and ticking neither adds nothing.
                mostrarSeccion = True

                mostrarSubseccion1 = True

                mostrarSubseccion3 = True

                mostrarSubseccion31 = True

                mostrarxxx31young3 = True

                ' Example: with Radio_P76_01_Si and Radio_P79_02_Si checked, both P79 checkboxes
                ' ticked and nothing else, the output is 3_09, 3_10, then headings 5, 5_1, 5_1_3,
                ' 5_1_3_1 and 5_1_3_1_3.
                resultado = resultado & "<db_hs_s4_5_1_3_1_3_09>" & leer_arquivo_resx("db_hs_s4_5_1_3_1_3_09", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_5_1_3_1_3_09>"

            End If

            'ORDEN   83-

            If Radio_P79_02_Si.Checked And _
                Ckb_P79_02.Checked Then

                mostrarSeccion = True

                mostrarSubseccion1 = True

                mostrarSubseccion3 = True

                mostrarSubseccion31 = True

                mostrarxxx31young3 = True

                resultado = resultado & "<db_hs_s4_5_1_3_1_3_10>" & leer_arquivo_resx("db_hs_s4_5_1_3_1_3_10", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_5_1_3_1_3_10>"

            End If

        End If

        'ORDEN   84-

        If Radio_P80_01_Si.Checked Then

            ' mostrarSubseccion31 stays unset here, because heading 5_1_3_2 is checked directly
            ' under 5_1_3.
            mostrarSeccion = True

            mostrarSubseccion1 = True

            mostrarSubseccion3 = True

            mostrarxxx32 = True

            ' mostrarxxx32 controls heading 5_1_3_2, and ORDEN 84 to 86 raise it.
            resultado = resultado & "<db_hs_s4_5_1_3_2_01>" & leer_arquivo_resx("db_hs_s4_5_1_3_2_01", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_5_1_3_2_01>"

            ' Radio_P81_02_Si is tested before Radio_P81_01_Si, so 3_2_02 comes before 3_2_03. Neither
            ' P81 answer counts unless Radio_P80_01_Si is checked. Both clauses rely on the flags
            ' raised just above.
            If Radio_P81_02_Si.Checked Then

                resultado = resultado & "<db_hs_s4_5_1_3_2_02>" & leer_arquivo_resx("db_hs_s4_5_1_3_2_02", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_5_1_3_2_02>"

            End If

            If Radio_P81_01_Si.Checked Then

                ' Example: with Radio_P80_01_Si, Radio_P81_02_Si and Radio_P81_01_Si checked
                ' alone, the output is 3_2_01, 3_2_02, 3_2_03, then headings 5, 5_1, 5_1_3 and
                ' 5_1_3_2, seven elements, with no 5_1_3_1 heading.
                resultado = resultado & "<db_hs_s4_5_1_3_2_03>" & leer_arquivo_resx("db_hs_s4_5_1_3_2_03", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_5_1_3_2_03>"

            End If

        End If

        'ORDEN   85-

        If Radio_P80_02_Si.Checked Then

            mostrarSeccion = True

            mostrarSubseccion1 = True

            mostrarSubseccion3 = True

            mostrarxxx32 = True

            ' ORDEN 85 writes 3_2_05 before ORDEN 86 writes 3_2_04, because the fragment follows
            ' ORDEN order. This block does not depend on Radio_P80_01_Si.
            resultado = resultado & "<db_hs_s4_5_1_3_2_05>" & leer_arquivo_resx("db_hs_s4_5_1_3_2_05", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_5_1_3_2_05>"

        End If

        'ORDEN   86-

        If Radio_P80_03_Si.Checked And _
            Radio_P80_03_Si_01_Si.Checked Then

            mostrarSeccion = True

            mostrarSubseccion1 = True

            mostrarSubseccion3 = True

            mostrarxxx32 = True

            ' ORDEN 86 needs both Radio_P80_03_Si and its sub-answer. Neither Radio_P80_01_Si nor
            ' Radio_P80_02_Si affects it.
            resultado = resultado & "<db_hs_s4_5_1_3_2_04>" & leer_arquivo_resx("db_hs_s4_5_1_3_2_04", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_5_1_3_2_04>"

        End If

        'ORDEN   87-

        If Radio_P82_01_Si.Checked Then

            ' ORDEN 87 to 91 require Radio_P82_01_Si. They write keys 3_3_03, 04, 05, 01 and 02, in
            ' that order.
            If Radio_P82_01_Si_01_Si.Checked Then

                mostrarSeccion = True

                mostrarSubseccion1 = True

                mostrarSubseccion3 = True

                ' mostrarxxx33 controls heading 5_1_3_3. Like mostrarxxx32, it is raised without
                ' mostrarSubseccion31.
                mostrarxxx33 = True

                resultado = resultado & "<db_hs_s4_5_1_3_3_03>" & leer_arquivo_resx("db_hs_s4_5_1_3_3_03", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_5_1_3_3_03>"

            End If

            'ORDEN   88-

            If Radio_P82_01_Si_02_Si.Checked Then

                mostrarSeccion = True

                mostrarSubseccion1 = True

                mostrarSubseccion3 = True

                mostrarxxx33 = True

                ' ORDEN 88 needs only the second sub-answer of P82_01, so it can write 3_3_04
                ' without 3_3_03.
                resultado = resultado & "<db_hs_s4_5_1_3_3_04>" & leer_arquivo_resx("db_hs_s4_5_1_3_3_04", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_5_1_3_3_04>"

            End If

            'ORDEN   89-

            If Radio_P83_01_Si.Checked And _
                Radio_P83_01_Si_01_Si.Checked Then

                mostrarSeccion = True

                mostrarSubseccion1 = True

                mostrarSubseccion3 = True

                mostrarxxx33 = True

                resultado = resultado & "<db_hs_s4_5_1_3_3_05>" & leer_arquivo_resx("db_hs_s4_5_1_3_3_05", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_5_1_3_3_05>"

            End If

            'ORDEN   90-

            If Radio_P83_02_Si.Checked And _
                Radio_P83_02_Si_01_Si.Checked Then

                mostrarSeccion = True

                mostrarSubseccion1 = True

                mostrarSubseccion3 = True

                mostrarxxx33 = True

                ' ORDEN 90 and 91 share Radio_P83_02_Si and test two different sub-answers. With
                ' both, 3_3_01 comes before 3_3_02, and both come after any 03 to 05 written
                ' above.
                resultado = resultado & "<db_hs_s4_5_1_3_3_01>" & leer_arquivo_resx("db_hs_s4_5_1_3_3_01", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_5_1_3_3_01>"

            End If

            'ORDEN   91-

            If Radio_P83_02_Si.Checked And _
                Radio_P83_02_Si_02_Si.Checked Then

                mostrarSeccion = True

                mostrarSubseccion1 = True

                mostrarSubseccion3 = True

                mostrarxxx33 = True

                resultado = resultado & "<db_hs_s4_5_1_3_3_02>" & leer_arquivo_resx("db_hs_s4_5_1_3_3_02", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_5_1_3_3_02>"

            End If

        End If

        'ORDEN   92-

        If Radio_P84_01_Si.Checked Then

            mostrarSeccion = True

            mostrarSubseccion1 = True

            mostrarSubseccion4 = True

            ' ORDEN 92 to 95 raise mostrarSubseccion4 but no child flag. Their clauses bring
            ' heading 5_1_4 without 5_1_4_1 or 5_1_4_2.
            resultado = resultado & "<db_hs_s4_5_1_4_01>" & leer_arquivo_resx("db_hs_s4_5_1_4_01", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_5_1_4_01>"

        End If

        'ORDEN   93-

        If Radio_P84_02_Si.Checked Then

            mostrarSeccion = True

            mostrarSubseccion1 = True

            mostrarSubseccion4 = True

            ' The key here is 4_04, not 4_02; keys 4_02 and 4_03 are written only by ORDEN 95.
            resultado = resultado & "<db_hs_s4_5_1_4_04>" & leer_arquivo_resx("db_hs_s4_5_1_4_04", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_5_1_4_04>"

        End If

        'ORDEN   94-

        If Radio_P84_03_Si.Checked Then

            mostrarSeccion = True

            mostrarSubseccion1 = True

            mostrarSubseccion4 = True

            resultado = resultado & "<db_hs_s4_5_1_4_05>" & leer_arquivo_resx("db_hs_s4_5_1_4_05", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_5_1_4_05>"

        End If

        'ORDEN   95-

        If Radio_P84_04_Si.Checked And _
            Radio_P84_04_Si_01_Si.Checked Then

            ' Yes with follow-up Si gives 4_02, and yes with follow-up No gives 4_03. Either one
            ' lands after 4_01, 4_04 and 4_05, which ORDEN 92 to 94 have already written.
            mostrarSeccion = True

            mostrarSubseccion1 = True

            mostrarSubseccion4 = True

            resultado = resultado & "<db_hs_s4_5_1_4_02>" & leer_arquivo_resx("db_hs_s4_5_1_4_02", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_5_1_4_02>"

        ElseIf Radio_P84_04_Si.Checked And _
            Radio_P84_04_Si_01_No.Checked Then

            mostrarSeccion = True

            mostrarSubseccion1 = True

            mostrarSubseccion4 = True

            ' If Radio_P84_04_Si is checked with neither sub-answer, neither branch runs and ORDEN
            ' 95 writes no clause.
            resultado = resultado & "<db_hs_s4_5_1_4_03>" & leer_arquivo_resx("db_hs_s4_5_1_4_03", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_5_1_4_03>"

        End If

        'ORDEN   96-

        If Radio_P85_01_Si.Checked Then

            ' Only this first sub-answer is nested in a separate If; the _02_B and _02_C pairs are
            ' tested directly with And.
            If Radio_P85_01_Si_01_Si.Checked Then

                ' ORDEN 96 to 98 require Radio_P85_01_Si. The _02_B and _02_C answers each need
                ' their own _01_Si to add text.
                mostrarSeccion = True

                mostrarSubseccion1 = True

                mostrarSubseccion4 = True

                mostrarSubseccion41 = True

                ' mostrarSubseccion41 controls heading 5_1_4_1 and is raised only by ORDEN 96 to
                ' 98.
                resultado = resultado & "<db_hs_s4_5_1_4_1_01>" & leer_arquivo_resx("db_hs_s4_5_1_4_1_01", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_5_1_4_1_01>"

            End If

            'ORDEN   97-

            If Radio_P85_01_Si_02_B.Checked And _
                Radio_P85_01_Si_02_B_01_Si.Checked Then

                mostrarSeccion = True

                mostrarSubseccion1 = True

                mostrarSubseccion4 = True

                mostrarSubseccion41 = True

                ' _02_B and _02_C are tested separately, so clauses 4_1_02 and 4_1_03 can both be
                ' written when each has its _01_Si checked.
                resultado = resultado & "<db_hs_s4_5_1_4_1_02>" & leer_arquivo_resx("db_hs_s4_5_1_4_1_02", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_5_1_4_1_02>"

            End If

            'ORDEN   98-

            If Radio_P85_01_Si_02_C.Checked And _
              Radio_P85_01_Si_02_C_01_Si.Checked Then

                mostrarSeccion = True

                mostrarSubseccion1 = True

                mostrarSubseccion4 = True

                mostrarSubseccion41 = True

                resultado = resultado & "<db_hs_s4_5_1_4_1_03>" & leer_arquivo_resx("db_hs_s4_5_1_4_1_03", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_5_1_4_1_03>"

            End If

        End If

        'ORDEN   99-

        If Radio_P86_01_Si.Checked Then

            If Radio_P86_01_Si_01_Si.Checked Then

                ' ORDEN 99 to 103 require Radio_P86_01_Si. That includes ORDEN 102 and 103, whose
                ' P87 answers are ignored unless P86_01 is yes.
                mostrarSeccion = True

                mostrarSubseccion1 = True

                mostrarSubseccion4 = True

                mostrarSubseccion42 = True

                ' mostrarSubseccion42 controls heading 5_1_4_2 and is raised only by ORDEN 99 to
                ' 103.
                resultado = resultado & "<db_hs_s4_5_1_4_2_01>" & leer_arquivo_resx("db_hs_s4_5_1_4_2_01", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_5_1_4_2_01>"

            End If

            'ORDEN   100-

            If Radio_P86_01_Si_02_B.Checked And _
                Radio_P86_01_Si_02_B_01_Si.Checked Then

                mostrarSeccion = True

                mostrarSubseccion1 = True

                mostrarSubseccion4 = True

                mostrarSubseccion42 = True

                resultado = resultado & "<db_hs_s4_5_1_4_2_02>" & leer_arquivo_resx("db_hs_s4_5_1_4_2_02", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_5_1_4_2_02>"

            End If

            'ORDEN   101-

            If Radio_P86_01_Si_02_C.Checked And _
                 Radio_P86_01_Si_02_C_01_Si.Checked Then

                mostrarSeccion = True

                mostrarSubseccion1 = True

                mostrarSubseccion4 = True

                mostrarSubseccion42 = True

                resultado = resultado & "<db_hs_s4_5_1_4_2_03>" & leer_arquivo_resx("db_hs_s4_5_1_4_2_03", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_5_1_4_2_03>"

            End If

            'ORDEN   102-

            If Radio_P87_01_Si.Checked And _
                   Radio_P87_01_Si_01_Si.Checked Then

                mostrarSeccion = True

                mostrarSubseccion1 = True

                mostrarSubseccion4 = True

                mostrarSubseccion42 = True

                ' ORDEN 102 and 103 take the P87 answers with their sub-answers and continue the
                ' 4_2 keys at 04 and 05.
                resultado = resultado & "<db_hs_s4_5_1_4_2_04>" & leer_arquivo_resx("db_hs_s4_5_1_4_2_04", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_5_1_4_2_04>"

            End If

            'ORDEN   103-

            If Radio_P87_02_Si.Checked And _
             Radio_P87_02_Si_01_Si.Checked Then

                mostrarSeccion = True

                mostrarSubseccion1 = True

                mostrarSubseccion4 = True

                mostrarSubseccion42 = True

                resultado = resultado & "<db_hs_s4_5_1_4_2_05>" & leer_arquivo_resx("db_hs_s4_5_1_4_2_05", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_5_1_4_2_05>"

            End If

        End If

        'ORDEN   104-

        If Radio_P88_01_Si.Checked Then

            mostrarSeccion = True

            ' 5_2 clauses raise mostrarSeccion but not mostrarSubseccion1. With only these
            ' answers, the fragment carries the section heading and the 5_2 headings, and no 5_1
            ' heading.
            mostrarSubseccion5 = True

            mostrarSubtitulo21 = True

            mostrarSubseccion511 = True

            ' Example: with Radio_P49_01_Si and Radio_P88_01_Si checked alone, the output is
            ' clauses 5_1_01 and 5_2_1_1_01, then headings 5, 5_1, 5_2, 5_2_1 and 5_2_1_1, seven
            ' elements.
            resultado = resultado & "<db_hs_s4_5_2_1_1_01>" & leer_arquivo_resx("db_hs_s4_5_2_1_1_01", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_5_2_1_1_01>"

        End If

        'ORDEN   105-

        If Radio_P88_02_Si.Checked Then

            mostrarSeccion = True

            mostrarSubseccion5 = True

            mostrarSubtitulo21 = True

            ' mostrartanque512 is raised only by ORDEN 105, and mostrarSubseccion511 only by ORDEN
            ' 104. Both blocks raise mostrarSubtitulo21 and mostrarSubseccion5.
            mostrartanque512 = True

            resultado = resultado & "<db_hs_s4_5_2_1_2_01>" & leer_arquivo_resx("db_hs_s4_5_2_1_2_01", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_5_2_1_2_01>"

        End If

        ' Heading pass. Each heading check is nested inside its parent's check, so a child heading
        ' is never written without its parent. A flag set without all of its ancestor flags is
        ' ignored, and its heading is silently dropped.
        If mostrarSeccion Then

            ' Each heading text is read through leer_arquivo_resx with the same language index and
            ' resource set as the clauses, so headings and clause text share one language.
            resultado = resultado & "<db_hs_s4_5_titulo>" & leer_arquivo_resx("db_hs_s4_5_titulo", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_5_titulo>"

            ' Headings are written depth first: 5_1, then its 5_1_1 group including 5_1_1_4, then
            ' 5_1_2, 5_1_3 and 5_1_4 with their children, and 5_2 last. A new heading check
            ' belongs at the depth of its parent's flag.
            If mostrarSubseccion1 Then

                ' Heading text is appended as read, without pasar_texto_a_texto_xml_rtf, like the
                ' clause text from ORDEN 17 on.
                resultado = resultado & "<db_hs_s4_5_1_titulo>" & leer_arquivo_resx("db_hs_s4_5_1_titulo", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_5_1_titulo>"

                ' The mostrarSubseccion12 check for heading 5_1_1_4 is inside this block, after
                ' the whole 5_1_1_3 group, so it also depends on mostrarSubseccion11.
                If mostrarSubseccion11 Then

                    resultado = resultado & "<db_hs_s4_5_1_1_titulo>" & leer_arquivo_resx("db_hs_s4_5_1_1_titulo", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_5_1_1_titulo>"

                    ' The three children of 5_1_1 are tested one after another, not as ElseIf, so
                    ' any mix of the 5_1_1_1, 5_1_1_2 and 5_1_1_3 headings can appear.
                    If mostrarxxx1young1 Then

                        resultado = resultado & "<db_hs_s4_5_1_1_1_titulo>" & leer_arquivo_resx("db_hs_s4_5_1_1_1_titulo", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_5_1_1_1_titulo>"

                    End If

                    If mostrarxxx1young2 Then

                        resultado = resultado & "<db_hs_s4_5_1_1_2_titulo>" & leer_arquivo_resx("db_hs_s4_5_1_1_2_titulo", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_5_1_1_2_titulo>"

                    End If

                    If mostrarxxx1young3 Then

                        resultado = resultado & "<db_hs_s4_5_1_1_3_titulo>" & leer_arquivo_resx("db_hs_s4_5_1_1_3_titulo", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_5_1_1_3_titulo>"

                        ' The children of 5_1_1_3 are written in the order 3_1, 3_2, 3_3, 3_4,
                        ' 3_5, regardless of which clauses came first in the first pass.
                        If mostrarxxx1young_ Then

                            resultado = resultado & "<db_hs_s4_5_1_1_3_1_titulo>" & leer_arquivo_resx("db_hs_s4_5_1_1_3_1_titulo", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_5_1_1_3_1_titulo>"

                        End If

                        If mostrarxxx1young4 Then

                            resultado = resultado & "<db_hs_s4_5_1_1_3_2_titulo>" & leer_arquivo_resx("db_hs_s4_5_1_1_3_2_titulo", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_5_1_1_3_2_titulo>"

                        End If

                        If mostrarxxx1young5 Then

                            resultado = resultado & "<db_hs_s4_5_1_1_3_3_titulo>" & leer_arquivo_resx("db_hs_s4_5_1_1_3_3_titulo", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_5_1_1_3_3_titulo>"

                        End If

                        If mostrarxxx1young6 Then

                            resultado = resultado & "<db_hs_s4_5_1_1_3_4_titulo>" & leer_arquivo_resx("db_hs_s4_5_1_1_3_4_titulo", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_5_1_1_3_4_titulo>"

                        End If

                        If mostrarxxx1young7 Then

                            resultado = resultado & "<db_hs_s4_5_1_1_3_5_titulo>" & leer_arquivo_resx("db_hs_s4_5_1_1_3_5_titulo", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_5_1_1_3_5_titulo>"

                        End If

                    End If

                    ' Example: with only tank clauses from ORDEN 42 to 48, the headings are 5,
                    ' 5_1, 5_1_1 and 5_1_1_4, then 5_1_1_4_1 and/or 5_1_1_4_2, with no 5_1_1_3
                    ' group.
                    If mostrarSubseccion12 Then

                        resultado = resultado & "<db_hs_s4_5_1_1_4_titulo>" & leer_arquivo_resx("db_hs_s4_5_1_1_4_titulo", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_5_1_1_4_titulo>"

                        If mostrartanque1 Then

                            resultado = resultado & "<db_hs_s4_5_1_1_4_1_titulo>" & leer_arquivo_resx("db_hs_s4_5_1_1_4_1_titulo", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_5_1_1_4_1_titulo>"

                        End If

                        If mostrartanque2 Then

                            resultado = resultado & "<db_hs_s4_5_1_1_4_2_titulo>" & leer_arquivo_resx("db_hs_s4_5_1_1_4_2_titulo", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_5_1_1_4_2_titulo>"

                        End If

                    End If

                End If

                ' mostrarSubseccion2 is raised only by ORDEN 49 to 56. Each of those blocks also
                ' raises mostrarSubseccion1 and mostrarSeccion, so this check is always reached
                ' when the flag is True.
                If mostrarSubseccion2 Then

                    resultado = resultado & "<db_hs_s4_5_1_2_titulo>" & leer_arquivo_resx("db_hs_s4_5_1_2_titulo", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_5_1_2_titulo>"

                    If mostrarxxx21 Then

                        resultado = resultado & "<db_hs_s4_5_1_2_1_titulo>" & leer_arquivo_resx("db_hs_s4_5_1_2_1_titulo", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_5_1_2_1_titulo>"

                    End If

                    If mostrarxxx22 Then

                        resultado = resultado & "<db_hs_s4_5_1_2_2_titulo>" & leer_arquivo_resx("db_hs_s4_5_1_2_2_titulo", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_5_1_2_2_titulo>"

                    End If

                End If

                If mostrarSubseccion3 Then

                    resultado = resultado & "<db_hs_s4_5_1_3_titulo>" & leer_arquivo_resx("db_hs_s4_5_1_3_titulo", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_5_1_3_titulo>"

                    ' mostrarSubseccion31 is raised only by ORDEN 57 to 83, and every one of those
                    ' blocks also raises one of the three child flags below.
                    If mostrarSubseccion31 Then

                        resultado = resultado & "<db_hs_s4_5_1_3_1_titulo>" & leer_arquivo_resx("db_hs_s4_5_1_3_1_titulo", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_5_1_3_1_titulo>"

                        If mostrarxxx31young1 Then

                            resultado = resultado & "<db_hs_s4_5_1_3_1_1_titulo>" & leer_arquivo_resx("db_hs_s4_5_1_3_1_1_titulo", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_5_1_3_1_1_titulo>"

                        End If

                        If mostrarxxx31young2 Then

                            resultado = resultado & "<db_hs_s4_5_1_3_1_2_titulo>" & leer_arquivo_resx("db_hs_s4_5_1_3_1_2_titulo", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_5_1_3_1_2_titulo>"

                        End If

                        ' When clauses from all three P70, P73 and P76 groups apply, the 5_1_3_1
                        ' heading is followed by 5_1_3_1_1, 5_1_3_1_2 and 5_1_3_1_3 in that order.
                        If mostrarxxx31young3 Then

                            resultado = resultado & "<db_hs_s4_5_1_3_1_3_titulo>" & leer_arquivo_resx("db_hs_s4_5_1_3_1_3_titulo", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_5_1_3_1_3_titulo>"

                        End If

                    End If

                    ' These two are read at the 5_1_3 level, regardless of mostrarSubseccion31.
                    If mostrarxxx32 Then

                        resultado = resultado & "<db_hs_s4_5_1_3_2_titulo>" & leer_arquivo_resx("db_hs_s4_5_1_3_2_titulo", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_5_1_3_2_titulo>"

                    End If

                    If mostrarxxx33 Then

                        resultado = resultado & "<db_hs_s4_5_1_3_3_titulo>" & leer_arquivo_resx("db_hs_s4_5_1_3_3_titulo", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_5_1_3_3_titulo>"

                    End If

                End If

                ' This group has two levels only. ORDEN 92 to 95 fill 5_1_4 directly, and ORDEN 96
                ' to 103 fill its two children.
                If mostrarSubseccion4 Then

                    resultado = resultado & "<db_hs_s4_5_1_4_titulo>" & leer_arquivo_resx("db_hs_s4_5_1_4_titulo", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_5_1_4_titulo>"

                    If mostrarSubseccion41 Then

                        resultado = resultado & "<db_hs_s4_5_1_4_1_titulo>" & leer_arquivo_resx("db_hs_s4_5_1_4_1_titulo", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_5_1_4_1_titulo>"

                    End If

                    If mostrarSubseccion42 Then

                        resultado = resultado & "<db_hs_s4_5_1_4_2_titulo>" & leer_arquivo_resx("db_hs_s4_5_1_4_2_titulo", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_5_1_4_2_titulo>"

                    End If

                End If

            End If

            ' 5_2 headings are siblings of 5_1 under the section heading. Example: with only
            ' Radio_P88_02_Si checked, the output is clause 5_2_1_2_01, then headings 5, 5_2, 5_2_1
            ' and 5_2_1_2.
            If mostrarSubseccion5 Then

                ' This can be reached with mostrarSubseccion1 False, when only ORDEN 104 or 105
                ' applied. That is why this check sits outside the 5_1 block.
                resultado = resultado & "<db_hs_s4_5_2_titulo>" & leer_arquivo_resx("db_hs_s4_5_2_titulo", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_5_2_titulo>"

                If mostrarSubtitulo21 Then

                    resultado = resultado & "<db_hs_s4_5_2_1_titulo>" & leer_arquivo_resx("db_hs_s4_5_2_1_titulo", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_5_2_1_titulo>"

                    If mostrarSubseccion511 Then

                        resultado = resultado & "<db_hs_s4_5_2_1_1_titulo>" & leer_arquivo_resx("db_hs_s4_5_2_1_1_titulo", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_5_2_1_1_titulo>"

                    End If

                    ' When ORDEN 104 and 105 both apply, headings 5_2_1_1 and 5_2_1_2 both follow
                    ' the single 5_2_1 heading.
                    If mostrartanque512 Then

                        resultado = resultado & "<db_hs_s4_5_2_1_2_titulo>" & leer_arquivo_resx("db_hs_s4_5_2_1_2_titulo", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_5_2_1_2_titulo>"

                    End If

                End If

            End If

        End If
        ' This is Nothing when no clause applied (see the declaration of resultado); otherwise it
        ' holds all clause elements followed by the headings.
        Return resultado

    End Function

  End Class
