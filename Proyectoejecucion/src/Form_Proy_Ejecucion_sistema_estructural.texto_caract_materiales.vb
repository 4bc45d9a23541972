' Builds the XML fragments that describe a project's structural materials from form controls and
' catalogue tables, reading the tables through acceso_bd on oConn_Cat and then gluing tags into
' one string. datos_caract_materiales always starts with the foundation concrete block from
' texto_mat_cimentacion and then adds the block for the chosen structure kind: concrete, masonry,
' steel or timber. The other helpers fill single tags. texto_caract_materiales adds catalogue
' prose, canto_forjados_xml gives slab depth, ValorTextoBd does one-field lookups and
' valores_compactacion adds slump and compaction data. Each querying method sets
' acceso_bd.conexion first, passes the shared error_txt to ejecuta_consulta, and reads results
' only when error_txt comes back empty.
Imports OleDb
Imports funciones.funciones

Partial Public Class Form_Proy_Ejecucion_sistema_estructural
    Inherits formulario_resx.form_resx

    ''' <summary>
    ''' Returns a single &lt;canto&gt; element for the slab entry at index in
    ''' dibujo_estructuras_forjado.array_controles. The text chosen depends on that entry's
    ''' iIndex_forxado. sCanto_forjado starts as Nothing, which VB string concatenation treats as
    ''' empty.
    ''' </summary>
    Private Function canto_forjados_xml(ByVal index As Integer) As String
        Dim sCanto_forjado As String
        Dim canto_total As Double
        Dim canto_sup As Double
        Dim espesor_tablero As Double


        With dibujo_estructuras_forjado
            ' Each of the three thicknesses is parsed in its own Try, so a blank or non-numeric
            ' string becomes 0 for that value only and does not affect the other two.
            Try
                canto_total = CDbl(.array_controles(index).sCanto_total)
            Catch ex As Exception
                canto_total = 0
            End Try

            Try
                canto_sup = CDbl(.array_controles(index).sEspesor_CC)
            Catch ex As Exception
                canto_sup = 0
            End Try

            Try
                espesor_tablero = CDbl(.array_controles(index).sEspesor_tablero)
            Catch ex As Exception
                espesor_tablero = 0
            End Try

            ' Slab types 0, 1 and 3 report total depth with a split. Types 2, 4 and 6 report only
            ' the top slab. Type 7 reports board thickness, and type 8 reports board plus top
            ' slab. Any other value, including 5, yields an empty <canto></canto>.
            Select Case .array_controles(index).iIndex_forxado
                Case 0, 1, 3
                    'canto total- canto sup
                    sCanto_forjado &= "<canto>"
                    ' The lower part is total minus top. With canto_total 30 and canto_sup 5 this
                    ' produces " con un canto total de 30cm. (desglose 25+5 cm.)".
                    sCanto_forjado &= " con un canto total de " & canto_total.ToString & "cm. (desglose " &
                    (canto_total - canto_sup).ToString & "+" & canto_sup.ToString & " cm.)"
                    sCanto_forjado &= "</canto>"
                Case 2
                    sCanto_forjado &= "<canto>"
                    ' The label comes from mostrar_mensaje with the key "Espesor_losa_sup" and is
                    ' placed directly in front of the number, so the label text must carry its own
                    ' trailing space or colon.
                    sCanto_forjado &= mostrar_mensaje("Espesor_losa_sup", False, MsgBoxStyle.Information, "") & canto_sup.ToString & "cm. "
                    sCanto_forjado &= "</canto>"
                Case 4
                    sCanto_forjado &= "<canto>"
                    sCanto_forjado &= mostrar_mensaje("Espesor_losa_sup", False, MsgBoxStyle.Information, "") & canto_sup.ToString & "cm. "
                    sCanto_forjado &= "</canto>"
                Case 6
                    sCanto_forjado &= "<canto>"
                    sCanto_forjado &= mostrar_mensaje("Espesor_losa_sup", False, MsgBoxStyle.Information, "") & canto_sup.ToString & "cm. "
                    sCanto_forjado &= "</canto>"
                Case 7
                    sCanto_forjado &= "<canto>"
                    sCanto_forjado &= mostrar_mensaje("Espesor_tablero", False, MsgBoxStyle.Information, "") & espesor_tablero.ToString & "cm. "
                    sCanto_forjado &= "</canto>"
                Case 8
                    sCanto_forjado &= "<canto>"
                    ' Two labelled values are chained here. The "Espesor_losa_sup_y" label joins
                    ' the board thickness to the top slab thickness.
                    sCanto_forjado &= mostrar_mensaje("Espesor_tablero", False, MsgBoxStyle.Information, "") & espesor_tablero.ToString & "cm. " & mostrar_mensaje("Espesor_losa_sup_y", False, MsgBoxStyle.Information, "") & canto_sup.ToString & "cm. "
                    sCanto_forjado &= "</canto>"

                Case Else
                    sCanto_forjado &= "<canto>"
                    sCanto_forjado &= "</canto>"
            End Select

        End With

        Return sCanto_forjado

    End Function

    ''' <summary>
    ''' Returns the catalogue description text for structure number iestruc in the current language.
    ''' The text is wrapped in datos_materiales_estruc_comp or datos_materiales_estruc depending on
    ''' complementaria. rellenar is never initialised, so the result is Nothing when iestruc is 0 or
    ''' less, the query fails, or no row matches.
    ''' </summary>
    Private Function texto_caract_materiales(ByVal iestruc As Integer, Optional ByVal complementaria As Boolean = False) As String
        'iestruc=numero de la estructura
        Dim sConsulta As String
        Dim rellenar As String
        Dim dt_cat As DataSet
        Dim sEtiqueta As String

        If complementaria Then
            sEtiqueta = "datos_materiales_estruc_comp"
        Else
            sEtiqueta = "datos_materiales_estruc"
        End If
        With acceso_bd
            .conexion = oConn_Cat
            If iestruc > 0 Then
                ' The row is picked by the structure number and the language code from
                ' idiomaToInt. Only the first row's texto1 is used.
                sConsulta = "select * from Est_Caract_Materiales where idioma=" & idiomaToInt() & " and id =" & iestruc
                dt_cat = .ejecuta_consulta(sConsulta, error_txt)
                If error_txt = "" And dt_cat.Tables(0).Rows.Count > 0 Then
                    rellenar &= "<" & sEtiqueta & ">"
                    rellenar &= FixNull(dt_cat.Tables(0).Rows(0).Item("texto1"))
                    rellenar &= "</" & sEtiqueta & ">"
                    ' Structure 3 also gets the steel table from Est_Caract_Acero, but only when
                    ' the main description was found first. The steel table is filtered by
                    ' language only, so its first row is used.
                    If iestruc = 3 Then
                        sConsulta = "select * from Est_Caract_Acero where idioma=" & idiomaToInt()
                        dt_cat = .ejecuta_consulta(sConsulta, error_txt)
                        If error_txt = "" And Not dt_cat Is Nothing AndAlso dt_cat.Tables(0).Rows.Count > 0 Then
                            rellenar &= "<tabla_acero2>"
                            rellenar &= FixNull(dt_cat.Tables(0).Rows(0).Item("tabla_acero"))
                            rellenar &= "</tabla_acero2>"
                        End If
                    End If
                End If
            End If
        End With


        Return rellenar
    End Function
    ''' <summary>
    ''' Writes the foundation concrete tags from the *_cim controls. Design strength is
    ''' characteristic strength divided by the partial coefficient. For "25", accidental gives
    ''' 25/1.3 = 19.23 and persistent gives 25/1.5 = 16.67.
    ''' </summary>
    Private Function texto_mat_cimentacion() As String
        Dim calculo As String
        Dim resis_28 As Integer = 0
        Dim coef_resis As Double = 1

        ' An empty strength combo leaves resis_28 at 0. The resis_calc tag then shows 0.00, while
        ' resistencia_28_cim stays empty.
        If cb_res_cemento_cim.Text <> "" Then
            resis_28 = CInt(cb_res_cemento_cim.Text)
        End If
        calculo &= "<resistencia_28_cim>" & cb_res_cemento_cim.Text & "</resistencia_28_cim>"
        calculo &= "<tipo_cemento_cim>" & cb_tipo_cemento_cim.Text & "</tipo_cemento_cim>"
        calculo &= "<consistencia_cim>" & cb_consistencia_cim.Text & "</consistencia_cim>"
        ' True selects the foundation consistency combo and the _cim tag names. It must match the
        ' cb_consistencia_cim value written just above.
        calculo &= valores_compactacion(True)
        calculo &= "<nivel_control_cim>" & cb_nivel_control_cim.Text & "</nivel_control_cim>"
        calculo &= "<tam_arido_cim>" & tb_tam_arido_cim1.Text & "</tam_arido_cim>"
        ' The coefficient and design strength tags are emitted only when one of the situation
        ' radios is checked. If neither is checked, both tags are absent.
        If rd_situacion_accidental_cim.Checked = True Then
            coef_resis = 1.3
            calculo &= "<coef_minoracion_cim>" & coef_resis.ToString & "</coef_minoracion_cim>"
            calculo &= "<resis_calc_cim>" & FormatNumber(resis_28 / coef_resis, 2) & "</resis_calc_cim>"
        End If
        If rd_situacion_persistente_cim.Checked = True Then
            coef_resis = 1.5
            calculo &= "<coef_minoracion_cim>" & coef_resis.ToString & "</coef_minoracion_cim>"
            calculo &= "<resis_calc_cim>" & FormatNumber(resis_28 / coef_resis, 2) & "</resis_calc_cim>"
        End If
        calculo &= "<tipo_ambiente_cim>" & lb_ambiente_cimentaciones.Text & "</tipo_ambiente_cim>"
        Return calculo

    End Function

    ''' <summary>
    ''' Builds the full materials XML. The foundation block is always included, even when iestruc is
    ''' 0 or less. A kind-specific block follows: 1 for concrete, 2 for masonry (Est_Fabrica_Datos),
    ''' 3 for steel (Est_Aceiro_Datos) and 4 for Est_Madera_Datos. Lookups that fail or find no row
    ''' simply leave out their tags.
    ''' </summary>
    Private Function datos_caract_materiales(ByVal iestruc As Integer) As String
        Dim sConsulta As String
        Dim rellenar As String = ""
        Dim sWhere As String = ""
        Dim dt_cat As DataSet
        Dim resis_28 As Integer = 0
        Dim coef_resis As Double = 1

        With acceso_bd
            .conexion = oConn_Cat
            rellenar &= texto_mat_cimentacion()
            If iestruc > 0 Then
                Select Case iestruc
                    ' Same strength and design-strength logic as texto_mat_cimentacion, but using
                    ' the structure's own concrete controls. Here two aggregate sizes are given,
                    ' one for slabs and one for walls.
                    Case 1
                        If cb_resis_car_Formigon.Text <> "" Then
                            resis_28 = CInt(cb_resis_car_Formigon.Text)
                        End If

                        rellenar &= "<resistencia_28>" & cb_resis_car_Formigon.Text & "</resistencia_28>"
                        rellenar &= "<tipo_cemento>" & cb_tipo_cemento.Text & "</tipo_cemento>"
                        rellenar &= "<consistencia>" & cb_consistencia.Text & "</consistencia>"
                        ' Called without arguments, it uses cb_consistencia and the non-foundation
                        ' <asiento>/<compactacion> tags.
                        rellenar &= valores_compactacion()
                        rellenar &= "<nivel_control>" & cb_nivel_control.Text & "</nivel_control>"
                        rellenar &= "<tam_arido_forjados>" & tb_tam_arido1.Text & "</tam_arido_forjados>"
                        rellenar &= "<tam_arido_muros>" & tb_tam_arido2.Text & "</tam_arido_muros>"
                        If rd_situacion_accidental.Checked = True Then
                            coef_resis = 1.3
                            rellenar &= "<coef_minoracion>" & coef_resis.ToString & "</coef_minoracion>"
                            rellenar &= "<resis_calc>" & FormatNumber(resis_28 / coef_resis, 2) & "</resis_calc>"
                        End If
                        If rd_situacion_persistente.Checked = True Then
                            coef_resis = 1.5
                            rellenar &= "<coef_minoracion>" & coef_resis.ToString & "</coef_minoracion>"
                            rellenar &= "<resis_calc>" & FormatNumber(resis_28 / coef_resis, 2) & "</resis_calc>"
                        End If
                        rellenar &= "<tipo_ambiente_cim>" & lb_ambiente_cimentaciones.Text & "</tipo_ambiente_cim>"
                        rellenar &= "<tipo_ambiente_i>" & lb_ambiente_vigas_interior.Text & "</tipo_ambiente_i>"
                        rellenar &= "<tipo_ambiente_e>" & lb_ambiente_vigas_exterior.Text & "</tipo_ambiente_e>"
                        rellenar &= "<tipo_ambiente_for>" & lb_ambiente_forjado_ext.Text & "</tipo_ambiente_for>"
                        ' Reinforcement and execution fragments are appended last, only for
                        ' concrete.
                        rellenar &= valores_armaduras()
                        rellenar &= valores_ejecucion()
                    Case 2
                        ' When the combo's sixth item is selected and tb_otros_fabrica has
                        ' non-blank text, that free text is escaped for XML and used. Otherwise
                        ' the combo text is used without escaping.
                        rellenar &= "<tipo_fabrica> " & If(cb_TipoFabrica.SelectedIndex = 5 AndAlso tb_otros_fabrica.Text.Trim() <> "", Global.funciones.clase_xml.pasar_texto_a_texto_xml(tb_otros_fabrica.Text), cb_TipoFabrica.Text) & "</tipo_fabrica> "
                        ' The first masonry type takes its values from catalogue combos and looks
                        ' up the design strength. Every other type takes typed values from text
                        ' boxes instead.
                        If cb_TipoFabrica.SelectedIndex = 0 Then
                            rellenar &= "<resistencia_mat_base>" & cb_resist_matfab.Text & " kg/cm²</resistencia_mat_base>"
                            ' Mortar names are reduced to their number by lower-casing and
                            ' stripping every "m" and "-". For example, "M-5" becomes "5", which
                            ' is then given the kg/cm² unit.
                            rellenar &= "<resistencia_mortero>" & LCase(cb_tipo_morterofab.Text).Replace("m", "").Replace("-", "") & " kg/cm²</resistencia_mortero>"
                            ' Joint thickness text comes from Est_Fab_Espesor_juntas, keyed by the
                            ' combo's SelectedIndex as id in the current language.
                            rellenar &= "<espesor_juntas>" & ValorTextoBd("Est_Fab_Espesor_juntas", cb_espesor_juntas.SelectedIndex, "texto") & "</espesor_juntas>"

                            ' Double quotes inside the class text are doubled so the value stays
                            ' inside its quoted literal. Str(Val(...)) takes the leading number of
                            ' the brick strength, which is 0 for empty text, and writes it with a
                            ' '.' decimal separator. Plasticity and joint thickness are matched by
                            ' combo index.
                            sConsulta = "select * from Est_Fabrica_Datos where Clase_fabrica=""" & cb_TipoFabrica.Text.Replace("""", """""") _
                            & """ and resistencia_ladrillo=" & Str(Val(cb_resist_matfab.Text)) _
                            & " and plasticidad=" & cb_plast_morterofab.SelectedIndex & " and espesor=" & cb_espesor_juntas.SelectedIndex
                            dt_cat = .ejecuta_consulta(sConsulta, error_txt)
                            If error_txt = "" Then
                                If dt_cat.Tables(0).Rows.Count > 0 Then
                                    If cb_tipo_morterofab.Text <> "" Then
                                        ' The mortar type text is used as a column name of
                                        ' Est_Fabrica_Datos, so combo items must match those
                                        ' column names exactly. The template labels the value;
                                        ' the table's strengths are in kg/cm², as the brick's and
                                        ' the mortar's are.
                                        rellenar = rellenar & "<resistencia_calculo_fabrica>" & dt_cat.Tables(0).Rows(0).Item(cb_tipo_morterofab.Text) & " kg/cm²</resistencia_calculo_fabrica>"
                                    End If
                                End If
                            End If
                        Else
                            ' Each free-typed value gets its unit only when not empty. An empty
                            ' box gives an empty tag, not a bare unit.
                            rellenar &= "<resistencia_mat_base>" & If(tb_resist_matfab.Text = "", "", tb_resist_matfab.Text & " kg/cm²") & "</resistencia_mat_base>"
                            rellenar &= "<resistencia_mortero>" & If(tb_resist_morfab.Text = "", "", LCase(tb_resist_morfab.Text).Replace("m", "").Replace("-", "") & " kg/cm²") & "</resistencia_mortero>"
                            rellenar &= "<espesor_juntas>" & If(tb_espesor_juntas.Text = "", "", tb_espesor_juntas.Text & " cm") & "</espesor_juntas>"
                        End If

                    Case 3
                        ' The steel lookup runs only when a steel class is chosen. With no class
                        ' chosen, kind 3 contributes nothing beyond the foundation block.
                        If cb_tipo_aceiro.Text <> "" Then
                            sWhere = "select * from Est_Aceiro_Datos where Clase_aceiro=""" & cb_tipo_aceiro.Text.Replace("""", """""") & """ "
                        End If
                        If sWhere <> "" Then
                            dt_cat = .ejecuta_consulta(sWhere, error_txt)
                            If error_txt = "" And dt_cat.Tables(0).Rows.Count > 0 Then
                                ' The fixed prefix depends on the language code. Code 0 writes
                                ' "ACERO " and any other code writes "ACEIRO ".
                                If idiomaToInt() = 0 Then
                                    rellenar = rellenar + "<tipo_acero>ACERO "
                                Else
                                    rellenar = rellenar + "<tipo_acero>ACEIRO "
                                End If
                                ' Every value is copied as stored from the first matching row.
                                ' FixNull turns database nulls into text. Note the <resilencia>
                                ' tag is filled from the resilencia_acero column.
                                rellenar = rellenar + FixNull(dt_cat.Tables(0).Rows(0).Item("Clase_aceiro")) & "</tipo_acero>" _
                                    & "<limite_acero1>" & FixNull(dt_cat.Tables(0).Rows(0).Item("limite_acero1")) & "</limite_acero1>" _
                                    & "<limite_acero2>" & FixNull(dt_cat.Tables(0).Rows(0).Item("limite_acero2")) & "</limite_acero2>" _
                                    & "<limite_acero3>" & FixNull(dt_cat.Tables(0).Rows(0).Item("limite_acero3")) & "</limite_acero3>" _
                                    & "<alarga_acero1>" & FixNull(dt_cat.Tables(0).Rows(0).Item("alarga_acero1")) & "</alarga_acero1>" _
                                    & "<alarga_acero2>" & FixNull(dt_cat.Tables(0).Rows(0).Item("alarga_acero2")) & "</alarga_acero2>" _
                                    & "<alarga_acero3>" & FixNull(dt_cat.Tables(0).Rows(0).Item("alarga_acero3")) & "</alarga_acero3>" _
                                    & "<alarga_acero4>" & FixNull(dt_cat.Tables(0).Rows(0).Item("alarga_acero4")) & "</alarga_acero4>" _
                                    & "<acero_resis1>" & FixNull(dt_cat.Tables(0).Rows(0).Item("acero_resis1")) & "</acero_resis1>" _
                                    & "<acero_resis12>" & FixNull(dt_cat.Tables(0).Rows(0).Item("acero_resis12")) & "</acero_resis12>" _
                                    & "<acero_resis2>" & FixNull(dt_cat.Tables(0).Rows(0).Item("acero_resis2")) & "</acero_resis2>" _
                                    & "<acero_resis22>" & FixNull(dt_cat.Tables(0).Rows(0).Item("acero_resis22")) & "</acero_resis22>" _
                                    & "<coef_seguridad>" & FixNull(dt_cat.Tables(0).Rows(0).Item("coef_seguridad")) & "</coef_seguridad>" _
                                    & "<doblado>" & FixNull(dt_cat.Tables(0).Rows(0).Item("doblado")) & "</doblado>" _
                                    & "<resilencia>" & FixNull(dt_cat.Tables(0).Rows(0).Item("resilencia_acero")) & "</resilencia>" _
                                    & "<modulo_yang>" & FixNull(dt_cat.Tables(0).Rows(0).Item("modulo_yang")) & "</modulo_yang>" _
                                    & "<modulo_elast>" & FixNull(dt_cat.Tables(0).Rows(0).Item("modulo_elast")) & "</modulo_elast>" _
                                    & "<coef_poisson>" & FixNull(dt_cat.Tables(0).Rows(0).Item("coef_poisson")) & "</coef_poisson>" _
                                    & "<densidad_acero>" & FixNull(dt_cat.Tables(0).Rows(0).Item("densidad_acero")) & "</densidad_acero>"
                            End If
                        End If
                    Case 4
                        ' The squared-timber query is built first. If the laminated condition also
                        ' holds, its query overwrites sWhere, so laminated wins.
                        If radio_MaderaEsc.Checked = True And cb_escuadrada.Text <> "" Then
                            sWhere = "select * from Est_Madera_Datos where Clase_resist=""" & cb_escuadrada.Text.Replace("""", """""") & """ "
                        End If
                        If radio_MaderaLam.Checked = True And cb_laminada.Text <> "" Then
                            sWhere = "select * from Est_Madera_Datos where Clase_resist=""" & cb_laminada.Text.Replace("""", """""") & """ "

                        End If
                        If sWhere <> "" Then
                            dt_cat = .ejecuta_consulta(sWhere, error_txt)
                            If error_txt = "" And dt_cat.Tables(0).Rows.Count > 0 Then
                                ' Species text is typed by the user, so it is escaped for XML. The
                                ' type label is the checked radio's own caption.
                                If radio_MaderaEsc.Checked = True Then
                                    rellenar &= "<especie>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(tbEspecieArborea_esc.Text) & "</especie>"
                                    rellenar &= "<tipo_madera>" & radio_MaderaEsc.Text & "</tipo_madera>"
                                Else
                                    rellenar &= "<especie>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(tbEspecieArborea_lam.Text) & "</especie>"
                                    rellenar &= "<tipo_madera>" & radio_MaderaLam.Text & "</tipo_madera>"
                                End If
                                ' Strength class and mechanical properties come from the first row
                                ' matching the class name.
                                rellenar &= "<clase>" & FixNull(dt_cat.Tables(0).Rows(0).Item("Clase_resist")) & "</clase>" _
                                    & "<flexion>" & FixNull(dt_cat.Tables(0).Rows(0).Item("Flexion")) & "</flexion>" _
                                    & "<tra_par>" & FixNull(dt_cat.Tables(0).Rows(0).Item("Traccion_paralela")) & "</tra_par>" _
                                    & "<tra_per>" & FixNull(dt_cat.Tables(0).Rows(0).Item("Traccion_perpendicular")) & "</tra_per>" _
                                    & "<com_par>" & FixNull(dt_cat.Tables(0).Rows(0).Item("Compresion_paralela")) & "</com_par>" _
                                    & "<com_per>" & FixNull(dt_cat.Tables(0).Rows(0).Item("Compresion_perpendicular")) & "</com_per>" _
                                    & "<cortante>" & FixNull(dt_cat.Tables(0).Rows(0).Item("Cortante")) & "</cortante>" _
                                    & "<par_medio>" & FixNull(dt_cat.Tables(0).Rows(0).Item("Paralelo_medio")) & "</par_medio>" _
                                    & "<par_5>" & FixNull(dt_cat.Tables(0).Rows(0).Item("Paralelo_5")) & "</par_5>" _
                                    & "<tra_medio>" & FixNull(dt_cat.Tables(0).Rows(0).Item("Perpendicular_medio")) & "</tra_medio>" _
                                    & "<densidad>" & FixNull(dt_cat.Tables(0).Rows(0).Item("Densidad")) & "</densidad>"
                            End If
                        End If
                        ' The fire-related tag does not depend on the timber lookup.
                        ' rd_ControlLume1 takes precedence, and with neither radio checked no tag
                        ' is written.
                        If rd_ControlLume1.Checked = True Then
                            rellenar &= "<estructura_fuego>" & LCase(rd_ControlLume1.Text) & "</estructura_fuego>"
                        Else
                            If rd_ControlLume2.Checked = True Then
                                rellenar &= "<estructura_fuego>" & LCase(rd_ControlLume2.Text) & "</estructura_fuego>"
                            End If
                        End If
                End Select
            End If
        End With
        Return rellenar
    End Function
    ''' <summary>
    ''' Generic one-field lookup by id and language. tabla and id are untyped and concatenated
    ''' straight into the SQL text, so callers must pass a valid table name. The result is Nothing
    ''' when the query reports an error or no row matches.
    ''' </summary>
    Private Function ValorTextoBd(ByVal tabla, ByVal id, ByVal campo) As String
        acceso_bd.conexion = oConn_Cat
        Dim dt As DataSet
        Dim sConsulta As String = "select * from " & tabla & "  where id=" & id & " and idioma=" & idiomaToInt()
        Dim sValor_texto As String
        dt = acceso_bd.ejecuta_consulta(sConsulta, error_txt)
        If error_txt = "" Then
            If dt.Tables(0).Rows.Count > 0 Then

                ' Only the first matching row is read. A database null in the field becomes text
                ' through FixNull.
                sValor_texto = FixNull(dt.Tables(0).Rows(0).Item(campo))
            End If
        End If

        Return sValor_texto
    End Function

    ''' <summary>
    ''' Returns the slump and compaction tags for the chosen consistency, using the foundation tag
    ''' names when cimentacion is True. The whole result is empty while its own consistency combo has
    ''' no selection. If the lookup fails, the tags are still written with empty content.
    ''' </summary>
    Private Function valores_compactacion(Optional ByVal cimentacion As Boolean = False) As String
        Dim resultado As String = ""

        Dim sAsiento As String
        Dim sCompactacion As String
        Dim dts_asiento As DataSet
        Dim sConsulta As String

        ' The same combo is tested that the query below reads, so the foundation and structure
        ' consistencies are handled independently.
        If If(cimentacion, cb_consistencia_cim, cb_consistencia).SelectedIndex >= 0 Then
            acceso_bd.conexion = oConn_Cat
            If cimentacion Then
                ' The catalogue Id is the combo index plus one. For example, the first item (index
                ' 0) reads Id=1, so the combo items must stay in the table's Id order.
                sConsulta = "Select * from Est_Hormigon_Consistencia where Id=" & cb_consistencia_cim.SelectedIndex + 1 & " and Idioma=" & idiomaToInt()
            Else
                sConsulta = "Select * from Est_Hormigon_Consistencia where Id=" & cb_consistencia.SelectedIndex + 1 & " and Idioma=" & idiomaToInt()
            End If

            dts_asiento = acceso_bd.ejecuta_consulta(sConsulta, error_txt)
            If error_txt = "" Then
                If dts_asiento.Tables(0).Rows.Count > 0 Then
                    ' sAsiento and sCompactacion stay Nothing when the lookup fails, so the tags
                    ' below are written with empty content.
                    sAsiento = FixNull(dts_asiento.Tables(0).Rows(0).Item("asiento"))
                    sCompactacion = FixNull(dts_asiento.Tables(0).Rows(0).Item("compactacion"))
                End If
            End If

            If cimentacion Then
                resultado = resultado + "<asiento_cim>" & sAsiento & "</asiento_cim>"
                resultado = resultado + "<compactacion_cim>" & sCompactacion & "</compactacion_cim>"
            Else
                resultado = resultado + "<asiento>" & sAsiento & "</asiento>"
                resultado = resultado + "<compactacion>" & sCompactacion & "</compactacion>"

            End If


        End If

        Return resultado

    End Function

End Class
