' Checks one soil item's waterproofing data against a fixed table of required measures and turns
' the result into warnings on screen. Cargar_o_mensaxe_da_advertencia reads the item's wall grade,
' wall type, soil type, ground intervention and in situ flag, and walks four nested Select Case
' levels to a single leaf. Each leaf records its required codes twice: as local flags, and as text
' in Txt_condicions_solo_CTE. The flags are then compared with the Ckb_ checkboxes to show one
' warning per measure group. Finally the grade check, the group warnings and the not-admitted
' state are merged into a summary flag and message on the _controis_nomes entry at pos. That merge
' reads all three results, so it has to run last.
Imports Tipos_de_datos.Estructuras
Imports System.Math
Imports TXTextControl
Imports Tipos_de_datos
Imports forms_comunes.Controles
Partial Public Class Control_solos
    Inherits System.Windows.Forms.UserControl


#Region "Métodos Privados"
    ''' <summary>
    ''' Refreshes the waterproofing check for the item at pos. It looks up the measures the table
    ''' requires for the wall's grade, wall type, soil type and ground intervention, and writes them
    ''' to Txt_condicions_solo_CTE. It raises one warning per measure group whose required boxes are
    ''' unticked, then sets the summary warning on _controis_nomes(pos). A pos of -1 or less leaves
    ''' every control exactly as it was. Any other pos is used directly as an index into
    ''' _controis_nomes, with no range check here.
    ''' </summary>
    Private Sub Cargar_o_mensaxe_da_advertencia(ByVal e As Tipos_de_datos.Estructuras.Item_solo, ByVal pos As Integer)
        ' There is one flag per measure code. True means the table requires that measure for the
        ' current combination. Each flag name carries the same code as its checkbox and its place
        ' in the text, so C1 pairs with Ckb_C1, D4 with Ckb_D4, and so on.
        Dim bAdv_muro_C1, bAdv_muro_C2, bAdv_muro_C3, bAdv_muro_D1, bAdv_muro_D2, bAdv_muro_D3, bAdv_muro_D4 As Boolean
        Dim bAdv_muro_I1, bAdv_muro_I2 As Boolean
        ' Set when the wall's grade falls below the required grade. On its own this is enough to
        ' raise the summary warning, even when every required box is ticked.
        Dim bAdvGraoSoloDoMuro As Boolean = False
        ' Neither the grade check nor a not-admitted leaf sets this flag. Those two causes are
        ' tracked separately by bAdvGraoSoloDoMuro and bAdv_con_txt, and the summary step combines
        ' all three.
        Dim bAdv_muro_condicionantes As Boolean = False 'Booleano utilizado para saber se saltar a alerta xeral. Se non hai disparada ningunha das "sub-alertas" entón non hai que saltar a alerta
        ' Stays 0 when the required-grade text cannot be parsed, which turns the grade check into
        ' a no-op instead of an error.
        Dim nGraoMuro As Integer = 0
        ' bAdv_con_txt is True while the combination is allowed. Only the not-admitted leaves set
        ' it to False.
        Dim bAdv_muro_P1, bAdv_muro_P2, bAdv_muro_S1, bAdv_muro_S2, bAdv_muro_S3, bAdv_con_txt, bAdv_muro_V1 As Boolean
        If pos > -1 Then
            ' Further down, warnings are only ever switched on, never off, so every one has to be
            ' hidden here first. Without this, a warning from the previously checked combination
            ' would stay on screen after the inputs changed.
            Me.Control_advertencia_C.mensaxe = ""
            Me.Control_advertencia_C.Visible = False
            Me.Control_advertencia_D.mensaxe = ""
            Me.Control_advertencia_D.Visible = False
            Me.Control_advertencia_grao_impermeabilidade.mensaxe = ""
            Me.Control_advertencia_grao_impermeabilidade.Visible = False
            Me.Control_advertencia_I.mensaxe = ""
            Me.Control_advertencia_I.Visible = False
            Me.Control_advertencia_V.mensaxe = ""
            Me.Control_advertencia_V.Visible = False
            Me.Control_advertencia_S.mensaxe = ""
            Me.Control_advertencia_S.Visible = False
            Me.Control_advertencia_P.mensaxe = ""
            Me.Control_advertencia_P.Visible = False
            ' Only the visibility of this control is reset. Its text is replaced every time it is
            ' shown again, so a stale message never becomes visible.
            Me.Control_advertencia_condicions.Visible = False
            ' Every flag starts False, so a leaf only has to set the codes it requires. Any flag a
            ' leaf leaves alone counts as not required in the checkbox tests near the end, and its
            ' checkbox can then never cause a warning.
            bAdv_muro_C1 = False
            ' C1 and C2 are only ever set inside an If e.bE_in_situ branch. Without in situ
            ' construction the C group can therefore only warn about C3.
            bAdv_muro_C2 = False
            bAdv_muro_C3 = False
            ' D1 is the only D code used at grades 1 and 2, and only on TS_II and TS_III. D2, D3
            ' and D4 first appear at grade 3.
            bAdv_muro_D1 = False
            bAdv_muro_D2 = False
            bAdv_muro_D3 = False
            bAdv_muro_D4 = False
            bAdv_muro_I1 = False
            bAdv_muro_I2 = False
            ' V1 is only ever set in TS_I leaves, at every grade. On TS_II and TS_III the V
            ' warning can never appear, whatever the state of Ckb_V1.
            bAdv_muro_V1 = False
            ' P codes appear only from grade 3 on. P2 first appears at grade 3, for TM_III only,
            ' and P1 only at grades 4 and 5.
            bAdv_muro_P1 = False
            bAdv_muro_P2 = False
            bAdv_muro_S1 = False
            ' S2 is only ever required on TS_II and TS_III, never on TS_I.
            bAdv_muro_S2 = False
            bAdv_muro_S3 = False
            ' The default is "allowed"; only the not-admitted leaves change it.
            bAdv_con_txt = True
            ' Below, in the branch without a grade warning, the summary message is built with &=.
            ' It has to start empty here, or the text left by an earlier call would be prefixed to
            ' the new one.
            _controis_nomes(pos).Mensaxe_de_advertencia = ""
            _controis_nomes(pos).Mostrar_advertencia = False
            ' Integer.Parse throws on any text that is not a whole number, and also on Nothing.
            ' The catch maps every such case to 0.
            Try
                ' Integer.Parse also accepts surrounding white space and a leading sign, so " 4 "
                ' gives 4 and "-1" gives -1. A negative result behaves like 0 in the comparison
                ' below for any enum value of zero or more. A number outside the Integer range,
                ' such as "99999999999", throws as well and ends up as 0.
                nGraoMuro = Integer.Parse(e.sGrado_impermeabilidade_CTE)
            Catch ex As Exception
                ' A failed parse only disables the grade warning. The table lookup and the measure
                ' checks below still run.
                nGraoMuro = 0
            End Try
            ' The comparison takes the enum's integer value plus one as the wall's grade number
            ' and checks it against the grade parsed from the requirement text. For example, an
            ' enum value of 2 counts as grade 3, so a required "4" gives 3 < 4 and raises the
            ' warning, while a required "3" does not. When nGraoMuro is 0 after a failed parse, no
            ' enum value of zero or more can fall below it, so the grade warning stays off.
            If (CType(e.eGrado_impermeabilidade_muro, Integer) + 1) < nGraoMuro Then
                ' The message is loaded for the current _idioma on every call, so its text follows
                ' the language in effect when the check runs.
                Me.Control_advertencia_grao_impermeabilidade.mensaxe = Idiomas.IdiomasUtilidades.cargar_mensaxe("DB_HS_solos_advertencia_01", _idioma)
                Me.Control_advertencia_grao_impermeabilidade.Visible = True
                ' This flag later puts message 03 at the head of the summary and switches the
                ' summary to the layout with one cause per line.
                bAdvGraoSoloDoMuro = True
            Else
                ' Leaves the grade warning hidden, with the empty message it was given at the top
                ' of this branch.
                Me.Control_advertencia_grao_impermeabilidade.Visible = False
            End If
            ' The lookup is keyed on the wall's own grade (eGrado_impermeabilidade_muro), not on
            ' the required grade parsed above; that value only feeds the grade warning. Each leaf
            ' sets the flag of every required measure and writes the same codes, joined by "+", to
            ' Txt_condicions_solo_CTE. The flags drive the checkbox checks, while the text is what
            ' the user reads. Any change to a leaf must be made to both, or the displayed list and
            ' the warnings will disagree. A combination that matches no Case sets no flag and
            ' leaves the text box holding whatever it held before.
            Select Case e.eGrado_impermeabilidade_muro
                ' Grades 1 and 2 draw only on C2, C3, D1 and V1. At these grades the I, S and P
                ' warnings can never appear, and only the C, D and V checkboxes can affect the
                ' result.
                Case Tipos_de_datos.Enumerados.Tipo_de_dato_Grado_impermeabilidade.Grado_1
                    ' For example, Grado_1 with TM_II, TS_II, ION_III and no in situ construction
                    ' goes through the TM_I/TM_II case, then TS_II, then ION_III. There it sets C3
                    ' and D1 and writes "C3+D1".
                    Select Case e.eTipo_de_muro
                        ' TM_I and TM_II share one branch at every grade, so these two wall types
                        ' can never get different requirements.
                        Case Tipos_de_datos.Enumerados.Tipo_de_dato_Tipo_muro.TM_I, Tipos_de_datos.Enumerados.Tipo_de_dato_Tipo_muro.TM_II
                            Select Case e.eTipo_de_solo
                                Case Tipos_de_datos.Enumerados.Tipo_de_dato_Tipo_de_solo.TS_I
                                    Select Case e.eTipo_intervencion_no_terreo
                                        Case Tipos_de_datos.Enumerados.Tipo_de_dato_Intervencion_no_terreo.ION_I
                                            ' Leaves with no required measure show message
                                            ' DB_HS_solos_mensaxe_04 and set no flag. They raise
                                            ' no group warning, and bAdv_con_txt stays True, so
                                            ' only the grade check can still flag the item.
                                            Me.Txt_condicions_solo_CTE.Text = Idiomas.IdiomasUtilidades.cargar_mensaxe("DB_HS_solos_mensaxe_04", _idioma)
                                        Case Tipos_de_datos.Enumerados.Tipo_de_dato_Intervencion_no_terreo.ION_II
                                            Me.Txt_condicions_solo_CTE.Text = Idiomas.IdiomasUtilidades.cargar_mensaxe("DB_HS_solos_mensaxe_04", _idioma)
                                        Case Tipos_de_datos.Enumerados.Tipo_de_dato_Intervencion_no_terreo.ION_III
                                            bAdv_muro_V1 = True
                                            ' At grades 1 and 2, TS_I with ION_III requires V1
                                            ' alone for every wall type.
                                            Me.Txt_condicions_solo_CTE.Text = "V1"
                                    End Select
                                Case Tipos_de_datos.Enumerados.Tipo_de_dato_Tipo_de_solo.TS_II
                                    Select Case e.eTipo_intervencion_no_terreo
                                        Case Tipos_de_datos.Enumerados.Tipo_de_dato_Intervencion_no_terreo.ION_I
                                            Me.Txt_condicions_solo_CTE.Text = Idiomas.IdiomasUtilidades.cargar_mensaxe("DB_HS_solos_mensaxe_04", _idioma)
                                        Case Tipos_de_datos.Enumerados.Tipo_de_dato_Intervencion_no_terreo.ION_II
                                            ' D1 alone here. C3 only joins the list with ION_III,
                                            ' and only then can in situ construction add C2.
                                            bAdv_muro_D1 = True
                                            ' This leaf never tests bE_in_situ, so at grade 1 in
                                            ' situ construction changes nothing for ION_II. C2 is
                                            ' only added where C3 is also required.
                                            Me.Txt_condicions_solo_CTE.Text = "D1"
                                        Case Tipos_de_datos.Enumerados.Tipo_de_dato_Intervencion_no_terreo.ION_III
                                            ' bE_in_situ only ever adds C codes on top of the
                                            ' list. It never removes or replaces another measure;
                                            ' here it adds C2.
                                            bAdv_muro_C3 = True
                                            bAdv_muro_D1 = True
                                            ' Trace: with bE_in_situ True the flags are C2, C3 and
                                            ' D1. If Ckb_C2 and Ckb_C3 are ticked and Ckb_D1 is
                                            ' not, only the D warning appears, and it lists " D1
                                            ' ".
                                            If e.bE_in_situ Then
                                                bAdv_muro_C2 = True
                                                Me.Txt_condicions_solo_CTE.Text = "C2+C3+D1"
                                            Else
                                                Me.Txt_condicions_solo_CTE.Text = "C3+D1"
                                            End If
                                    End Select
                                ' For TM_I and TM_II at grade 1, TS_III gives exactly the same
                                ' requirements as TS_II.
                                Case Tipos_de_datos.Enumerados.Tipo_de_dato_Tipo_de_solo.TS_III
                                    Select Case e.eTipo_intervencion_no_terreo
                                        Case Tipos_de_datos.Enumerados.Tipo_de_dato_Intervencion_no_terreo.ION_I
                                            Me.Txt_condicions_solo_CTE.Text = Idiomas.IdiomasUtilidades.cargar_mensaxe("DB_HS_solos_mensaxe_04", _idioma)
                                        Case Tipos_de_datos.Enumerados.Tipo_de_dato_Intervencion_no_terreo.ION_II
                                            bAdv_muro_D1 = True
                                            Me.Txt_condicions_solo_CTE.Text = "D1"
                                        Case Tipos_de_datos.Enumerados.Tipo_de_dato_Intervencion_no_terreo.ION_III
                                            bAdv_muro_C3 = True
                                            bAdv_muro_D1 = True
                                            If e.bE_in_situ Then
                                                bAdv_muro_C2 = True
                                                Me.Txt_condicions_solo_CTE.Text = "C2+C3+D1"
                                            Else
                                                Me.Txt_condicions_solo_CTE.Text = "C3+D1"
                                            End If
                                    End Select
                            End Select
                        ' At grade 1, TM_III matches TM_I and TM_II except on TS_III, where ION_II
                        ' requires nothing instead of D1.
                        Case Tipos_de_datos.Enumerados.Tipo_de_dato_Tipo_muro.TM_III
                            Select Case e.eTipo_de_solo
                                Case Tipos_de_datos.Enumerados.Tipo_de_dato_Tipo_de_solo.TS_I
                                    Select Case e.eTipo_intervencion_no_terreo
                                        Case Tipos_de_datos.Enumerados.Tipo_de_dato_Intervencion_no_terreo.ION_I
                                            Me.Txt_condicions_solo_CTE.Text = Idiomas.IdiomasUtilidades.cargar_mensaxe("DB_HS_solos_mensaxe_04", _idioma)
                                        Case Tipos_de_datos.Enumerados.Tipo_de_dato_Intervencion_no_terreo.ION_II
                                            Me.Txt_condicions_solo_CTE.Text = Idiomas.IdiomasUtilidades.cargar_mensaxe("DB_HS_solos_mensaxe_04", _idioma)
                                        Case Tipos_de_datos.Enumerados.Tipo_de_dato_Intervencion_no_terreo.ION_III
                                            bAdv_muro_V1 = True
                                            Me.Txt_condicions_solo_CTE.Text = "V1"
                                    End Select
                                Case Tipos_de_datos.Enumerados.Tipo_de_dato_Tipo_de_solo.TS_II
                                    Select Case e.eTipo_intervencion_no_terreo
                                        Case Tipos_de_datos.Enumerados.Tipo_de_dato_Intervencion_no_terreo.ION_I
                                            Me.Txt_condicions_solo_CTE.Text = Idiomas.IdiomasUtilidades.cargar_mensaxe("DB_HS_solos_mensaxe_04", _idioma)
                                        Case Tipos_de_datos.Enumerados.Tipo_de_dato_Intervencion_no_terreo.ION_II
                                            bAdv_muro_D1 = True
                                            Me.Txt_condicions_solo_CTE.Text = "D1"
                                        Case Tipos_de_datos.Enumerados.Tipo_de_dato_Intervencion_no_terreo.ION_III
                                            bAdv_muro_C3 = True
                                            bAdv_muro_D1 = True
                                            If e.bE_in_situ Then
                                                bAdv_muro_C2 = True
                                                Me.Txt_condicions_solo_CTE.Text = "C2+C3+D1"
                                            Else
                                                Me.Txt_condicions_solo_CTE.Text = "C3+D1"
                                            End If
                                    End Select
                                Case Tipos_de_datos.Enumerados.Tipo_de_dato_Tipo_de_solo.TS_III
                                    Select Case e.eTipo_intervencion_no_terreo
                                        Case Tipos_de_datos.Enumerados.Tipo_de_dato_Intervencion_no_terreo.ION_I
                                            Me.Txt_condicions_solo_CTE.Text = Idiomas.IdiomasUtilidades.cargar_mensaxe("DB_HS_solos_mensaxe_04", _idioma)
                                        Case Tipos_de_datos.Enumerados.Tipo_de_dato_Intervencion_no_terreo.ION_II
                                            Me.Txt_condicions_solo_CTE.Text = Idiomas.IdiomasUtilidades.cargar_mensaxe("DB_HS_solos_mensaxe_04", _idioma)
                                        Case Tipos_de_datos.Enumerados.Tipo_de_dato_Intervencion_no_terreo.ION_III
                                            bAdv_muro_C3 = True
                                            bAdv_muro_D1 = True
                                            If e.bE_in_situ Then
                                                bAdv_muro_C2 = True
                                                Me.Txt_condicions_solo_CTE.Text = "C2+C3+D1"
                                            Else
                                                Me.Txt_condicions_solo_CTE.Text = "C3+D1"
                                            End If
                                    End Select
                            End Select
                    End Select
                ' At grade 2, every TS_II and TS_III leaf requires C3, including ION_I, which
                ' needed nothing at grade 1. In each of those leaves, in situ construction then
                ' adds C2.
                Case Tipos_de_datos.Enumerados.Tipo_de_dato_Grado_impermeabilidade.Grado_2
                    Select Case e.eTipo_de_muro
                        Case Tipos_de_datos.Enumerados.Tipo_de_dato_Tipo_muro.TM_I, Tipos_de_datos.Enumerados.Tipo_de_dato_Tipo_muro.TM_II
                            Select Case e.eTipo_de_solo
                                Case Tipos_de_datos.Enumerados.Tipo_de_dato_Tipo_de_solo.TS_I
                                    Select Case e.eTipo_intervencion_no_terreo
                                        Case Tipos_de_datos.Enumerados.Tipo_de_dato_Intervencion_no_terreo.ION_I
                                            ' This is the only leaf where bE_in_situ decides
                                            ' between requiring nothing and requiring something.
                                            ' In situ construction requires C2 alone, with no C3.
                                            If e.bE_in_situ Then
                                                bAdv_muro_C2 = True
                                                Me.Txt_condicions_solo_CTE.Text = "C2"
                                            Else
                                                Me.Txt_condicions_solo_CTE.Text = Idiomas.IdiomasUtilidades.cargar_mensaxe("DB_HS_solos_mensaxe_04", _idioma)
                                            End If
                                        Case Tipos_de_datos.Enumerados.Tipo_de_dato_Intervencion_no_terreo.ION_II
                                            ' At grade 2, ION_II on TS_I requires nothing whatever
                                            ' bE_in_situ holds, unlike ION_I just above.
                                            Me.Txt_condicions_solo_CTE.Text = Idiomas.IdiomasUtilidades.cargar_mensaxe("DB_HS_solos_mensaxe_04", _idioma)
                                        Case Tipos_de_datos.Enumerados.Tipo_de_dato_Intervencion_no_terreo.ION_III
                                            bAdv_muro_V1 = True
                                            Me.Txt_condicions_solo_CTE.Text = "V1"
                                    End Select
                                ' At grade 2, TS_II and TS_III give identical lists for every wall
                                ' type. ION_I needs C3, and ION_II and ION_III add D1 to it.
                                Case Tipos_de_datos.Enumerados.Tipo_de_dato_Tipo_de_solo.TS_II
                                    Select Case e.eTipo_intervencion_no_terreo
                                        Case Tipos_de_datos.Enumerados.Tipo_de_dato_Intervencion_no_terreo.ION_I
                                            bAdv_muro_C3 = True
                                            ' Trace: without in situ construction the only flag is
                                            ' C3 and the text is "C3". If Ckb_C3 is ticked, no
                                            ' group warning appears, and without a grade warning
                                            ' Mostrar_advertencia ends False.
                                            If e.bE_in_situ Then
                                                bAdv_muro_C2 = True
                                                Me.Txt_condicions_solo_CTE.Text = "C2+C3"
                                            Else
                                                Me.Txt_condicions_solo_CTE.Text = "C3"
                                            End If
                                        Case Tipos_de_datos.Enumerados.Tipo_de_dato_Intervencion_no_terreo.ION_II
                                            bAdv_muro_C3 = True
                                            bAdv_muro_D1 = True
                                            If e.bE_in_situ Then
                                                bAdv_muro_C2 = True
                                                Me.Txt_condicions_solo_CTE.Text = "C2+C3+D1"
                                            Else
                                                Me.Txt_condicions_solo_CTE.Text = "C3+D1"
                                            End If
                                        ' ION_III gives the same list as ION_II on this soil type.
                                        ' At grade 2, V1 for ION_III is only required on TS_I.
                                        Case Tipos_de_datos.Enumerados.Tipo_de_dato_Intervencion_no_terreo.ION_III
                                            bAdv_muro_C3 = True
                                            bAdv_muro_D1 = True
                                            If e.bE_in_situ Then
                                                bAdv_muro_C2 = True
                                                Me.Txt_condicions_solo_CTE.Text = "C2+C3+D1"
                                            Else
                                                Me.Txt_condicions_solo_CTE.Text = "C3+D1"
                                            End If
                                    End Select
                                Case Tipos_de_datos.Enumerados.Tipo_de_dato_Tipo_de_solo.TS_III
                                    Select Case e.eTipo_intervencion_no_terreo
                                        Case Tipos_de_datos.Enumerados.Tipo_de_dato_Intervencion_no_terreo.ION_I
                                            bAdv_muro_C3 = True
                                            If e.bE_in_situ Then
                                                bAdv_muro_C2 = True
                                                Me.Txt_condicions_solo_CTE.Text = "C2+C3"
                                            Else
                                                Me.Txt_condicions_solo_CTE.Text = "C3"
                                            End If
                                        Case Tipos_de_datos.Enumerados.Tipo_de_dato_Intervencion_no_terreo.ION_II
                                            bAdv_muro_C3 = True
                                            bAdv_muro_D1 = True
                                            If e.bE_in_situ Then
                                                bAdv_muro_C2 = True
                                                Me.Txt_condicions_solo_CTE.Text = "C2+C3+D1"
                                            Else
                                                Me.Txt_condicions_solo_CTE.Text = "C3+D1"
                                            End If
                                        Case Tipos_de_datos.Enumerados.Tipo_de_dato_Intervencion_no_terreo.ION_III
                                            bAdv_muro_C3 = True
                                            bAdv_muro_D1 = True
                                            If e.bE_in_situ Then
                                                bAdv_muro_C2 = True
                                                Me.Txt_condicions_solo_CTE.Text = "C2+C3+D1"
                                            Else
                                                Me.Txt_condicions_solo_CTE.Text = "C3+D1"
                                            End If
                                    End Select
                            End Select
                        ' At grade 2, TM_III differs from TM_I and TM_II only on TS_I with ION_I,
                        ' where in situ construction adds nothing.
                        Case Tipos_de_datos.Enumerados.Tipo_de_dato_Tipo_muro.TM_III
                            Select Case e.eTipo_de_solo
                                Case Tipos_de_datos.Enumerados.Tipo_de_dato_Tipo_de_solo.TS_I
                                    Select Case e.eTipo_intervencion_no_terreo
                                        ' This leaf does not test bE_in_situ, so TM_III on TS_I
                                        ' with ION_I shows message 04 even for in situ
                                        ' construction.
                                        Case Tipos_de_datos.Enumerados.Tipo_de_dato_Intervencion_no_terreo.ION_I
                                            Me.Txt_condicions_solo_CTE.Text = Idiomas.IdiomasUtilidades.cargar_mensaxe("DB_HS_solos_mensaxe_04", _idioma)
                                        Case Tipos_de_datos.Enumerados.Tipo_de_dato_Intervencion_no_terreo.ION_II
                                            Me.Txt_condicions_solo_CTE.Text = Idiomas.IdiomasUtilidades.cargar_mensaxe("DB_HS_solos_mensaxe_04", _idioma)
                                        Case Tipos_de_datos.Enumerados.Tipo_de_dato_Intervencion_no_terreo.ION_III
                                            bAdv_muro_V1 = True
                                            Me.Txt_condicions_solo_CTE.Text = "V1"
                                    End Select
                                Case Tipos_de_datos.Enumerados.Tipo_de_dato_Tipo_de_solo.TS_II
                                    Select Case e.eTipo_intervencion_no_terreo
                                        Case Tipos_de_datos.Enumerados.Tipo_de_dato_Intervencion_no_terreo.ION_I
                                            bAdv_muro_C3 = True
                                            If e.bE_in_situ Then
                                                bAdv_muro_C2 = True
                                                Me.Txt_condicions_solo_CTE.Text = "C2+C3"
                                            Else
                                                Me.Txt_condicions_solo_CTE.Text = "C3"
                                            End If
                                        Case Tipos_de_datos.Enumerados.Tipo_de_dato_Intervencion_no_terreo.ION_II
                                            bAdv_muro_C3 = True
                                            bAdv_muro_D1 = True
                                            If e.bE_in_situ Then
                                                bAdv_muro_C2 = True
                                                Me.Txt_condicions_solo_CTE.Text = "C2+C3+D1"
                                            Else
                                                Me.Txt_condicions_solo_CTE.Text = "C3+D1"
                                            End If
                                        Case Tipos_de_datos.Enumerados.Tipo_de_dato_Intervencion_no_terreo.ION_III
                                            bAdv_muro_C3 = True
                                            bAdv_muro_D1 = True
                                            If e.bE_in_situ Then
                                                bAdv_muro_C2 = True
                                                Me.Txt_condicions_solo_CTE.Text = "C2+C3+D1"
                                            Else
                                                Me.Txt_condicions_solo_CTE.Text = "C3+D1"
                                            End If
                                    End Select
                                Case Tipos_de_datos.Enumerados.Tipo_de_dato_Tipo_de_solo.TS_III
                                    Select Case e.eTipo_intervencion_no_terreo
                                        Case Tipos_de_datos.Enumerados.Tipo_de_dato_Intervencion_no_terreo.ION_I
                                            bAdv_muro_C3 = True
                                            If e.bE_in_situ Then
                                                bAdv_muro_C2 = True
                                                Me.Txt_condicions_solo_CTE.Text = "C2+C3"
                                            Else
                                                Me.Txt_condicions_solo_CTE.Text = "C3"
                                            End If
                                        Case Tipos_de_datos.Enumerados.Tipo_de_dato_Intervencion_no_terreo.ION_II
                                            bAdv_muro_C3 = True
                                            bAdv_muro_D1 = True
                                            If e.bE_in_situ Then
                                                bAdv_muro_C2 = True
                                                Me.Txt_condicions_solo_CTE.Text = "C2+C3+D1"
                                            Else
                                                Me.Txt_condicions_solo_CTE.Text = "C3+D1"
                                            End If
                                        Case Tipos_de_datos.Enumerados.Tipo_de_dato_Intervencion_no_terreo.ION_III
                                            bAdv_muro_C3 = True
                                            bAdv_muro_D1 = True
                                            If e.bE_in_situ Then
                                                bAdv_muro_C2 = True
                                                Me.Txt_condicions_solo_CTE.Text = "C2+C3+D1"
                                            Else
                                                Me.Txt_condicions_solo_CTE.Text = "C3+D1"
                                            End If
                                    End Select
                            End Select
                    End Select
                ' At grade 3, every in situ branch adds both C1 and C2. From grade 4 on, the C
                ' codes it adds vary by leaf and are written out in each one.
                Case Tipos_de_datos.Enumerados.Tipo_de_dato_Grado_impermeabilidade.Grado_3
                    ' From grade 3 on, no TS_I leaf for any wall type tests bE_in_situ. In situ
                    ' construction then only changes the lists for TS_II and TS_III.
                    Select Case e.eTipo_de_muro
                        Case Tipos_de_datos.Enumerados.Tipo_de_dato_Tipo_muro.TM_I, Tipos_de_datos.Enumerados.Tipo_de_dato_Tipo_muro.TM_II
                            Select Case e.eTipo_de_solo
                                Case Tipos_de_datos.Enumerados.Tipo_de_dato_Tipo_de_solo.TS_I
                                    Select Case e.eTipo_intervencion_no_terreo
                                        Case Tipos_de_datos.Enumerados.Tipo_de_dato_Intervencion_no_terreo.ION_I
                                            ' On TS_I, ION_I and ION_II share one list, and
                                            ' ION_III adds D3 and D4 to it.
                                            bAdv_muro_I2 = True
                                            bAdv_muro_S1 = True
                                            bAdv_muro_S3 = True
                                            bAdv_muro_V1 = True
                                            ' The order of the codes in the text is only for
                                            ' display and plays no part in the checks. What
                                            ' matters is that the text names the same codes as the
                                            ' flags set above.
                                            Me.Txt_condicions_solo_CTE.Text = "I2+S1+S3+V1"
                                        Case Tipos_de_datos.Enumerados.Tipo_de_dato_Intervencion_no_terreo.ION_II
                                            bAdv_muro_I2 = True
                                            bAdv_muro_S1 = True
                                            bAdv_muro_S3 = True
                                            bAdv_muro_V1 = True
                                            Me.Txt_condicions_solo_CTE.Text = "I2+S1+S3+V1"
                                        Case Tipos_de_datos.Enumerados.Tipo_de_dato_Intervencion_no_terreo.ION_III
                                            ' No TS_I leaf at any grade requires D1 or D2. On TS_I
                                            ' the D group only ever asks for D3 or D4.
                                            bAdv_muro_I2 = True
                                            bAdv_muro_S1 = True
                                            bAdv_muro_S3 = True
                                            bAdv_muro_V1 = True
                                            bAdv_muro_D3 = True
                                            bAdv_muro_D4 = True
                                            Me.Txt_condicions_solo_CTE.Text = "I2+S1+S3+V1+D3+D4"
                                    End Select
                                ' For TM_I and TM_II at grade 3, all three interventions on TS_II
                                ' give the same list.
                                Case Tipos_de_datos.Enumerados.Tipo_de_dato_Tipo_de_solo.TS_II
                                    Select Case e.eTipo_intervencion_no_terreo
                                        Case Tipos_de_datos.Enumerados.Tipo_de_dato_Intervencion_no_terreo.ION_I
                                            ' For TM_I and TM_II at grade 3, the TS_II list has
                                            ' seven codes: C3, I2, D1, D2, S1, S2 and S3. In situ
                                            ' construction brings it to nine.
                                            bAdv_muro_C3 = True
                                            bAdv_muro_I2 = True
                                            bAdv_muro_D1 = True
                                            bAdv_muro_D2 = True
                                            bAdv_muro_S1 = True
                                            bAdv_muro_S2 = True
                                            bAdv_muro_S3 = True
                                            If e.bE_in_situ Then
                                                bAdv_muro_C1 = True
                                                bAdv_muro_C2 = True
                                                ' In situ construction adds C1 and C2 together here,
                                                ' and the rest of the list is unchanged.
                                                Me.Txt_condicions_solo_CTE.Text = "C1+C2+C3+I2+D1+D2+S1+S2+S3"
                                            Else
                                                Me.Txt_condicions_solo_CTE.Text = "C3+I2+D1+D2+S1+S2+S3"
                                            End If
                                        Case Tipos_de_datos.Enumerados.Tipo_de_dato_Intervencion_no_terreo.ION_II
                                            bAdv_muro_C3 = True
                                            bAdv_muro_I2 = True
                                            bAdv_muro_D1 = True
                                            bAdv_muro_D2 = True
                                            bAdv_muro_S1 = True
                                            bAdv_muro_S2 = True
                                            bAdv_muro_S3 = True
                                            If e.bE_in_situ Then
                                                bAdv_muro_C1 = True
                                                bAdv_muro_C2 = True
                                                Me.Txt_condicions_solo_CTE.Text = "C1+C2+C3+I2+D1+D2+ S1+S2+S3"
                                            Else
                                                Me.Txt_condicions_solo_CTE.Text = "C3+I2+D1+D2+S1+S2+S3"
                                            End If
                                        Case Tipos_de_datos.Enumerados.Tipo_de_dato_Intervencion_no_terreo.ION_III
                                            bAdv_muro_C3 = True
                                            bAdv_muro_I2 = True
                                            bAdv_muro_D1 = True
                                            bAdv_muro_D2 = True
                                            bAdv_muro_S1 = True
                                            bAdv_muro_S2 = True
                                            bAdv_muro_S3 = True
                                            If e.bE_in_situ Then
                                                bAdv_muro_C1 = True
                                                bAdv_muro_C2 = True
                                                Me.Txt_condicions_solo_CTE.Text = "C1+C2+C3+I2+D1+D2+ S1+S2+S3"
                                            Else
                                                Me.Txt_condicions_solo_CTE.Text = "C3+I2+D1+D2+S1+S2+S3"
                                            End If
                                    End Select
                                Case Tipos_de_datos.Enumerados.Tipo_de_dato_Tipo_de_solo.TS_III
                                    Select Case e.eTipo_intervencion_no_terreo
                                        ' TS_III repeats the TS_II list for all three
                                        ' interventions here. At grade 3, for TM_I and TM_II, the
                                        ' soil type only matters as TS_I versus the other two.
                                        Case Tipos_de_datos.Enumerados.Tipo_de_dato_Intervencion_no_terreo.ION_I
                                            bAdv_muro_C3 = True
                                            bAdv_muro_I2 = True
                                            bAdv_muro_D1 = True
                                            bAdv_muro_D2 = True
                                            bAdv_muro_S1 = True
                                            bAdv_muro_S2 = True
                                            bAdv_muro_S3 = True
                                            If e.bE_in_situ Then
                                                bAdv_muro_C1 = True
                                                bAdv_muro_C2 = True
                                                Me.Txt_condicions_solo_CTE.Text = "C1+C2+C3+I2+D1+D2+S1+S2+S3"
                                            Else
                                                Me.Txt_condicions_solo_CTE.Text = "C3+I2+D1+D2+S1+S2+S3"
                                            End If
                                        Case Tipos_de_datos.Enumerados.Tipo_de_dato_Intervencion_no_terreo.ION_II
                                            bAdv_muro_C3 = True
                                            bAdv_muro_I2 = True
                                            bAdv_muro_D1 = True
                                            bAdv_muro_D2 = True
                                            bAdv_muro_S1 = True
                                            bAdv_muro_S2 = True
                                            bAdv_muro_S3 = True
                                            If e.bE_in_situ Then
                                                bAdv_muro_C1 = True
                                                bAdv_muro_C2 = True
                                                Me.Txt_condicions_solo_CTE.Text = "C1+C2+C3+I2+D1+D2+S1+S2+S3"
                                            Else
                                                Me.Txt_condicions_solo_CTE.Text = "C3+I2+D1+D2+S1+S2+S3"
                                            End If
                                        Case Tipos_de_datos.Enumerados.Tipo_de_dato_Intervencion_no_terreo.ION_III
                                            bAdv_muro_C3 = True
                                            bAdv_muro_I2 = True
                                            bAdv_muro_D1 = True
                                            bAdv_muro_D2 = True
                                            bAdv_muro_S1 = True
                                            bAdv_muro_S2 = True
                                            bAdv_muro_S3 = True
                                            If e.bE_in_situ Then
                                                bAdv_muro_C1 = True
                                                bAdv_muro_C2 = True
                                                Me.Txt_condicions_solo_CTE.Text = "C1+C2+C3+I2+D1+D2+S1+S2+S3"
                                            Else
                                                Me.Txt_condicions_solo_CTE.Text = "C3+I2+D1+D2+ S1+S2+S3"
                                            End If
                                    End Select
                            End Select
                        ' TM_III never requires I2 or S1 at any grade. At grade 3 it uses P2 and,
                        ' on TS_I, requires only S3 and V1 whatever the intervention.
                        Case Tipos_de_datos.Enumerados.Tipo_de_dato_Tipo_muro.TM_III
                            Select Case e.eTipo_de_solo
                                Case Tipos_de_datos.Enumerados.Tipo_de_dato_Tipo_de_solo.TS_I
                                    Select Case e.eTipo_intervencion_no_terreo
                                        Case Tipos_de_datos.Enumerados.Tipo_de_dato_Intervencion_no_terreo.ION_I
                                            bAdv_muro_S3 = True
                                            bAdv_muro_V1 = True
                                            Me.Txt_condicions_solo_CTE.Text = "S3+V1"
                                        Case Tipos_de_datos.Enumerados.Tipo_de_dato_Intervencion_no_terreo.ION_II
                                            bAdv_muro_S3 = True
                                            bAdv_muro_V1 = True
                                            Me.Txt_condicions_solo_CTE.Text = "S3+V1"
                                        Case Tipos_de_datos.Enumerados.Tipo_de_dato_Intervencion_no_terreo.ION_III
                                            bAdv_muro_S3 = True
                                            bAdv_muro_V1 = True
                                            Me.Txt_condicions_solo_CTE.Text = "S3+V1"
                                    End Select
                                Case Tipos_de_datos.Enumerados.Tipo_de_dato_Tipo_de_solo.TS_II
                                    Select Case e.eTipo_intervencion_no_terreo
                                        Case Tipos_de_datos.Enumerados.Tipo_de_dato_Intervencion_no_terreo.ION_I
                                            ' Compared with TM_I and TM_II on TS_II at this grade,
                                            ' TM_III has P2 in place of I2 and S1, and does not
                                            ' require D2.
                                            bAdv_muro_C3 = True
                                            bAdv_muro_D1 = True
                                            bAdv_muro_P2 = True
                                            bAdv_muro_S2 = True
                                            bAdv_muro_S3 = True
                                            If e.bE_in_situ Then
                                                bAdv_muro_C1 = True
                                                bAdv_muro_C2 = True
                                                Me.Txt_condicions_solo_CTE.Text = "C1+C2+C3+D1+P2+S2+S3"
                                            Else
                                                Me.Txt_condicions_solo_CTE.Text = "C3+D1+P2+S2+S3"
                                            End If
                                        Case Tipos_de_datos.Enumerados.Tipo_de_dato_Intervencion_no_terreo.ION_II
                                            bAdv_muro_C3 = True
                                            bAdv_muro_D1 = True
                                            bAdv_muro_P2 = True
                                            bAdv_muro_S2 = True
                                            bAdv_muro_S3 = True
                                            If e.bE_in_situ Then
                                                bAdv_muro_C1 = True
                                                bAdv_muro_C2 = True
                                                Me.Txt_condicions_solo_CTE.Text = "C1+C2+C3+D1+P2+S2+S3"
                                            Else
                                                Me.Txt_condicions_solo_CTE.Text = "C3+D1+P2+S2+S3"
                                            End If
                                        ' On TS_II, ION_III adds D4 to the list shared by ION_I
                                        ' and ION_II.
                                        Case Tipos_de_datos.Enumerados.Tipo_de_dato_Intervencion_no_terreo.ION_III
                                            bAdv_muro_C3 = True
                                            bAdv_muro_D1 = True
                                            bAdv_muro_D4 = True
                                            bAdv_muro_P2 = True
                                            bAdv_muro_S2 = True
                                            bAdv_muro_S3 = True
                                            If e.bE_in_situ Then
                                                bAdv_muro_C1 = True
                                                bAdv_muro_C2 = True
                                                Me.Txt_condicions_solo_CTE.Text = "C1+C2+C3+D1+D4+P2+S2+S3"
                                            Else
                                                Me.Txt_condicions_solo_CTE.Text = "C3+D1+D4+P2+S2+S3"
                                            End If
                                    End Select
                                Case Tipos_de_datos.Enumerados.Tipo_de_dato_Tipo_de_solo.TS_III
                                    Select Case e.eTipo_intervencion_no_terreo
                                        Case Tipos_de_datos.Enumerados.Tipo_de_dato_Intervencion_no_terreo.ION_I
                                            ' On TS_III, ION_I adds D2 and D4 to the list that
                                            ' ION_I has on TS_II for this wall type at this grade.
                                            bAdv_muro_C3 = True
                                            bAdv_muro_D1 = True
                                            bAdv_muro_D2 = True
                                            bAdv_muro_D4 = True
                                            bAdv_muro_P2 = True
                                            bAdv_muro_S2 = True
                                            bAdv_muro_S3 = True
                                            If e.bE_in_situ Then
                                                bAdv_muro_C1 = True
                                                bAdv_muro_C2 = True
                                                Me.Txt_condicions_solo_CTE.Text = "C1+C2+C3+D1+D2+D4+P2+S2+S3"
                                            Else
                                                Me.Txt_condicions_solo_CTE.Text = "C3+D1+D2+D4+P2+S2+S3"
                                            End If
                                        Case Tipos_de_datos.Enumerados.Tipo_de_dato_Intervencion_no_terreo.ION_II
                                            bAdv_muro_C3 = True
                                            bAdv_muro_D1 = True
                                            bAdv_muro_D2 = True
                                            bAdv_muro_P2 = True
                                            bAdv_muro_S2 = True
                                            bAdv_muro_S3 = True
                                            If e.bE_in_situ Then
                                                bAdv_muro_C1 = True
                                                bAdv_muro_C2 = True
                                                Me.Txt_condicions_solo_CTE.Text = "C1+C2+C3+D1+D2+P2+S2+S3"
                                            Else
                                                Me.Txt_condicions_solo_CTE.Text = "C3+D1+D2+P2+S2+S3"
                                            End If
                                        ' ION_III on TS_III adds D3 to the D codes of the lighter
                                        ' interventions, giving all four D codes together.
                                        Case Tipos_de_datos.Enumerados.Tipo_de_dato_Intervencion_no_terreo.ION_III
                                            bAdv_muro_C3 = True
                                            bAdv_muro_D1 = True
                                            bAdv_muro_D2 = True
                                            bAdv_muro_D3 = True
                                            bAdv_muro_D4 = True
                                            bAdv_muro_P2 = True
                                            bAdv_muro_S2 = True
                                            bAdv_muro_S3 = True
                                            If e.bE_in_situ Then
                                                bAdv_muro_C1 = True
                                                bAdv_muro_C2 = True
                                                Me.Txt_condicions_solo_CTE.Text = "C1+C2+C3+D1+D2+D3+D4+P2+S2+S3"
                                            Else
                                                Me.Txt_condicions_solo_CTE.Text = "C3+D1+D2+D3+D4+P2+S2+S3"
                                            End If
                                    End Select
                            End Select
                    End Select
                ' Grade 4 is the first grade with a not-admitted combination: TM_I or TM_II on
                ' TS_I with ION_III.
                Case Tipos_de_datos.Enumerados.Tipo_de_dato_Grado_impermeabilidade.Grado_4
                    Select Case e.eTipo_de_muro
                        Case Tipos_de_datos.Enumerados.Tipo_de_dato_Tipo_muro.TM_I, Tipos_de_datos.Enumerados.Tipo_de_dato_Tipo_muro.TM_II
                            Select Case e.eTipo_de_solo
                                Case Tipos_de_datos.Enumerados.Tipo_de_dato_Tipo_de_solo.TS_I
                                    Select Case e.eTipo_intervencion_no_terreo
                                        Case Tipos_de_datos.Enumerados.Tipo_de_dato_Intervencion_no_terreo.ION_I
                                            ' For TM_I and TM_II on TS_I, ION_I at grade 4 keeps
                                            ' the same four codes as at grade 3: I2, S1, S3 and
                                            ' V1.
                                            bAdv_muro_I2 = True
                                            bAdv_muro_S1 = True
                                            bAdv_muro_S3 = True
                                            bAdv_muro_V1 = True
                                            Me.Txt_condicions_solo_CTE.Text = "I2+S1+S3+V1"
                                        ' ION_II adds D4 to the ION_I list.
                                        Case Tipos_de_datos.Enumerados.Tipo_de_dato_Intervencion_no_terreo.ION_II
                                            bAdv_muro_I2 = True
                                            bAdv_muro_S1 = True
                                            bAdv_muro_S3 = True
                                            bAdv_muro_V1 = True
                                            bAdv_muro_D4 = True
                                            Me.Txt_condicions_solo_CTE.Text = "I2+S1+S3+V1+D4"
                                        Case Tipos_de_datos.Enumerados.Tipo_de_dato_Intervencion_no_terreo.ION_III
                                            'non se admite
                                            Me.Txt_condicions_solo_CTE.Text = Idiomas.IdiomasUtilidades.cargar_mensaxe("DB_HS_solos_mensaxe_05", _idioma)
                                            ' This marks the combination as not admitted. No
                                            ' measure flag is set, so no group warning appears,
                                            ' and the summary warning is raised from this flag
                                            ' alone. It carries the message now in
                                            ' Txt_condicions_solo_CTE and also shows
                                            ' Control_advertencia_condicions.
                                            bAdv_con_txt = False
                                    End Select
                                Case Tipos_de_datos.Enumerados.Tipo_de_dato_Tipo_de_solo.TS_II
                                    Select Case e.eTipo_intervencion_no_terreo
                                        Case Tipos_de_datos.Enumerados.Tipo_de_dato_Intervencion_no_terreo.ION_I
                                            ' For TM_I and TM_II, the grade 4 TS_II list is the
                                            ' grade 3 list with P2 added.
                                            bAdv_muro_C3 = True
                                            bAdv_muro_I2 = True
                                            bAdv_muro_D1 = True
                                            bAdv_muro_D2 = True
                                            bAdv_muro_P2 = True
                                            bAdv_muro_S1 = True
                                            bAdv_muro_S2 = True
                                            bAdv_muro_S3 = True
                                            ' At grade 4 on TS_II and TS_III, in situ construction
                                            ' adds only C2 with ION_I and ION_II, but C1 and C2
                                            ' with ION_III.
                                            If e.bE_in_situ Then
                                                bAdv_muro_C2 = True
                                                Me.Txt_condicions_solo_CTE.Text = "C2+C3+I2+D1+D2+P2+S1+S2+S3"
                                            Else
                                                Me.Txt_condicions_solo_CTE.Text = "C3+I2+D1+D2+P2+S1+S2+S3"
                                            End If
                                        ' ION_II gives exactly the ION_I list here, with the same
                                        ' C2-only in situ addition.
                                        Case Tipos_de_datos.Enumerados.Tipo_de_dato_Intervencion_no_terreo.ION_II
                                            bAdv_muro_C3 = True
                                            bAdv_muro_I2 = True
                                            bAdv_muro_D1 = True
                                            bAdv_muro_D2 = True
                                            bAdv_muro_P2 = True
                                            bAdv_muro_S1 = True
                                            bAdv_muro_S2 = True
                                            bAdv_muro_S3 = True
                                            If e.bE_in_situ Then
                                                bAdv_muro_C2 = True
                                                Me.Txt_condicions_solo_CTE.Text = "C2+C3+I2+D1+D2+P2+S1+S2+S3"
                                            Else
                                                Me.Txt_condicions_solo_CTE.Text = "C3+I2+D1+D2+P2+S1+S2+S3"
                                            End If
                                        Case Tipos_de_datos.Enumerados.Tipo_de_dato_Intervencion_no_terreo.ION_III
                                            ' ION_III adds I1, D3, D4 and P1 to the ION_I and
                                            ' ION_II list. That makes twelve flags, or fourteen
                                            ' with in situ construction, which are every code
                                            ' except V1.
                                            bAdv_muro_C3 = True
                                            bAdv_muro_I1 = True
                                            bAdv_muro_I2 = True
                                            bAdv_muro_D1 = True
                                            bAdv_muro_D2 = True
                                            bAdv_muro_D3 = True
                                            bAdv_muro_D4 = True
                                            bAdv_muro_P1 = True
                                            bAdv_muro_P2 = True
                                            bAdv_muro_S1 = True
                                            bAdv_muro_S2 = True
                                            bAdv_muro_S3 = True
                                            If e.bE_in_situ Then
                                                bAdv_muro_C1 = True
                                                bAdv_muro_C2 = True
                                                Me.Txt_condicions_solo_CTE.Text = "C1+C2+C3+I1+I2+D1+D2+D3+D4+P1+P2+S1+S2+S3"
                                            Else
                                                Me.Txt_condicions_solo_CTE.Text = "C3+I1+I2+D1+D2+D3+D4+P1+P2+S1+S2+S3"
                                            End If
                                    End Select
                                ' For TM_I and TM_II at grade 4, TS_III repeats TS_II exactly.
                                Case Tipos_de_datos.Enumerados.Tipo_de_dato_Tipo_de_solo.TS_III
                                    Select Case e.eTipo_intervencion_no_terreo
                                        Case Tipos_de_datos.Enumerados.Tipo_de_dato_Intervencion_no_terreo.ION_I
                                            bAdv_muro_C3 = True
                                            bAdv_muro_I2 = True
                                            bAdv_muro_D1 = True
                                            bAdv_muro_D2 = True
                                            bAdv_muro_P2 = True
                                            bAdv_muro_S1 = True
                                            bAdv_muro_S2 = True
                                            bAdv_muro_S3 = True
                                            If e.bE_in_situ Then
                                                bAdv_muro_C2 = True
                                                Me.Txt_condicions_solo_CTE.Text = "C2+C3+I2+D1+D2+P2+S1+S2+S3"
                                            Else
                                                Me.Txt_condicions_solo_CTE.Text = "C3+I2+D1+D2+P2+S1+S2+S3"
                                            End If
                                        Case Tipos_de_datos.Enumerados.Tipo_de_dato_Intervencion_no_terreo.ION_II
                                            bAdv_muro_C3 = True
                                            bAdv_muro_I2 = True
                                            bAdv_muro_D1 = True
                                            bAdv_muro_D2 = True
                                            bAdv_muro_P2 = True
                                            bAdv_muro_S1 = True
                                            bAdv_muro_S2 = True
                                            bAdv_muro_S3 = True
                                            If e.bE_in_situ Then
                                                bAdv_muro_C2 = True
                                                Me.Txt_condicions_solo_CTE.Text = "C2+C3+I2+D1+D2+P2+S1+S2+S3"
                                            Else
                                                Me.Txt_condicions_solo_CTE.Text = "C3+I2+D1+D2+P2+S1+S2+S3"
                                            End If
                                        Case Tipos_de_datos.Enumerados.Tipo_de_dato_Intervencion_no_terreo.ION_III
                                            bAdv_muro_C3 = True
                                            bAdv_muro_I1 = True
                                            bAdv_muro_I2 = True
                                            bAdv_muro_D1 = True
                                            bAdv_muro_D2 = True
                                            bAdv_muro_D3 = True
                                            bAdv_muro_D4 = True
                                            bAdv_muro_P1 = True
                                            bAdv_muro_P2 = True
                                            bAdv_muro_S1 = True
                                            bAdv_muro_S2 = True
                                            bAdv_muro_S3 = True
                                            If e.bE_in_situ Then
                                                bAdv_muro_C1 = True
                                                bAdv_muro_C2 = True
                                                Me.Txt_condicions_solo_CTE.Text = "C1+C2+C3+I1+I2+D1+D2+D3+D4+P1+P2+S1+S2+S3"
                                            Else
                                                Me.Txt_condicions_solo_CTE.Text = "C3+I1+I2+D1+D2+D3+D4+P1+P2+S1+S2+S3"
                                            End If
                                    End Select
                            End Select
                        ' At grade 4, TM_III admits every combination, ION_III included.
                        Case Tipos_de_datos.Enumerados.Tipo_de_dato_Tipo_muro.TM_III
                            Select Case e.eTipo_de_solo
                                Case Tipos_de_datos.Enumerados.Tipo_de_dato_Tipo_de_solo.TS_I
                                    Select Case e.eTipo_intervencion_no_terreo
                                        Case Tipos_de_datos.Enumerados.Tipo_de_dato_Intervencion_no_terreo.ION_I
                                            ' At grade 4, TM_III on TS_I with ION_I keeps the same
                                            ' pair as at grade 3, S3 and V1.
                                            bAdv_muro_S3 = True
                                            bAdv_muro_V1 = True
                                            Me.Txt_condicions_solo_CTE.Text = "S3+V1"
                                        ' On TS_I, each heavier intervention adds D codes: D4 with
                                        ' ION_II, then D3 and D4 with ION_III.
                                        Case Tipos_de_datos.Enumerados.Tipo_de_dato_Intervencion_no_terreo.ION_II
                                            bAdv_muro_D4 = True
                                            bAdv_muro_S3 = True
                                            bAdv_muro_V1 = True
                                            Me.Txt_condicions_solo_CTE.Text = "D4+S3+V1"
                                        Case Tipos_de_datos.Enumerados.Tipo_de_dato_Intervencion_no_terreo.ION_III
                                            bAdv_muro_D3 = True
                                            bAdv_muro_D4 = True
                                            bAdv_muro_S3 = True
                                            bAdv_muro_V1 = True
                                            Me.Txt_condicions_solo_CTE.Text = "D3+D4+S3+V1"
                                    End Select
                                Case Tipos_de_datos.Enumerados.Tipo_de_dato_Tipo_de_solo.TS_II
                                    Select Case e.eTipo_intervencion_no_terreo
                                        Case Tipos_de_datos.Enumerados.Tipo_de_dato_Intervencion_no_terreo.ION_I
                                            ' At grade 4, no TM_III leaf on TS_II requires P2,
                                            ' although every TM_III leaf on TS_II at grade 3 did.
                                            bAdv_muro_C3 = True
                                            bAdv_muro_D1 = True
                                            bAdv_muro_S2 = True
                                            bAdv_muro_S3 = True
                                            ' At grade 4, ION_I and ION_II on TS_II add only C2
                                            ' for in situ construction.
                                            If e.bE_in_situ Then
                                                bAdv_muro_C2 = True
                                                Me.Txt_condicions_solo_CTE.Text = "C2+C3+D1+S2+S3"
                                            Else
                                                Me.Txt_condicions_solo_CTE.Text = "C3+D1+S2+S3"
                                            End If
                                        Case Tipos_de_datos.Enumerados.Tipo_de_dato_Intervencion_no_terreo.ION_II
                                            bAdv_muro_C3 = True
                                            bAdv_muro_D1 = True
                                            bAdv_muro_S2 = True
                                            bAdv_muro_S3 = True
                                            If e.bE_in_situ Then
                                                bAdv_muro_C2 = True
                                                Me.Txt_condicions_solo_CTE.Text = "C2+C3+D1+S2+S3"
                                            Else
                                                Me.Txt_condicions_solo_CTE.Text = "C3+D1+S2+S3"
                                            End If
                                        ' ION_III on TS_II replaces D1 with D2 and D3 and brings
                                        ' in I1 and P1.
                                        Case Tipos_de_datos.Enumerados.Tipo_de_dato_Intervencion_no_terreo.ION_III
                                            bAdv_muro_C3 = True
                                            bAdv_muro_I1 = True
                                            bAdv_muro_D2 = True
                                            bAdv_muro_D3 = True
                                            bAdv_muro_P1 = True
                                            bAdv_muro_S2 = True
                                            bAdv_muro_S3 = True
                                            ' Unlike ION_I and ION_II on this soil type, ION_III
                                            ' adds both C1 and C2 for in situ construction.
                                            If e.bE_in_situ Then
                                                bAdv_muro_C1 = True
                                                bAdv_muro_C2 = True
                                                Me.Txt_condicions_solo_CTE.Text = "C1+C2+C3+I1+D2+D3+P1+S2+S3"
                                            Else
                                                Me.Txt_condicions_solo_CTE.Text = "C3+I1+D2+D3+P1+S2+S3"
                                            End If
                                    End Select
                                Case Tipos_de_datos.Enumerados.Tipo_de_dato_Tipo_de_solo.TS_III
                                    Select Case e.eTipo_intervencion_no_terreo
                                        ' On TS_III with ION_I, no D code is required; D1 and D2
                                        ' only appear from ION_II on.
                                        Case Tipos_de_datos.Enumerados.Tipo_de_dato_Intervencion_no_terreo.ION_I
                                            bAdv_muro_C3 = True
                                            bAdv_muro_S2 = True
                                            bAdv_muro_S3 = True
                                            If e.bE_in_situ Then
                                                bAdv_muro_C2 = True
                                                Me.Txt_condicions_solo_CTE.Text = "C2+C3+S2+S3"
                                            Else
                                                Me.Txt_condicions_solo_CTE.Text = "C3+S2+S3"
                                            End If
                                        Case Tipos_de_datos.Enumerados.Tipo_de_dato_Intervencion_no_terreo.ION_II
                                            bAdv_muro_C3 = True
                                            bAdv_muro_D1 = True
                                            bAdv_muro_D2 = True
                                            bAdv_muro_S2 = True
                                            bAdv_muro_S3 = True
                                            If e.bE_in_situ Then
                                                bAdv_muro_C2 = True
                                                Me.Txt_condicions_solo_CTE.Text = "C2+C3+D1+D2+S2+S3"
                                            Else
                                                Me.Txt_condicions_solo_CTE.Text = "C3+D1+D2+S2+S3"
                                            End If
                                        Case Tipos_de_datos.Enumerados.Tipo_de_dato_Intervencion_no_terreo.ION_III
                                            ' ION_III on TS_III adds I1, D3, D4 and P1 to the
                                            ' ION_II list for this soil type.
                                            bAdv_muro_C3 = True
                                            bAdv_muro_I1 = True
                                            bAdv_muro_D1 = True
                                            bAdv_muro_D2 = True
                                            bAdv_muro_D3 = True
                                            bAdv_muro_D4 = True
                                            bAdv_muro_P1 = True
                                            bAdv_muro_S2 = True
                                            bAdv_muro_S3 = True
                                            If e.bE_in_situ Then
                                                bAdv_muro_C1 = True
                                                Me.Txt_condicions_solo_CTE.Text = "C1+C3+I1+D1+D2+D3+D4+P1+S2+S3"
                                            Else
                                                Me.Txt_condicions_solo_CTE.Text = "C3+I1+D1+D2+D3+D4+P1+S2+S3"
                                            End If
                                    End Select
                            End Select
                    End Select
                ' At grade 5, three leaves are not admitted. They are TM_I or TM_II with ION_III
                ' on TS_I or on TS_II, and TM_III with ION_III on TS_I.
                Case Tipos_de_datos.Enumerados.Tipo_de_dato_Grado_impermeabilidade.Grado_5
                    Select Case e.eTipo_de_muro
                        Case Tipos_de_datos.Enumerados.Tipo_de_dato_Tipo_muro.TM_I, Tipos_de_datos.Enumerados.Tipo_de_dato_Tipo_muro.TM_II
                            Select Case e.eTipo_de_solo
                                Case Tipos_de_datos.Enumerados.Tipo_de_dato_Tipo_de_solo.TS_I
                                    Select Case e.eTipo_intervencion_no_terreo
                                        Case Tipos_de_datos.Enumerados.Tipo_de_dato_Intervencion_no_terreo.ION_I
                                            bAdv_muro_I2 = True
                                            bAdv_muro_S1 = True
                                            bAdv_muro_S3 = True
                                            bAdv_muro_V1 = True
                                            bAdv_muro_D3 = True
                                            Me.Txt_condicions_solo_CTE.Text = "I2+S1+S3+V1+D3"
                                        ' At grade 5, TS_I already needs D3 with ION_I, and ION_II
                                        ' adds P1.
                                        Case Tipos_de_datos.Enumerados.Tipo_de_dato_Intervencion_no_terreo.ION_II
                                            ' At grade 5, ION_II on TS_I does not require D4,
                                            ' which grade 4 required for the same combination. It
                                            ' requires D3 and P1 instead.
                                            bAdv_muro_I2 = True
                                            bAdv_muro_P1 = True
                                            bAdv_muro_S1 = True
                                            bAdv_muro_S3 = True
                                            bAdv_muro_V1 = True
                                            bAdv_muro_D3 = True
                                            Me.Txt_condicions_solo_CTE.Text = "I2+P1+S1+S3+V1+D3"
                                        Case Tipos_de_datos.Enumerados.Tipo_de_dato_Intervencion_no_terreo.ION_III
                                            'non se admite
                                            Me.Txt_condicions_solo_CTE.Text = Idiomas.IdiomasUtilidades.cargar_mensaxe("DB_HS_solos_mensaxe_05", _idioma)
                                            bAdv_con_txt = False
                                    End Select
                                Case Tipos_de_datos.Enumerados.Tipo_de_dato_Tipo_de_solo.TS_II
                                    Select Case e.eTipo_intervencion_no_terreo
                                        Case Tipos_de_datos.Enumerados.Tipo_de_dato_Intervencion_no_terreo.ION_I
                                            ' For TM_I and TM_II, the grade 5 TS_II list for ION_I
                                            ' is identical to grade 4's, including the C2-only in
                                            ' situ addition.
                                            bAdv_muro_C3 = True
                                            bAdv_muro_I2 = True
                                            bAdv_muro_D1 = True
                                            bAdv_muro_D2 = True
                                            bAdv_muro_P2 = True
                                            bAdv_muro_S1 = True
                                            bAdv_muro_S2 = True
                                            bAdv_muro_S3 = True
                                            If e.bE_in_situ Then
                                                bAdv_muro_C2 = True
                                                Me.Txt_condicions_solo_CTE.Text = "C2+C3+I2+D1+D2+P2+S1+S2+S3"
                                            Else
                                                Me.Txt_condicions_solo_CTE.Text = "C3+I2+D1+D2+P2+S1+S2+S3"
                                            End If
                                        ' ION_II at grade 5 adds I1 and P1 to the ION_I list.
                                        Case Tipos_de_datos.Enumerados.Tipo_de_dato_Intervencion_no_terreo.ION_II
                                            bAdv_muro_C3 = True
                                            bAdv_muro_I1 = True
                                            bAdv_muro_I2 = True
                                            bAdv_muro_D1 = True
                                            bAdv_muro_D2 = True
                                            bAdv_muro_P1 = True
                                            bAdv_muro_P2 = True
                                            bAdv_muro_S1 = True
                                            bAdv_muro_S2 = True
                                            bAdv_muro_S3 = True
                                            ' With ION_II at grade 5, in situ construction still
                                            ' adds only C2. For these wall types, C1 is only added
                                            ' in the admitted ION_III leaf on TS_III.
                                            If e.bE_in_situ Then
                                                bAdv_muro_C2 = True
                                                Me.Txt_condicions_solo_CTE.Text = "C2+C3+I1+I2+D1+D2+P1+P2+S1+S2+S3"
                                            Else
                                                Me.Txt_condicions_solo_CTE.Text = "C3+I1+I2+D1+D2+P1+P2+S1+S2+S3"
                                            End If
                                        Case Tipos_de_datos.Enumerados.Tipo_de_dato_Intervencion_no_terreo.ION_III
                                            'non se admite
                                            Me.Txt_condicions_solo_CTE.Text = Idiomas.IdiomasUtilidades.cargar_mensaxe("DB_HS_solos_mensaxe_05", _idioma)
                                            ' This combination is not admitted here, yet the same
                                            ' wall type on TS_III with ION_III is admitted with
                                            ' the full list.
                                            bAdv_con_txt = False
                                    End Select
                                ' For ION_I and ION_II, TS_III gives the same lists as TS_II at
                                ' this grade.
                                Case Tipos_de_datos.Enumerados.Tipo_de_dato_Tipo_de_solo.TS_III
                                    Select Case e.eTipo_intervencion_no_terreo
                                        Case Tipos_de_datos.Enumerados.Tipo_de_dato_Intervencion_no_terreo.ION_I
                                            bAdv_muro_C3 = True
                                            bAdv_muro_I2 = True
                                            bAdv_muro_D1 = True
                                            bAdv_muro_D2 = True
                                            bAdv_muro_P2 = True
                                            bAdv_muro_S1 = True
                                            bAdv_muro_S2 = True
                                            bAdv_muro_S3 = True
                                            If e.bE_in_situ Then
                                                bAdv_muro_C2 = True
                                                Me.Txt_condicions_solo_CTE.Text = "C2+C3+I2+D1+D2+P2+S1+S2+S3"
                                            Else
                                                Me.Txt_condicions_solo_CTE.Text = "C3+I2+D1+D2+P2+S1+S2+S3"
                                            End If
                                        Case Tipos_de_datos.Enumerados.Tipo_de_dato_Intervencion_no_terreo.ION_II
                                            bAdv_muro_C3 = True
                                            bAdv_muro_I1 = True
                                            bAdv_muro_I2 = True
                                            bAdv_muro_D1 = True
                                            bAdv_muro_D2 = True
                                            bAdv_muro_P1 = True
                                            bAdv_muro_P2 = True
                                            bAdv_muro_S1 = True
                                            bAdv_muro_S2 = True
                                            bAdv_muro_S3 = True
                                            If e.bE_in_situ Then
                                                bAdv_muro_C2 = True
                                                Me.Txt_condicions_solo_CTE.Text = "C2+C3+I1+I2+D1+D2+P1+P2+S1+S2+S3"
                                            Else
                                                Me.Txt_condicions_solo_CTE.Text = "C3+I1+I2+D1+D2+P1+P2+S1+S2+S3"
                                            End If
                                        ' For TM_I and TM_II, this is the only admitted ION_III
                                        ' leaf at grade 5, and it requires every code except V1.
                                        Case Tipos_de_datos.Enumerados.Tipo_de_dato_Intervencion_no_terreo.ION_III
                                            bAdv_muro_C3 = True
                                            bAdv_muro_I1 = True
                                            bAdv_muro_I2 = True
                                            bAdv_muro_D1 = True
                                            bAdv_muro_D2 = True
                                            bAdv_muro_D3 = True
                                            bAdv_muro_D4 = True
                                            bAdv_muro_P1 = True
                                            bAdv_muro_P2 = True
                                            bAdv_muro_S1 = True
                                            bAdv_muro_S2 = True
                                            bAdv_muro_S3 = True
                                            If e.bE_in_situ Then
                                                bAdv_muro_C1 = True
                                                bAdv_muro_C2 = True
                                                Me.Txt_condicions_solo_CTE.Text = "C1+C2+C3+I1+I2+D1+D2+D3+D4+P1+P2+S1+S2+S3"
                                            Else
                                                Me.Txt_condicions_solo_CTE.Text = "C3+I1+I2+D1+D2+D3+D4+P1+P2+S1+S2+S3"
                                            End If
                                    End Select
                            End Select
                        ' At grade 5, TM_III on TS_I with ION_III is not admitted, whereas grade 4
                        ' admitted the same combination with D3, D4, S3 and V1.
                        Case Tipos_de_datos.Enumerados.Tipo_de_dato_Tipo_muro.TM_III
                            Select Case e.eTipo_de_solo
                                Case Tipos_de_datos.Enumerados.Tipo_de_dato_Tipo_de_solo.TS_I
                                    Select Case e.eTipo_intervencion_no_terreo
                                        Case Tipos_de_datos.Enumerados.Tipo_de_dato_Intervencion_no_terreo.ION_I
                                            bAdv_muro_S3 = True
                                            bAdv_muro_V1 = True
                                            Me.Txt_condicions_solo_CTE.Text = "S3+V1"
                                        ' D3 and D4 are both required with ION_II, and ION_III is
                                        ' not admitted at all on this soil type.
                                        Case Tipos_de_datos.Enumerados.Tipo_de_dato_Intervencion_no_terreo.ION_II
                                            bAdv_muro_D3 = True
                                            bAdv_muro_D4 = True
                                            bAdv_muro_S3 = True
                                            bAdv_muro_V1 = True
                                            Me.Txt_condicions_solo_CTE.Text = "D3+D4+S3+V1"
                                        Case Tipos_de_datos.Enumerados.Tipo_de_dato_Intervencion_no_terreo.ION_III
                                            'non se admite
                                            Me.Txt_condicions_solo_CTE.Text = Idiomas.IdiomasUtilidades.cargar_mensaxe("DB_HS_solos_mensaxe_05", _idioma)
                                            bAdv_con_txt = False
                                    End Select
                                Case Tipos_de_datos.Enumerados.Tipo_de_dato_Tipo_de_solo.TS_II
                                    Select Case e.eTipo_intervencion_no_terreo
                                        Case Tipos_de_datos.Enumerados.Tipo_de_dato_Intervencion_no_terreo.ION_I
                                            ' Compared with grade 4, TM_III on TS_II again
                                            ' requires P2. ION_I and ION_II both ask for C3, D1,
                                            ' P2, S2 and S3, plus C2 for in situ construction.
                                            bAdv_muro_C3 = True
                                            bAdv_muro_D1 = True
                                            bAdv_muro_P2 = True
                                            bAdv_muro_S2 = True
                                            bAdv_muro_S3 = True
                                            If e.bE_in_situ Then
                                                bAdv_muro_C2 = True
                                                Me.Txt_condicions_solo_CTE.Text = "C2+C3+D1+P2+S2+S3"
                                            Else
                                                Me.Txt_condicions_solo_CTE.Text = "C3+D1+P2+S2+S3"
                                            End If
                                        Case Tipos_de_datos.Enumerados.Tipo_de_dato_Intervencion_no_terreo.ION_II
                                            bAdv_muro_C3 = True
                                            bAdv_muro_D1 = True
                                            bAdv_muro_P2 = True
                                            bAdv_muro_S2 = True
                                            bAdv_muro_S3 = True
                                            If e.bE_in_situ Then
                                                bAdv_muro_C2 = True
                                                Me.Txt_condicions_solo_CTE.Text = "C2+C3+D1+P2+S2+S3"
                                            Else
                                                Me.Txt_condicions_solo_CTE.Text = "C3+D1+P2+S2+S3"
                                            End If
                                        ' For TM_III at grade 5, ION_III gives the same list on
                                        ' TS_II and on TS_III.
                                        Case Tipos_de_datos.Enumerados.Tipo_de_dato_Intervencion_no_terreo.ION_III
                                            bAdv_muro_C3 = True
                                            bAdv_muro_I1 = True
                                            bAdv_muro_D1 = True
                                            bAdv_muro_D2 = True
                                            bAdv_muro_D3 = True
                                            bAdv_muro_D4 = True
                                            bAdv_muro_P1 = True
                                            bAdv_muro_P2 = True
                                            bAdv_muro_S2 = True
                                            bAdv_muro_S3 = True
                                            ' At grade 5, the ION_III leaves are the only TM_III
                                            ' leaves whose in situ branch adds C1. The ION_I and
                                            ' ION_II leaves add C2 alone.
                                            If e.bE_in_situ Then
                                                bAdv_muro_C1 = True
                                                bAdv_muro_C2 = True
                                                Me.Txt_condicions_solo_CTE.Text = "C1+C2+C3+I1+D1+D2+D3+D4+P1+P2+S2+S3"
                                            Else
                                                Me.Txt_condicions_solo_CTE.Text = "C3+I1+D1+D2+D3+D4+P1+P2+S2+S3"
                                            End If
                                    End Select
                                Case Tipos_de_datos.Enumerados.Tipo_de_dato_Tipo_de_solo.TS_III
                                    Select Case e.eTipo_intervencion_no_terreo
                                        ' On TS_III with ION_I, no D code is required; ION_II adds
                                        ' D1 and D2.
                                        Case Tipos_de_datos.Enumerados.Tipo_de_dato_Intervencion_no_terreo.ION_I
                                            bAdv_muro_C3 = True
                                            bAdv_muro_P2 = True
                                            bAdv_muro_S2 = True
                                            bAdv_muro_S3 = True
                                            If e.bE_in_situ Then
                                                bAdv_muro_C2 = True
                                                Me.Txt_condicions_solo_CTE.Text = "C2+C3+P2+S2+S3"
                                            Else
                                                Me.Txt_condicions_solo_CTE.Text = "C3+P2+S2+S3"
                                            End If
                                        Case Tipos_de_datos.Enumerados.Tipo_de_dato_Intervencion_no_terreo.ION_II
                                            bAdv_muro_C3 = True
                                            bAdv_muro_D1 = True
                                            bAdv_muro_P2 = True
                                            bAdv_muro_D2 = True
                                            bAdv_muro_S2 = True
                                            bAdv_muro_S3 = True
                                            If e.bE_in_situ Then
                                                bAdv_muro_C2 = True
                                                Me.Txt_condicions_solo_CTE.Text = "C2+C3+D1+D2+P2+S2+S3"
                                            Else
                                                Me.Txt_condicions_solo_CTE.Text = "C3+D1+D2+P2+S2+S3"
                                            End If
                                        Case Tipos_de_datos.Enumerados.Tipo_de_dato_Intervencion_no_terreo.ION_III
                                            bAdv_muro_C3 = True
                                            bAdv_muro_I1 = True
                                            bAdv_muro_D1 = True
                                            bAdv_muro_D2 = True
                                            bAdv_muro_D3 = True
                                            bAdv_muro_D4 = True
                                            bAdv_muro_P1 = True
                                            bAdv_muro_P2 = True
                                            bAdv_muro_S2 = True
                                            bAdv_muro_S3 = True
                                            If e.bE_in_situ Then
                                                bAdv_muro_C1 = True
                                                bAdv_muro_C2 = True
                                                Me.Txt_condicions_solo_CTE.Text = "C1+C2+C3+I1+D1+D2+D3+D4+P1+P2+S2+S3"
                                            Else
                                                Me.Txt_condicions_solo_CTE.Text = "C3+I1+D1+D2+D3+D4+P1+P2+S2+S3"
                                            End If
                                    End Select
                            End Select
                    End Select
            End Select

            'Comprobación dos condicionantes marcados
            If (bAdv_muro_C1 And Not Ckb_C1.Checked) Or (bAdv_muro_C2 And Not Ckb_C2.Checked) Or (bAdv_muro_C3 And Not Ckb_C3.Checked) Then
                ' A group warns when at least one of its required codes is unticked. A ticked box
                ' for a code the table does not require never causes a warning. Every group uses
                ' message DB_HS_solos_advertencia_02, and the missing codes are appended to it
                ' further down.
                Me.Control_advertencia_C.Visible = True
                ' This is assigned with =, which replaces the empty text set at the top. The
                ' missing C codes are then appended to this base message further down.
                Me.Control_advertencia_C.mensaxe = Idiomas.IdiomasUtilidades.cargar_mensaxe("DB_HS_solos_advertencia_02", _idioma)
                ' Any of the group warnings sets this single flag. It is only read when composing
                ' the summary message below.
                bAdv_muro_condicionantes = True
            End If
            ' Trace: if D1 and D2 are required and only Ckb_D1 is ticked, the D2 term is True, so
            ' the D warning appears and later lists " D2 ".
            If (bAdv_muro_D1 And Not Ckb_D1.Checked) Or (bAdv_muro_D2 And Not Ckb_D2.Checked) Or (bAdv_muro_D3 And Not Ckb_D3.Checked) Or (bAdv_muro_D4 And Not Ckb_D4.Checked) Then
                Me.Control_advertencia_D.Visible = True
                Me.Control_advertencia_D.mensaxe = Idiomas.IdiomasUtilidades.cargar_mensaxe("DB_HS_solos_advertencia_02", _idioma)
                bAdv_muro_condicionantes = True
            End If
            ' Below grade 4 only I2 can be required, so there only Ckb_I2 can change the outcome
            ' of this test.
            If (bAdv_muro_I1 And Not Ckb_I1.Checked) Or (bAdv_muro_I2 And Not Ckb_I2.Checked) Then
                Me.Control_advertencia_I.Visible = True
                Me.Control_advertencia_I.mensaxe = Idiomas.IdiomasUtilidades.cargar_mensaxe("DB_HS_solos_advertencia_02", _idioma)
                bAdv_muro_condicionantes = True
            End If
            ' V1 is the only code in its group, so this warning lists at most that one code.
            If (bAdv_muro_V1 And Not Ckb_V1.Checked) Then
                Me.Control_advertencia_V.Visible = True
                Me.Control_advertencia_V.mensaxe = Idiomas.IdiomasUtilidades.cargar_mensaxe("DB_HS_solos_advertencia_02", _idioma)
                bAdv_muro_condicionantes = True
            End If
            ' S3 is in every admitted list from grade 3 up. In all those leaves, an unticked
            ' Ckb_S3 alone raises this warning.
            If (bAdv_muro_S1 And Not Ckb_S1.Checked) Or (bAdv_muro_S2 And Not Ckb_S2.Checked) Or (bAdv_muro_S3 And Not Ckb_S3.Checked) Then
                Me.Control_advertencia_S.Visible = True
                Me.Control_advertencia_S.mensaxe = Idiomas.IdiomasUtilidades.cargar_mensaxe("DB_HS_solos_advertencia_02", _idioma)
                bAdv_muro_condicionantes = True
            End If
            ' Trace: at grade 5, TM_III on TS_II with ION_III requires P1 and P2. Ticking only
            ' Ckb_P2 leaves the P1 term True, so the P warning appears and later lists " P1 ".
            If (bAdv_muro_P1 And Not Ckb_P1.Checked) Or (bAdv_muro_P2 And Not Ckb_P2.Checked) Then
                Me.Control_advertencia_P.Visible = True
                Me.Control_advertencia_P.mensaxe = Idiomas.IdiomasUtilidades.cargar_mensaxe("DB_HS_solos_advertencia_02", _idioma)
                bAdv_muro_condicionantes = True
            End If
            ' These appends must stay after the group checks above. Those checks assign mensaxe
            ' with =, so anything appended before them would be overwritten. Each condition
            ' repeats its group's test for a single code, so a code is only appended to a warning
            ' that was just made visible. For example, if C2 and C3 are required and only C3 is
            ' ticked, the C warning reads message 02 followed by " C2 ". If both are unticked, it
            ' gets " C2  C3 ", with two spaces between the codes.
            If bAdv_muro_C1 And Not Ckb_C1.Checked Then
                Me.Control_advertencia_C.mensaxe &= " C1 "
            End If
            If bAdv_muro_C2 And Not Ckb_C2.Checked Then
                Me.Control_advertencia_C.mensaxe &= " C2 "
            End If
            If bAdv_muro_C3 And Not Ckb_C3.Checked Then
                Me.Control_advertencia_C.mensaxe &= " C3 "
            End If
            ' D codes are appended in the fixed order D1 to D4. The warning therefore lists them
            ' in that order, whatever order they have in Txt_condicions_solo_CTE.
            If bAdv_muro_D1 And Not Ckb_D1.Checked Then
                Me.Control_advertencia_D.mensaxe &= " D1 "
            End If
            If bAdv_muro_D2 And Not Ckb_D2.Checked Then
                Me.Control_advertencia_D.mensaxe &= " D2 "
            End If
            If bAdv_muro_D3 And Not Ckb_D3.Checked Then
                Me.Control_advertencia_D.mensaxe &= " D3 "
            End If
            If bAdv_muro_D4 And Not Ckb_D4.Checked Then
                Me.Control_advertencia_D.mensaxe &= " D4 "
            End If
            If bAdv_muro_I1 And Not Ckb_I1.Checked Then
                Me.Control_advertencia_I.mensaxe &= " I1 "
            End If
            If bAdv_muro_I2 And Not Ckb_I2.Checked Then
                Me.Control_advertencia_I.mensaxe &= " I2 "
            End If
            If bAdv_muro_V1 And Not Ckb_V1.Checked Then
                Me.Control_advertencia_V.mensaxe &= " V1 "
            End If
            If bAdv_muro_S1 And Not Ckb_S1.Checked Then
                Me.Control_advertencia_S.mensaxe &= " S1 "
            End If
            If bAdv_muro_S2 And Not Ckb_S2.Checked Then
                Me.Control_advertencia_S.mensaxe &= " S2 "
            End If
            If bAdv_muro_S3 And Not Ckb_S3.Checked Then
                Me.Control_advertencia_S.mensaxe &= " S3 "
            End If
            If bAdv_muro_P1 And Not Ckb_P1.Checked Then
                Me.Control_advertencia_P.mensaxe &= " P1 "
            End If
            If bAdv_muro_P2 And Not Ckb_P2.Checked Then
                Me.Control_advertencia_P.mensaxe &= " P2 "
            End If
            ' The summary warning has three independent causes: the wall's grade is below the
            ' required grade, a required measure is unticked, or the combination is not admitted.
            ' A not-admitted leaf sets no measure flag, so bAdv_muro_condicionantes and Not
            ' bAdv_con_txt are never both true. At most one of message 04 or the condition text is
            ' added after message 03.
            If bAdvGraoSoloDoMuro Or bAdv_muro_condicionantes Or Not bAdv_con_txt Then
                ' Any one of the three causes is enough to flag the entry. The branches below only
                ' decide the text of the summary.
                _controis_nomes(pos).Mostrar_advertencia = True
                If bAdvGraoSoloDoMuro Then
                    ' With a grade warning, the summary starts with message 03 and each further
                    ' cause goes on its own line. For example, when boxes are also unticked it
                    ' reads message 03, a new line, then message 04.
                    _controis_nomes(pos).Mensaxe_de_advertencia = Idiomas.IdiomasUtilidades.cargar_mensaxe("DB_HS_solos_advertencia_03", _idioma)
                    If bAdv_muro_condicionantes Then
                        ' Message 04 does not name the missing codes. The codes appear only in the
                        ' group warnings built above.
                        _controis_nomes(pos).Mensaxe_de_advertencia &= System.Environment.NewLine & Idiomas.IdiomasUtilidades.cargar_mensaxe("DB_HS_solos_advertencia_04", _idioma)
                    End If
                    If Not bAdv_con_txt Then
                        ' In the not-admitted leaves the text box holds message 05 at this point,
                        ' so that is the message appended here and shown in
                        ' Control_advertencia_condicions.
                        _controis_nomes(pos).Mensaxe_de_advertencia &= System.Environment.NewLine & Me.Txt_condicions_solo_CTE.Text
                        ' Control_advertencia_condicions is only ever shown for a not-admitted
                        ' combination, in both layouts of the summary.
                        Me.Control_advertencia_condicions.Visible = True
                        Me.Control_advertencia_condicions.mensaxe = Me.Txt_condicions_solo_CTE.Text
                    End If
                Else
                    ' Mensaxe_de_advertencia was cleared at the top, so &= here yields message 04
                    ' on its own, with no leading line break.
                    If bAdv_muro_condicionantes Then
                        _controis_nomes(pos).Mensaxe_de_advertencia &= Idiomas.IdiomasUtilidades.cargar_mensaxe("DB_HS_solos_advertencia_04", _idioma)
                    Else
                        ' This arm is reached only when the not-admitted flag is the sole cause,
                        ' because both the grade flag and the measure flag are False here. The
                        ' text box then holds message 05, which becomes the whole summary.
                        _controis_nomes(pos).Mensaxe_de_advertencia &= Me.Txt_condicions_solo_CTE.Text
                        Me.Control_advertencia_condicions.Visible = True
                        Me.Control_advertencia_condicions.mensaxe = Me.Txt_condicions_solo_CTE.Text
                    End If
                End If
            Else
                ' With no cause, Mensaxe_de_advertencia keeps the empty text it was given at the
                ' top of this branch, so no text from an earlier check stays on the entry.
                _controis_nomes(pos).Mostrar_advertencia = False
            End If
        End If
    End Sub
#End Region
End Class
