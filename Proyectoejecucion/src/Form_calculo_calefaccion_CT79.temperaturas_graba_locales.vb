' Stores and validates the heating design temperatures and writes the form's rooms and their
' enclosures to the project database. cargar_temperaturas_de_la_bd fills the temperature text
' boxes and the fields temp_ext, temp_no_calef, temp_terreno and temp_int from the first
' Datos_Localizacion row. The LostFocus handlers keep those fields in step with valid edits, set
' temp_modificadas, and restore the stored value after an invalid edit.
' guardar_temperaturas_en_la_bd writes the text boxes back, and graba_locales saves every entry of
' array_locales with its enclosures. The remaining handlers switch between the step-by-step panel
' chain and the text panel and set modificado.
Imports funciones.funciones
Imports OleDb
Imports clases_resx

Partial Public Class Form_calculo_calefaccion_CT79
    Inherits formulario_resx.form_resx

#Region "Declaraciones de variables y estructuras públicas"
    Public Structure Text_box_no_gen
        Public textbox As TextBox
        Public nombre As String
        Public tabla As String
    End Structure


#Region "Caracteristicas de los locales"
    ''' <summary>
    ''' One enclosure of a room. graba_locales writes every field except dOrientacion into
    ''' Ins_cal_Cer_Tab, with sOrientacion stored as the orientation column.
    ''' </summary>
    Public Structure caract_cerramientos
        Public sNombre_cerr As String
        Public sDescripcion As String
        Public sUbicacion As String
        Public dSuperficie As Double
        Public dOrientacion As Double
        Public sOrientacion As String
        Public dKc As Double
        ' coeficiente global reducido de transmitancia térmica

        Public iExterior As Integer
        Public iUbicacion As Integer

    End Structure

    ''' <summary>
    ''' One entry of array_locales. It holds the computed results (dDemanda, dPerdida, dGanancia)
    ''' together with references to the room's controls. graba_locales takes the saved name from
    ''' control_local's label and the modif flag from its check box, while Panel13_Paint shows
    ''' sNombre_local. cerramientos may be Nothing, and graba_locales then leaves the room with no
    ''' stored enclosures.
    ''' </summary>
    Structure caract_locales
        ' CARACTERISTICAS DE LOS LOCALES
        Friend calefactado As Boolean
        Friend iId_local As Integer
        Friend sNombre_local As String
        Friend dSuperficie As Double
        Friend dVolumen As Double
        Friend control_local As controles.control_locales_calefaccion
        Friend control_perdidas As controles.control_perdidas_local
        Friend dDemanda As Double
        Friend dPerdida As Double
        Friend dGanancia As Double
        Friend dRenovaciones As Double
        Friend iNum_Personas As Integer
        Friend sNom_Emisor As String
        Friend dW_emitido As Double
        Friend iNum_elementos As Integer
        Friend iId_marca As Integer
        Friend sNom_marca_emisor As String


        '20-06-2.007
        ' nuevos campos referentes a condensación:
        Friend cerramientos() As caract_cerramientos



        Friend sActividad As String
        Friend sTipo_trabajo As String
        Friend sTipo_ilum As String
        Friend sUso_local As String

    End Structure

#End Region
#End Region

#Region "Declaraciones de objetos privados"
    ' declaracion de objetos privados


#End Region

#Region "Declaraciones de eventos públicos"
    ' declaracion de eventos
    Public Delegate Sub evento_imagenEventHandler(ByVal memoria As String, ByVal valor As Integer)
#End Region

    ' *************************************************************************************
    '                                   PUBLICO
    ' *************************************************************************************
#Region "Estructuras públicas"

#End Region


#Region "Gestion del estado de los controles FORMULARIOS"

    Public Delegate Sub evento_estadoEventHandler(ByVal menu As String)


    ''' <summary>
    ''' Passes the form id, the language and the numeric state 1 to the shared grabar_estado, then
    ''' raises evento_estado with "memoria" so listeners can react. grabar_estado_finalizar differs
    ''' only in passing 2.
    ''' </summary>
    Private Sub grabar_estado()
        funciones.funciones.grabar_estado(Id_Form, idiomaToInt(), 1, oConn_P)
        RaiseEvent evento_estado("memoria")
    End Sub

    Private Sub grabar_estado_finalizar()
        funciones.funciones.grabar_estado(Id_Form, idiomaToInt(), 2, oConn_P)

        RaiseEvent evento_estado("memoria")
    End Sub

