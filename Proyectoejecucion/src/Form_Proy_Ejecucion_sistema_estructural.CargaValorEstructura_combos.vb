' Loads saved structural-system choices into the form and gathers the descriptive texts tied to
' them. Catalogue queries on oConn_Cat fill the combo lists. Project queries on oConn_P then
' restore selected indexes, text boxes, radio buttons and check boxes from the first row of each
' project table, so a list has to be filled before its index is restored. Every query goes through
' the shared acceso_bd.conexion and error_txt, so each step sets the connection first and reads
' error_txt right after the call. obten_valores_tipo_calculo turns a checked option's Tag into
' language-specific texts kept in form-level fields, and the preview button generates an RTF file
' and opens it in a viewer.
Imports System.IO
Imports Acceso_datos.acceso_bd
Imports Mapas.Dibujo_estructura
Imports TXTextControl
Imports clases_resx.idioma_res
Imports Visualizador_RTF_XT.visualizadorRTFXt
Imports funNum = funciones.funciones

Partial Public Class Form_Proy_Ejecucion_sistema_estructural
    Inherits formulario_resx.form_resx

    ''' <summary>
    ''' Fills the reinforced-concrete and foundation-concrete lists, then restores the saved
    ''' selections from Est_Hormigon_Datos and Est_Hormigon_Datos_Cim. cb_resis_car_Formigon and
    ''' cb_res_cemento_cim are not filled here, but their SelectedIndex is set below, so they must
    ''' already hold enough items for the stored index.
    ''' </summary>
    Private Sub cargar_combos_hormigon()
        '**********************************
        '          LOS COMBOS
        '**********************************
        ' ESTRUCTURAS DE HORMIGON ARMADO
        ' combo cb_resis_car_Formigon
        ' combo cb_tipo_cemento
        ' combo cb_consistencia
        ' combo cb_nivel_control
        ' combo cb_designacion_acero
        ' combo cb_nivel_control_acero
        ' combo cb_nivel_control_ejecucion
        ' ESTRUCTURAS DE CIMENTACION DE HORMIGON
        ' combo cb_res_cemento_cim
        ' combo cb_tipo_cemento_cim
        ' combo cb_consistencia_cim
        ' combo cb_nivel_control_cim
        '********************************************************************
        '***********************************************************************
        '   cargas combo 
        '****************************
        CargaCb(cb_tipo_cemento_cim, "Select * from Est_Hormigon_Tipo_Cemento", _
                "tipo_cemento")
        ' Lists with several language versions are filtered by idiomaToInt, so only rows for the
        ' current language are loaded. Cement types and reinforcement designations are loaded
        ' without that filter and are the same in every language.
        CargaCb(cb_consistencia_cim, "Select * from Est_Hormigon_Consistencia where idioma=" & idiomaToInt, _
                "consistencia")
        CargaCb(cb_nivel_control_cim, "Select * from Est_Hormigon_NivelControl1 where idioma=" & idiomaToInt, _
                 "nivel_control")

        CargaCb(cb_tipo_cemento, "Select * from Est_Hormigon_Tipo_Cemento", _
                "tipo_cemento")
        CargaCb(cb_consistencia, "Select * from Est_Hormigon_Consistencia where idioma=" & idiomaToInt, _
                "consistencia")
        CargaCb(cb_nivel_control, "Select * from Est_Hormigon_NivelControl1 where idioma=" & idiomaToInt, _
                "nivel_control")

        CargaCb(cbDesignacionAceroArmaduras, "Select * from Est_Hormigon_Armadura", "designacion")
        CargaCb(cbNivelControlAceroArmaduras, "Select * from Est_Hormigon_NivelControl2 where idioma=" & idiomaToInt, _
                "nivel_control")
        CargaCb(cbNivelControlEjecucion, "Select * from Est_Hormigon_NivelControl3 where idioma=" & idiomaToInt, _
                "nivel_control")
        '****************************
        ' consulta datos Hormigo
        '***************************
        Dim oDs, Ds_cim As DataSet
        Dim sSql As String = ""
        '   carga datos hormigon
        acceso_bd.conexion = oConn_P
        ' CargaCb left the shared connection on the catalogue database, which is why it is pointed
        ' back at the project database before the saved values are read.
        sSql = "select * from Est_Hormigon_Datos"
        ' ejecuta_consulta reports failure through error_txt, and an empty string is treated as
        ' success. On failure or with no rows, the form keeps whatever the controls already
        ' showed.
        oDs = acceso_bd.ejecuta_consulta(sSql, error_txt)
        If error_txt = "" Then
            If oDs.Tables(0).Rows.Count > 0 Then
                ' Columns combo1 to combo7 hold list positions, not values. They only mean
                ' something because CargaCb adds items in the order the rows came back. For
                ' example, combo2 = 3 selects the fourth cement type returned by
                ' Est_Hormigon_Tipo_Cemento.
                cb_resis_car_Formigon.SelectedIndex = funNum.obten_entero(oDs.Tables(0).Rows(0)("combo1"))
                cb_tipo_cemento.SelectedIndex = funNum.obten_entero(oDs.Tables(0).Rows(0)("combo2"))
                cb_consistencia.SelectedIndex = funNum.obten_entero(oDs.Tables(0).Rows(0)("combo3"))
                cb_nivel_control.SelectedIndex = funNum.obten_entero(oDs.Tables(0).Rows(0)("combo4"))

                cbDesignacionAceroArmaduras.SelectedIndex = funNum.obten_entero(oDs.Tables(0).Rows(0)("combo5"))
                cbNivelControlAceroArmaduras.SelectedIndex = funNum.obten_entero(oDs.Tables(0).Rows(0)("combo6"))
                cbNivelControlEjecucion.SelectedIndex = funNum.obten_entero(oDs.Tables(0).Rows(0)("combo7"))

                tb_tam_arido1.Text = funNum.FixNull(oDs.Tables(0).Rows(0)("arido1"))
                tb_tam_arido2.Text = funNum.FixNull(oDs.Tables(0).Rows(0)("arido2"))

                ' Each flag checks its radio button only when it equals 1, and a button is never
                ' cleared here. If both flags are 1, the accidental assignment runs last, and if
                ' neither is 1 the current selection stays.
                If oDs.Tables(0).Rows(0)("persistente") = 1 Then rd_situacion_persistente.Checked = True
                If oDs.Tables(0).Rows(0)("accidental") = 1 Then rd_situacion_accidental.Checked = True

                Dim iTipo As Integer
                iTipo = funNum.obten_entero(oDs.Tables(0).Rows(0)("tipo_calculo"))
                selecciona_radio_calculo(Panel_calculo_hormigon, iTipo)

            End If

        End If

        'carga datos hormigon cimentacion

        acceso_bd.conexion = oConn_P
        ' The foundation row uses the same column layout with fewer fields: four combos, one
        ' aggregate size and the two design-situation flags.
        sSql = "select * from Est_Hormigon_Datos_Cim"

        ds_cim = acceso_bd.ejecuta_consulta(sSql, error_txt)
        If error_txt = "" Then
            If ds_cim.Tables(0).Rows.Count > 0 Then
                cb_res_cemento_cim.SelectedIndex = funNum.obten_entero(ds_cim.Tables(0).Rows(0)("combo1"))
                cb_tipo_cemento_cim.SelectedIndex = funNum.obten_entero(ds_cim.Tables(0).Rows(0)("combo2"))
                cb_consistencia_cim.SelectedIndex = funNum.obten_entero(ds_cim.Tables(0).Rows(0)("combo3"))
                cb_nivel_control_cim.SelectedIndex = funNum.obten_entero(ds_cim.Tables(0).Rows(0)("combo4"))
                tb_tam_arido_cim1.Text = funNum.FixNull(ds_cim.Tables(0).Rows(0)("arido1"))
                If ds_cim.Tables(0).Rows(0)("persistente") = 1 Then rd_situacion_persistente_cim.Checked = True
                If ds_cim.Tables(0).Rows(0)("accidental") = 1 Then rd_situacion_accidental_cim.Checked = True

            End If

        End If
    End Sub
    ''' <summary>
    ''' Clears the combo, then adds the value of column campo from every row returned by sql on the
    ''' catalogue connection, in row order. That order is what makes the stored SelectedIndex values
    ''' line up. On a query error or an empty result, the combo is left empty.
    ''' </summary>
    Private Sub CargaCb(ByVal combo As controles.control_combo_flat, ByVal sql As String, ByVal campo As String)
        combo.Items.Clear()
        acceso_bd.conexion = oConn_Cat
        Dim oDs As DataSet
        oDs = acceso_bd.ejecuta_consulta(sql, error_txt)

        If error_txt = "" Then
            If oDs.Tables(0).Rows.Count > 0 Then
                Dim i As Integer
                For i = 0 To oDs.Tables(0).Rows.Count - 1
                    combo.Items.Add(oDs.Tables(0).Rows(i).Item(campo))

                Next

            End If
        End If
    End Sub
    ''' <summary>
    ''' Fills the masonry type list from the catalogue, filtered by language, then restores the
    ''' saved masonry choices and text fields from the first row of Est_Fabrica_Datos. The other
    ''' four masonry combos are not filled here.
    ''' </summary>
    Private Sub cargar_combo_fabrica()
        Dim oDs As DataSet
        Dim sSql As String = ""
        acceso_bd.conexion = oConn_Cat
        sSql = "SELECT * FROM Est_Fab_Tipo WHERE idioma = " & idiomaToInt()
        oDs = acceso_bd.ejecuta_consulta(sSql, error_txt)
        ' The list is cleared only when the query succeeds and returns rows, so an empty result
        ' keeps the previous items, unlike CargaCb.
        If error_txt = "" And oDs.Tables(0).Rows.Count > 0 Then
            cb_TipoFabrica.Items.Clear()
            Dim i As Integer
            For i = 0 To oDs.Tables(0).Rows.Count - 1
                cb_TipoFabrica.Items.Add(funNum.FixNull(oDs.Tables(0).Rows(i)("Tipo_fabrica")))
            Next
        End If

        ' The type list comes from the catalogue, but the saved selections are stored with the
        ' project, so the connection is switched before this second query.
        acceso_bd.conexion = oConn_P
        sSql = "SELECT * FROM Est_Fabrica_Datos"
        oDs = acceso_bd.ejecuta_consulta(sSql, error_txt)
        If error_txt = "" Then
            If oDs.Tables(0).Rows.Count > 0 Then
                ' combo1 to combo5 are list positions that depend on each combo's current item
                ' order, while the text fields hold free values.
                cb_TipoFabrica.SelectedIndex = funNum.obten_entero(oDs.Tables(0).Rows(0)("combo1"))
                cb_resist_matfab.SelectedIndex = funNum.obten_entero(oDs.Tables(0).Rows(0)("combo2"))
                cb_tipo_morterofab.SelectedIndex = funNum.obten_entero(oDs.Tables(0).Rows(0)("combo3"))
                cb_plast_morterofab.SelectedIndex = funNum.obten_entero(oDs.Tables(0).Rows(0)("combo4"))
                cb_espesor_juntas.SelectedIndex = funNum.obten_entero(oDs.Tables(0).Rows(0)("combo5"))
                tb_otros_fabrica.Text = funNum.FixNull(oDs.Tables(0).Rows(0)("otros"))
                tb_resist_matfab.Text = funNum.FixNull(oDs.Tables(0).Rows(0)("mat_fab"))
                tb_resist_morfab.Text = funNum.FixNull(oDs.Tables(0).Rows(0)("mortero"))
                tb_espesor_juntas.Text = funNum.FixNull(oDs.Tables(0).Rows(0)("esp_juntas"))


                Dim iTipo As Integer
                iTipo = funNum.obten_entero(oDs.Tables(0).Rows(0)("tipo_calculo"))
                selecciona_radio_calculo(Panel_calculo_fabrica, iTipo)
            End If
        End If

    End Sub
    ''' <summary>
    ''' Fills the given combo with the strength classes (Clase_resist) of the wood type iTipo, in
    ''' row order, so callers pick both the type and the target list. If the query fails or finds no
    ''' rows for that type, the combo keeps its previous items.
    ''' </summary>
    Private Sub cargar_combo_madera(ByVal iTipo As Integer, ByVal combo As controles.control_combo_flat)
        'cargamos los datos de la madera
        Dim oDs As DataSet
        Dim sSql As String = ""

        acceso_bd.conexion = oConn_Cat
        sSql = "select * from Est_Madera_Datos where Tipo_madera=" & iTipo.ToString
        oDs = acceso_bd.ejecuta_consulta(sSql, error_txt)
        If error_txt = "" And oDs.Tables(0).Rows.Count > 0 Then
            combo.Items.Clear()
            Dim i As Integer
            For i = 0 To oDs.Tables(0).Rows.Count - 1
                combo.Items.Add(funNum.FixNull(oDs.Tables(0).Rows(i)("Clase_resist")))
            Next
        End If
    End Sub
    ''' <summary>
    ''' Restores the chosen main structure. Id_Relacionado from the first row of Est_Est_Res_Val is
    ''' matched against the Tag of each control_radio_flat in Panel_estruct_resist. A value of 0 or
    ''' less leaves the panel untouched.
    ''' </summary>
    Private Sub CargaValorEstructura()
        'Cargamos los valores de las estructuras
        Dim oDs As DataSet
        Dim i As Integer, sSql As String
        sSql = "select * from Est_Est_Res_Val"
        acceso_bd.conexion = oConn_P
        oDs = acceso_bd.ejecuta_consulta(sSql, error_txt)
        If error_txt = "" And oDs.Tables(0).Rows.Count > 0 Then
            i = funNum.obten_entero(oDs.Tables(0).Rows(0)("Id_Relacionado"))
            If i > 0 Then
                Dim iControl As Control
                Dim rFor As controles.control_radio_flat
                For Each iControl In Panel_estruct_resist.Controls
                    ' The type is matched by its lower-cased full name, so only controls of
                    ' exactly that class are considered, and other controls in the panel are
                    ' skipped.
                    If LCase(iControl.GetType.ToString) = "controles.control_radio_flat" Then
                        rFor = CType(iControl, controles.control_radio_flat)
                        ' Tag is compared with the Integer through late binding, so a Tag of "3"
                        ' or 3 matches Id_Relacionado 3. Only the first matching button is
                        ' checked, because the loop stops there.
                        If rFor.Tag = i Then rFor.Checked = True : Exit For
                    End If
                Next
            End If
            oDs = Nothing
        End If
    End Sub
    ''' <summary>
    ''' Same lookup as CargaValorEstructura, but it reads Est_Est_Res_Com_Tip_Val and selects among
    ''' the radio buttons in Panel_estruct_resist_comp_tip.
    ''' </summary>
    Private Sub CargaValorEstructuraComplementaria()

        'Cargamos los valores de las estructuras complementarias tipo
        Dim oDs As DataSet
        Dim i As Integer, sSql As String
        sSql = "select * from Est_Est_Res_Com_Tip_Val"
        acceso_bd.conexion = oConn_P
        oDs = acceso_bd.ejecuta_consulta(sSql, error_txt)
        If error_txt = "" And oDs.Tables(0).Rows.Count > 0 Then
            i = funNum.obten_entero(oDs.Tables(0).Rows(0)("Id_Relacionado"))
            If i > 0 Then
                Dim iControl As Control
                Dim rFor As controles.control_radio_flat

                For Each iControl In Panel_estruct_resist_comp_tip.Controls
                    If LCase(iControl.GetType.ToString) = "controles.control_radio_flat" Then
                        rFor = CType(iControl, controles.control_radio_flat)
                        If rFor.Tag = i Then rFor.Checked = True : Exit For
                    End If
                Next
            End If
            oDs = Nothing
        End If
    End Sub
    ''' <summary>
    ''' Reads Est_Est_Res_Com_Val and checks the check box in Panel_estruct_resist_comp whose Tag
    ''' equals Id_Relacionado. Only one stored id is read, so at most one box gets checked, and
    ''' boxes that are already checked are left as they are.
    ''' </summary>
    Private Sub ExisteEstructuraComplementaria()
        'Cargamos los valores de las estructuras complementarias
        Dim oDs As DataSet
        Dim i As Integer, sSql As String
        sSql = "select * from Est_Est_Res_Com_Val"
        acceso_bd.conexion = oConn_P
        oDs = acceso_bd.ejecuta_consulta(sSql, error_txt)
        If error_txt = "" And oDs.Tables(0).Rows.Count > 0 Then
            i = funNum.obten_entero(oDs.Tables(0).Rows(0)("Id_Relacionado"))
            If i > 0 Then
                Dim iControl As Control
                Dim rFor As CheckBox
                For Each iControl In Panel_estruct_resist_comp.Controls
                    If LCase(iControl.GetType.ToString) = "system.windows.forms.checkbox" Then
                        rFor = CType(iControl, CheckBox)
                        If rFor.Tag = i Then rFor.Checked = True : Exit For
                    End If
                Next
            End If
            oDs = Nothing
        End If
    End Sub
    ''' <summary>
    ''' Reads the number of floors and basements of the current project from the general database,
    ''' using 1 and 0 when the project row is missing. It then has both drawing objects build their
    ''' tables with those counts.
    ''' </summary>
    Private Sub obtener_niveles()
        Dim sSql As String
        Dim oDS As DataSet
        sSql = "select * from Proyectos where id_proyecto=" & id_proyecto.ToString
        acceso_bd.conexion = oConn_G
        oDS = acceso_bd.ejecuta_consulta(sSql, error_txt)
        If oDS.Tables(0).Rows.Count > 0 Then

            numero_plantas = oDS.Tables(0).Rows(0)("num_plantas")
            numero_sotanos = oDS.Tables(0).Rows(0)("num_sotanos")

        Else
            numero_plantas = 1
            numero_sotanos = 0
        End If
        'creamos los dataset para albergar las plantas y los sotanos
        dibujo_estructura.creatb(numero_plantas, numero_sotanos)
        ' Both drawings are sized with the same counts, so they always start with matching floor
        ' and basement layouts.
        dibujo_estructuras_forjado.creatb(numero_plantas, numero_sotanos)
    End Sub
    ''' <summary>
    ''' Closes any viewer left open from an earlier preview, so only one stays open, then
    ''' regenerates the RTF. If generation throws, the message is shown and no viewer opens.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Brn_visualizar.Click
        If form_visualizador IsNot Nothing Then
            form_visualizador.Close()
            form_visualizador = Nothing
        End If
        Try
            generar_rtf()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
            Exit Sub
        End Try

        Dim f As New VisualizadorRTF.visualizadorRTF
        ' No separator is inserted between ruta_proyecto and directorio, so ruta_proyecto must end
        ' with one. For example, ruta "R\", directorio "D" and fichero "F" give "R\D\F_gen.rtf".
        f.fichero = ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & "_gen.rtf"
        f.MdiParent = ParentForm
        f.Left = Left : f.Top = Top
        f.Show()
        form_visualizador = f
    End Sub

    ''' <summary>
    ''' Loads the foundation texts. If the first control of Panel_ciment_complementaria is checked,
    ''' the checked option in Panel_ciment_complementaria_Tip inside Panel3 supplies the
    ''' complementary-foundation text. The checked option in Panel_cimentacion then supplies the
    ''' main foundation text and name.
    ''' </summary>
    Private Sub ValoresSegunCimentacion()
        Dim myCheckBox As CheckBox
        ' The complementary switch is taken by position, so it must remain the first control added
        ' to that panel.
        myCheckBox = CType(Panel_ciment_complementaria.Controls(0), CheckBox)
        If Not myCheckBox Is Nothing Then
            If myCheckBox.Checked = True Then
                Dim i As Integer
                For i = 0 To Panel3.Controls.Count - 1
                    If Panel3.Controls(i).Name = "Panel_ciment_complementaria_Tip" Then
                        Dim iControlT As Control
                        Dim rForT As controles.control_radio_flat
                        ' Every child is cast to control_radio_flat, so this panel must contain
                        ' only those buttons. The first checked button with a positive Tag is
                        ' used.
                        For Each iControlT In Panel3.Controls(i).Controls
                            rForT = CType(iControlT, controles.control_radio_flat)
                            If rForT.Checked = True Then
                                If funNum.obten_entero(rForT.Tag) > 0 Then
                                    obten_valores_tipo_calculo(rForT.Tag, "cimentacion_comp")
                                    Exit For
                                End If
                            End If
                        Next
                        ' The outer loop stops after the first panel with the expected name,
                        ' whether or not a text was found in it.
                        Exit For
                    End If
                Next
            End If
        End If
        Dim iControl As Control
        Dim rFor As controles.control_radio_flat
        For Each iControl In Panel_cimentacion.Controls
            rFor = CType(iControl, controles.control_radio_flat)
            If rFor.Checked = True Then
                If funNum.obten_entero(rFor.Tag) > 0 Then
                    obten_valores_tipo_calculo(rFor.Tag, "cimentacion")
                    Exit For
                End If
            End If
        Next
    End Sub
    ''' <summary>
    ''' Reads the checked calculation option in Panel and loads its texts for structure type
    ''' IndexEstruct. complementaria sends them to the complementary fields instead of the main
    ''' ones. Every child of Panel must be a control_radio_flat, and a Nothing panel does nothing.
    ''' </summary>
    Private Sub ValoresSegunCalculo(ByVal IndexEstruct As Integer, ByVal Panel As Panel, Optional ByVal complementaria As Boolean = False)

        If Not Panel Is Nothing Then
            Dim iControl As Control
            Dim rFor As controles.control_radio_flat
            For Each iControl In Panel.Controls
                rFor = CType(iControl, controles.control_radio_flat)
                If rFor.Checked = True Then
                    If funNum.obten_entero(rFor.Tag) > 0 Then
                        If complementaria Then
                            obten_valores_tipo_calculo(rFor.Tag, "calculo_comp", IndexEstruct)
                        Else
                            obten_valores_tipo_calculo(rFor.Tag, "calculo", IndexEstruct)
                        End If
                        Exit For
                    End If
                End If
            Next
        End If
    End Sub
    ''' <summary>
    ''' Maps dato to a catalogue table. For calculation texts, the table is also chosen by
    ''' tipoEstructura: 1 gives Est_Tip_Cal_Hor_Textos and 4 gives Est_Tip_Cal_Mad_Textos. The query
    ''' reads the rows for Id valor in the current language and copies their text columns into the
    ''' form fields for dato.
    ''' </summary>
    Private Sub obten_valores_tipo_calculo(ByVal valor As String, ByVal dato As String, Optional ByVal tipoEstructura As Integer = -1)
        Dim tabla As String = Nothing
        Select Case dato
            Case "cimentacion"
                tabla = "Est_Cim_Textos"
            Case "cimentacion_comp"
                tabla = "Est_Cim_Textos"
            Case "calculo", "calculo_comp"

                Select Case tipoEstructura
                    Case 1
                        tabla = "Est_Tip_Cal_Hor_Textos"
                    Case 2
                        tabla = "Est_Tip_Cal_Fab_Textos"
                    Case 3
                        tabla = "Est_Tip_Cal_Ace_Textos"
                    Case 4
                        tabla = "Est_Tip_Cal_Mad_Textos"
                End Select

            Case "forjados"
                tabla = "Est_Tip_For_Textos"
        End Select


        Dim sSql As String
        acceso_bd.conexion = oConn_Cat
        Try
            ' valor is inserted into the SQL as it is, so it must be a numeric id such as a radio
            ' button's Tag.
            sSql = "Select * from " & tabla & " where Id=" & valor & " and idioma=" & idiomaToInt()
            Dim oDS As DataSet
            Dim i As Integer
            oDS = acceso_bd.ejecuta_consulta(sSql, error_txt)
            If oDS Is Nothing Then Exit Sub
            ' Each row overwrites the same fields, so when several rows match, the last one
            ' returned wins.
            For i = 0 To oDS.Tables(0).Rows.Count - 1

                ' An error on one row, such as a missing column, is swallowed, and the next row is
                ' still processed. The outer Try also swallows errors from building or running the
                ' query, so the fields may keep earlier values.
                Try
                    Select Case dato
                        Case "calculo"
                            texto_tipo_calculo1 = funNum.FixNull(oDS.Tables(0).Rows(i)("Texto1"))
                            texto_tipo_calculo2 = funNum.FixNull(oDS.Tables(0).Rows(i)("Texto2"))
                            texto_tipo_calculo3 = funNum.FixNull(oDS.Tables(0).Rows(i)("Texto3"))
                            texto_tipo_calculo4 = funNum.FixNull(oDS.Tables(0).Rows(i)("Texto4"))
                            texto_tipo_calculo5 = funNum.FixNull(oDS.Tables(0).Rows(i)("Texto5"))
                            texto_tipo_calculo6 = funNum.FixNull(oDS.Tables(0).Rows(i)("Texto6"))

                        Case "cimentacion"
                            texto_cimentacion = funNum.FixNull(oDS.Tables(0).Rows(i)("Texto1"))
                            nombre_cimentacion = funNum.FixNull(oDS.Tables(0).Rows(i)("Nombre"))

                        Case "cimentacion_comp"
                            ' Reset first so a previous text is not kept. Only Spanish and
                            ' Galician get a sentence, so in any other language the field stays
                            ' empty even when Texto1 has content.
                            texto_cimentacion_comp = ""
                            If funNum.FixNull(oDS.Tables(0).Rows(i)("Texto1")) <> "" Then
                                Select Case idiomaToInt()
                                    Case Idiomas.IdiomasUtilidades.Idiomas.espanol
                                        texto_cimentacion_comp = "La cimentación complementaria se ha realizado mediante " & funNum.FixNull(oDS.Tables(0).Rows(i)("Texto1"))
                                    Case Idiomas.IdiomasUtilidades.Idiomas.galego
                                        texto_cimentacion_comp = "A cimentación complementaria realizouse mediante " & funNum.FixNull(oDS.Tables(0).Rows(i)("Texto1"))
                                End Select

                            End If
                        Case "forjados"
                            ' valor is used as a 1-based position. For example, valor "2" stores
                            ' Texto1 in texto_forjados(1).
                            If valor <> "" Then texto_forjados(CType(valor, Integer) - 1) = funNum.FixNull(oDS.Tables(0).Rows(i)("Texto1"))

                        Case "calculo_comp"
                            ' Only Texto2 to Texto6 are copied for the complementary calculation.
                            ' Texto1 is read only in the main "calculo" case.
                            texto_tipo_calculo_comp2 = funNum.FixNull(oDS.Tables(0).Rows(i)("Texto2"))
                            texto_tipo_calculo_comp3 = funNum.FixNull(oDS.Tables(0).Rows(i)("Texto3"))
                            texto_tipo_calculo_comp4 = funNum.FixNull(oDS.Tables(0).Rows(i)("Texto4"))
                            texto_tipo_calculo_comp5 = funNum.FixNull(oDS.Tables(0).Rows(i)("Texto5"))
                            texto_tipo_calculo_comp6 = funNum.FixNull(oDS.Tables(0).Rows(i)("Texto6"))
                    End Select
                Catch ex As Exception
                End Try


            Next

        Catch ex As Exception

        End Try
    End Sub
End Class
