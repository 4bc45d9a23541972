' Builds XML fragments for a structural-system report from form controls and catalogue queries,
' renders the saved project XML into an RTF document, and loads per-level load and slab data into
' the form's controls. The fragment builders return bare tag sequences with no root element. They
' share Me.acceso_bd, switching its conexion to Me.oConn_Cat before each catalogue query and
' checking Me.error_txt afterwards. genera_rtf works on files named from Me.ruta_proyecto,
' Me.directorio and Me.fichero, so those fields must be set and the .xml file must exist before it
' runs. carga_lista relies on Me.obtener_niveles setting the floor and basement counts, and
' indexes the drawing controls for every level slot, so those controls must exist.
Imports Acceso_datos.Acceso_datos
Imports formularios.forms_comunes.comunes
Imports OleDb
Imports System.XML
Imports System.Xml.Xsl
Imports funciones.funciones
Imports idiomas.modulo
Partial Public Class Form_Proy_Ejecucion_sistema_estructural
    Inherits formulario_resx.form_resx

    ''' <summary>
    ''' Looks up the selected reinforcing steel in the catalogue and emits its tags, returning an
    ''' empty string when nothing is selected. The design strength is the yield limit divided by the
    ''' partial coefficient for the chosen design situation. For example, a limit of 500 gives
    ''' 500/1.15 = 434,78 in the persistent case and 500,00 in the accidental one, with FormatNumber
    ''' using the current culture's separators.
    ''' </summary>
    Private Function valores_armaduras() As String
        Dim str_resultado As String = ""
        Dim designacion_armadura, limite_elastico, alargamiento_rotura, relacion_ensayo As String
        Dim ds_armaduras As DataSet

        If Me.cbDesignacionAceroArmaduras.SelectedIndex >= 0 Then
            Me.acceso_bd.conexion = Me.oConn_Cat
            ' The row Id is the combo position plus one, so the combo items must follow the
            ' table's Id order starting at 1. For example, the third item (index 2) reads Id=3.
            Dim temp_comando As String = "Select * from Est_Hormigon_Armadura where Id=" & (Me.cbDesignacionAceroArmaduras.SelectedIndex + 1)
            ds_armaduras = Me.acceso_bd.ejecuta_consulta(temp_comando, Me.error_txt)
            If error_txt = "" Then
                If ds_armaduras.Tables(0).Rows.Count > 0 Then
                    Dim coef_parcial_acero_armaduras As Double = 1
                    Dim resistecia As Integer = 0
                    designacion_armadura = FixNull(ds_armaduras.Tables(0).Rows(0).Item("designacion"))
                    limite_elastico = FixNull(ds_armaduras.Tables(0).Rows(0).Item("limite_elastico"))
                    alargamiento_rotura = FixNull(ds_armaduras.Tables(0).Rows(0).Item("alargamiento_rotura"))
                    relacion_ensayo = FixNull(ds_armaduras.Tables(0).Rows(0).Item("relacion_ensayo"))
                    ' The text is converted implicitly to Integer, so the stored limit must be a
                    ' whole number. When the column is empty the strength stays 0.
                    If limite_elastico <> "" Then resistecia = limite_elastico
                    If Me.rd_situacion_accidental.Checked Then
                        coef_parcial_acero_armaduras = 1
                        ' The coefficient tag is a fixed literal with a comma decimal and does not
                        ' depend on the culture used for the strength value.
                        str_resultado &= "<coef_arm> 1,0 </coef_arm>"
                        str_resultado &= "<resistencia_arm>" & FormatNumber(resistecia / coef_parcial_acero_armaduras, 2) & "</resistencia_arm>"
                    End If
                    ' The two situation checks are independent Ifs. If neither radio is checked,
                    ' no coefficient or strength tags are written; if both were checked, both
                    ' pairs would be appended.
                    If Me.rd_situacion_persistente.Checked Then
                        coef_parcial_acero_armaduras = 1.15
                        str_resultado &= "<coef_arm> 1,15 </coef_arm>"
                        str_resultado &= "<resistencia_arm>" & FormatNumber(resistecia / coef_parcial_acero_armaduras, 2) & "</resistencia_arm>"
                    End If
                End If
            End If
            ' These tags are written even when the query failed or found no row. In that case the
            ' unassigned strings concatenate as empty text.
            str_resultado &= "<designacion_arm>" & designacion_armadura & "</designacion_arm>"
            str_resultado &= "<lim_elastico>" & limite_elastico & "</lim_elastico>"
            str_resultado &= "<alargamiento>" & alargamiento_rotura & "</alargamiento>"
            str_resultado &= "<relacion_arm>" & relacion_ensayo & "</relacion_arm>"
            str_resultado &= "<nivel_control2>" & Me.cbNivelControlAceroArmaduras.Text & "</nivel_control2>"

        End If
        Return str_resultado
    End Function

    ''' <summary>
    ''' Maps the execution control level to the safety factors for permanent and variable actions.
    ''' Index 0 gives 1.35/1.5, index 1 gives 1.5/1.6 and index 2 gives 1.6/1.8.
    ''' </summary>
    Private Function valores_ejecucion() As String
        Dim str_resultado As String = ""
        Dim coef_seguridad_permanentes, coef_seguridad_variables As Double
        str_resultado = "<nivel_control3>" & Me.cbNivelControlEjecucion.Text & "</nivel_control3>"
        Dim indice_control_ejecucion As Integer
        ' With empty combo text the index stays at its default 0, so the first level's factors are
        ' used. A non-empty text with SelectedIndex -1 or above 2 matches no case, and both
        ' factors come out as 0.
        If Me.cbNivelControlEjecucion.Text <> "" Then indice_control_ejecucion = Me.cbNivelControlEjecucion.SelectedIndex
        Select Case indice_control_ejecucion
            Case 0
                coef_seguridad_permanentes = 1.35
                coef_seguridad_variables = 1.5
            Case 1
                coef_seguridad_permanentes = 1.5
                coef_seguridad_variables = 1.6
            Case 2
                coef_seguridad_permanentes = 1.6
                coef_seguridad_variables = 1.8

        End Select
        ' Double.ToString follows the current culture, so under a comma-decimal culture 1.35 is
        ' written as 1,35.
        str_resultado &= "<coef_perm>" & coef_seguridad_permanentes.ToString & "</coef_perm>"
        str_resultado &= "<coef_var>" & coef_seguridad_variables.ToString & "</coef_var>"
        Return str_resultado

    End Function

    ''' <summary>
    ''' Chooses the seismic text row by the zone value. Below 0.06 it uses row 1 and omits the
    ''' acceleration; from 0.06 up (e.g. 0.08) it uses row 2 and also writes the acceleration label.
    ''' The wind zone label is always appended.
    ''' </summary>
    Private Function xml_sismica_eolica() As String
        Dim temp_comando As String = ""
        Dim str_resultado As String = ""
        Dim ds As DataSet
        Me.acceso_bd.conexion = Me.oConn_Cat
        If Me.valor_zona_sismica < 0.06 Then
            ' idiomaToInt selects the copy of the same text id in the current language.
            temp_comando = "select * from Est_Ace_Sis_Idioma where id=1 and idioma=" & idiomaToInt()
        Else
            temp_comando = "select * from Est_Ace_Sis_Idioma where id=2 and idioma=" & idiomaToInt()
            str_resultado &= "<aceleracion_sismica>" & Me.lb_valor_aceleracion_sis.Text & "</aceleracion_sismica>"
        End If
        ds = Me.acceso_bd.ejecuta_consulta(temp_comando, Me.error_txt)
        ' The sismica tag is skipped without notice on a query error or when no row exists for
        ' that id and language.
        If Me.error_txt = "" And ds.Tables(0).Rows.Count > 0 Then
            str_resultado &= "<sismica>" & FixNull(ds.Tables(0).Rows(0).Item("texto")) & "</sismica>"
        End If
        str_resultado &= "<zona_eolica>" & Me.lb_zona_eolica.Text & "</zona_eolica>"
        Return str_resultado
    End Function

    ''' <summary>
    ''' The five texto_tipo_calculo_comp fields are cleared first and read only after the optional
    ''' ValoresSegunCalculo call. As a result, only text set during this call can reach the output,
    ''' and any field left empty produces no tag.
    ''' </summary>
    Private Function valores_estructura_comp() As String
        Dim str_resultado As String = ""
        Me.texto_tipo_calculo_comp2 = ""
        Me.texto_tipo_calculo_comp3 = ""
        Me.texto_tipo_calculo_comp4 = ""
        Me.texto_tipo_calculo_comp5 = ""
        Me.texto_tipo_calculo_comp6 = ""
        'Xml Estructura complementaria
        If Me.ck_estructura_secundaria.Checked Then
            str_resultado &= "<estructura_resistente_complementaria>" & Me.ObtenerXmlEstructutaComp & "</estructura_resistente_complementaria>"
            'Calculamos la pagina de calculo
            If Me.iEstructuraresistente_complementaria > 0 And Me.iEstructuraresistente <> Me.iEstructuraresistente_complementaria Then
                Me.ValoresSegunCalculo(Me.iEstructuraresistente_complementaria, Me.Panel_calculo_comp, True)
                str_resultado &= Me.ObtenerNombreEstComp(Me.iEstructuraresistente_complementaria)
            End If
        End If


        If Me.texto_tipo_calculo_comp2 <> "" Then
            ' Renumbers section references so the complementary structure's texts follow the main
            ' structure's, e.g. every "2.2." becomes "2.3.". Replace acts on all occurrences in
            ' the text, not only on headings.
            str_resultado &= "<textos_estructura_comp>" & Replace(Me.texto_tipo_calculo_comp2, "2.2.", "2.3.") & "</textos_estructura_comp>"
        End If

        ' Applies the same renumbering to the level-3 text, "3.2.2" becoming "3.2.3". Texts 4 to 6
        ' are copied unchanged.
        If Me.texto_tipo_calculo_comp3 <> "" Then str_resultado &= "<texto_tipo_calculo_comp3>" & Replace(Me.texto_tipo_calculo_comp3, "3.2.2", "3.2.3") & "</texto_tipo_calculo_comp3>"

        If Me.texto_tipo_calculo_comp4 <> "" Then str_resultado &= "<texto_tipo_calculo_comp4>" & Me.texto_tipo_calculo_comp4 & "</texto_tipo_calculo_comp4>"
        If Me.texto_tipo_calculo_comp5 <> "" Then str_resultado &= "<texto_tipo_calculo_comp5>" & Me.texto_tipo_calculo_comp5 & "</texto_tipo_calculo_comp5>"
        If Me.texto_tipo_calculo_comp6 <> "" Then str_resultado &= "<texto_tipo_calculo_comp6>" & Me.texto_tipo_calculo_comp6 & "</texto_tipo_calculo_comp6>"

        Return str_resultado
    End Function

    ''' <summary>
    ''' Returns the lower-cased caption of the checked radio in the complementary type panel,
    ''' wrapped in a tag. If several are checked, the last one in control order wins. If none is
    ''' checked, the function returns Nothing, which the caller's &amp; concatenation treats as
    ''' empty.
    ''' </summary>
    Private Function ObtenerNombreEstComp(ByVal indiceEst As Integer) As String
        Dim str_resultado As String
        For Each c As Control In Me.Panel_estruct_resist_comp_tip.Controls
            ' The type is matched by its lower-cased full name, so a class derived from
            ' control_radio_flat, whose name differs, is not recognised.
            If LCase(c.GetType.ToString) = "controles.control_radio_flat" Then
                Dim rd As controles.control_radio_flat = c
                If rd.Checked Then
                    str_resultado = "<estructura_resistente_comp>" & LCase(rd.Text) & "</estructura_resistente_comp>"
                End If
            End If
        Next
        Return str_resultado
    End Function

    ''' <summary>
    ''' Reads the descriptive text for complementary structures in the current language from the
    ''' first matching row. On a query error it returns an empty string.
    ''' </summary>
    Private Function ObtenerXmlEstructutaComp() As String
        Dim ds_doc As DataSet
        Dim str_resultado As String = ""
        Me.acceso_bd.conexion = Me.oConn_Cat
        ds_doc = Me.acceso_bd.ejecuta_consulta("Select * from Est_Est_Res_Com_idioma where idioma=" & idiomaToInt(), Me.error_txt)
        If Me.error_txt = "" Then
            str_resultado = FixNull(ds_doc.Tables(0).Rows(0).Item("Texto_Doc"))
        End If
        Return str_resultado
    End Function

    ''' <summary>
    ''' Translates the first checked radio in the given panel into a structure type through
    ''' Me.tipo_estructura, using its Tag as a 1-based position: Tag 3 reads tipo_estructura(2).
    ''' Returns -1 when no radio is checked. Because panel is typed Object, its Controls property is
    ''' resolved late bound at run time.
    ''' </summary>
    Private Function obtener_indice_estruct_comp(ByVal panel As Object) As Integer
        Dim indice As Integer = -1
        For Each c As Control In panel.Controls
            If LCase(c.GetType.ToString) = "controles.control_radio_flat" Then
                Dim r As controles.control_radio_flat = c
                If r.Checked Then
                    indice = Me.tipo_estructura(obten_entero(r.Tag) - 1)
                    Exit For
                End If
            End If
        Next
        Return indice
    End Function

    ''' <summary>
    ''' Searches only the direct children of padre, not nested containers, and returns the first one
    ''' with exactly that Name, or Nothing. The assignment fails at run time if the matching control
    ''' is not a Panel.
    ''' </summary>
    Private Function obtener_panel(ByVal nombre As String, ByVal padre As Panel) As Panel
        Dim p As Panel = Nothing
        For Each c As Control In padre.Controls
            If c.Name = nombre Then
                p = c
                Exit For
            End If
        Next
        Return p
    End Function

    ''' <summary>
    ''' Turns a check state into "1" or "0". The incoming valor is overwritten, so only chequeado
    ''' decides the result.
    ''' </summary>
    Private Function poner_valor(ByVal chequeado As Boolean, ByVal valor As String) As String
        If chequeado Then
            valor = 1
        Else
            valor = 0
        End If
        Return valor
    End Function

    ''' <summary>
    ''' Renders the project's saved XML through the &lt;fichero&gt;.xslt file into
    ''' &lt;fichero&gt;_gen.rtf, in two passes, and then post-processes the result. Between the
    ''' passes gen_xslt is called again with the first pass's output file name. The first pass must
    ''' therefore finish before that call, and the second transform overwrites the same file.
    ''' </summary>
    Private Sub genera_rtf()
        Dim dir_actual As String = System.IO.Directory.GetCurrentDirectory.ToString
        Me.func.gen_xslt(Me.fichero & ".rtf", Me.directorio, Me.fichero, Me.ruta_proyecto, dir_actual)

        Dim doc_xml As New XmlDocument
        Dim xslt As XslTransform
        Dim xmlw As XmlTextWriter
        Dim xslt_gen As XslTransform

        'Generamos la pagina a en rtf con todos los controles
        'Cargamos el xml_completo en el documento xmlcompleto
        doc_xml.XmlResolver = Nothing
        ' Because XmlResolver was set to Nothing above, Load does not fetch external DTDs or
        ' entities. A load failure is only shown to the user; execution continues, and the
        ' transforms run on whatever doc_xml holds.
        Try
            doc_xml.Load(Me.ruta_proyecto & Me.directorio & System.IO.Path.DirectorySeparatorChar & Me.fichero & ".xml")
        Catch ex As Exception
            Me.mostrar_mensaje(ex.Message, MsgBoxStyle.Exclamation)
        End Try

        xslt = New XslTransform
        Try
            ' Encoding.Default is the system's ANSI code page, so non-ASCII characters in the RTF
            ' depend on the machine's regional settings. Any exception in this block is swallowed,
            ' which can leave a missing or partial _gen.rtf with no message.
            xmlw = New XmlTextWriter(Me.ruta_proyecto & Me.directorio & System.IO.Path.DirectorySeparatorChar & Me.fichero & "_gen.rtf", System.Text.Encoding.Default)
            xslt_gen = New XslTransform
            xslt_gen.Load(Me.ruta_proyecto & Me.directorio & System.IO.Path.DirectorySeparatorChar & Me.fichero & ".xslt")
            xslt_gen.Transform(doc_xml, Nothing, xmlw, Nothing)
            xmlw.Close()
        Catch ex As Exception
        End Try

        'Ponierndo los simbolos en codigo rtf
        Me.func.gen_xslt(Me.fichero & "_gen.rtf", Me.directorio, Me.fichero, Me.ruta_proyecto, Me.ruta_proyecto)
        Try
            ' Repeats the transform after the second gen_xslt call, overwriting the first pass's
            ' _gen.rtf. Errors are again swallowed.
            xmlw = New XmlTextWriter(Me.ruta_proyecto & Me.directorio & System.IO.Path.DirectorySeparatorChar & Me.fichero & "_gen.rtf", System.Text.Encoding.Default)
            xslt_gen = New XslTransform
            xslt_gen.Load(Me.ruta_proyecto & Me.directorio & System.IO.Path.DirectorySeparatorChar & Me.fichero & ".xslt")
            xslt_gen.Transform(doc_xml, Nothing, xmlw, Nothing)
            xmlw.Close()
        Catch ex As Exception
        End Try
        ' Post-processes the final RTF in place. It runs even if either transform failed.
        funciones.funciones.Quitar_marcas_en_RTF(Me.ruta_proyecto & Me.directorio & System.IO.Path.DirectorySeparatorChar & Me.fichero & "_gen.rtf")

    End Sub

    ''' <summary>
    ''' Only lista = "niveles" is handled; any other value does nothing. It links each level's load
    ''' text boxes to the drawing's controls. It then fills them, and the slab data, from the
    ''' project's Est_Niv_Tab rows in three passes: basement rows ("s"), floor rows ("p"), and rows
    ''' typed "c", which all go to slot 0.
    ''' </summary>
    Private Sub carga_lista(ByVal lista As String, ByVal tabla As String)
        Dim conn As New Acceso_datos.Acceso_datos
        Select Case lista
            Case "niveles"
                Call Me.obtener_niveles()
                ' ReDim takes an upper bound, so array_plantas holds total+1 entries: slot 0,
                ' floors 1..numero_plantas and basements numero_plantas+1..total. For example, 3
                ' floors and 2 basements give slots 0..5.
                Dim numero_plantas_total As Integer = Me.numero_plantas + Me.numero_sotanos
                ReDim Preserve Me.array_plantas(numero_plantas_total)
                For i As Integer = 0 To Me.array_plantas.Length - 1
                    Me.dibujo_estructuras_forjado.array_controles(i).tipo_forjado.SelectedIndex = 0
                    ' Each entry takes the drawing's own text boxes, so writing TB_...Text below
                    ' changes what the drawing shows.
                    Me.array_plantas(i).TB_peso_propio = Me.dibujo_estructura.array_controles(i).carga1
                    Me.array_plantas(i).TB_concarga = Me.dibujo_estructura.array_controles(i).carga2
                    Me.array_plantas(i).TB_sobrecarga_uso = Me.dibujo_estructura.array_controles(i).carga3
                    Me.array_plantas(i).TB_tabiqueria = Me.dibujo_estructura.array_controles(i).carga4
                    ' Handlers are added on every call, so loading again on the same controls
                    ' makes TextBox_TextChanged run once per registration. The Text assignments
                    ' below also raise it whenever they change the text.
                    AddHandler Me.array_plantas(i).TB_concarga.TextChanged, AddressOf Me.TextBox_TextChanged
                    AddHandler Me.array_plantas(i).TB_peso_propio.TextChanged, AddressOf Me.TextBox_TextChanged
                    AddHandler Me.array_plantas(i).TB_sobrecarga_uso.TextChanged, AddressOf Me.TextBox_TextChanged
                    AddHandler Me.array_plantas(i).TB_tabiqueria.TextChanged, AddressOf Me.TextBox_TextChanged
                Next

                Dim ds_est_nevel As DataSet
                Dim numero_sotano_aux, i_sotano_aux, i_planta_aux, i_sotano_df, i_planta_df As Integer
                ' Level data comes from the project connection oConn_P, not from the catalogue.
                Me.acceso_bd.conexion = Me.oConn_P
                ds_est_nevel = Me.acceso_bd.ejecuta_consulta("select * from Est_Niv_Tab where tipo_planta=""s"" order by id_nivel desc", Me.error_txt)
                ' The loop runs for the smaller of the row count and numero_sotanos, and only its
                ' last pass is shifted so the final row lines up with the end. With 3 floors, 3
                ' basements and 2 rows, row 0 goes to slot 4 and row 1 to slot 6, leaving slot 5
                ' unchanged. With 2 basements and 4 rows, row 0 goes to slot 4 and row 3, not row
                ' 1, goes to slot 5.
                For i_sotano_aux = 0 To Me.func.MIN(ds_est_nevel.Tables(0).Rows.Count - 1, Me.numero_sotanos - 1)
                    i_sotano_df = 0
                    i_planta_df = 0
                    numero_sotano_aux = Me.numero_plantas + 1 + i_sotano_aux
                    If ds_est_nevel.Tables(0).Rows.Count < Me.numero_sotanos Then
                        If i_sotano_aux = Me.func.MIN(ds_est_nevel.Tables(0).Rows.Count - 1, Me.numero_sotanos - 1) Then
                            i_planta_df = Me.numero_sotanos - ds_est_nevel.Tables(0).Rows.Count
                        End If
                    Else
                        If i_sotano_aux = Me.func.MIN(ds_est_nevel.Tables(0).Rows.Count - 1, Me.numero_sotanos - 1) Then
                            i_sotano_df = ds_est_nevel.Tables(0).Rows.Count - Me.numero_sotanos
                        End If
                    End If
                    i_planta_aux = numero_sotano_aux + i_planta_df
                    Me.array_plantas(i_planta_aux).TB_sobrecarga_uso.Text = FixNull(ds_est_nevel.Tables(0).Rows(i_sotano_aux + i_sotano_df).Item("sobrecarga").ToString)
                    Me.array_plantas(i_planta_aux).TB_peso_propio.Text = FixNull(ds_est_nevel.Tables(0).Rows(i_sotano_aux + i_sotano_df).Item("peso_propio").ToString)
                    Me.array_plantas(i_planta_aux).TB_concarga.Text = FixNull(ds_est_nevel.Tables(0).Rows(i_sotano_aux + i_sotano_df).Item("cargas_muertas").ToString)
                    Me.array_plantas(i_planta_aux).TB_tabiqueria.Text = FixNull(ds_est_nevel.Tables(0).Rows(i_sotano_aux + i_sotano_df).Item("tabiqueria").ToString)

                    ' Slab data follows the same slot. The stored index_forjado must be a valid
                    ' position in the combo's current items, or setting SelectedIndex fails.
                    With Me.dibujo_estructuras_forjado
                        .array_controles(i_planta_aux).sNom_forjado = FixNull(ds_est_nevel.Tables(0).Rows(i_sotano_aux + i_sotano_df).Item("forjado").ToString)
                        .array_controles(i_planta_aux).iId_forjado = obten_entero(FixNull(ds_est_nevel.Tables(0).Rows(i_sotano_aux + i_sotano_df).Item("forjado_tags").ToString))
                        .array_controles(i_planta_aux).tipo_forjado.SelectedIndex = obten_entero(FixNull(ds_est_nevel.Tables(0).Rows(i_sotano_aux + i_sotano_df).Item("index_forjado").ToString))
                        .array_controles(i_planta_aux).sAncho_vigueta = FixNull(ds_est_nevel.Tables(0).Rows(i_sotano_aux + i_sotano_df).Item("ancho_vigueta").ToString)
                        .array_controles(i_planta_aux).sIntereje_vigueta = FixNull(ds_est_nevel.Tables(0).Rows(i_sotano_aux + i_sotano_df).Item("intereje_vigueta").ToString)
                        .array_controles(i_planta_aux).sBloque_alig = FixNull(ds_est_nevel.Tables(0).Rows(i_sotano_aux + i_sotano_df).Item("bloque_aligerante").ToString)
                        .array_controles(i_planta_aux).sBloque_alig_ret = FixNull(ds_est_nevel.Tables(0).Rows(i_sotano_aux + i_sotano_df).Item("bloque_aligerante_ret").ToString)
                        .array_controles(i_planta_aux).sEspesor_CC = FixNull(ds_est_nevel.Tables(0).Rows(i_sotano_aux + i_sotano_df).Item("espesor_CC").ToString)
                        .array_controles(i_planta_aux).sEspesor_tablero = FixNull(ds_est_nevel.Tables(0).Rows(i_sotano_aux + i_sotano_df).Item("espesor_tablero").ToString)
                        ' canto passes through obten_doble and back to text, so its format follows
                        ' the current culture rather than the stored text.
                        .array_controles(i_planta_aux).sCanto_total = obten_doble(ds_est_nevel.Tables(0).Rows(i_sotano_aux + i_sotano_df).Item("canto")).ToString
                    End With

                Next

                ds_est_nevel = Me.acceso_bd.ejecuta_consulta("select * from Est_Niv_Tab where tipo_planta=""p"" order by id_nivel", Me.error_txt)
                ' Floor rows ascend by id_nivel and are placed from the top down: with 3 floors,
                ' rows 0, 1 and 2 go to slots 3, 2 and 1. When there are fewer rows than floors,
                ' the lowest floors keep their previous values.
                For i_planta_aux = 0 To Me.func.MIN(ds_est_nevel.Tables(0).Rows.Count - 1, Me.numero_plantas - 1)
                    Dim numero_planta As Integer = Me.numero_plantas - i_planta_aux
                    Me.array_plantas(numero_planta).TB_sobrecarga_uso.Text = FixNull(ds_est_nevel.Tables(0).Rows(i_planta_aux).Item("sobrecarga").ToString)
                    Me.array_plantas(numero_planta).TB_peso_propio.Text = FixNull(ds_est_nevel.Tables(0).Rows(i_planta_aux).Item("peso_propio").ToString)
                    Me.array_plantas(numero_planta).TB_concarga.Text = FixNull(ds_est_nevel.Tables(0).Rows(i_planta_aux).Item("cargas_muertas").ToString)
                    Me.array_plantas(numero_planta).TB_tabiqueria.Text = FixNull(ds_est_nevel.Tables(0).Rows(i_planta_aux).Item("tabiqueria").ToString)
                    With Me.dibujo_estructuras_forjado
                        .array_controles(numero_planta).sNom_forjado = FixNull(ds_est_nevel.Tables(0).Rows(i_planta_aux).Item("forjado").ToString)
                        .array_controles(numero_planta).iId_forjado = obten_entero(FixNull(ds_est_nevel.Tables(0).Rows(i_planta_aux).Item("forjado_tags").ToString))
                        .array_controles(numero_planta).tipo_forjado.SelectedIndex = obten_entero(FixNull(ds_est_nevel.Tables(0).Rows(i_planta_aux).Item("index_forjado").ToString))
                        .array_controles(numero_planta).sAncho_vigueta = FixNull(ds_est_nevel.Tables(0).Rows(i_planta_aux).Item("ancho_vigueta").ToString)
                        .array_controles(numero_planta).sIntereje_vigueta = FixNull(ds_est_nevel.Tables(0).Rows(i_planta_aux).Item("intereje_vigueta").ToString)
                        .array_controles(numero_planta).sBloque_alig = FixNull(ds_est_nevel.Tables(0).Rows(i_planta_aux).Item("bloque_aligerante").ToString)
                        .array_controles(numero_planta).sBloque_alig_ret = FixNull(ds_est_nevel.Tables(0).Rows(i_planta_aux).Item("bloque_aligerante_ret").ToString)
                        .array_controles(numero_planta).sEspesor_CC = FixNull(ds_est_nevel.Tables(0).Rows(i_planta_aux).Item("espesor_CC").ToString)
                        .array_controles(numero_planta).sEspesor_tablero = FixNull(ds_est_nevel.Tables(0).Rows(i_planta_aux).Item("espesor_tablero").ToString)
                        .array_controles(numero_planta).sCanto_total = obten_doble(ds_est_nevel.Tables(0).Rows(i_planta_aux).Item("canto")).ToString
                    End With
                Next

                ' Every "c" row is written to slot 0, so when there are several rows the last one
                ' read overwrites the others. With no rows, slot 0 keeps its earlier values,
                ' including the combo index 0 set above.
                ds_est_nevel = Me.acceso_bd.ejecuta_consulta("select * from Est_Niv_Tab where tipo_planta=""c"" order by id_nivel", Me.error_txt)
                For i_planta_aux = 0 To ds_est_nevel.Tables(0).Rows.Count - 1
                    Dim numero_planta As Integer = 0
                    Me.array_plantas(numero_planta).TB_sobrecarga_uso.Text = FixNull(ds_est_nevel.Tables(0).Rows(i_planta_aux).Item("sobrecarga").ToString)
                    Me.array_plantas(numero_planta).TB_peso_propio.Text = FixNull(ds_est_nevel.Tables(0).Rows(i_planta_aux).Item("peso_propio").ToString)
                    Me.array_plantas(numero_planta).TB_concarga.Text = FixNull(ds_est_nevel.Tables(0).Rows(i_planta_aux).Item("cargas_muertas").ToString)
                    Me.array_plantas(numero_planta).TB_tabiqueria.Text = FixNull(ds_est_nevel.Tables(0).Rows(i_planta_aux).Item("tabiqueria").ToString)
                    With Me.dibujo_estructuras_forjado
                        Dim i As Integer = 0
                        .array_controles(i).sNom_forjado = FixNull(ds_est_nevel.Tables(0).Rows(i_planta_aux).Item("forjado").ToString)
                        .array_controles(i).iId_forjado = obten_entero(FixNull(ds_est_nevel.Tables(0).Rows(i_planta_aux).Item("forjado_tags").ToString))
                        .array_controles(i).tipo_forjado.SelectedIndex = obten_entero(FixNull(ds_est_nevel.Tables(0).Rows(i_planta_aux).Item("index_forjado").ToString))
                        .array_controles(i).sAncho_vigueta = FixNull(ds_est_nevel.Tables(0).Rows(i_planta_aux).Item("ancho_vigueta").ToString)
                        .array_controles(i).sIntereje_vigueta = FixNull(ds_est_nevel.Tables(0).Rows(i_planta_aux).Item("intereje_vigueta").ToString)
                        .array_controles(i).sBloque_alig = FixNull(ds_est_nevel.Tables(0).Rows(i_planta_aux).Item("bloque_aligerante").ToString)
                        .array_controles(i).sBloque_alig_ret = FixNull(ds_est_nevel.Tables(0).Rows(i_planta_aux).Item("bloque_aligerante_ret").ToString)
                        .array_controles(i).sEspesor_CC = FixNull(ds_est_nevel.Tables(0).Rows(i_planta_aux).Item("espesor_CC").ToString)
                        .array_controles(i).sEspesor_tablero = FixNull(ds_est_nevel.Tables(0).Rows(i_planta_aux).Item("espesor_tablero").ToString)
                        .array_controles(i).sCanto_total = obten_doble(ds_est_nevel.Tables(0).Rows(i_planta_aux).Item("canto")).ToString
                    End With
                Next
                ' The loading flag is cleared only after all three passes have written their
                ' values.
                Me.dibujo_estructuras_forjado.boolCargando = False
                Me.dibujo_estructuras_forjado.oculta_panel_car()
        End Select
    End Sub

    ''' <summary>
    ''' Refills the combo with a fixed list for options 1 to 3, clearing it first so repeated calls
    ''' do not duplicate items. Any other option leaves the combo untouched. The order in which
    ''' items are added defines the SelectedIndex each entry gets.
    ''' </summary>
    Private Sub carga_combo(ByVal combo As ComboBox, ByVal opcion As Integer)
        Select Case opcion
            Case 1
                combo.Items.Clear()
                combo.Items.Add("Solera")
                combo.Items.Add("Forjado autoportante")
            Case 2
                combo.Items.Clear()
                combo.Items.Add("Forjados unidirecc. de semiviguetas de hormigón armado")
                combo.Items.Add("Forjados unidirecc. de semiviguetas de hormigón pretensado")
                combo.Items.Add("Forjados unidirecc. de losas alveoladas pretensadas")
                combo.Items.Add("Forjados unidirecc. de nervios in situ de hormigón armado")
                combo.Items.Add("Forjados bidirecci. de hormigón armado(forjados reticulares)")
                combo.Items.Add("Losas macizas de hormigón armado")

            Case 3
                combo.Items.Clear()
                combo.Items.Add("Casetones perdidos")
                combo.Items.Add("Bloques aligerantes de mortero")
                combo.Items.Add("Bloques aligerantes cerámicos")
                combo.Items.Add("Boloques aligerantes de poliéster")

        End Select




    End Sub


End Class