#End Region
#Region "Botones del formulario"
    ''' <summary>
    ''' Sends the close label through the same handler as WinImageButton1, so both ways of closing
    ''' behave alike.
    ''' </summary>
    Private Sub lb_cierra_form_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb_cierra_form.Click
        WinImageButton1_Click(sender, e)
    End Sub

#End Region

#Region "funciones para gestionar las temp. de la tabla de datos_localizacion"

    ''' <summary>
    ''' Reads only the first row of Datos_Localizacion. Each temperature is parsed separately, and
    ''' any failure, such as a null cell or text that is not an integer, puts 0 in that box without
    ''' affecting the others. With no rows, the boxes and fields keep their current values. A query
    ''' error shows message 116.
    ''' </summary>
    Private Sub cargar_temperaturas_de_la_bd()
        Dim error_a As String
        Dim sSql As String = "SELECT * FROM Datos_Localizacion"
        acceso_bd_P.conexion = oConn_P
        Dim DsLista As DataSet = acceso_bd_P.ejecuta_consulta(sSql, error_a)
        If error_a = "" Then
            If DsLista.Tables(0).Rows.Count > 0 Then
                Try
                    ' Example: a cell holding 5 gives "5". A null cell makes the conversion throw,
                    ' so the box gets "0".
                    txt_exterior_temp_exterior.Text = Integer.Parse(DsLista.Tables(0).Rows(0)("temp_minima"))
                Catch ex As Exception
                    txt_exterior_temp_exterior.Text = 0
                End Try
                ' Both branches above leave integer text in the box, so this parse cannot fail. It
                ' makes temp_ext match the box, and the LostFocus handler later falls back to that
                ' value.
                temp_ext = Integer.Parse(txt_exterior_temp_exterior.Text)
                Try
                    txt_exterior_temp_grados_dia.Text = Integer.Parse(DsLista.Tables(0).Rows(0)("temp_grados_dia"))
                Catch ex As Exception
                    txt_exterior_temp_grados_dia.Text = 0
                End Try

                ' The zone goes to the help form and is later used by
                ' txt_exterior_temp_grados_dia_LostFocus, which checks degree-days against this
                ' zone's limits.
                zona_grados_dia = FixNull(DsLista.Tables(0).Rows(0)("zona_temp_grados_dia"))
                form_axuda_GradosAnuais.zona_grados_dia = zona_grados_dia
                Try
                    txt_exterior_temp_locales_no_calefactados.Text = Integer.Parse(DsLista.Tables(0).Rows(0)("temp_local_no_calefactado"))
                Catch ex As Exception
                    txt_exterior_temp_locales_no_calefactados.Text = 0
                End Try
                temp_no_calef = Integer.Parse(txt_exterior_temp_locales_no_calefactados.Text)
                Try
                    txt_exterior_temp_terreno.Text = Integer.Parse(DsLista.Tables(0).Rows(0)("temp_terreno"))
                Catch ex As Exception
                    txt_exterior_temp_terreno.Text = 0
                End Try
                temp_terreno = Integer.Parse(txt_exterior_temp_terreno.Text)
                Try
                    txt_interior_local_calefactado.Text = Integer.Parse(DsLista.Tables(0).Rows(0)("temp_interior"))
                Catch ex As Exception
                    txt_interior_local_calefactado.Text = 0
                End Try
                temp_int = Integer.Parse(txt_interior_local_calefactado.Text)
            End If

        Else
            mostrar_mensaje(116, True, MsgBoxStyle.Information, "")

        End If

    End Sub
    ''' <summary>
    ''' Re-reads the table to decide between UPDATE and INSERT. With exactly one row, the UPDATE has
    ''' no WHERE, so it rewrites that row. Any other count, including zero, inserts a new row.
    ''' zona_temp_grados_dia is not written here. The values come from the text boxes, not from the
    ''' temp_ fields.
    ''' </summary>
    Private Sub guardar_temperaturas_en_la_bd()
        Dim error_a As String
        Dim sSql As String = "SELECT * FROM Datos_Localizacion"
        acceso_bd_P.conexion = oConn_P
        Dim DsLista As DataSet = acceso_bd_P.ejecuta_consulta(sSql, error_a)
        If error_a = "" Then
            If DsLista.Tables(0).Rows.Count = 1 Then
                ' Each box passes through valor_numerico_sql, so the SQL always gets a plain
                ' number with '.' as the decimal mark. Empty or non-numeric text becomes 0.
                sSql = "UPDATE Datos_Localizacion SET temp_grados_dia = " & valor_numerico_sql(txt_exterior_temp_grados_dia.Text) & ", temp_minima = " & _
                valor_numerico_sql(txt_exterior_temp_exterior.Text) & ", temp_local_no_calefactado = " & _
                valor_numerico_sql(txt_exterior_temp_locales_no_calefactados.Text) & ", temp_interior = " & _
                valor_numerico_sql(txt_interior_local_calefactado.Text) & ", temp_terreno = " & _
                valor_numerico_sql(txt_exterior_temp_terreno.Text)


            Else
                sSql = "INSERT INTO Datos_Localizacion (temp_grados_dia, temp_minima,temp_local_no_calefactado,temp_interior, temp_terreno) VALUES (" & _
              valor_numerico_sql(txt_exterior_temp_grados_dia.Text) & ",  " & _
              valor_numerico_sql(txt_exterior_temp_exterior.Text) & ",  " & _
                valor_numerico_sql(txt_exterior_temp_locales_no_calefactados.Text) & ",  " & _
                valor_numerico_sql(txt_interior_local_calefactado.Text) & ",  " & _
                valor_numerico_sql(txt_exterior_temp_terreno.Text) & ")"

            End If
            error_a = acceso_bd_P.ejecuta_actualizacion(sSql)
            If error_a <> "" Then
                mostrar_mensaje(error_a, MsgBoxStyle.Exclamation)
            End If
        Else
            mostrar_mensaje(116, True, MsgBoxStyle.Information, "")

        End If

    End Sub

    ''' <summary>
    ''' Val reads the leading numeric part using '.' as the decimal mark whatever the culture, and
    ''' returns 0 when there is none. The invariant ToString keeps the '.'. Examples: "21.5" gives
    ''' "21.5", "12,5" stops at the comma and gives "12", and "abc" gives "0".
    ''' </summary>
    Private Function valor_numerico_sql(ByVal texto As String) As String
        Return Val(texto).ToString(System.Globalization.CultureInfo.InvariantCulture)
    End Function

    ''' <summary>
    ''' Doubles every occurrence of the given quote character so the text can sit inside a literal
    ''' delimited by that character. Example: with ", the text a"b becomes a""b.
    ''' </summary>
    Private Function escapar_comillas_sql(ByVal texto As String, ByVal comilla As String) As String
        Return Replace(texto, comilla, comilla & comilla)
    End Function

#End Region
#Region "funciones graba y carga y muestra_listas"
    ''' <summary>
    ''' For each room, builds an UPDATE or INSERT for Ins_Cal_Loc_Tab depending on esta_local and
    ''' sends it through almacena_lista_bd. It then deletes all of that room's rows in
    ''' Ins_cal_Cer_Tab and re-inserts them from cerramientos, so enclosures removed in memory do
    ''' not stay in the table. error_txt keeps only the result of the latest enclosure batch.
    ''' </summary>
    Private Sub graba_locales()

        ' Guarda los locales

        ' Poniendo por delante el cuadro de texto.... se obvia tener que obtener la variable de idioma...
        Dim i As Integer
        For i = 0 To array_locales.Length - 1
            Dim s_sql As String
            Dim var_id_local As String
            Dim var_id_marca As String
            Dim var_Superficie As String
            Dim var_volumen As String
            Dim var_check As Boolean
            Dim var_nombre_local As String
            Dim var_calculo_carg_Sma As Double
            Dim var_calculo_reserva As Double
            Dim var_calculo_viento As Double
            Dim var_renovaciones As String
            Dim var_nombre_marca As String
            Dim var_nombre_marca_emisor As String
            Dim var_potencia_emitida As String
            Dim var_numero_elementos As String
            Dim var_numero_personas As String
            Dim var_actividad As String
            Dim var_tipo_trabajo As String
            Dim var_tipo_iluminacion As String
            Dim var_uso_local As String

            var_id_local = array_locales(i).iId_local.ToString
            var_id_marca = array_locales(i).iId_marca.ToString
            var_nombre_marca_emisor = array_locales(i).sNom_marca_emisor

            ' The Checked state of control_local.ck is saved as the modif column. The same state
            ' decides which rooms Panel13_Paint lists.
            var_check = array_locales(i).control_local.ck.Checked
            Try
                ' The saved name is the label's text, not sNombre_local. If reading it fails, the
                ' name is saved as empty.
                var_nombre_local = CType(array_locales(i).control_local.lb_nombre, Label).Text
            Catch ex As Exception
                var_nombre_local = ""
            End Try
            Try
                ' Double.ToString follows the current culture, so the comma is swapped for a dot
                ' to form a numeric SQL literal. Example: 12,5 becomes 12.5.
                var_Superficie = Replace(array_locales(i).dSuperficie.ToString, ",", ".")
            Catch ex As Exception
                var_Superficie = 0
            End Try
            Try
                var_volumen = Replace(array_locales(i).dVolumen.ToString, ",", ".")
            Catch ex As Exception
                var_volumen = 0
            End Try
            Try
                ' Demand, loss and gain go to the Demanda, Perdida and Ganancia columns. They are
                ' formatted later with "0.###". Example: 1234.56789 formats as 1234,568 under a
                ' comma culture and is sent as 1234.568.
                var_calculo_carg_Sma = array_locales(i).dDemanda
            Catch ex As Exception
                var_calculo_carg_Sma = 0
            End Try
            Try
                var_calculo_reserva = array_locales(i).dPerdida
            Catch ex As Exception
                var_calculo_reserva = 0
            End Try
            Try
                var_calculo_viento = array_locales(i).dGanancia
            Catch ex As Exception
                var_calculo_viento = 0
            End Try

            Try
                var_renovaciones = Replace(array_locales(i).dRenovaciones.ToString, ",", ".")
            Catch ex As Exception
                var_renovaciones = 0
            End Try
            Try
                var_nombre_marca = array_locales(i).sNom_Emisor.ToString
            Catch ex As Exception
                var_nombre_marca = ""
            End Try
            Try
                var_potencia_emitida = Replace(array_locales(i).dW_emitido.ToString, ",", ".")
            Catch ex As Exception
                var_potencia_emitida = 0
            End Try
            Try
                var_numero_elementos = array_locales(i).iNum_elementos.ToString
            Catch ex As Exception

                var_numero_elementos = 0
            End Try
            Try
                var_numero_personas = array_locales(i).iNum_Personas
            Catch ex As Exception
                var_numero_personas = 0
            End Try
            Try
                var_actividad = array_locales(i).sActividad
            Catch ex As Exception
                var_actividad = ""
            End Try
            Try
                var_tipo_trabajo = array_locales(i).sTipo_trabajo
            Catch ex As Exception
                var_tipo_trabajo = ""
            End Try
            Try
                var_tipo_iluminacion = array_locales(i).sTipo_ilum
            Catch ex As Exception
                var_tipo_iluminacion = ""
            End Try
            Try
                var_uso_local = array_locales(i).sUso_local
            Catch ex As Exception
                var_uso_local = ""
            End Try

            ' The room's iId_local decides between rewriting the existing row and inserting a new
            ' one.
            If esta_local("Ins_Cal_Loc_Tab", array_locales(i).iId_local) Then
                ' Text columns are delimited with double quotes and escaped by doubling ". Only
                ' nombre_marca_emisor uses single quotes, with ' doubled to match.
                s_sql = "update Ins_Cal_Loc_Tab  SET  [Local]=""" & escapar_comillas_sql(var_nombre_local, """") & """" & _
                            ",Superficie=" & var_Superficie
                s_sql = s_sql & ",Volumen=" & var_volumen
                s_sql = s_sql & ",Demanda=" & Replace(Format(var_calculo_carg_Sma, "0.###").ToString, ",", ".")
                s_sql = s_sql & ",Perdida=" & Replace(Format(var_calculo_reserva, "0.###").ToString, ",", ".")
                s_sql = s_sql & ",Ganancia=" & Replace(Format(var_calculo_viento, "0.###").ToString, ",", ".")
                s_sql = s_sql & ",num_renov=" & var_renovaciones
                s_sql = s_sql & ",nombre_emisor=""" & escapar_comillas_sql(var_nombre_marca, """") & """"
                s_sql = s_sql & ",w_emitidos=" & var_potencia_emitida
                s_sql = s_sql & ",num_elementos=" & var_numero_elementos
                s_sql = s_sql & ",num_personas=" & var_numero_personas
                s_sql = s_sql & ",Actividad=""" & escapar_comillas_sql(var_actividad, """") & """"
                s_sql = s_sql & ",Tipo_ilum=""" & escapar_comillas_sql(var_tipo_iluminacion, """") & """"
                s_sql = s_sql & ",Uso_local=""" & escapar_comillas_sql(var_uso_local, """") & """"
                s_sql = s_sql & ",Tipo_trabajo=""" & escapar_comillas_sql(var_tipo_trabajo, """") & """"
                ' Boolean.ToString gives True or False, written unquoted.
                s_sql = s_sql & ",modif=" & var_check.ToString
                s_sql = s_sql & ",id_marca=" & var_id_marca
                s_sql = s_sql & ",nombre_marca_emisor= '" & escapar_comillas_sql(var_nombre_marca_emisor, "'") & "'"
                ' Restricts the update to this room's row.
                s_sql = s_sql & " where(id_local = " & array_locales(i).iId_local.ToString & ")"
            Else
                ' Else Misma sItuación, insert

                s_sql = "insert into Ins_Cal_Loc_Tab (Id_Local,[Local],Superficie,Volumen,Demanda,Perdida,Ganancia,num_renov,nombre_emisor,w_emitidos,num_elementos,num_personas,Actividad,Tipo_ilum,Uso_local,Tipo_trabajo,modif,id_marca,nombre_marca_emisor)"
                ' The value order must follow the column list above, one for one.
                s_sql = s_sql & " values (" & array_locales(i).iId_local.ToString & ",""" & escapar_comillas_sql(var_nombre_local, """") & """," & var_Superficie
                s_sql = s_sql & ", " & var_volumen
                s_sql = s_sql & "," & Replace(Format(var_calculo_carg_Sma, "0.###").ToString, ",", ".")
                s_sql = s_sql & "," & Replace(Format(var_calculo_reserva, "0.###").ToString, ",", ".")
                s_sql = s_sql & "," & Replace(Format(var_calculo_viento, "0.###").ToString, ",", ".")
                s_sql = s_sql & "," & var_renovaciones
                s_sql = s_sql & ",""" & escapar_comillas_sql(var_nombre_marca, """") & """"
                s_sql = s_sql & "," & var_potencia_emitida
                s_sql = s_sql & "," & var_numero_elementos
                s_sql = s_sql & "," & var_numero_personas
                s_sql = s_sql & ",""" & escapar_comillas_sql(var_actividad, """") & """"
                s_sql = s_sql & ",""" & escapar_comillas_sql(var_tipo_iluminacion, """") & """"
                s_sql = s_sql & ",""" & escapar_comillas_sql(var_uso_local, """") & """"
                s_sql = s_sql & ",""" & escapar_comillas_sql(var_tipo_trabajo, """") & """"
                s_sql = s_sql & "," & var_check.ToString
                s_sql = s_sql & "," & var_id_marca
                s_sql = s_sql & ",'" & escapar_comillas_sql(var_nombre_marca_emisor, "'") & "')"


            End If
            almacena_lista_bd(s_sql)

            ' Runs even when cerramientos is Nothing, so such a room ends with no enclosure rows.
            s_sql = "delete from Ins_cal_Cer_Tab where Id_Local=" & var_id_local.ToString
            almacena_lista_bd(s_sql)
            If Not (array_locales(i).cerramientos Is Nothing) Then


                ' One INSERT per enclosure. Superficie and Coeficiente use Double.ToString without
                ' the comma-to-dot swap applied to the room values, and they sit inside double
                ' quotes.
                Dim vect_error(array_locales(i).cerramientos.Length - 1) As String
                For cont As Integer = 0 To array_locales(i).cerramientos.Length - 1
                    vect_error(cont) = "insert into  Ins_cal_Cer_Tab (Id_local,Cerramiento,Ubicacion,Superficie,Coeficiente,Orientacion,Descripcion,iExterior,iUbicacion)"
                    vect_error(cont) = vect_error(cont) & " values("
                    vect_error(cont) = vect_error(cont) & var_id_local & ",""" & _
                    escapar_comillas_sql(array_locales(i).cerramientos(cont).sNombre_cerr, """") & """,""" & _
                    escapar_comillas_sql(array_locales(i).cerramientos(cont).sUbicacion, """") & """,""" & _
                    array_locales(i).cerramientos(cont).dSuperficie.ToString & """,""" & _
                    array_locales(i).cerramientos(cont).dKc.ToString & """,""" & _
                     escapar_comillas_sql(array_locales(i).cerramientos(cont).sOrientacion, """") & """,""" & _
                     escapar_comillas_sql(array_locales(i).cerramientos(cont).sDescripcion, """") & """," & _
                    array_locales(i).cerramientos(cont).iExterior & "," & _
                    array_locales(i).cerramientos(cont).iUbicacion & ")"


                Next
                ' Sends all of this room's enclosure inserts in a single call.
                error_txt = acceso_bd_P.ejecuta_multiples_actualizaciones_con(vect_error)


            End If
        Next

    End Sub
    ''' <summary>
    ''' Each repaint clears and refills the three lists together, so position n in each list refers
    ''' to the same room. Only checked rooms appear. Prefixing "" turns a Nothing emitter name into
    ''' an empty entry.
    ''' </summary>
    Private Sub Panel13_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel13.Paint


        Lbox_local.Items.Clear()
        Lbox_modelo.Items.Clear()
        Lbox_elementos.Items.Clear()

        Dim i As Integer

        For i = 0 To array_locales.Length - 1
            If array_locales(i).control_local.ck.Checked = True Then
                Lbox_local.Items.Add(array_locales(i).sNombre_local.ToString)
                Lbox_modelo.Items.Add("" & array_locales(i).sNom_Emisor)
                Lbox_elementos.Items.Add(array_locales(i).iNum_elementos.ToString)

            End If
        Next i
    End Sub

