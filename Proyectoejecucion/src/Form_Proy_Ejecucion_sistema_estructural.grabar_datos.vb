' Saves the structural-system form to the project database and marks the form's progress. A save
' writes text-control content and panel values first, then one row per floor level, the chosen
' resistant structures, seismic and durability values and per-material data. Each write through
' acceso_bd reports into error_txt, and each failure is added to errores_grabar, which
' grabar_datos resets before the level rows and checks after the last write. The save, finish and
' closing handlers all run grabar_datos, and they record the form's state only when it returns
' without throwing. Combo handlers update the exposure-class labels shown beside the durability
' choices.
Imports VB = Microsoft.VisualBasic

Partial Public Class Form_Proy_Ejecucion_sistema_estructural
    Inherits formulario_resx.form_resx

    ' The errors of a save's writes, each kept before a later write overwrites error_txt.
    Private errores_grabar As String = ""

    ''' <summary>
    ''' Builds a double-quoted SQL string literal, doubling any embedded double quote, so a"b
    ''' becomes "a""b".
    ''' </summary>
    Private Shared Function texto_sql(ByVal valor As String) As String
        Return Chr(34) & Replace(valor, Chr(34), Chr(34) & Chr(34)) & Chr(34)
    End Function

    ''' <summary>
    ''' Returns the text unquoted when it parses, under the invariant culture, as a finite number,
    ''' so "2.5" is written as 2.5. Anything else, such as "2,5" or "abc", goes through texto_sql
    ''' and is written as a quoted string. NaN and infinity are quoted too, even when TryParse
    ''' accepts them. The original text is returned, not the parsed value, so spacing and exponent
    ''' form pass through unchanged.
    ''' </summary>
    Private Shared Function numero_sql(ByVal valor As String) As String
        Dim d As Double
        If Double.TryParse(valor, System.Globalization.NumberStyles.Float, System.Globalization.CultureInfo.InvariantCulture, d) AndAlso Not Double.IsNaN(d) AndAlso Not Double.IsInfinity(d) Then
            Return valor
        End If
        Return texto_sql(valor)
    End Function

    ''' <summary>
    ''' Only the "niveles" list is handled, and any other value of lista writes nothing. Position i
    ''' selects both the floor panel in array_plantas and its slab settings in
    ''' dibujo_estructuras_forjado.array_controles, so the second array must have at least as many
    ''' entries as the first.
    ''' </summary>
    Private Sub grabar_tabla(ByVal lista As String, ByVal tabla As String)
        Dim j As Integer
        Dim c_aux As String
        Select Case lista
            Case "niveles"
                Dim canto_aux As String
                Dim espesor_CC_aux As String
                Dim espesor_tablero_aux As String
                Dim carga_muerta_aux As String
                Dim sobrecarga_aux As String
                Dim tabiqueria_aux As String
                Dim sql As String
                Dim mr As DataSet
                Dim ancho_aux As String
                Dim i As Integer
                Dim forjado_aux As String
                Dim id_forjado_aux As String
                Dim bloque_aux As String
                Dim bloque_aux_ret As String
                Dim intereje_aux As String
                Dim peso_propio_aux As String
                Dim index_forjado_aux As String
                Dim tipo_planta As String
                acceso_bd.conexion = oConn_P

                ' For each level, the code checks whether a row with that id_nivel already exists,
                ' then updates it or inserts a new one. The check and the update name Est_Niv_Tab
                ' directly, while the insert uses tabla.
                For i = 0 To array_plantas.Length - 1
                    j = i
                    forjado_aux = dibujo_estructuras_forjado.array_controles(i).sNom_forjado
                    id_forjado_aux = dibujo_estructuras_forjado.array_controles(i).iId_forjado
                    ancho_aux = dibujo_estructuras_forjado.array_controles(i).sAncho_vigueta
                    intereje_aux = dibujo_estructuras_forjado.array_controles(i).sIntereje_vigueta
                    bloque_aux = dibujo_estructuras_forjado.array_controles(i).sBloque_alig
                    canto_aux = dibujo_estructuras_forjado.array_controles(i).sCanto_total
                    espesor_CC_aux = dibujo_estructuras_forjado.array_controles(i).sEspesor_CC
                    espesor_tablero_aux = dibujo_estructuras_forjado.array_controles(i).sEspesor_tablero
                    bloque_aux_ret = dibujo_estructuras_forjado.array_controles(i).sBloque_alig_ret
                    index_forjado_aux = dibujo_estructuras_forjado.array_controles(i).iIndex_forxado

                    ' Decimal commas become points so that numero_sql can recognise values such as
                    ' "2,5" as numbers.
                    carga_muerta_aux = Replace(array_plantas(j).TB_concarga.Text, ",", ".")
                    sobrecarga_aux = Replace(array_plantas(j).TB_sobrecarga_uso.Text, ",", ".")
                    peso_propio_aux = Replace(array_plantas(j).TB_peso_propio.Text, ",", ".")
                    tabiqueria_aux = Replace(array_plantas(j).TB_tabiqueria.Text, ",", ".")

                    ' The type of each level follows its position. i = 0 is "c", 1 to
                    ' numero_plantas is "p", and any higher index is "s".
                    If (i <= numero_plantas) Then
                        If i = 0 Then
                            tipo_planta = "c"
                        Else
                            tipo_planta = "p"
                        End If

                    Else
                        tipo_planta = "s"
                    End If
                    ' The first entry always maps to id_nivel 999, and entry i maps to
                    ' numero_plantas - i. With numero_plantas = 3, entries 1, 2, 3 and 4 become
                    ' ids 2, 1, 0 and -1, and entry 4 is also typed "s".
                    If i = 0 Then
                        mr = acceso_bd.ejecuta_consulta("select * from Est_Niv_Tab where id_nivel=999", error_txt)
                    Else
                        mr = acceso_bd.ejecuta_consulta("select * from Est_Niv_Tab where id_nivel=" & (numero_plantas - i).ToString, error_txt)
                    End If

                    If mr.Tables(0).Rows.Count > 0 Then
                        sql = "update Est_Niv_Tab SET "

                        sql += "forjado=" & texto_sql(forjado_aux) & ","
                        sql += "forjado_tags=" & texto_sql(id_forjado_aux) & ","

                        sql += "canto=" & texto_sql(canto_aux) & ","
                        ' The dead-load text is written twice: quoted into cargas_muertas and
                        ' through numero_sql into concarga.
                        sql += "cargas_muertas=" & texto_sql(carga_muerta_aux) & ","
                        sql += "sobrecarga=" & texto_sql(sobrecarga_aux) & ", "
                        sql += "tipo_planta=" & texto_sql(tipo_planta) & ", "
                        sql += "ancho_vigueta=" & texto_sql(ancho_aux) & ", "
                        sql += "intereje_vigueta=" & texto_sql(intereje_aux) & ", "
                        sql += "peso_propio=" & numero_sql(peso_propio_aux) & ", "
                        sql += "bloque_aligerante=" & texto_sql(bloque_aux) & ", "
                        sql += "tabiqueria=" & numero_sql(tabiqueria_aux) & ", "
                        sql += "concarga=" & numero_sql(carga_muerta_aux) & ", "

                        sql += "bloque_aligerante_ret=" & texto_sql(bloque_aux_ret) & ", "
                        sql += "espesor_CC=" & texto_sql(espesor_CC_aux) & ", "
                        sql += "espesor_tablero=" & texto_sql(espesor_tablero_aux) & ", "
                        sql += "index_forjado=" & numero_sql(index_forjado_aux) & " "

                        If i = 0 Then
                            sql = sql & " where (id_nivel=999)"
                        Else
                            sql = sql & " where (id_nivel=" & (numero_plantas - i).ToString & ")"
                        End If

                    Else

                        If i = 0 Then
                            ' For the first entry, id 999 and the type "c" are written as
                            ' literals, matching the values the update branch uses for i = 0.
                            sql = "insert into " & tabla & " (id_nivel,forjado,forjado_tags,canto,espesor_CC,espesor_tablero,cargas_muertas,sobrecarga,tipo_planta,ancho_vigueta,intereje_vigueta,peso_propio,bloque_aligerante,bloque_aligerante_ret,tabiqueria,index_forjado,concarga) values (999," & texto_sql(forjado_aux) & "," & texto_sql(id_forjado_aux) & "," & texto_sql(canto_aux) & "," & texto_sql(espesor_CC_aux) & "," & texto_sql(espesor_tablero_aux) & "," & texto_sql(carga_muerta_aux) & "," & texto_sql(sobrecarga_aux) & ",""c"", "
                            sql = sql & texto_sql(ancho_aux) & "," & texto_sql(intereje_aux) & "," & numero_sql(peso_propio_aux) & "," & texto_sql(bloque_aux) & "," & texto_sql(bloque_aux_ret) & "," & numero_sql(tabiqueria_aux) & "," & numero_sql(index_forjado_aux) & "," & numero_sql(carga_muerta_aux) & ") "
                        Else
                            sql = "insert into " & tabla & " (id_nivel,forjado,forjado_tags,canto,espesor_CC,espesor_tablero,cargas_muertas,sobrecarga,tipo_planta,ancho_vigueta,intereje_vigueta,peso_propio,bloque_aligerante,bloque_aligerante_ret,tabiqueria,index_forjado,concarga) values (" & (numero_plantas - i).ToString & "," & texto_sql(forjado_aux) & "," & texto_sql(id_forjado_aux) & "," & texto_sql(canto_aux) & "," & texto_sql(espesor_CC_aux) & "," & texto_sql(espesor_tablero_aux) & "," & texto_sql(carga_muerta_aux) & "," & texto_sql(sobrecarga_aux) & "," & texto_sql(tipo_planta) & ", "
                            sql = sql & texto_sql(ancho_aux) & "," & texto_sql(intereje_aux) & "," & numero_sql(peso_propio_aux) & "," & texto_sql(bloque_aux) & "," & texto_sql(bloque_aux_ret) & "," & numero_sql(tabiqueria_aux) & "," & numero_sql(index_forjado_aux) & "," & numero_sql(carga_muerta_aux) & ") "
                        End If
                    End If
                    ' error_txt is overwritten on each pass, so each level's error is kept in
                    ' errores_grabar.
                    error_txt = acceso_bd.ejecuta_actualizacion(sql)
                    If error_txt <> "" Then errores_grabar &= error_txt & vbCrLf
                Next

        End Select

    End Sub

    ''' <summary>
    ''' Runs the given statement on a new data-access object bound to oConn_P. The error is left in
    ''' error_txt only and is not added to errores_grabar.
    ''' </summary>
    Private Sub almacena_lista_bd(ByVal consulta As String)
        Dim miTabla As String = consulta
        Dim acceso_lista As Acceso_datos.Acceso_datos
        acceso_lista = New Acceso_datos.Acceso_datos
        acceso_lista.conexion = oConn_P
        error_txt = acceso_lista.ejecuta_actualizacion(miTabla)
        acceso_lista = Nothing

    End Sub



    ''' <summary>
    ''' Deletes every row of the named table, with the same error handling as almacena_lista_bd.
    ''' </summary>
    Private Sub borra_lista_bd(ByVal tabla As String)

        Dim miTabla As String = "delete from " & tabla
        Dim acceso_lista As Acceso_datos.Acceso_datos

        acceso_lista = New Acceso_datos.Acceso_datos
        acceso_lista.conexion = oConn_P
        error_txt = acceso_lista.ejecuta_actualizacion(miTabla)
        acceso_lista = Nothing


    End Sub


    ''' <summary>
    ''' Reads the whole table and returns its DataSet XML with the NewDataSet wrapper removed in
    ''' each of its open, close and empty forms. Only the row elements remain, ready to be embedded
    ''' in a larger document.
    ''' </summary>
    Private Function xml_tabla(ByVal tabla As String, ByVal nombre As String) As String

        acceso_bd.conexion = oConn_P
        Dim mi_dataset As DataSet = acceso_bd.ejecuta_consulta(" Select * from " & tabla, error_txt)
        Dim miDataAdapter As OleDb.OleDbDataAdapter
        Dim mi_string As String = mi_dataset.GetXml()
        Dim i As Integer
        mi_string = mi_string.Replace("<NewDataSet>", "")
        mi_string = mi_string.Replace("</NewDataSet>", "")
        mi_string = mi_string.Replace("<NewDataSet/>", "")
        mi_string = mi_string.Replace("<NewDataSet />", "")
        Return mi_string

    End Function


    ''' <summary>
    ''' A save that throws shows its message and returns before grabar_estado, so the form's state
    ''' is not recorded.
    ''' </summary>
    Private Sub btn_grabar_datos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_grabar_datos.Click
        Try
            Me.grabar_datos()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
            Exit Sub
        End Try
        Me.grabar_estado()
    End Sub

    ''' <summary>
    ''' Saves the text control to a file in the project's "07 BD/Textos" folder, named after the
    ''' form. The static panel values go to the table named after the form plus "_controis", and
    ''' each dynamic panel goes to its own table.
    ''' </summary>
    Private Sub grabar_datos()
        Dim milista(0) As controles.TextControl_01
        milista(0) = Me.TextControl_011
        funciones.funciones.Gardar_TextControis(milista, ruta_proyecto & System.IO.Path.DirectorySeparatorChar & "07 BD" & System.IO.Path.DirectorySeparatorChar & "Textos" & System.IO.Path.DirectorySeparatorChar & Me.Name)
        funciones.Clase_paneis_estaticos.Gardar_valores_na_taboa_dun_formulario(Me, oConn_P, Me.Name & "_controis")
        Dim i As Integer
        For i = 0 To (paneles_control.Length - 1)
            panel_din.salva_paneles(paneles_control(i).panel, paneles_control(i).tabla)
        Next

        ' The level rows are written after the panel values and before the structure choices.
        ' modificado is only cleared once every step below has run without an error.
        errores_grabar = ""
        Me.grabar_tabla("niveles", "Est_Niv_Tab")
        Me.grabar_estructura()
        Me.grabar_ExisteEstructuraComplementaria()
        Me.grabar_EstructuraComplementaria()
        Me.grabar_otros_datos()


        ' A write above that reported an error is thrown to the caller, which shows it and records
        ' no saved state; the form stays modified.
        If errores_grabar <> "" Then Throw New Exception(errores_grabar)
        ' Cleared only after the throw check, so a failed save leaves the form flagged for saving
        ' again on close. The foundation values and RTF output are produced only after a clean
        ' save.
        modificado = False
        Me.ValoresSegunCimentacion()
        generar_rtf()


    End Sub

    ''' <summary>
    ''' Seismic and durability rows are replaced first, then the foundation concrete data, and then
    ''' the material tables, for the main and then the complementary structure.
    ''' </summary>
    Private Sub grabar_otros_datos()

        Dim j As Integer = 0
        Dim i As Integer = 0
        acceso_bd.conexion = oConn_P

        Dim ms As DataSet
        ' When the delete fails, no insert is tried, and the delete's error is the one collected.
        error_txt = acceso_bd.ejecuta_actualizacion("delete from Est_Ace_Sis_Val")
        If error_txt = "" Then
            ' A zone value below 0.06 writes no row, so the table is left empty. Otherwise the
            ' acceleration label is written as a number after the comma change, and the zone label
            ' is written as text.
            If Me.valor_zona_sismica < 0.06 Then
            Else
                error_txt = acceso_bd.ejecuta_actualizacion("insert into Est_Ace_Sis_Val (aceleracion,situacion) values (" & numero_sql(Replace(Me.lb_valor_aceleracion_sis.Text, ",", ".")) & "," & texto_sql(Me.lb_valor_zona_sis.Text) & ")")
            End If

        End If
        If error_txt <> "" Then errores_grabar &= error_txt & vbCrLf
        error_txt = acceso_bd.ejecuta_actualizacion("delete from Est_Hor_Durabilidad_Val")
        If error_txt = "" Then
            Dim ssql As String
            ' Each combo's SelectedIndex is written as is, so a combo with nothing selected stores
            ' -1.
            ssql = "insert into Est_Hor_Durabilidad_Val (combo1,combo2,combo3,combo4,combo5,combo6) values (" & combo_tipo_terreno.SelectedIndex
            ssql = ssql & "," & combo_condensacion_interior.SelectedIndex
            ssql = ssql & "," & combo_tipo_hormigon.SelectedIndex
            ssql = ssql & "," & combo_distancia_costa.SelectedIndex
            ssql = ssql & "," & combo_precipitacion.SelectedIndex
            ssql = ssql & "," & combo_posicion.SelectedIndex
            ssql = ssql & ")"
            error_txt = acceso_bd.ejecuta_actualizacion(ssql)
        End If
        If error_txt <> "" Then errores_grabar &= error_txt & vbCrLf

        Me.GrabarDatosHormigon_Cim()


        ' All four material tables are emptied first, so a material no longer chosen leaves no row
        ' behind.
        Me.LimpiarBdEstructuras()
        Dim tipo_calculon_p As Integer = 0
        Dim tipo_calculon_c As Integer = 0
        tipo_calculon_p = Me.obten_tipo_calculo(Panel_calculo_ppal)
        tipo_calculon_c = Me.obten_tipo_calculo(Panel_calculo_comp)
        ' Codes 1 to 4 pick concrete, masonry, steel or timber. Any other code writes nothing.
        Select Case Me.iEstructuraresistente
            Case 1
                Me.GrabarDatosHormigon(tipo_calculon_p)
            Case 2
                Me.GrabarDatosFabrica(tipo_calculon_p)
            Case 3
                Me.GrabarDatosAcero(tipo_calculon_p)
            Case 4
                Me.GrabarDatosMadera(tipo_calculon_p)
        End Select


        ' Each material writer empties its table before inserting. If the main and complementary
        ' structures use the same material, the complementary row replaces the main one. For
        ' example, with both set to 1, Est_Hormigon_Datos keeps only the row with tipo_calculon_c.
        Select Case Me.iEstructuraresistente_complementaria
            Case 1
                Me.GrabarDatosHormigon(tipo_calculon_c)
            Case 2
                Me.GrabarDatosFabrica(tipo_calculon_c)
            Case 3
                Me.GrabarDatosAcero(tipo_calculon_c)
            Case 4
                Me.GrabarDatosMadera(tipo_calculon_c)
        End Select
    End Sub


    Private Sub LimpiarBdEstructuras()
        Dim mi_array(3) As String
        acceso_bd.conexion = Me.oConn_P
        mi_array(0) = "delete from Est_Madera_Datos"
        mi_array(1) = "delete from Est_Fabrica_Datos"
        mi_array(2) = "delete from Est_Acero_Datos"
        mi_array(3) = "delete from Est_Hormigon_Datos"


        ' All four deletes are sent in one call, and a single error string comes back for the
        ' batch.
        error_txt = acceso_bd.ejecuta_multiples_actualizaciones(mi_array)
        If error_txt <> "" Then errores_grabar &= error_txt & vbCrLf
    End Sub

    Private Sub GrabarDatosMadera(ByVal tipo_calculo As Integer)
        Dim ms As DataSet
        acceso_bd.conexion = Me.oConn_P
        Dim miConsulta As String

        miConsulta = "delete from Est_Madera_Datos"
        error_txt = acceso_bd.ejecuta_actualizacion(miConsulta)
        If error_txt = "" Then
            ' Radio states are written as 1 or 0, in the order of the column list.
            miConsulta = "insert into Est_Madera_Datos (combo1,combo2,madera_esc,madera_lam,controllume1,controllume2,especie_esc,especie_lam,tipo_calculo) values (" & cb_escuadrada.SelectedIndex
            miConsulta = miConsulta & "," & cb_laminada.SelectedIndex
            If Me.radio_MaderaEsc.Checked = True Then
                miConsulta = miConsulta & ",1"
            Else
                miConsulta = miConsulta & ",0"
            End If

            If Me.radio_MaderaLam.Checked = True Then
                miConsulta = miConsulta & ",1"
            Else
                miConsulta = miConsulta & ",0"
            End If

            If Me.rd_ControlLume1.Checked = True Then
                miConsulta = miConsulta & ",1"
            Else
                miConsulta = miConsulta & ",0"
            End If

            If Me.rd_ControlLume2.Checked = True Then
                miConsulta = miConsulta & ",1"
            Else
                miConsulta = miConsulta & ",0"
            End If
            ' The species texts are wrapped in double quotes that this line and the next ones open
            ' and close, with embedded double quotes doubled.
            miConsulta = miConsulta & ",""" & Replace(Me.tbEspecieArborea_esc.Text, Chr(34), Chr(34) & Chr(34))

            miConsulta = miConsulta & """,""" & Replace(Me.tbEspecieArborea_lam.Text, Chr(34), Chr(34) & Chr(34))

            miConsulta = miConsulta & """," & tipo_calculo

            miConsulta = miConsulta & ")"
            error_txt = acceso_bd.ejecuta_actualizacion(miConsulta)
        End If
        If error_txt <> "" Then errores_grabar &= error_txt & vbCrLf
    End Sub

    Private Sub GrabarDatosFabrica(ByVal tipo_calculo As Integer)

        Dim ms As DataSet
        acceso_bd.conexion = Me.oConn_P
        Dim miConsulta As String

        ' This writer quotes its text columns with single quotes, doubling embedded single quotes,
        ' unlike the double-quote style used elsewhere.
        miConsulta = "DELETE * FROM Est_Fabrica_Datos"
        error_txt = acceso_bd.ejecuta_actualizacion(miConsulta)
        If error_txt = "" Then
            miConsulta = "INSERT INTO Est_Fabrica_Datos (combo1,combo2,combo3,combo4,combo5,otros,mat_fab,mortero,esp_juntas,tipo_calculo) values (" & cb_TipoFabrica.SelectedIndex
            miConsulta = miConsulta & ", " & Me.cb_resist_matfab.SelectedIndex
            miConsulta = miConsulta & ", " & Me.cb_tipo_morterofab.SelectedIndex
            miConsulta = miConsulta & ", " & Me.cb_plast_morterofab.SelectedIndex
            miConsulta = miConsulta & ", " & Me.cb_espesor_juntas.SelectedIndex
            Dim otros_pasar As String
            ' An empty "others" text is stored as a single space rather than an empty string.
            If (Me.tb_otros_fabrica.Text = "") Then
                otros_pasar = " "
            Else
                otros_pasar = Me.tb_otros_fabrica.Text
            End If
            miConsulta = miConsulta & ", '" & Replace(otros_pasar, "'", "''")

            miConsulta = miConsulta & "', '" & Replace(Me.tb_resist_matfab.Text, "'", "''")
            miConsulta = miConsulta & "', '" & Replace(Me.tb_resist_morfab.Text, "'", "''")
            miConsulta = miConsulta & "', '" & Replace(Me.tb_espesor_juntas.Text, "'", "''")
            miConsulta = miConsulta & "'," & tipo_calculo

            miConsulta = miConsulta & ")"
            error_txt = acceso_bd.ejecuta_actualizacion(miConsulta)
        End If
        If error_txt <> "" Then errores_grabar &= error_txt & vbCrLf
    End Sub

    Private Sub GrabarDatosAcero(ByVal tipo_calculo As Integer)

        Dim ms As DataSet
        acceso_bd.conexion = Me.oConn_P
        Dim miConsulta As String

        miConsulta = "delete from Est_Acero_Datos"
        error_txt = acceso_bd.ejecuta_actualizacion(miConsulta)
        If error_txt = "" Then
            miConsulta = "insert into Est_Acero_Datos (combo1 , tipo_calculo) values (" & cb_tipo_aceiro.SelectedIndex
            miConsulta = miConsulta & "," & tipo_calculo
            miConsulta = miConsulta & ")"
            error_txt = acceso_bd.ejecuta_actualizacion(miConsulta)
        End If
        If error_txt <> "" Then errores_grabar &= error_txt & vbCrLf
    End Sub

    Private Sub GrabarDatosHormigon(ByVal tipo_calculo As Integer)

        Dim ms As DataSet
        acceso_bd.conexion = Me.oConn_P
        Dim miConsulta As String

        miConsulta = "delete from Est_Hormigon_Datos"
        error_txt = acceso_bd.ejecuta_actualizacion(miConsulta)
        If error_txt = "" Then
            miConsulta = "insert into Est_Hormigon_Datos (combo1,combo2,combo3,combo4,combo5,combo6,combo7,arido1,arido2,persistente,accidental,tipo_calculo) values (" & cb_resis_car_Formigon.SelectedIndex
            miConsulta = miConsulta & "," & cb_tipo_cemento.SelectedIndex
            miConsulta = miConsulta & "," & cb_consistencia.SelectedIndex
            miConsulta = miConsulta & "," & cb_nivel_control.SelectedIndex
            miConsulta = miConsulta & "," & cbDesignacionAceroArmaduras.SelectedIndex
            miConsulta = miConsulta & "," & cbNivelControlAceroArmaduras.SelectedIndex
            miConsulta = miConsulta & "," & cbNivelControlEjecucion.SelectedIndex
            ' The closing quote of arido2 is added together with the persistent flag below, so
            ' both branches must start with the quote.
            miConsulta = miConsulta & ",""" & Replace(Me.tb_tam_arido1.Text, Chr(34), Chr(34) & Chr(34))
            miConsulta = miConsulta & """,""" & Replace(tb_tam_arido2.Text, Chr(34), Chr(34) & Chr(34))

            If Me.rd_situacion_persistente.Checked = True Then
                miConsulta = miConsulta & """,1"
            Else
                miConsulta = miConsulta & """,0"
            End If

            If Me.rd_situacion_accidental.Checked = True Then
                miConsulta = miConsulta & ",1"
            Else
                miConsulta = miConsulta & ",0"
            End If


            miConsulta = miConsulta & "," & tipo_calculo
            miConsulta = miConsulta & ")"
            error_txt = acceso_bd.ejecuta_actualizacion(miConsulta)
        End If
        If error_txt <> "" Then errores_grabar &= error_txt & vbCrLf
    End Sub

    ''' <summary>
    ''' Foundation concrete uses its own table with no calculation-type column, and it is written
    ''' whatever structure is chosen.
    ''' </summary>
    Private Sub GrabarDatosHormigon_Cim()

        Dim ms As DataSet
        acceso_bd.conexion = Me.oConn_P
        Dim miConsulta As String

        miConsulta = "delete from Est_Hormigon_Datos_Cim"
        error_txt = acceso_bd.ejecuta_actualizacion(miConsulta)
        If error_txt = "" Then
            miConsulta = "insert into Est_Hormigon_Datos_Cim (combo1,combo2,combo3,combo4,arido1,persistente,accidental) values (" & cb_res_cemento_cim.SelectedIndex
            miConsulta = miConsulta & "," & cb_tipo_cemento_cim.SelectedIndex
            miConsulta = miConsulta & "," & cb_consistencia_cim.SelectedIndex
            miConsulta = miConsulta & "," & cb_nivel_control_cim.SelectedIndex
            ' The aggregate text's closing quote is added together with the persistent flag in the
            ' branches below.
            miConsulta = miConsulta & ",""" & Replace(tb_tam_arido_cim1.Text, Chr(34), Chr(34) & Chr(34))
            If Me.rd_situacion_persistente_cim.Checked = True Then
                miConsulta = miConsulta & """,1"
            Else
                miConsulta = miConsulta & """,0"
            End If
            If Me.rd_situacion_accidental_cim.Checked = True Then
                miConsulta = miConsulta & ",1"
            Else
                miConsulta = miConsulta & ",0"
            End If

            miConsulta = miConsulta & ")"
            error_txt = acceso_bd.ejecuta_actualizacion(miConsulta)
        End If
        If error_txt <> "" Then errores_grabar &= error_txt & vbCrLf
    End Sub

    Private Sub grabar_estructura()
        Dim elemento As Windows.Forms.Control
        acceso_bd.conexion = Me.oConn_P
        Dim sql As String
        Dim ms As DataSet
        Dim control_radio As controles.control_radio_flat
        ' Only the first checked flat radio in the panel is stored. When none is checked, the
        ' table stays empty after the delete.
        error_txt = acceso_bd.ejecuta_actualizacion("delete * from Est_est_Res_Val")
        If error_txt = "" Then
            For Each elemento In Me.Panel_estruct_resist.Controls

                ' The exact runtime type name is compared in lower case, so controls of any
                ' derived type are not matched.
                If VB.LCase(elemento.GetType.ToString) = "controles.control_radio_flat" Then
                    control_radio = elemento
                    If control_radio.Checked = True Then
                        ' Tag is concatenated without quotes, so it must hold numeric text for the
                        ' insert to succeed.
                        sql = "insert into Est_Est_Res_Val (Id_Relacionado) values (" & control_radio.Tag & " )"
                        error_txt = acceso_bd.ejecuta_actualizacion(sql)
                        Exit For
                    End If

                End If
            Next

        End If
        If error_txt <> "" Then errores_grabar &= error_txt & vbCrLf
    End Sub

    Private Sub grabar_ExisteEstructuraComplementaria()
        acceso_bd.conexion = Me.oConn_P
        Dim sql As String
        Dim ms As DataSet
        error_txt = acceso_bd.ejecuta_actualizacion("delete * from Est_Est_Res_Com_Val")
        If error_txt = "" Then
            ' A row is written only while the secondary structure box is checked. Unchecking it
            ' leaves the table empty.
            If Me.ck_estructura_secundaria.Checked = True Then
                sql = "insert into Est_Est_Res_Com_Val (Id_Relacionado) values (" & Me.ck_estructura_secundaria.Tag & " )"
                error_txt = acceso_bd.ejecuta_actualizacion(sql)

            End If

        End If
        If error_txt <> "" Then errores_grabar &= error_txt & vbCrLf
    End Sub

    Private Sub grabar_EstructuraComplementaria()
        Dim elemento As Windows.Forms.Control
        acceso_bd.conexion = Me.oConn_P
        Dim sql As String
        Dim ms As DataSet
        Dim control_radio As controles.control_radio_flat
        ' The delete runs even when the secondary structure is unchecked, so a type chosen earlier
        ' is not kept.
        error_txt = acceso_bd.ejecuta_actualizacion("delete * from Est_Est_Res_Com_Tip_Val")
        If Me.ck_estructura_secundaria.Checked = True Then
            If error_txt = "" Then
                For Each elemento In Me.Panel_estruct_resist_comp_tip.Controls

                    If VB.LCase(elemento.GetType.ToString) = "controles.control_radio_flat" Then
                        control_radio = elemento
                        If control_radio.Checked = True Then
                            sql = "insert into Est_Est_Res_Com_Tip_Val (Id_Relacionado) values (" & control_radio.Tag & " )"
                            error_txt = acceso_bd.ejecuta_actualizacion(sql)
                            Exit For
                        End If

                    End If
                Next

            End If
        End If
        If error_txt <> "" Then errores_grabar &= error_txt & vbCrLf
    End Sub

    Private Sub lb_cierra_form_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb_cierra_form.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Records state 1 for this form and language, then raises the memory event so listeners can
    ''' refresh.
    ''' </summary>
    Private Sub grabar_estado()
        funciones.funciones.grabar_estado(Me.Id_Form, Me.idiomaToInt, 1, Me.oConn_P)

        RaiseEvent evento_estado("memoria")

    End Sub

    ''' <summary>
    ''' Same as grabar_estado, but records state 2, as used by the finish button.
    ''' </summary>
    Private Sub grabar_estado_finalizar()
        funciones.funciones.grabar_estado(Me.Id_Form, Me.idiomaToInt, 2, Me.oConn_P)

        RaiseEvent evento_estado("memoria")

    End Sub

    ''' <summary>
    ''' Finish button: saves like the save button, but records the finished state, and records
    ''' nothing if the save throws.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_rematar.Click
        Try
            Me.grabar_datos()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
            Exit Sub
        End Try
        Me.grabar_estado_finalizar()

    End Sub

    ''' <summary>
    ''' Repainting this panel also repaints the slab drawing it hosts.
    ''' </summary>
    Private Sub Panel9_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel9.Paint
        Me.dibujo_estructuras_forjado.Refresh()

    End Sub
    ''' <summary>
    ''' Repainting this panel also repaints the structure drawing.
    ''' </summary>
    Private Sub Panel8_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel8.Paint
        Me.dibujo_estructura.Refresh()

    End Sub

    ''' <summary>
    ''' Flags unsaved changes so that closing the form triggers a save. It has no Handles clause.
    ''' </summary>
    Private Sub ComboBox_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        modificado = True
    End Sub


    ''' <summary>
    ''' Only indices 0 and 1 set the foundation exposure label. Any other index, including -1,
    ''' leaves it unchanged.
    ''' </summary>
    Private Sub combo_tipo_terreno_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles combo_tipo_terreno.SelectedIndexChanged
        Select Case Me.combo_tipo_terreno.SelectedIndex

            Case 0
                Me.lb_ambiente_cimentaciones.Text = "II a+ Qb"
            Case 1
                Me.lb_ambiente_cimentaciones.Text = "II a"

        End Select
    End Sub

    ''' <summary>
    ''' Index 0 or 1 sets the interior beam exposure label. Other indices leave it unchanged.
    ''' </summary>
    Private Sub combo_condensacion_interior_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles combo_condensacion_interior.SelectedIndexChanged
        Select Case Me.combo_condensacion_interior.SelectedIndex

            Case 0
                Me.lb_ambiente_vigas_interior.Text = "II a"
            Case 1
                Me.lb_ambiente_vigas_interior.Text = "I"

        End Select
    End Sub

    ''' <summary>
    ''' This handler and the next two pass all three current indices, so a change to any one of
    ''' these combos recomputes the exterior exposure from the full set.
    ''' </summary>
    Private Sub combo_tipo_hormigon_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles combo_tipo_hormigon.SelectedIndexChanged
        Dim tipo_hormigon As Integer = Me.combo_tipo_hormigon.SelectedIndex
        Dim cerca_costa As Integer = Me.combo_distancia_costa.SelectedIndex
        Dim precipitacion As Integer = Me.combo_precipitacion.SelectedIndex
        Me.ambiente_vigas_exteriores(tipo_hormigon, cerca_costa, precipitacion)
    End Sub

    Private Sub combo_distancia_costa_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles combo_distancia_costa.SelectedIndexChanged
        Dim tipo_hormigon As Integer = Me.combo_tipo_hormigon.SelectedIndex
        Dim cerca_costa As Integer = Me.combo_distancia_costa.SelectedIndex
        Dim precipitacion As Integer = Me.combo_precipitacion.SelectedIndex
        Me.ambiente_vigas_exteriores(tipo_hormigon, cerca_costa, precipitacion)
    End Sub

    Private Sub combo_precipitacion_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles combo_precipitacion.SelectedIndexChanged
        Dim tipo_hormigon As Integer = Me.combo_tipo_hormigon.SelectedIndex
        Dim cerca_costa As Integer = Me.combo_distancia_costa.SelectedIndex
        Dim precipitacion As Integer = Me.combo_precipitacion.SelectedIndex
        Me.ambiente_vigas_exteriores(tipo_hormigon, cerca_costa, precipitacion)
    End Sub


    ''' <summary>
    ''' Unsaved changes are saved on close. If the save fails, its message is shown and no state is
    ''' recorded, but the close is not cancelled.
    ''' </summary>
    Private Sub Form_Proy_Ejecucion_sistema_estructural_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        If modificado Then
            Try
                grabar_datos()
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Exclamation)
                Exit Sub
            End Try
            grabar_estado()
        End If
    End Sub
End Class
