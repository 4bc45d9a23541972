Imports Tipos_de_datos.Estructuras
Imports Tipos_de_datos.Enumerados

Partial Public Class Control_muros
    Inherits System.Windows.Forms.UserControl

#Region "Declaracion de variables"

#End Region


#Region "Metodos xenerais do control de muros"

    ''' <summary>
    ''' Does nothing at all when pos is -1 or lower, so a call without a selected entry leaves the
    ''' previous warnings and text untouched. Otherwise pos indexes _controis_nomes and must point
    ''' at the entry that e describes, since the result is written there.
    ''' </summary>
    Private Sub Cargar_o_mensaxe_da_advertencia(ByVal e As Item_muro, ByVal pos As Integer)

        ' Holds the number parsed from e.sGrado_impermeabilidade_CTE; it stays 0 when that text
        ' cannot be parsed.
        Dim Grao_de_impermeabilida_introducido As Integer
        ' homologado_I2_director and chequeo_V1_homololagacion are declared before the pos check
        ' but are only read inside it, where both are set back to False before any branch runs.
        Dim homologado_I2_director As Boolean

        Dim chequeo_V1_homololagacion As Boolean

        Grao_de_impermeabilida_introducido = 0
        ' Advertecia_impermeabilidade records a grade mismatch;
        ' Advertencia_grao_de_impermeabilidade_por_defecto records that at least one required
        ' condition is not checked. Both decide the row warning at the end.
        Dim Advertecia_impermeabilidade As Boolean = False
        Dim Advertencia_grao_de_impermeabilidade_por_defecto As Boolean = False

        If (pos > -1) Then

            ' Every warning control is emptied and hidden first because the message lines further
            ' down append with &=; without this reset, codes from the previous item would pile up
            ' in the text.
            Control_advertencia_C.mensaxe = "" : Control_advertencia_C.Visible = False
            Control_advertencia_D.mensaxe = "" : Control_advertencia_D.Visible = False
            Control_advertencia_condicions.Visible = False
            Control_advertencia_grao_impermeabilidade.mensaxe = "" : Control_advertencia_grao_impermeabilidade.Visible = False
            Control_advertencia_I.mensaxe = "" : Control_advertencia_I.Visible = False
            Control_advertencia_V.mensaxe = "" : Control_advertencia_V.Visible = False

            ' One flag per condition code. Each combination below raises only the ones it needs,
            ' so a code that is not raised is never compared with its checkbox.
            Dim homologado_C1 As Boolean = False
            Dim homologado_C2 As Boolean = False
            Dim homologado_C3 As Boolean = False
            Dim homologado_D1 As Boolean = False
            Dim homologado_D2 As Boolean = False
            Dim homologado_D3 As Boolean = False
            Dim homologado_D4 As Boolean = False
            Dim homologado_D5 As Boolean = False
            Dim homologado_I1_director As Boolean = False
            homologado_I2_director = False
            Dim homologado_I3 As Boolean = False
            chequeo_V1_homololagacion = False

            ' Stays True while the combination is allowed. Branches that reject the combination
            ' set it to False and put a loaded message, not a code list, into
            ' Txt_condicions_muro_CTE.
            Dim rallar_no_muro_If_CTE As Boolean = True
            ' The row message is cleared here because some of the branches at the end append to it
            ' with &= instead of assigning.
            _controis_nomes(pos).Mensaxe_de_advertencia = ""
            _controis_nomes(pos).Mostrar_advertencia = False


            'Check grao de impermeabilidade
            Try
                'Conversión a cadea a número para que dea menor que 1 anteriormente. O sistema permite gardar signos < en número e letras
                Grao_de_impermeabilida_introducido = Integer.Parse(e.sGrado_impermeabilidade_CTE)

            Catch ex As Exception
                'Exception por se o perfil non ten grado de impermeabilidade ou e texto
                Grao_de_impermeabilida_introducido = 0
            End Try

            ' Warns when the parsed number is greater than the enum value of
            ' e.eGrado_impermeabilidade_muro plus one. Example: with an enum value of 2 the limit
            ' is 3, so a stored "4" warns and "3" does not. Integer.Parse throws on empty, null or
            ' non-numeric text such as one containing "<". The Catch then leaves 0, which stays
            ' within the limit whenever the enum value is -1 or more.
            If ((e.eGrado_impermeabilidade_muro) + 1) < Grao_de_impermeabilida_introducido Then

                ' The message text is looked up by key in the language held in _idioma; the same
                ' lookup supplies every text shown by this method.
                Control_advertencia_grao_impermeabilidade.mensaxe = Idiomas.IdiomasUtilidades.cargar_mensaxe("DB_HS_muros_advertencia_01", _idioma)
                Control_advertencia_grao_impermeabilidade.Visible = True
                Advertecia_impermeabilidade = True
            Else
                Control_advertencia_grao_impermeabilidade.Visible = False
            End If    'Check grao de impermeabilidade

            'Compobación da Homologacion do perfil introducido no muro a partir do index do enum de Tipo_de_dato_Grado_impermeabilidade en Enumeracions.vb
            Select Case e.eGrado_impermeabilidade_muro

                ' The outer choice is the grade, then the wall type, then the waterproofing type.
                ' A combination not matched here raises no flag and leaves Txt_condicions_muro_CTE
                ' with whatever it held before. That stale text never reaches the row message,
                ' because rallar_no_muro_If_CTE is only cleared in branches that also rewrite the
                ' text box.
                Case Tipo_de_dato_Grado_impermeabilidade.Grado1

                    Select Case e.eTipo_de_muro  'tipus de mur

                        Case Tipo_de_dato_Tipo_muro.Flexorresistente
                            Select Case e.eTipo_impermeabilizacion_muro   'impermeabilización no muro

                                Case Tipo_de_dato_Impermeabilizacion.Tipo_I2
                                    ' Under Grado1 the I2 flag is raised together with D1 and D5.
                                    ' Every higher grade raises I1 instead, with D3 in place of
                                    ' D5.
                                    homologado_I2_director = True
                                    homologado_D1 = True
                                    homologado_D5 = True

                                    Txt_condicions_muro_CTE.Text = "I2+D1+D5"


                                ' Same as the plain I2 case except that e.bE_de_fabrica adds I3;
                                ' with that flag False the code list is identical to the I2 one.
                                Case Tipo_de_dato_Impermeabilizacion.Tipo_I2_mas_I3

                                    homologado_I2_director = True
                                    homologado_D1 = True
                                    homologado_D5 = True
                                    ' A factory-made item gives "I2+I3+D1+D5", so the I3 checkbox
                                    ' is then required as well.
                                    If (e.bE_de_fabrica) Then
                                        homologado_I3 = True
                                        Txt_condicions_muro_CTE.Text = "I2+I3+D1+D5"
                                    Else
                                        Txt_condicions_muro_CTE.Text = "I2+D1+D5"
                                    End If


                                Case Tipo_de_dato_Impermeabilizacion.Tipo_V1
                                    chequeo_V1_homololagacion = True
                                    Txt_condicions_muro_CTE.Text = "V1"

                            End Select

                        Case Tipo_de_dato_Tipo_muro.Rigido
                            Select Case e.eTipo_impermeabilizacion_muro

                                Case Tipo_de_dato_Impermeabilizacion.Tipo_I2
                                    homologado_I2_director = True
                                    homologado_D1 = True
                                    homologado_D5 = True
                                    ' For Rigido walls the in-situ flag adds C1 ahead of the rest,
                                    ' giving "C1+I2+D1+D5".
                                    If (e.bE_in_situ) Then
                                        homologado_C1 = True
                                        Txt_condicions_muro_CTE.Text = "C1+I2+D1+D5"
                                    Else
                                        Txt_condicions_muro_CTE.Text = "I2+D1+D5"
                                    End If


                                Case Tipo_de_dato_Impermeabilizacion.Tipo_I2_mas_I3
                                    homologado_I2_director = True
                                    homologado_D1 = True
                                    homologado_D5 = True
                                    If (e.bE_de_fabrica) Then
                                        homologado_I3 = True
                                        Txt_condicions_muro_CTE.Text = "I2+I3+D1+D5"
                                    Else
                                        Txt_condicions_muro_CTE.Text = "I2+D1+D5"
                                    End If

                                Case Tipo_de_dato_Impermeabilizacion.Tipo_V1
                                    chequeo_V1_homololagacion = True
                                    Txt_condicions_muro_CTE.Text = "V1"
                            End Select

                        Case Tipo_de_dato_Tipo_muro.Flexorresistente_con_camara_ventilada
                            Select Case e.eTipo_impermeabilizacion_muro

                                Case Tipo_de_dato_Impermeabilizacion.Tipo_I2
                                    homologado_I2_director = True
                                    homologado_D1 = True
                                    homologado_D5 = True

                                    ' On the Flexorresistente_con_camara_ventilada wall type the
                                    ' in-situ flag adds C2 rather than C1.
                                    If (e.bE_in_situ) Then
                                        homologado_C2 = True
                                        Txt_condicions_muro_CTE.Text = "C2+I2+D1+D5"
                                    Else
                                        Txt_condicions_muro_CTE.Text = "I2+D1+D5"
                                    End If


                                Case Tipo_de_dato_Impermeabilizacion.Tipo_I2_mas_I3
                                    homologado_I2_director = True
                                    homologado_D1 = True
                                    homologado_D5 = True

                                    ' Unlike the other wall types, this I2_mas_I3 case is decided
                                    ' by the in-situ flag and adds C2; I3 is not raised.
                                    If (e.bE_in_situ) Then
                                        homologado_C2 = True
                                        Txt_condicions_muro_CTE.Text = "C2+I2+D1+D5"
                                    Else
                                        Txt_condicions_muro_CTE.Text = "I2+D1+D5"
                                    End If

                                ' No flag is raised and rallar_no_muro_If_CTE stays True, so this
                                ' loaded text appears only in Txt_condicions_muro_CTE and is not
                                ' copied into the row message.
                                Case Tipo_de_dato_Impermeabilizacion.Tipo_V1
                                    Txt_condicions_muro_CTE.Text = Idiomas.IdiomasUtilidades.cargar_mensaxe("DB_HS_muros_mensaxe_04", _idioma)

                            End Select

                    End Select


                Case Tipo_de_dato_Grado_impermeabilidade.Grado2

                    Select Case e.eTipo_de_muro
                        Case Tipo_de_dato_Tipo_muro.Flexorresistente
                            Select Case e.eTipo_impermeabilizacion_muro
                                Case Tipo_de_dato_Impermeabilizacion.Tipo_I2

                                    ' More than three means four or more. With _numero_sotos = 4
                                    ' the combination is rejected, the text box gets message 01
                                    ' and no flag is raised; with 3 the I1+D1+D3 list applies.
                                    If (_numero_sotos > 3) Then
                                        Txt_condicions_muro_CTE.Text = Idiomas.IdiomasUtilidades.cargar_mensaxe("DB_HS_muros_mensaxe_01", _idioma)

                                        rallar_no_muro_If_CTE = False
                                    Else
                                        homologado_I1_director = True
                                        homologado_D1 = True
                                        homologado_D3 = True

                                        If (e.bE_de_fabrica) Then
                                            homologado_C3 = True  'XESTION DE CAMARA DE AIRE
                                            Txt_condicions_muro_CTE.Text = "C3+I1+D1+D3"
                                        Else
                                            Txt_condicions_muro_CTE.Text = "I1+D1+D3"
                                        End If
                                    End If

                                Case Tipo_de_dato_Impermeabilizacion.Tipo_I2_mas_I3
                                    homologado_I1_director = True
                                    homologado_D1 = True
                                    homologado_D3 = True

                                    If (e.bE_de_fabrica) Then
                                        homologado_I3 = True
                                        Txt_condicions_muro_CTE.Text = "I1+I3+D1+D3"
                                    Else
                                        Txt_condicions_muro_CTE.Text = "I1+D1+D3"
                                    End If

                                ' From Grado2 upward V1 also needs D4, giving "D4+V1".
                                Case Tipo_de_dato_Impermeabilizacion.Tipo_V1
                                    homologado_D4 = True
                                    chequeo_V1_homololagacion = True
                                    Txt_condicions_muro_CTE.Text = "D4+V1"
                            End Select

                        Case Tipo_de_dato_Tipo_muro.Rigido
                            Select Case e.eTipo_impermeabilizacion_muro

                                Case Tipo_de_dato_Impermeabilizacion.Tipo_I2
                                    homologado_I1_director = True
                                    homologado_D1 = True
                                    homologado_D3 = True

                                    ' Both flags together are tested first; if the single-flag
                                    ' ElseIf tests came first, an item with both set would get
                                    ' only one of C1 or C3. Example: in situ and factory made
                                    ' gives "C1+C3+I1+D1+D3", factory made only gives
                                    ' "C3+I1+D1+D3".
                                    If (e.bE_in_situ And e.bE_de_fabrica) Then
                                        homologado_C1 = True
                                        homologado_C3 = True
                                        Txt_condicions_muro_CTE.Text = "C1+C3+I1+D1+D3"
                                    ElseIf (e.bE_de_fabrica) Then
                                        homologado_C3 = True
                                        Txt_condicions_muro_CTE.Text = "C3+I1+D1+D3"
                                    ElseIf (e.bE_in_situ) Then
                                        homologado_C1 = True
                                        Txt_condicions_muro_CTE.Text = "C1+I1+D1+D3"
                                    Else
                                        ' With neither flag set, only I1, D1 and D3 are required.
                                        Txt_condicions_muro_CTE.Text = "I1+D1+D3"
                                    End If

                                Case Tipo_de_dato_Impermeabilizacion.Tipo_I2_mas_I3
                                    homologado_I1_director = True
                                    homologado_D1 = True
                                    homologado_D3 = True

                                    If (e.bE_de_fabrica) Then
                                        homologado_I3 = True
                                        Txt_condicions_muro_CTE.Text = "I1+I3+D1+D3"
                                    Else
                                        Txt_condicions_muro_CTE.Text = "I1+D1+D3"
                                    End If

                                Case Tipo_de_dato_Impermeabilizacion.Tipo_V1
                                    chequeo_V1_homololagacion = True
                                    homologado_D4 = True
                                    Txt_condicions_muro_CTE.Text = "D4+V1"
                            End Select

                        Case Tipo_de_dato_Tipo_muro.Flexorresistente_con_camara_ventilada
                            Select Case e.eTipo_impermeabilizacion_muro

                                ' Flexorresistente_con_camara_ventilada walls at grades 2 to 5
                                ' raise no D flag. Plain I2 needs I1, plus C1 and C2 when made in
                                ' situ.
                                Case Tipo_de_dato_Impermeabilizacion.Tipo_I2
                                    homologado_I1_director = True

                                    If (e.bE_in_situ) Then
                                        homologado_C1 = True
                                        homologado_C2 = True
                                        Txt_condicions_muro_CTE.Text = "C1+C2+I1"
                                    Else
                                        Txt_condicions_muro_CTE.Text = "I1"
                                    End If

                                ' The I2_mas_I3 variant adds only C2 when in situ, so the result
                                ' is "C2+I1" or "I1".
                                Case Tipo_de_dato_Impermeabilizacion.Tipo_I2_mas_I3
                                    homologado_I1_director = True

                                    If (e.bE_in_situ) Then
                                        homologado_C2 = True
                                        Txt_condicions_muro_CTE.Text = "C2+I1"
                                    Else
                                        Txt_condicions_muro_CTE.Text = "I1"
                                    End If

                                Case Tipo_de_dato_Impermeabilizacion.Tipo_V1
                                    homologado_D4 = True
                                    chequeo_V1_homololagacion = True
                                    Txt_condicions_muro_CTE.Text = "D4+V1"

                            End Select

                    End Select


                ' Grado3 repeats the Grado2 table except that Rigido walls with plain I2 also get
                ' a _numero_sotos limit.
                Case Tipo_de_dato_Grado_impermeabilidade.Grado3


                    Select Case e.eTipo_de_muro
                        Case Tipo_de_dato_Tipo_muro.Flexorresistente
                            Select Case e.eTipo_impermeabilizacion_muro
                                Case Tipo_de_dato_Impermeabilizacion.Tipo_I2

                                    ' Same four-or-more limit as under Grado2, with message 01.
                                    If (_numero_sotos > 3) Then
                                        Txt_condicions_muro_CTE.Text = Idiomas.IdiomasUtilidades.cargar_mensaxe("DB_HS_muros_mensaxe_01", _idioma)

                                        ' A rejection leaves every flag False, so only the
                                        ' rejection text can reach the row message.
                                        rallar_no_muro_If_CTE = False
                                    Else
                                        homologado_I1_director = True
                                        homologado_D1 = True
                                        homologado_D3 = True

                                        If (e.bE_de_fabrica) Then
                                            homologado_C3 = True  'XESTION DE CAMARA DE AIRE
                                            Txt_condicions_muro_CTE.Text = "C3+I1+D1+D3"
                                        Else
                                            Txt_condicions_muro_CTE.Text = "I1+D1+D3"
                                        End If
                                    End If

                                Case Tipo_de_dato_Impermeabilizacion.Tipo_I2_mas_I3

                                    homologado_I1_director = True
                                    homologado_D1 = True
                                    homologado_D3 = True

                                    If (e.bE_de_fabrica) Then
                                        homologado_I3 = True
                                        Txt_condicions_muro_CTE.Text = "I1+I3+D1+D3"
                                    Else
                                        Txt_condicions_muro_CTE.Text = "I1+D1+D3"
                                    End If

                                Case Tipo_de_dato_Impermeabilizacion.Tipo_V1
                                    homologado_D4 = True
                                    chequeo_V1_homololagacion = True
                                    Txt_condicions_muro_CTE.Text = "D4+V1"
                            End Select

                        Case Tipo_de_dato_Tipo_muro.Rigido
                            Select Case e.eTipo_impermeabilizacion_muro

                                Case Tipo_de_dato_Impermeabilizacion.Tipo_I2
                                    ' Rigido walls are rejected sooner than Flexorresistente ones.
                                    ' With _numero_sotos = 3 this branch loads message 02, while
                                    ' only values up to 2 reach the C/I1/D1/D3 evaluation below.
                                    If (_numero_sotos > 2) Then
                                        Txt_condicions_muro_CTE.Text = Idiomas.IdiomasUtilidades.cargar_mensaxe("DB_HS_muros_mensaxe_02", _idioma)
                                        rallar_no_muro_If_CTE = False
                                    Else
                                        homologado_I1_director = True
                                        homologado_D1 = True
                                        homologado_D3 = True


                                        If (e.bE_in_situ And e.bE_de_fabrica) Then
                                            homologado_C1 = True
                                            homologado_C3 = True
                                            Txt_condicions_muro_CTE.Text = "C1+C3+I1+D1+D3"

                                        ElseIf (e.bE_de_fabrica) Then
                                            homologado_C3 = True
                                            Txt_condicions_muro_CTE.Text = "C3+I1+D1+D3"

                                        ElseIf (e.bE_in_situ) Then
                                            homologado_C1 = True
                                            Txt_condicions_muro_CTE.Text = "C1+I1+D1+D3"
                                        Else
                                            Txt_condicions_muro_CTE.Text = "I1+D1+D3"
                                        End If

                                    End If


                                Case Tipo_de_dato_Impermeabilizacion.Tipo_I2_mas_I3
                                    homologado_I1_director = True
                                    homologado_D1 = True
                                    homologado_D3 = True

                                    If (e.bE_de_fabrica) Then
                                        homologado_I3 = True
                                        Txt_condicions_muro_CTE.Text = "I1+I3+D1+D3"
                                    Else
                                        Txt_condicions_muro_CTE.Text = "I1+D1+D3"
                                    End If

                                Case Tipo_de_dato_Impermeabilizacion.Tipo_V1
                                    homologado_D4 = True
                                    chequeo_V1_homololagacion = True
                                    Txt_condicions_muro_CTE.Text = "D4+V1"

                            End Select

                        Case Tipo_de_dato_Tipo_muro.Flexorresistente_con_camara_ventilada
                            Select Case e.eTipo_impermeabilizacion_muro

                                Case Tipo_de_dato_Impermeabilizacion.Tipo_I2
                                    homologado_I1_director = True

                                    If (e.bE_in_situ) Then
                                        homologado_C1 = True
                                        homologado_C2 = True
                                        Txt_condicions_muro_CTE.Text = "C1+C2+I1"

                                    Else
                                        Txt_condicions_muro_CTE.Text = "I1"
                                    End If

                                Case Tipo_de_dato_Impermeabilizacion.Tipo_I2_mas_I3
                                    homologado_I1_director = True

                                    If (e.bE_in_situ) Then
                                        homologado_C2 = True
                                        Txt_condicions_muro_CTE.Text = "C2+I1"
                                    Else
                                        Txt_condicions_muro_CTE.Text = "I1"
                                    End If

                                Case Tipo_de_dato_Impermeabilizacion.Tipo_V1
                                    homologado_D4 = True
                                    chequeo_V1_homololagacion = True
                                    Txt_condicions_muro_CTE.Text = "D4+V1"
                            End Select
                    End Select

                ' From Grado4 upward, plain I2 on Flexorresistente and Rigido walls is rejected
                ' whatever _numero_sotos is. The ventilated wall type keeps the same I1-based
                ' table as Grado2 and Grado3.
                Case Tipo_de_dato_Grado_impermeabilidade.Grado4

                    Select Case e.eTipo_de_muro
                        Case Tipo_de_dato_Tipo_muro.Flexorresistente
                            Select Case e.eTipo_impermeabilizacion_muro
                                Case Tipo_de_dato_Impermeabilizacion.Tipo_I2
                                    ' Message 05 replaces the code list and no flag is raised, so
                                    ' the row warning will carry this text alone.
                                    Txt_condicions_muro_CTE.Text = Idiomas.IdiomasUtilidades.cargar_mensaxe("DB_HS_muros_mensaxe_05", _idioma)
                                    rallar_no_muro_If_CTE = False

                                Case Tipo_de_dato_Impermeabilizacion.Tipo_I2_mas_I3
                                    homologado_I1_director = True
                                    homologado_D1 = True
                                    homologado_D3 = True

                                    If (e.bE_de_fabrica) Then
                                        homologado_I3 = True
                                        Txt_condicions_muro_CTE.Text = "I1+I3+D1+D3"
                                    Else
                                        Txt_condicions_muro_CTE.Text = "I1+D1+D3"
                                    End If

                                Case Tipo_de_dato_Impermeabilizacion.Tipo_V1
                                    homologado_D4 = True
                                    chequeo_V1_homololagacion = True
                                    Txt_condicions_muro_CTE.Text = "D4+V1"
                            End Select

                        Case Tipo_de_dato_Tipo_muro.Rigido
                            Select Case e.eTipo_impermeabilizacion_muro
                                Case Tipo_de_dato_Impermeabilizacion.Tipo_I2
                                    Txt_condicions_muro_CTE.Text = Idiomas.IdiomasUtilidades.cargar_mensaxe("DB_HS_muros_mensaxe_05", _idioma)
                                    rallar_no_muro_If_CTE = False

                                Case Tipo_de_dato_Impermeabilizacion.Tipo_I2_mas_I3
                                    homologado_I1_director = True
                                    homologado_D1 = True
                                    homologado_D3 = True

                                    If (e.bE_de_fabrica) Then
                                        homologado_I3 = True
                                        Txt_condicions_muro_CTE.Text = "I1+I3+D1+D3"
                                    Else
                                        Txt_condicions_muro_CTE.Text = "I1+D1+D3"
                                    End If

                                Case Tipo_de_dato_Impermeabilizacion.Tipo_V1
                                    homologado_D4 = True
                                    chequeo_V1_homololagacion = True
                                    Txt_condicions_muro_CTE.Text = "D4+V1"
                            End Select

                        Case Tipo_de_dato_Tipo_muro.Flexorresistente_con_camara_ventilada
                            Select Case e.eTipo_impermeabilizacion_muro

                                Case Tipo_de_dato_Impermeabilizacion.Tipo_I2
                                    homologado_I1_director = True

                                    If (e.bE_in_situ) Then
                                        homologado_C1 = True
                                        homologado_C2 = True
                                        Txt_condicions_muro_CTE.Text = "C1+C2+I1"
                                    Else
                                        Txt_condicions_muro_CTE.Text = "I1"
                                    End If

                                Case Tipo_de_dato_Impermeabilizacion.Tipo_I2_mas_I3
                                    homologado_I1_director = True

                                    If (e.bE_in_situ) Then
                                        homologado_C2 = True
                                        Txt_condicions_muro_CTE.Text = "C2+I1"
                                    Else
                                        Txt_condicions_muro_CTE.Text = "I1"
                                    End If

                                Case Tipo_de_dato_Impermeabilizacion.Tipo_V1
                                    homologado_D4 = True
                                    chequeo_V1_homololagacion = True
                                    Txt_condicions_muro_CTE.Text = "D4+V1"
                            End Select
                    End Select

                ' Grado5 differs from Grado4 in two ways: it adds D2 to the I2_mas_I3 lists, and
                ' it puts a _numero_sotos limit on V1 for Flexorresistente walls.
                Case Tipo_de_dato_Grado_impermeabilidade.Grado5

                    Select Case e.eTipo_de_muro
                        Case Tipo_de_dato_Tipo_muro.Flexorresistente
                            Select Case e.eTipo_impermeabilizacion_muro
                                Case Tipo_de_dato_Impermeabilizacion.Tipo_I2
                                    Txt_condicions_muro_CTE.Text = Idiomas.IdiomasUtilidades.cargar_mensaxe("DB_HS_muros_mensaxe_05", _idioma)
                                    rallar_no_muro_If_CTE = False

                                ' D2 joins D1 and D3 here, giving "I1+D1+D2+D3", or
                                ' "I1+I3+D1+D2+D3" when factory made.
                                Case Tipo_de_dato_Impermeabilizacion.Tipo_I2_mas_I3

                                    homologado_I1_director = True
                                    homologado_D1 = True
                                    homologado_D2 = True
                                    homologado_D3 = True

                                    If (e.bE_de_fabrica) Then
                                        homologado_I3 = True
                                        Txt_condicions_muro_CTE.Text = "I1+I3+D1+D2+D3"
                                    Else
                                        Txt_condicions_muro_CTE.Text = "I1+D1+D2+D3"
                                    End If


                                Case Tipo_de_dato_Impermeabilizacion.Tipo_V1

                                    ' Only a _numero_sotos of 1 or less is accepted; with 2 the
                                    ' combination is rejected with message 03. The Rigido V1 case
                                    ' below has no such limit.
                                    If (_numero_sotos > 1) Then
                                        Txt_condicions_muro_CTE.Text = Idiomas.IdiomasUtilidades.cargar_mensaxe("DB_HS_muros_mensaxe_03", _idioma)
                                        rallar_no_muro_If_CTE = False

                                    Else
                                        homologado_D4 = True
                                        ' D4 and V1 feed different warning controls, so a missing
                                        ' D4 shows in the D group and a missing V1 in the V group.
                                        chequeo_V1_homololagacion = True
                                        Txt_condicions_muro_CTE.Text = "D4+V1"
                                    End If

                            End Select

                        Case Tipo_de_dato_Tipo_muro.Rigido
                            Select Case e.eTipo_impermeabilizacion_muro
                                Case Tipo_de_dato_Impermeabilizacion.Tipo_I2
                                    Txt_condicions_muro_CTE.Text = Idiomas.IdiomasUtilidades.cargar_mensaxe("DB_HS_muros_mensaxe_05", _idioma)
                                    rallar_no_muro_If_CTE = False

                                Case Tipo_de_dato_Impermeabilizacion.Tipo_I2_mas_I3
                                    homologado_I1_director = True
                                    homologado_D1 = True
                                    homologado_D2 = True
                                    homologado_D3 = True

                                    If (e.bE_de_fabrica) Then
                                        homologado_I3 = True
                                        Txt_condicions_muro_CTE.Text = "I1+I3+D1+D2+D3"
                                    Else
                                        Txt_condicions_muro_CTE.Text = "I1+D1+D2+D3"
                                    End If

                                Case Tipo_de_dato_Impermeabilizacion.Tipo_V1
                                    homologado_D4 = True
                                    chequeo_V1_homololagacion = True
                                    Txt_condicions_muro_CTE.Text = "D4+V1"
                            End Select

                        Case Tipo_de_dato_Tipo_muro.Flexorresistente_con_camara_ventilada
                            Select Case e.eTipo_impermeabilizacion_muro

                                Case Tipo_de_dato_Impermeabilizacion.Tipo_I2
                                    homologado_I1_director = True

                                    If (e.bE_in_situ) Then
                                        homologado_C1 = True
                                        homologado_C2 = True
                                        Txt_condicions_muro_CTE.Text = "C1+C2+I1"

                                    Else
                                        Txt_condicions_muro_CTE.Text = "I1"
                                    End If

                                Case Tipo_de_dato_Impermeabilizacion.Tipo_I2_mas_I3
                                    homologado_I1_director = True

                                    If (e.bE_in_situ) Then
                                        homologado_C2 = True
                                        Txt_condicions_muro_CTE.Text = "C2+I1"
                                    Else
                                        Txt_condicions_muro_CTE.Text = "I1"
                                    End If

                                Case Tipo_de_dato_Impermeabilizacion.Tipo_V1
                                    homologado_D4 = True
                                    chequeo_V1_homololagacion = True
                                    Txt_condicions_muro_CTE.Text = "D4+V1"

                            End Select
                    End Select
            End Select

            ' Any raised C flag whose checkbox is unchecked shows the C warning with the generic
            ' message 02 and marks the item as missing a required condition. The codes themselves
            ' are appended further down.
            If (homologado_C1 And Not Ckb_C1.Checked) Or (homologado_C2 And Not Ckb_C2.Checked) Or (homologado_C3 And Not Ckb_C3.Checked) Then
                Control_advertencia_C.Visible = True
                Control_advertencia_C.mensaxe = Idiomas.IdiomasUtilidades.cargar_mensaxe("DB_HS_muros_advertencia_02", _idioma)
                Advertencia_grao_de_impermeabilidade_por_defecto = True
            End If

            ' Same check for the five D flags; one unchecked required D is enough to show the D
            ' warning.
            If (homologado_D1 And Not Ckb_D1.Checked) Or (homologado_D2 And Not Ckb_D2.Checked) Or (homologado_D3 And Not Ckb_D3.Checked) Or (homologado_D4 And Not Ckb_D4.Checked) Or (homologado_D5 And Not Ckb_D5.Checked) Then
                Control_advertencia_D.Visible = True
                Control_advertencia_D.mensaxe = Idiomas.IdiomasUtilidades.cargar_mensaxe("DB_HS_muros_advertencia_02", _idioma)
                Advertencia_grao_de_impermeabilidade_por_defecto = True
            End If

            If (homologado_I1_director And Not Ckb_I1.Checked) Or (homologado_I2_director And Not Ckb_I2.Checked) Or (homologado_I3 And Not Ckb_I3.Checked) Then
                Control_advertencia_I.Visible = True
                Control_advertencia_I.mensaxe = Idiomas.IdiomasUtilidades.cargar_mensaxe("DB_HS_muros_advertencia_02", _idioma)
                Advertencia_grao_de_impermeabilidade_por_defecto = True
            End If

            'Check se se marcon peneira de ladrillo e non hay muro cerámico delantero
            If (chequeo_V1_homololagacion And Not Ckb_V1.Checked) Then
                ' V1 has its own warning control, shown when a combination requires V1 and Ckb_V1
                ' is not checked.
                Control_advertencia_V.Visible = True
                Control_advertencia_V.mensaxe = Idiomas.IdiomasUtilidades.cargar_mensaxe("DB_HS_muros_advertencia_02", _idioma)
                Advertencia_grao_de_impermeabilidade_por_defecto = True
            End If

            'Cargar o/os mensaxe/s das advertencias
            If (homologado_C1 And Not Ckb_C1.Checked) Then Control_advertencia_C.mensaxe &= " C1 "
            If (homologado_C2 And Not Ckb_C2.Checked) Then Control_advertencia_C.mensaxe &= " C2 "
            If (homologado_C3 And Not Ckb_C3.Checked) Then Control_advertencia_C.mensaxe &= " C3 "

            ' Each missing code is appended with a space on each side, after the message 02 text.
            ' The tests repeat the visibility checks above, so a code only lands in a control that
            ' was made visible. Example: D1 and D3 required with only D1 checked gives message 02
            ' followed by " D3 ".
            If (homologado_D1 And Not Ckb_D1.Checked) Then Control_advertencia_D.mensaxe &= " D1 "
            If (homologado_D2 And Not Ckb_D2.Checked) Then Control_advertencia_D.mensaxe &= " D2 "
            If (homologado_D3 And Not Ckb_D3.Checked) Then Control_advertencia_D.mensaxe &= " D3 "
            If (homologado_D4 And Not Ckb_D4.Checked) Then Control_advertencia_D.mensaxe &= " D4 "
            If (homologado_D5 And Not Ckb_D5.Checked) Then Control_advertencia_D.mensaxe &= " D5 "

            If (homologado_I1_director And Not Ckb_I1.Checked) Then Control_advertencia_I.mensaxe &= " I1 "
            If (homologado_I2_director And Not Ckb_I2.Checked) Then Control_advertencia_I.mensaxe &= " I2 "
            If (homologado_I3 And Not Ckb_I3.Checked) Then Control_advertencia_I.mensaxe &= " I3 "

            If (chequeo_V1_homololagacion And Not Ckb_V1.Checked) Then Control_advertencia_V.mensaxe &= " V1 "
            'Censura as advertencias

            If (Advertecia_impermeabilidade Or Advertencia_grao_de_impermeabilidade_por_defecto Or Not (rallar_no_muro_If_CTE)) Then
                ' The row is flagged when the grade check failed, when a required checkbox is
                ' missing, or when the combination was rejected. Which text it receives depends on
                ' which of these hold.
                _controis_nomes(pos).Mostrar_advertencia = True

                ' A grade mismatch takes the lead: its message 03 is assigned, and the other
                ' causes are appended on new lines.
                If (Advertecia_impermeabilidade) Then

                    _controis_nomes(pos).Mensaxe_de_advertencia = Idiomas.IdiomasUtilidades.cargar_mensaxe("DB_HS_muros_advertencia_03", _idioma)

                    If (Advertencia_grao_de_impermeabilidade_por_defecto) Then
                        _controis_nomes(pos).Mensaxe_de_advertencia &= System.Environment.NewLine & Idiomas.IdiomasUtilidades.cargar_mensaxe("DB_HS_muros_advertencia_04", _idioma)
                    End If

                    ' Every branch that sets rallar_no_muro_If_CTE to False raises no flag, so a
                    ' rejection and a missing checkbox never occur together; here the rejection
                    ' can only join the grade message.
                    If Not (rallar_no_muro_If_CTE) Then
                        _controis_nomes(pos).Mensaxe_de_advertencia &= System.Environment.NewLine & Txt_condicions_muro_CTE.Text
                        ' The conditions warning control is made visible only for a rejected
                        ' combination, never for missing checkboxes alone.
                        Control_advertencia_condicions.Visible = True
                    End If


                ElseIf (Advertencia_grao_de_impermeabilidade_por_defecto) Then
                    ' This branch covers missing checkboxes without a grade mismatch. &= appends
                    ' onto the message emptied at the start, so the result is message 04 alone.
                    _controis_nomes(pos).Mensaxe_de_advertencia &= Idiomas.IdiomasUtilidades.cargar_mensaxe("DB_HS_muros_advertencia_04", _idioma)
                Else
                    ' Only a rejection remains in this branch, so the row message is the loaded
                    ' rejection text that the matching branch wrote into Txt_condicions_muro_CTE.
                    _controis_nomes(pos).Mensaxe_de_advertencia &= Txt_condicions_muro_CTE.Text
                    Control_advertencia_condicions.Visible = True
                End If

            Else
                ' No cause was found, so the row is left without a warning, as set at the start.
                _controis_nomes(pos).Mostrar_advertencia = False

            End If

        End If


    End Sub
#End Region

#Region "Metodo de Mostrar Modo presenza de auga"

    ''' <summary>
    ''' Shows help text in a modal window built with the ata_que_se_peche mode of
    ''' Form_Informacion_Rtf.
    ''' </summary>
    Private Sub Lkl_presencia_auga_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_presencia_auga.LinkClicked
        Dim rtf As New controles.Form_Informacion_Rtf(controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)

        ' The window title comes from the key DB_HS_muros_titulo_01 in the current language and is
        ' reused as the inner Titulo.
        rtf.titulo_formulario = Idiomas.IdiomasUtilidades.cargar_mensaxe("DB_HS_muros_titulo_01", _idioma)

        rtf.Titulo = rtf.titulo_formulario

        ' The footer is left blank.
        rtf.pe_de_paxina = ""

        ' The resource name is the constant C_RTF_MUROS_PRESENCIA_AUGA followed by the extension
        ' that get_extenxion_rtf_del_idioma returns for _idioma, so each language has its own
        ' embedded RTF resource. The stream is read as rich text.
        rtf.Cargar_rtf(Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(Me.C_RTF_MUROS_PRESENCIA_AUGA & Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(_idioma)), RichTextBoxStreamType.RichText)
        ' ShowDialog blocks until the user closes the window. A form shown this way is not
        ' disposed on close, so Dispose follows to release it.
        rtf.ShowDialog()
        rtf.Dispose()

    End Sub

#End Region

End Class