#End Region

#Region "TEMPERATURAS EN LOS AYUDA"


    ''' <summary>
    ''' Hides the shared help form when the pointer leaves the exterior help icon. The interior
    ''' handler below does the same for its icon.
    ''' </summary>
    Private Sub lbl_Axuda_Exterior_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ctrl_interrogacion_02.MouseLeave

        form_axuda.Visible = False

    End Sub

    Private Sub lbl_Axuda_Interior_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ctrl_interrogacion_03.MouseLeave

        form_axuda.Visible = False

    End Sub

    ''' <summary>
    ''' A valid value sets temp_modificadas and becomes the new temp_ext. An invalid value puts back
    ''' the last accepted one. Example: with temp_ext at -5, invalid text in the box reverts to
    ''' "-5".
    ''' </summary>
    Private Sub txt_exterior_temp_exterior_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_exterior_temp_exterior.LostFocus

        If validar_temperatura(txt_exterior_temp_exterior.Text) = True Then
            temp_modificadas = True
            temp_ext = Integer.Parse(txt_exterior_temp_exterior.Text)

        Else

            txt_exterior_temp_exterior.Text = temp_ext

        End If

    End Sub


    ''' <summary>
    ''' The degree-day limits depend on zona_grados_dia, set when the temperatures were loaded.
    ''' Unlike the other boxes, an invalid value is neither reverted nor stored in a field.
    ''' guardar_temperaturas_en_la_bd reads the box directly.
    ''' </summary>
    Private Sub txt_exterior_temp_grados_dia_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_exterior_temp_grados_dia.LostFocus
        Dim temp_min_grado_dias As Integer
        Dim temp_max_grado_dias As Integer

        limites_grados_dia(temp_min_grado_dias, _
                   temp_max_grado_dias, _
                   zona_grados_dia)

        If validar_temperatura_grados_dia(txt_exterior_temp_grados_dia.Text, zona_grados_dia) Then
            temp_modificadas = True
        Else
            If temp_max_grado_dias > temp_min_grado_dias Then
                ' The calls to mostrar_mensaje with False are used for their returned text, which
                ' builds the range message. Example: limits 1000 and 2000 give the degree-days
                ' text, 1000, the conjunction text, then 2000. The message appears only when the
                ' maximum exceeds the minimum.
                mostrar_mensaje(mostrar_mensaje("Grados_dia_calefaccion", False, MsgBoxStyle.Information, "") & temp_min_grado_dias.ToString & mostrar_mensaje("conjuncion_Y", False, MsgBoxStyle.Information, "") & temp_max_grado_dias.ToString, vbExclamation)

            End If

        End If

    End Sub

    ''' <summary>
    ''' Same rule as the exterior temperature: a valid value updates temp_no_calef and marks the
    ''' temperatures as changed, and an invalid one restores the stored value.
    ''' </summary>
    Private Sub txt_exterior_temp_locales_no_calefactados_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_exterior_temp_locales_no_calefactados.LostFocus

        If validar_temperatura(txt_exterior_temp_locales_no_calefactados.Text) Then
            temp_modificadas = True
            temp_no_calef = Integer.Parse(txt_exterior_temp_locales_no_calefactados.Text)

        Else

            txt_exterior_temp_locales_no_calefactados.Text = temp_no_calef

        End If

    End Sub

    ''' <summary>
    ''' A valid value updates temp_terreno and marks the temperatures as changed. An invalid one
    ''' restores the last accepted ground temperature.
    ''' </summary>
    Private Sub txt_exterior_temp_terreno_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_exterior_temp_terreno.LostFocus

        If validar_temperatura(txt_exterior_temp_terreno.Text) Then
            temp_modificadas = True

            temp_terreno = Integer.Parse(txt_exterior_temp_terreno.Text)

        Else

            txt_exterior_temp_terreno.Text = temp_terreno


        End If


    End Sub

    ''' <summary>
    ''' A valid value updates temp_int and marks the temperatures as changed. An invalid one
    ''' restores the last accepted interior temperature.
    ''' </summary>
    Private Sub txt_interior_local_calefactado_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_interior_local_calefactado.LostFocus


        If validar_temperatura(txt_interior_local_calefactado.Text) Then
            temp_modificadas = True
            temp_int = Integer.Parse(txt_interior_local_calefactado.Text)
        Else
            txt_interior_local_calefactado.Text = temp_int

        End If


    End Sub
