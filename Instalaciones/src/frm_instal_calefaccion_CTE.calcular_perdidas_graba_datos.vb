' Computes and saves heat losses and emitter counts for each local in array_locales. Each entry
' holds a local's closures, volume, air renewals, gains and chosen emitter, together with the row
' controls that show them. Edits come from the volume box, the check box and the perdidas,
' ganancias and emisores dialogs. After a dialog returns OK, the handler copies the values back
' and calls calcular_perdidas, which sets dPerdida and dDemanda, then calcula_elementos, which
' turns that demand into an emitter count. Closures come from obtener_cerramientos_local, and the
' shared temp_* fields that the loss formula reads come from cargar_temperaturas_de_la_bd;
' graba_datos writes everything back and clears modificado, which every edit handler sets.
Imports funciones
Imports Acceso_datos
Imports OleDb
Imports Mapas
Imports VisualizadorRTF
Imports TXTextControl
Imports Tipos_de_datos

Partial Public Class frm_instal_calefaccion_CTE
    Inherits formulario_resx.form_resx

    Private Sub modifica_volumen(ByVal sender As Object, ByVal e As System.EventArgs)
        modificado = True
        ' An empty box, or one that is not a number yet (a lone comma), leaves the stored volume as it was,
        ' so clearing the field does not zero it.
        If IsNumeric(sender.text) Then
            ' The parent control's id is used directly as the index into array_locales. The losses
            ' are not recalculated here, so the new volume only affects the ventilation term the
            ' next time calcular_perdidas runs for this local.
            array_locales(sender.parent.id).dVolumen = sender.text
        End If

    End Sub
    ''' <summary>
    ''' Handles a local's check box; the local is found through the parent control's id, in the same
    ''' way as in modifica_volumen.
    ''' </summary>
    Private Sub CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' The layout reads each check box's Checked state directly rather than calefactado, so
        ' re-laying out before storing the flag still shows the new state.
        coloca_controles_perdidas()
        array_locales(sender.parent.id).calefactado = sender.checked
        modificado = True
    End Sub
    ''' <summary>
    ''' Rebuilds the losses panel from scratch each time, so unchecked locals drop out and checked
    ''' ones close up with no gaps.
    ''' </summary>
    Private Sub coloca_controles_perdidas()
        Panel_perdidas.Controls.Clear()
        Dim cont As Integer = 0
        For i = 0 To array_locales.Length - 1
            If array_locales(i).control_local.ck.Checked Then
                Dim control As controles.control_perdidas_local
                ' The same per-local control instance is re-added each time, so its text boxes
                ' keep their values when the panel is rebuilt.
                control = array_locales(i).control_perdidas
                Panel_perdidas.Controls.Add(control)
                ' Rows are stacked 28 pixels apart in order of array_locales; for example, the
                ' third checked local lands at y = 56.
                control.Location = New Point(0, cont * 28)
                cont += 1
            End If
        Next

    End Sub
    ''' <summary>
    ''' Adds up transmission losses over the local's closures, adds the ventilation term, scales the
    ''' total, and stores the losses and the demand (losses minus gains) on the local. Worked
    ''' example: Kc 0.5, surface 10, interior 20, exterior 0, orientation "N" gives 0.5*10*20*1.15 =
    ''' 115 before the ventilation term and the 1.1 factor.
    ''' </summary>
    Private Sub calcular_perdidas(ByVal indice_local As Integer)

        ' Factor de relajacion
        Dim f As Double = 1.1
        Dim Kc As Double

        Dim t_ext As Integer 'Temperatura del elemento con el exterior
        Dim t_int As Integer 'Temperatura en el interior del recinto
        Dim Sc As Double 'Superficie del elemento constructivo
        Dim ori As Double 'Orientacion 
        Dim tot_perdidas As Double = 0
        Dim dif_temp_int_ext As Double
        Dim dif_temp_cerr As Double
        Dim V_local As Double
        Dim opc_seleccionada As Integer
        ' This whole-building difference feeds only the ventilation term; each closure uses its
        ' own difference, computed inside the loop.
        dif_temp_int_ext = temp_int - temp_ext
        ' Copying the Double temperatures into Integer locals can fail; the user then gets message
        ' 43, and the calculation continues.
        Try
            t_int = temp_int
            t_ext = temp_ext
        Catch ex As Exception
            mostrar_mensaje(43, True, MsgBoxStyle.Exclamation, "")
        End Try

        V_local = array_locales(indice_local).dVolumen

        For h = 0 To array_locales(indice_local).cerramientos.Length - 1
            ' iExterior picks the temperature on the far side of the closure: 0 uses the ground, 1
            ' an unheated space and 2 the outside air. Any other value keeps t_ext from the
            ' previous closure, or temp_ext for the first one.
            Select Case array_locales(indice_local).cerramientos(h).iExterior
                Case 0
                    t_ext = temp_terreno
                Case 1
                    t_ext = temp_no_calef
                Case 2
                    t_ext = temp_ext

            End Select
            t_int = temp_int
            ' Computed per closure; for example, with temp_int 20 and temp_terreno 10, a ground
            ' closure gets a difference of 10.
            dif_temp_cerr = t_int - t_ext
            opc_seleccionada = indice_local
            Kc = array_locales(opc_seleccionada).cerramientos(h).dKc
            Sc = array_locales(opc_seleccionada).cerramientos(h).dSuperficie
            ' Turns the orientation percentage into a multiplier; "NE" gives 12.5, so ori = 112.5
            ' / 100 = 1.125, while "S" or an unknown code gives 1.
            ori = (100 + calcula_valor_orientacion(array_locales(opc_seleccionada).cerramientos(h).sOrientacion)) / 100
            tot_perdidas = tot_perdidas + (Kc * Sc * dif_temp_cerr * ori)
        Next


        'Añadir renovación de aire
        ' PtotRen=Ren*Vteor*Dteor*0,24*1,24/0,86
        tot_perdidas = tot_perdidas + (array_locales(indice_local).dRenovaciones * V_local * dif_temp_int_ext * 0.24 * 1.24 / 0.86)
        ' Applied after the ventilation term is added, so the 1.1 factor scales both transmission
        ' and ventilation losses.
        tot_perdidas = tot_perdidas * f

        ' With the "#.###" format, a total of exactly zero shows as an empty box, while the stored
        ' dPerdida keeps the full value.
        array_locales(indice_local).control_perdidas.txt_perdidas.Text = Format(tot_perdidas, "#.###").ToString
        ' The tooltip shows the same total multiplied by 0.86, labelled Kcal/h.
        ToolTip1.SetToolTip(array_locales(indice_local).control_perdidas.txt_perdidas, (tot_perdidas * 0.86).ToString + "Kcal/h")
        array_locales(indice_local).dPerdida = tot_perdidas
        ' Demand can come out negative when gains exceed losses; calcula_elementos works from this
        ' value, so it must be set before that method runs.
        array_locales(indice_local).dDemanda = array_locales(indice_local).dPerdida - array_locales(indice_local).dGanancia

    End Sub
    ''' <summary>
    ''' Turns the local's demand into a whole number of emitters by dividing it by dW_emitido and
    ''' rounding any remainder up.
    ''' </summary>
    Private Sub calcula_elementos(ByVal posicion As Integer)
        Dim valor_int, valor_entero_cal As Integer
        Dim valor_decimal As Double

        With array_locales(posicion)
            ' When no emitter is chosen (dW_emitido is zero or less), valor_entero_cal stays 0, so
            ' the count is set to 0.
            If .dW_emitido > 0 Then
                ' Worked example: demand 1250 and 300 W per element give 1250 \ 300 = 4, with a
                ' fraction of about 0.167, so 5 elements; a demand of 900 divides exactly and
                ' gives 3.
                valor_int = .dDemanda \ .dW_emitido
                valor_decimal = .dDemanda / .dW_emitido - valor_int
                If valor_decimal > 0 Then
                    valor_entero_cal = valor_int + 1
                Else
                    valor_entero_cal = valor_int
                End If
            End If

            .iNum_elementos = valor_entero_cal
            .control_perdidas.txt_num_elementos.Text = valor_entero_cal.ToString

        End With
    End Sub
    ''' <summary>
    ''' Reloads the closure array of entry indice from the database rows for local id_local, growing
    ''' the array by one slot per row.
    ''' </summary>
    Private Sub obtener_cerramientos_local(ByVal id_local As Integer, ByVal indice As Integer)
        Dim ds_2 As DataSet
        'Obtenemos los cerramientos de cada local
        Dim consulta_cerr = "Select * from Ins_Cal_Cer_Tab_CTE LEFT JOIN Cerramiento_CTE ON Ins_Cal_Cer_Tab_CTE.Cerramiento=Cerramiento_CTE.Nombre" _
        + "   where Ins_Cal_Cer_Tab_CTE.Id_Local=" + id_local.ToString

        ' A LEFT JOIN keeps closures that have no matching catalogue row, so their joined columns
        ' can be DBNull; every column is therefore read through FixNull.
        ds_2 = acceso_bd_P.ejecuta_consulta_con(consulta_cerr, error_txt)
        For i = 0 To ds_2.Tables(0).Rows.Count - 1
            If i = 0 Then
                ' The first row resizes to a single slot, which also shrinks an array left over
                ' from a previous load; later rows add one slot each with Preserve.
                ReDim Preserve array_locales(indice).cerramientos(0)
            Else
                ReDim Preserve array_locales(indice).cerramientos(array_locales(indice).cerramientos.Length)
            End If

            With array_locales(indice).cerramientos(i)
                .sNombre_cerr = funciones.funciones.FixNull(ds_2.Tables(0).Rows(i)("Cerramiento"))
                .sDescripcion = funciones.funciones.FixNull(ds_2.Tables(0).Rows(i)("Descripcion"))
                .dSuperficie = funciones.funciones.FixNull(ds_2.Tables(0).Rows(i)("Superficie"))
                .sUbicacion = funciones.funciones.FixNull(ds_2.Tables(0).Rows(i)("Ubicacion"))
                .sOrientacion = funciones.funciones.FixNull(ds_2.Tables(0).Rows(i)("Orientacion"))
                .dKc = funciones.funciones.FixNull(ds_2.Tables(0).Rows(i)("Coeficiente"))
                .iExterior = funciones.funciones.FixNull(ds_2.Tables(0).Rows(i)("iExterior"))
                .iUbicacion = funciones.funciones.FixNull(ds_2.Tables(0).Rows(i)("iUbicacion"))
            End With
        Next
        If ds_2.Tables(0).Rows.Count = 0 Then
            ' With no rows, the array becomes empty (length 0) rather than Nothing, so later loops
            ' over cerramientos run zero times.
            ReDim Preserve array_locales(indice).cerramientos(-1)
        End If



        ds_2 = Nothing
    End Sub
    ''' <summary>
    ''' Returns the surcharge percentage for an orientation code. "S" and any unrecognised or empty
    ''' code both give 0, and the largest value, 15, is for "N".
    ''' </summary>
    Private Function calcula_valor_orientacion(ByVal orientacion As String) As Double
        Dim valor As Double
        Select Case orientacion
            Case "S"
                valor = 0
            Case "SO"
                valor = 2.5
            Case "SE"
                valor = 5
            Case "O"
                valor = 5
            Case "E"
                valor = 10
            Case "NO"
                valor = 10
            Case "NE"
                valor = 12.5
            Case "N"
                valor = 15
            Case Else
                valor = 0
        End Select
        Return valor
    End Function
    ''' <summary>
    ''' Saves the whole form in a fixed order, and clears modificado only after every step has run.
    ''' </summary>
    Private Sub graba_datos()

        Dim textos(0) As controles.TextControl_01
        textos(0) = TextControl_011
        ' The text control is saved under the project folder, in 07 BD, then Textos, in a file
        ' named after this form.
        funciones.funciones.Gardar_TextControis(textos, ruta_proyecto & IO.Path.DirectorySeparatorChar & "07 BD" & IO.Path.DirectorySeparatorChar & "Textos" & IO.Path.DirectorySeparatorChar & Me.Name)

        Clase_paneis_estaticos.Gardar_valores_na_taboa_dun_formulario(Me, oConn_P, Me.Name + "_controis")
        ' Temperatures are written only when temp_modificadas is set; otherwise the stored values
        ' stay as they were.
        If temp_modificadas = True Then
            guardar_temperaturas_en_la_bd()
        End If
        For i = 0 To paneles_control.Length - 1
            panel_din.salva_paneles(paneles_control(i).panel, paneles_control(i).tabla)
        Next
        For i = 0 To paneles_estaticos.Length - 1
            panel_din.salva_paneles(paneles_estaticos(i).panel, paneles_estaticos(i).tabla)
        Next

        ' Locales are written after the panels; the image event is raised and the RTF is
        ' regenerated only afterwards.
        graba_locales()
        RaiseEvent evento_imagen("calefaccion", 1)

        generar_rtf()

        modificado = False
    End Sub

    ''' <summary>
    ''' First queues deletes of both local and closure tables, then for each local queues one
    ''' update, insert or delete, and re-inserts its closures.
    ''' </summary>
    Private Sub graba_locales()
        Dim sentencia_insert As String
        Dim t_calculada As Double
        Dim t_perdidas As Double
        Dim t_ganancias As Double
        Dim t_renovacion As String
        Dim t_emisor As String
        Dim t_elementos As String
        Dim t_num_pesonas As String
        Dim t_actividad As String
        Dim t_tipo_ilu As String
        Dim t_uso As String
        Dim t_super As String
        Dim t_vol As String
        Dim t_tipo_trabajo As String
        Dim t_W_emitidos As String

        sentencia_insert = "delete from Ins_Cal_Loc_Tab_CTE "
        almacena_lista_bd(sentencia_insert)
        sentencia_insert = "delete from Ins_Cal_Cer_Tab_CTE "
        almacena_lista_bd(sentencia_insert)

        Dim seleccionado As Boolean
        Dim idlocal As String
        Dim id_marca As String
        Dim t_nombre_local As String
        Dim nom_marca_emisor As String


        For i = 0 To array_locales.Length - 1
            idlocal = array_locales(i).iId_local.ToString
            id_marca = array_locales(i).iId_marca.ToString
            nom_marca_emisor = array_locales(i).sNom_marca_emisor
            seleccionado = array_locales(i).control_local.ck.Checked
            Try
                t_nombre_local = array_locales(i).control_local.lb_nombre.Text
            Catch ex As Exception
                t_nombre_local = ""
            End Try

            Try
                ' Numbers are written as text with any decimal comma turned into a dot, so the SQL
                ' literal reads the same under a comma-decimal culture.
                t_super = Replace(array_locales(i).dSuperficie.ToString, ",", ".")
            Catch ex As Exception
                ' The fallbacks assign the numeric 0 to a String variable, so the literal written
                ' is "0".
                t_super = 0
            End Try
            Try
                t_vol = Replace(array_locales(i).dVolumen.ToString, ",", ".")
            Catch ex As Exception
                t_vol = 0
            End Try
            Try
                t_calculada = array_locales(i).dDemanda
            Catch ex As Exception
                t_calculada = 0
            End Try
            Try
                t_perdidas = array_locales(i).dPerdida
            Catch ex As Exception
                t_perdidas = 0
            End Try
            Try
                t_ganancias = array_locales(i).dGanancia
            Catch WX As Exception
                t_ganancias = 0
            End Try
            Try
                t_renovacion = Replace(array_locales(i).dRenovaciones.ToString, ",", ".")
            Catch ex As Exception
                t_renovacion = 0
            End Try
            Try
                ' ToString on a Nothing emitter name throws, so a local with no emitter chosen is
                ' written with an empty name.
                t_emisor = array_locales(i).sNom_Emisor.ToString
            Catch ex As Exception
                t_emisor = ""
            End Try
            Try
                t_W_emitidos = Replace(array_locales(i).dW_emitido.ToString, ",", ".")
            Catch ex As Exception
                t_W_emitidos = 0
            End Try
            Try
                t_elementos = array_locales(i).iNum_elementos.ToString
            Catch ex As Exception
                t_elementos = 0
            End Try
            Try
                t_num_pesonas = array_locales(i).iNum_Personas
            Catch ex As Exception
                t_num_pesonas = 0
            End Try
            Try
                t_actividad = array_locales(i).sActividad
            Catch ex As Exception
                t_actividad = ""
            End Try
            Try
                t_tipo_trabajo = array_locales(i).sTipo_trabajo
            Catch ex As Exception
                t_tipo_trabajo = ""
            End Try
            Try
                t_tipo_ilu = array_locales(i).sTipo_ilum
            Catch ex As Exception
                t_tipo_ilu = ""
            End Try
            Try
                t_uso = array_locales(i).sUso_local
            Catch ex As Exception
                t_uso = ""
            End Try

            ' Text values are enclosed in double quotes in the SQL, so any double quote inside
            ' them is doubled; the brand name uses single quotes and doubles those instead.
            t_nombre_local = Replace(t_nombre_local, Chr(34), Chr(34) & Chr(34))
            t_emisor = Replace(t_emisor, Chr(34), Chr(34) & Chr(34))
            t_actividad = Replace(t_actividad, Chr(34), Chr(34) & Chr(34))
            t_tipo_ilu = Replace(t_tipo_ilu, Chr(34), Chr(34) & Chr(34))
            t_uso = Replace(t_uso, Chr(34), Chr(34) & Chr(34))
            t_tipo_trabajo = Replace(t_tipo_trabajo, Chr(34), Chr(34) & Chr(34))
            nom_marca_emisor = Replace(nom_marca_emisor, "'", "''")

            ' A local already in the table is updated in place; otherwise it is inserted only if
            ' esta_local_ProgramaNecesidades finds it in Pro_Nec_Niv_Loc_Tab, and if not, a delete
            ' is queued for it.
            If esta_local("Ins_Cal_Loc_Tab_CTE", array_locales(i).iId_local) Then
                sentencia_insert = "update Ins_Cal_Loc_Tab_CTE  SET  [Local_CTE]=" + Chr(34) + t_nombre_local + Chr(34) + ",Superficie=" + t_super
                sentencia_insert = sentencia_insert + ",Volumen=" + t_vol
                ' The "0.###" format keeps the leading zero and up to three decimals; for example,
                ' 0.5 becomes "0.5" and 12.34567 becomes "12.346".
                sentencia_insert = sentencia_insert + ",Demanda=" + Replace(Format(t_calculada, "0.###").ToString, ",", ".")
                sentencia_insert = sentencia_insert + ",Perdida=" + Replace(Format(t_perdidas, "0.###").ToString, ",", ".")
                sentencia_insert = sentencia_insert + ",Ganancia=" + Replace(Format(t_ganancias, "0.###").ToString, ",", ".")
                sentencia_insert = sentencia_insert + ",num_renov=" + t_renovacion
                sentencia_insert = sentencia_insert + ",nombre_emisor=" + Chr(34) + t_emisor + Chr(34)
                sentencia_insert = sentencia_insert + ",w_emitidos=" + t_W_emitidos
                sentencia_insert = sentencia_insert + ",num_elementos=" + t_elementos
                sentencia_insert = sentencia_insert + ",num_personas=" + t_num_pesonas
                sentencia_insert = sentencia_insert + ",Actividad=" + Chr(34) + t_actividad + Chr(34)
                sentencia_insert = sentencia_insert + ",Tipo_ilum=" + Chr(34) + t_tipo_ilu + Chr(34)
                sentencia_insert = sentencia_insert + ",Uso_local=" + Chr(34) + t_uso + Chr(34)
                sentencia_insert = sentencia_insert + ",Tipo_trabajo=" + Chr(34) + t_tipo_trabajo + Chr(34)
                ' The check box state is written as the literal True or False.
                sentencia_insert = sentencia_insert + ",modif=" + seleccionado.ToString
                sentencia_insert = sentencia_insert + ",id_marca=" + id_marca
                sentencia_insert = sentencia_insert + ",nombre_marca_emisor= '" + nom_marca_emisor + "'"
                sentencia_insert = sentencia_insert + " where(id_local = " + array_locales(i).iId_local.ToString + ")"
            Else
                If esta_local_ProgramaNecesidades("Pro_Nec_Niv_Loc_Tab", array_locales(i).iId_local) Then
                    sentencia_insert = "insert into Ins_Cal_Loc_Tab_CTE (Id_Local,[Local_CTE],Superficie,Volumen,Demanda,Perdida,Ganancia,num_renov,nombre_emisor,w_emitidos,num_elementos,num_personas,Actividad,Tipo_ilum,Uso_local,Tipo_trabajo,modif,id_marca,nombre_marca_emisor)"
                    sentencia_insert = sentencia_insert + " values (" + array_locales(i).iId_local.ToString + "," + Chr(34) + t_nombre_local + Chr(34) + "," + t_super
                    sentencia_insert = sentencia_insert + ", " + t_vol
                    sentencia_insert = sentencia_insert + "," + Replace(Format(t_calculada, "0.###").ToString, ",", ".")
                    sentencia_insert = sentencia_insert + "," + Replace(Format(t_perdidas, "0.###").ToString, ",", ".")
                    sentencia_insert = sentencia_insert + "," + Replace(Format(t_ganancias, "0.###").ToString, ",", ".")
                    sentencia_insert = sentencia_insert + "," + t_renovacion
                    sentencia_insert = sentencia_insert + "," + Chr(34) + t_emisor + Chr(34)
                    sentencia_insert = sentencia_insert + "," + t_W_emitidos
                    sentencia_insert = sentencia_insert + "," + t_elementos
                    sentencia_insert = sentencia_insert + "," + t_num_pesonas
                    sentencia_insert = sentencia_insert + "," + Chr(34) + t_actividad + Chr(34)
                    sentencia_insert = sentencia_insert + "," + Chr(34) + t_tipo_ilu + Chr(34)
                    sentencia_insert = sentencia_insert + "," + Chr(34) + t_uso + Chr(34)
                    sentencia_insert = sentencia_insert + "," + Chr(34) + t_tipo_trabajo + Chr(34)
                    sentencia_insert = sentencia_insert + "," + seleccionado.ToString
                    sentencia_insert = sentencia_insert + "," + id_marca
                    sentencia_insert = sentencia_insert + ",'" + nom_marca_emisor + "')"
                Else
                    sentencia_insert = "delete from Ins_Cal_Loc_Tab_CTE where Id_Local=" & (array_locales(i).iId_local)
                End If
            End If
            ' Statements for locales go through almacena_lista_bd, while closure inserts below run
            ' at once through ejecuta_multiples_actualizaciones_con; any result replaces
            ' error_txt.
            almacena_lista_bd(sentencia_insert)
            ' Locales whose closure array is Nothing get no closure rows; an empty array creates a
            ' zero-length batch.
            If array_locales(i).cerramientos IsNot Nothing Then

                Dim arrray_sentencia_actualizar(array_locales(i).cerramientos.Length - 1) As String
                For h = 0 To array_locales(i).cerramientos.Length - 1
                    arrray_sentencia_actualizar(h) = "insert into  Ins_Cal_Cer_Tab_CTE (Id_local,Cerramiento,Ubicacion,Superficie,Coeficiente,Orientacion,Descripcion,iExterior,iUbicacion)"
                    arrray_sentencia_actualizar(h) = arrray_sentencia_actualizar(h) + " values("
                    ' idlocal is the same iId_local that keys the local's own row, which links the
                    ' closure rows to it.
                    arrray_sentencia_actualizar(h) = arrray_sentencia_actualizar(h) + idlocal + "," + Chr(34)
                    arrray_sentencia_actualizar(h) = arrray_sentencia_actualizar(h) + Replace(array_locales(i).cerramientos(h).sNombre_cerr, Chr(34), Chr(34) & Chr(34)) + Chr(34) + "," + Chr(34)
                    arrray_sentencia_actualizar(h) = arrray_sentencia_actualizar(h) + Replace(array_locales(i).cerramientos(h).sUbicacion, Chr(34), Chr(34) & Chr(34)) + Chr(34) + "," + Chr(34)
                    arrray_sentencia_actualizar(h) = arrray_sentencia_actualizar(h) + array_locales(i).cerramientos(h).dSuperficie.ToString + Chr(34) + "," + Chr(34)
                    arrray_sentencia_actualizar(h) = arrray_sentencia_actualizar(h) + array_locales(i).cerramientos(h).dKc.ToString + Chr(34) + "," + Chr(34)
                    arrray_sentencia_actualizar(h) = arrray_sentencia_actualizar(h) + Replace(array_locales(i).cerramientos(h).sOrientacion, Chr(34), Chr(34) & Chr(34)) + Chr(34) + "," + Chr(34)
                    arrray_sentencia_actualizar(h) = arrray_sentencia_actualizar(h) + Replace(array_locales(i).cerramientos(h).sDescripcion, Chr(34), Chr(34) & Chr(34)) + Chr(34) + ","
                    arrray_sentencia_actualizar(h) = arrray_sentencia_actualizar(h) & array_locales(i).cerramientos(h).iExterior & ","
                    arrray_sentencia_actualizar(h) = arrray_sentencia_actualizar(h) & array_locales(i).cerramientos(h).iUbicacion & ")"

                Next
                error_txt = acceso_bd_P.ejecuta_multiples_actualizaciones_con(arrray_sentencia_actualizar)

            End If
        Next


    End Sub

    ''' <summary>
    ''' Refills the three summary lists on every repaint, one row per checked local, in array order,
    ''' so the same index lines up across the three lists.
    ''' </summary>
    Private Sub Panel13_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel13.Paint
        Lbox_local.Items.Clear()
        Lbox_modelo.Items.Clear()
        Lbox_elementos.Items.Clear()

        For i = 0 To array_locales.Length - 1
            If array_locales(i).control_local.ck.Checked Then
                Lbox_local.Items.Add(funciones.funciones.fixNothing(array_locales(i).sNombre_local))
                Lbox_modelo.Items.Add(funciones.funciones.fixNothing(array_locales(i).sNom_Emisor))
                Lbox_elementos.Items.Add(funciones.funciones.fixNothing(array_locales(i).iNum_elementos))
            End If

        Next
    End Sub

    ''' <summary>
    ''' Records state 1 for this form and language, then tells listeners that "memoria" changed.
    ''' </summary>
    Private Sub grabar_estado()
        funciones.funciones.grabar_estado(Id_Form, idiomaToInt(), 1, oConn_P)
        RaiseEvent evento_estado("memoria")
    End Sub
    ''' <summary>
    ''' Same as grabar_estado but records state 2.
    ''' </summary>
    Private Sub grabar_estado_finalizar()
        funciones.funciones.grabar_estado(Id_Form, idiomaToInt(), 2, oConn_P)
        RaiseEvent evento_estado("memoria")
    End Sub

    ''' <summary>
    ''' Reloads surfaces by calling carga_superficie; the event arguments are ignored.
    ''' </summary>
    Private Sub valores_prog_nec(ByVal sender As Object, ByVal e As System.EventArgs)
        carga_superficie()
    End Sub

    ''' <summary>
    ''' Despite its name, this handles MouseHover on Control_ir_a_02 and only sets its tooltip.
    ''' </summary>
    Private Sub PictureBox1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Control_ir_a_02.MouseHover
        ToolTip1.SetToolTip(Control_ir_a_02, "Estas superficies se obtienen del programa de necesidades,pulse en la admiración para modificar datos")
    End Sub

    ''' <summary>
    ''' Closing via the label runs the same code as WinImageButton1_Click, passing the label as
    ''' sender.
    ''' </summary>
    Private Sub lb_cierra_form_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb_cierra_form.Click
        WinImageButton1_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Reads only the first row of Datos_Localizacion; with no rows, the text boxes and temperature
    ''' fields keep their current values.
    ''' </summary>
    Private Sub cargar_temperaturas_de_la_bd()
        Dim ds As DataSet
        Dim error_sql As String
        Dim sentencia As String = "SELECT * FROM Datos_Localizacion"
        ' Sets the project connection first, because ejecuta_consulta is called without one.
        acceso_bd_P.conexion = oConn_P
        ds = acceso_bd_P.ejecuta_consulta(sentencia, error_sql)
        If error_sql <> "" Then
            mostrar_mensaje(116, True, MsgBoxStyle.Information, "")
        Else
            If ds.Tables(0).Rows.Count > 0 Then
                Try
                    ' A DBNull or non-numeric value makes the parse throw, so the box falls back
                    ' to 0; the field is then parsed from the box, which keeps the two in step.
                    txt_exterior_temp_exterior.Text = Integer.Parse(ds.Tables(0).Rows(0)("temp_minima"))
                Catch ex As Exception
                    txt_exterior_temp_exterior.Text = 0
                End Try
                temp_ext = Integer.Parse(txt_exterior_temp_exterior.Text)

                Try
                    txt_exterior_temp_grados_dia.Text = Integer.Parse(ds.Tables(0).Rows(0)("temp_grados_dia"))
                Catch ex As Exception
                    txt_exterior_temp_grados_dia.Text = 0
                End Try
                ' The zone is also handed to form_axuda_GradosAnuais, so that form sees the same
                ' value.
                zona_grados_dia = funciones.funciones.FixNull(ds.Tables(0).Rows(0)("zona_temp_grados_dia"))
                form_axuda_GradosAnuais.zona_grados_dia = zona_grados_dia

                Try
                    txt_exterior_temp_locales_no_calefactados.Text = Integer.Parse(ds.Tables(0).Rows(0)("temp_local_no_calefactado"))
                Catch ex As Exception
                    txt_exterior_temp_locales_no_calefactados.Text = 0
                End Try
                temp_no_calef = Integer.Parse(txt_exterior_temp_locales_no_calefactados.Text)


                Try
                    txt_exterior_temp_terreno.Text = Integer.Parse(ds.Tables(0).Rows(0)("temp_terreno"))
                Catch ex As Exception
                    txt_exterior_temp_terreno.Text = 0
                End Try
                temp_terreno = Integer.Parse(txt_exterior_temp_terreno.Text)


                Try
                    txt_interior_local_calefactado.Text = Integer.Parse(ds.Tables(0).Rows(0)("temp_interior"))
                Catch ex As Exception
                    txt_interior_local_calefactado.Text = 0
                End Try
                temp_int = Integer.Parse(txt_interior_local_calefactado.Text)

            End If
        End If
    End Sub



    ''' <summary>
    ''' Finds the local whose losses row is the parent of the clicked button, by reference; it
    ''' returns -1 if none matches, and each caller then exits.
    ''' </summary>
    Private Function indice_local(ByVal boton As Object) As Integer
        For i As Integer = 0 To array_locales.Length - 1
            If array_locales(i).control_perdidas Is boton.Parent Then Return i
        Next
        Return -1
    End Function

    Private Sub perdidas_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim i As Integer = indice_local(sender)
        If i < 0 Then Exit Sub
        ' Gives a local that has never loaded closures an empty array, so the Length-based sizing
        ' below works.
        If array_locales(i).cerramientos Is Nothing Then ReDim array_locales(i).cerramientos(-1)
        Dim formulario As New frm_calefaccion_perdidas_CTE(oConn_G, oConn_P, oConn_Cat)
        formulario.add_dir_idiomas(dir_idiomas)
        formulario.cargar_idioma(idioma())
        ' The dialog receives field-by-field copies, so cancelling leaves this local's closures
        ' untouched; they are copied back only on OK.
        ReDim formulario.array_cerramientos(array_locales(i).cerramientos.Length - 1)
        For h As Integer = 0 To array_locales(i).cerramientos.Length - 1
            With array_locales(i).cerramientos(h)
                formulario.array_cerramientos(h).sNombre_cerr = .sNombre_cerr
                formulario.array_cerramientos(h).sDescripcion = .sDescripcion
                formulario.array_cerramientos(h).sUbicacion = .sUbicacion
                formulario.array_cerramientos(h).dSuperficie = .dSuperficie
                formulario.array_cerramientos(h).sOrientacion = .sOrientacion
                formulario.array_cerramientos(h).dKc = .dKc
                formulario.array_cerramientos(h).iExterior = .iExterior
                formulario.array_cerramientos(h).iUbicacion = .iUbicacion
            End With
        Next
        formulario.dRenovaciones = array_locales(i).dRenovaciones
        formulario.dVolumen = array_locales(i).dVolumen
        If formulario.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub
        ' The local's array is resized to the dialog's count, so closures added or removed in the
        ' dialog are reflected here.
        ReDim array_locales(i).cerramientos(formulario.array_cerramientos.Length - 1)
        For h As Integer = 0 To formulario.array_cerramientos.Length - 1
            With formulario.array_cerramientos(h)
                array_locales(i).cerramientos(h).sNombre_cerr = .sNombre_cerr
                array_locales(i).cerramientos(h).sDescripcion = .sDescripcion
                array_locales(i).cerramientos(h).sUbicacion = .sUbicacion
                array_locales(i).cerramientos(h).dSuperficie = .dSuperficie
                array_locales(i).cerramientos(h).sOrientacion = .sOrientacion
                array_locales(i).cerramientos(h).dKc = .dKc
                array_locales(i).cerramientos(h).iExterior = .iExterior
                array_locales(i).cerramientos(h).iUbicacion = .iUbicacion
            End With
        Next
        ' Volume is passed to the dialog but not read back; only the renewals and closures return.
        array_locales(i).dRenovaciones = formulario.dRenovaciones
        ' Losses are recalculated before elements, because calcula_elementos reads the dDemanda
        ' that calcular_perdidas sets.
        calcular_perdidas(i)
        calcula_elementos(i)
        modificado = True
    End Sub

    ''' <summary>
    ''' Edits the local's occupancy and lighting data in a dialog; on OK, stores the resulting gain
    ''' and recalculates demand and element count.
    ''' </summary>
    Private Sub ganancias_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim i As Integer = indice_local(sender)
        If i < 0 Then Exit Sub
        Dim formulario As New frm_calefaccion_ganancias
        formulario.add_dir_idiomas(dir_idiomas)
        formulario.cargar_idioma(idioma())
        formulario.dSuperficie = array_locales(i).dSuperficie
        formulario.num_personas = array_locales(i).iNum_Personas
        formulario.tipo_trabajo = array_locales(i).sTipo_trabajo
        formulario.actividad = array_locales(i).sActividad
        formulario.tipo_ilum = array_locales(i).sTipo_ilum
        formulario.uso_local = array_locales(i).sUso_local
        If formulario.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub
        array_locales(i).dGanancia = formulario.ganancia
        array_locales(i).iNum_Personas = formulario.num_personas
        array_locales(i).sTipo_trabajo = formulario.tipo_trabajo
        array_locales(i).sActividad = formulario.actividad
        array_locales(i).sTipo_ilum = formulario.tipo_ilum
        array_locales(i).sUso_local = formulario.uso_local
        array_locales(i).control_perdidas.txt_ganancias.Text = formulario.ganancia.ToString
        calcular_perdidas(i)
        calcula_elementos(i)
        modificado = True
    End Sub

    Private Sub emisores_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim i As Integer = indice_local(sender)
        If i < 0 Then Exit Sub
        Dim formulario As New frm_calefaccion_emisores(oConn_G, oConn_P)
        formulario.add_dir_idiomas(dir_idiomas)
        formulario.cargar_idioma(idioma())
        ' A cancelled dialog, or a negative output per element, leaves the emitter unchanged.
        If formulario.ShowDialog() <> Windows.Forms.DialogResult.OK OrElse formulario.dW_emitidos < 0 Then Exit Sub
        array_locales(i).sNom_Emisor = formulario.nombre_radiador
        array_locales(i).sNom_marca_emisor = formulario.nombre_marca
        array_locales(i).iId_marca = formulario.id_marca
        array_locales(i).dW_emitido = formulario.dW_emitidos
        array_locales(i).control_perdidas.txt_emisores.Text = formulario.nombre_radiador
        ' Only the element count is recalculated, because choosing an emitter does not change
        ' losses or demand.
        calcula_elementos(i)
        modificado = True
    End Sub
End Class