#End Region
    ' ******************************************************************************
    ' *                     CONTROL DE LOS PANELES
    ' ******************************************************************************
#Region "Control de los paneles"
    ''' <summary>
    ''' Valid indexes run from 0 to PasosTotales - 1. Any other index leaves panel_actual unchanged,
    ''' but the progress position and navigation buttons are still refreshed. All panels are hidden
    ''' before the chosen one is shown, so only one stays visible.
    ''' </summary>
    Public Sub mostrar_panel(ByVal index As Integer)
        If index < progressCaracteristicas.PasosTotales And index >= 0 Then
            panel_actual = index
            Dim i As Integer
            For i = 0 To paneles.Length - 1
                paneles(i).Visible = False
            Next i
            paneles(panel_actual).Visible = True
            paneles(panel_actual).BringToFront()

        End If
        ' The progress position is 1-based. Example: panel_actual 0 shows step 1.
        progressCaracteristicas.PosicionActual = panel_actual + 1
        comprobar_lb_siguiente_y_anterior()
    End Sub
#End Region
    ''' <summary>
    ''' Hides the degree-day help form when the pointer leaves its icon.
    ''' </summary>
    Private Sub lb_axudaGradosDia_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ctrl_interrogacion_01.MouseLeave
        form_axuda_GradosAnuais.Visible = False
    End Sub
    ''' <summary>
    ''' Restores the step-by-step chain Panel0, Panel2, Panel3, Panel6, Panel13. Each call places a
    ''' panel after the one inserted just before it, so the calls must keep this order. modificado
    ''' is set only when this option becomes checked.
    ''' </summary>
    Private Sub Radio_01_asistencia_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_01_asistencia.CheckedChanged
        If Radio_01_asistencia.Checked = True Then

            TPanel.ocultar_des()
            TPanel.Visible = False
            '  Detectara los paneles que estan a la "derecha" del panel_origen y lo eliminara de "encima" de estos; este panel este donde este.
            Poner_Panel(Panel2, Panel0)
            Poner_Panel(Panel3, Panel2)
            Poner_Panel(Panel6, Panel3)
            Poner_Panel(Panel13, Panel6)

            modificado = True
        End If
    End Sub
    ''' <summary>
    ''' Removes the same four panels in reverse chain order and shows TPanel in place of the
    ''' progress bar. Unchecking brings the progress bar back. modificado is set in both cases.
    ''' </summary>
    Private Sub Radio_01_texto_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_01_texto.CheckedChanged
        If Radio_01_texto.Checked = True Then
            ' /**
            '   * Ocultamos todos los paneles de datos de los generadores.
            '*/

            Quitar_Panel(Panel13)
            Quitar_Panel(Panel6)
            Quitar_Panel(Panel3)
            Quitar_Panel(Panel2)

            progressCaracteristicas.Visible = False

            TPanel.mostrar_des()
            TPanel.Visible = True
        Else
            progressCaracteristicas.Visible = True


        End If
        modificado = True

    End Sub
    ''' <summary>
    ''' Any edit reported by TextControl_011 marks the form as modified.
    ''' </summary>
    Private Sub TextControl_011_TextoModificado(ByVal sender As controles.TextControl_01) Handles TextControl_011.TextoModificado
        modificado = True
    End Sub


End Class
