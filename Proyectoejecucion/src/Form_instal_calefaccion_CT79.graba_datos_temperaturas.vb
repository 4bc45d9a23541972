' Saves and restores the data of the heating-installation form. graba_datos writes, in order, the
' free text, the control values, the outdoor and indoor temperatures (only when temp_modificadas
' is set), the dynamic and static panels and every room in array_locales with its enclosures, and
' then regenerates the report. Temperatures are read from Datos_Localizacion after the map dialog
' closes with OK. The LostFocus handlers keep the temp_* fields in step with their text boxes and
' raise temp_modificadas. The radio handlers switch between a guided sequence of panels and a
' single text panel, and most user actions set modificado.
Option Strict Off
Option Explicit On
Imports acceso_a_datos.Cadena_de_entidades
Imports funciones.funciones
Imports formulario_resx.Resx
Imports forms_comunes.Formularios_comunes
Imports clases_resx.Resx
Imports controles.Control_perdidas_locales
Imports acceso_a_datos.Dibujos
Imports Tipos_de_datos.IEnumeraciones
Imports System.Math
Imports acceso_a_datos.Cargar_datos
Imports instalaciones.instal_calefaccion.Calculos

Partial Public Class Form_instal_calefaccion_CT79
    Inherits formulario_resx.form_resx

    ''' <summary>
    ''' Maps a compass code to a fixed value that rises from 0 for "S" to 15 for "N", e.g. "NE"
    ''' gives 12.5. Matching is exact and case-sensitive, so "ne", an empty string or any unknown
    ''' code falls to Case Else and gets 0, the same as "S".
    ''' </summary>
    Private Function calcula_valor_orientacion(ByVal orientacion As String) As Double

        Select Case orientacion
            Case "S"
                calcula_valor_orientacion = 0
            Case "SO"
                calcula_valor_orientacion = 2.5
            Case "SE"
                calcula_valor_orientacion = 5.0
            Case "O"
                calcula_valor_orientacion = 5.0
            Case "E"
                calcula_valor_orientacion = 10.0
            Case "NO"
                calcula_valor_orientacion = 10.0
            Case "NE"
                calcula_valor_orientacion = 12.5
            Case "N"
                calcula_valor_orientacion = 15.0
            Case Else
                calcula_valor_orientacion = 0
        End Select
    End Function

    ''' <summary>
    ''' One enclosure of a room. graba_locales writes sNombre_cerr to Cerramiento, dKc to
    ''' Coeficiente, sOrientacion to Orientacion, and iExterior and iUbicacion under their own names
    ''' in Ins_cal_Cer_Tab. dOrientacion is not written by that insert.
    ''' </summary>
    Public Structure caract_cerramientos
        Dim sNombre_cerr As String
        Dim sDescripcion As String
        Dim sUbicacion As String
        Dim dSuperficie As Double
        Dim dOrientacion As Double
        Dim sOrientacion As String
        Dim dKc As Double
        Dim iExterior As Integer
        Dim iUbicacion As Integer

    End Structure

    ''' <summary>
    ''' Per-room record held in array_locales. graba_locales saves most of these fields to
    ''' Ins_Cal_Loc_Tab and the room's enclosures to Ins_cal_Cer_Tab. calefactado and
    ''' control_perdidas are not part of that save. The check box control_local.ck is stored as
    ''' modif and also decides which rooms Panel13_Paint lists.
    ''' </summary>
    Friend Structure caract_locales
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
        'dRenovación horaria en el local
        Friend dRenovaciones As Double
        Friend iNum_Personas As Integer
        Friend sNom_Emisor As String
        Friend dW_emitido As Double
        Friend iNum_elementos As Integer
        Friend iId_marca As Integer
        Friend sNom_marca_emisor As String
        Friend cerramientos() As caract_cerramientos
        Friend sActividad As String
        Friend sTipo_trabajo As String
        Friend sTipo_ilum As String
        Friend sUso_local As String
    End Structure
    Public Structure Text_box_no_gen
        Dim textbox As TextBox
        Dim nombre As String
        Dim tabla As String
    End Structure
    ''' <summary>
    ''' grabar_estado and grabar_estado_finalizar raise evento_estado with "memoria". Shadows hides
    ''' any base-class event of the same name, so handlers must attach to this class's event.
    ''' </summary>
    Public Delegate Sub evento_estadoEventHandler(ByVal menu As String)
    Public Delegate Sub evento_imagenEventHandler(ByVal memoria As String, ByVal valor As Integer)
    Public Shadows Event evento_estado As evento_estadoEventHandler


    ''' <summary>
    ''' The order of steps matters: the temperature row is written before the rooms, and generar_rtf
    ''' runs only after every save call has been made. modificado is cleared last, so an exception
    ''' in any earlier step leaves the form still marked as modified.
    ''' </summary>
    Private Sub graba_datos()
        'grabar los datos 
        Dim i As Integer
        ' Gardar_TextControis takes an array, so the single text control is wrapped in a
        ' one-element array. The text is saved under the project path in 07 BD/Textos, with the
        ' form's Name as the file name.
        Dim control_Text(0) As controles.TextControl_01
        control_Text(0) = TextControl_011
        funciones.funciones.Gardar_TextControis(control_Text, ruta_proyecto & System.IO.Path.DirectorySeparatorChar & "07 BD" & System.IO.Path.DirectorySeparatorChar & "Textos" & System.IO.Path.DirectorySeparatorChar & Me.Name)
        'Gardar los checkButton
        funciones.Clase_paneis_estaticos.Gardar_valores_na_taboa_dun_formulario(Me, oConn_P, Me.Name & "_controis")
        ' The temperature row is rewritten only after a LostFocus handler has accepted a value.
        ' temp_modificadas is not cleared here.
        If temp_modificadas Then
            guardar_temperaturas_en_la_bd()
        End If
        For i = 0 To paneles_control.Length - 1

            panel_din.salva_paneles(paneles_control(i).panel, paneles_control(i).tabla)
        Next i
        For i = 0 To paneles_estaticos.Length - 1

            panel_din.salva_paneles(paneles_estaticos(i).panel, paneles_estaticos(i).tabla)
        Next i
        graba_locales()
        RaiseEvent evento_imagen("calefaccion", 1)
        generar_rtf()
        modificado = False
    End Sub

    ''' <summary>
    ''' Doubles every occurrence of the delimiter so the text can sit inside a SQL literal quoted
    ''' with that same delimiter. For example, Sala "A" with a double quote becomes Sala ""A"". The
    ''' caller must pass the delimiter it actually wraps the value in.
    ''' </summary>
    Private Function escapa_comillas(ByVal texto As String, ByVal comilla As String) As String
        Return Replace(texto, comilla, comilla & comilla)
    End Function

    ''' <summary>
    ''' For each room, this updates the row in Ins_Cal_Loc_Tab when esta_local finds the id and
    ''' inserts a row otherwise. It then replaces the room's enclosures by deleting every row for
    ''' that Id_Local and inserting one row per entry in cerramientos. Decimal values have commas
    ''' turned into periods so a comma-decimal culture cannot add extra separators to the SQL value
    ''' lists.
    ''' </summary>
    Private Sub graba_locales()
        Dim i As Integer
        Dim sSql As String
        Dim iId_local As String
        Dim iId_marca As String
        Dim sNom_marca_emisor As String
        Dim cerr_ext As Boolean
        Dim dDemanda As Double
        Dim dGanancia As Double
        Dim sNombre_local As String
        Dim sNombre_emisor As String
        Dim iNum_elementos As String
        Dim iPersonas As String
        Dim sActividad As String
        Dim sTipo_ilum As String
        Dim sTipo_trabajo As String
        Dim sUso_local As String
        Dim dPerdida As Double
        ' Several of these have numeric prefixes but are declared As String, because they hold the
        ' already-formatted SQL text. Under Option Strict Off, the numeric fallbacks of 0 become
        ' the string "0".
        Dim dRenovaciones As String
        Dim dSuperficie As String
        Dim dVolumen As String
        Dim dW_emitido As String
        For i = 0 To array_locales.Length - 1
            iId_local = array_locales(i).iId_local.ToString
            iId_marca = array_locales(i).iId_marca.ToString
            sNom_marca_emisor = array_locales(i).sNom_marca_emisor

            ' The check box state is stored unquoted as the modif column, written as True or False
            ' by Boolean.ToString.
            cerr_ext = array_locales(i).control_local.ck.Checked
            Try
                ' Each Try supplies a neutral value, an empty string or 0, when reading the field
                ' throws. For example, a Nothing control_local here, or a Nothing sNom_Emisor
                ' below, still yields a complete statement.
                sNombre_local = array_locales(i).control_local.lb_nombre.Text
            Catch ex As Exception
                sNombre_local = ""
            End Try

            Try
                ' Double.ToString follows the current culture, so a value of 23.75 may come out as
                ' "23,75". Replace turns it into "23.75" before it goes into the SQL.
                dSuperficie = Replace(array_locales(i).dSuperficie.ToString, ",", ".")
            Catch ex As Exception
                dSuperficie = 0
            End Try
            Try
                dVolumen = Replace(array_locales(i).dVolumen.ToString, ",", ".")
            Catch ex As Exception
                dVolumen = 0
            End Try
            Try
                dDemanda = array_locales(i).dDemanda
            Catch ex As Exception
                dDemanda = 0
            End Try

            Try
                dPerdida = array_locales(i).dPerdida
            Catch ex As Exception
                dPerdida = 0
            End Try
            Try
                dGanancia = array_locales(i).dGanancia
            Catch ex As Exception
                dGanancia = 0
            End Try

            Try
                dRenovaciones = Replace(array_locales(i).dRenovaciones.ToString, ",", ".")
            Catch ex As Exception
                dRenovaciones = 0
            End Try

            Try
                sNombre_emisor = array_locales(i).sNom_Emisor.ToString
            Catch ex As Exception
                sNombre_emisor = ""
            End Try
            Try
                dW_emitido = Replace(array_locales(i).dW_emitido.ToString, ",", ".")
            Catch ex As Exception
                dW_emitido = 0
            End Try
            Try
                iNum_elementos = array_locales(i).iNum_elementos.ToString
            Catch ex As Exception
                iNum_elementos = 0
            End Try
            Try
                iPersonas = array_locales(i).iNum_Personas
            Catch ex As Exception
                iPersonas = 0
            End Try
            Try
                sActividad = array_locales(i).sActividad
            Catch ex As Exception
                sActividad = ""
            End Try
            Try
                sTipo_trabajo = array_locales(i).sTipo_trabajo
            Catch ex As Exception
                sTipo_trabajo = ""
            End Try
            Try
                sTipo_ilum = array_locales(i).sTipo_ilum
            Catch ex As Exception
                sTipo_ilum = ""
            End Try
            Try
                sUso_local = array_locales(i).sUso_local
            Catch ex As Exception
                sUso_local = ""
            End Try
            If esta_local("Ins_Cal_Loc_Tab", array_locales(i).iId_local) Then
                sSql = "update Ins_Cal_Loc_Tab  SET  [Local]=""" & escapa_comillas(sNombre_local, """") & """" & ",Superficie=" & dSuperficie
                sSql = sSql & ",Volumen=" & dVolumen
                ' The "0.###" format rounds to at most three decimals and drops trailing zeros.
                ' For example, 1234.56789 becomes "1234,568" in a comma culture, and then
                ' "1234.568" after Replace.
                sSql = sSql & ",Demanda=" & Replace(Format(dDemanda, "0.###").ToString, ",", ".")
                sSql = sSql & ",Perdida=" & Replace(Format(dPerdida, "0.###").ToString, ",", ".")
                sSql = sSql & ",Ganancia=" & Replace(Format(dGanancia, "0.###").ToString, ",", ".")
                sSql = sSql & ",num_renov=" & dRenovaciones
                sSql = sSql & ",nombre_emisor=""" & escapa_comillas(sNombre_emisor, """") & """"
                sSql = sSql & ",w_emitidos=" & dW_emitido
                sSql = sSql & ",num_elementos=" & iNum_elementos
                sSql = sSql & ",num_personas=" & iPersonas
                sSql = sSql & ",Actividad=""" & escapa_comillas(sActividad, """") & """"
                sSql = sSql & ",Tipo_ilum=""" & escapa_comillas(sTipo_ilum, """") & """"
                sSql = sSql & ",Uso_local=""" & escapa_comillas(sUso_local, """") & """"
                sSql = sSql & ",Tipo_trabajo=""" & escapa_comillas(sTipo_trabajo, """") & """"
                sSql = sSql & ",modif=" & cerr_ext.ToString
                sSql = sSql & ",id_marca=" & iId_marca
                ' This column alone is wrapped in single quotes, so the single quote is the
                ' character doubled. Every other text column uses double quotes.
                sSql = sSql & ",nombre_marca_emisor= '" & escapa_comillas(sNom_marca_emisor, "'") & "'"
                sSql = sSql & " where(id_local = " & array_locales(i).iId_local.ToString & ")"
            Else
                ' The column list and the values built below must stay in the same order. Id_Local
                ' comes from the room's own id, not from the database.
                sSql = "insert into Ins_Cal_Loc_Tab (Id_Local,[Local],Superficie,Volumen,Demanda,Perdida,Ganancia,num_renov,nombre_emisor,w_emitidos,num_elementos,num_personas,Actividad,Tipo_ilum,Uso_local,Tipo_trabajo,modif,id_marca,nombre_marca_emisor)"
                sSql = sSql & " values (" & array_locales(i).iId_local.ToString & ",""" & escapa_comillas(sNombre_local, """") & """," & dSuperficie
                sSql = sSql & ", " & dVolumen
                sSql = sSql & "," & Replace(Format(dDemanda, "0.###").ToString, ",", ".")
                sSql = sSql & "," & Replace(Format(dPerdida, "0.###").ToString, ",", ".")
                sSql = sSql & "," & Replace(Format(dGanancia, "0.###").ToString, ",", ".")
                sSql = sSql & "," & dRenovaciones
                sSql = sSql & ",""" & escapa_comillas(sNombre_emisor, """") & """"
                sSql = sSql & "," & dW_emitido
                sSql = sSql & "," & iNum_elementos
                sSql = sSql & "," & iPersonas
                sSql = sSql & ",""" & escapa_comillas(sActividad, """") & """"
                sSql = sSql & ",""" & escapa_comillas(sTipo_ilum, """") & """"
                sSql = sSql & ",""" & escapa_comillas(sUso_local, """") & """"
                sSql = sSql & ",""" & escapa_comillas(sTipo_trabajo, """") & """"
                sSql = sSql & "," & cerr_ext.ToString
                sSql = sSql & "," & iId_marca
                sSql = sSql & ",'" & escapa_comillas(sNom_marca_emisor, "'") & "')"

            End If
            almacena_lista_bd(sSql)
            'grabamos los cerramientos
            sSql = "delete from Ins_cal_Cer_Tab where Id_Local=" & iId_local.ToString
            almacena_lista_bd(sSql)
            If array_locales(i).cerramientos IsNot Nothing Then
                ' One insert statement is built per enclosure, and all of them are sent in a
                ' single call. error_txt is overwritten for each room that has enclosures, so
                ' after the loop it holds the result for the last such room.
                Dim error_txt_m(array_locales(i).cerramientos.Length - 1) As String


                Dim j As Integer
                For j = 0 To array_locales(i).cerramientos.Length - 1
                    error_txt_m(j) = "insert into  Ins_cal_Cer_Tab (Id_local,Cerramiento,Ubicacion,Superficie,Coeficiente,Orientacion,Descripcion,iExterior,iUbicacion)"
                    error_txt_m(j) = error_txt_m(j) & " values("
                    ' Superficie and Coeficiente go in as quoted text taken straight from
                    ' ToString, without the comma replacement used for the room values. The text
                    ' columns are escaped for double quotes.
                    error_txt_m(j) = error_txt_m(j) & iId_local & ",""" & escapa_comillas(array_locales(i).cerramientos(j).sNombre_cerr, """") & """,""" & escapa_comillas(array_locales(i).cerramientos(j).sUbicacion, """") & """,""" & array_locales(i).cerramientos(j).dSuperficie.ToString & """,""" & array_locales(i).cerramientos(j).dKc.ToString & """,""" & escapa_comillas(array_locales(i).cerramientos(j).sOrientacion, """") & """,""" & escapa_comillas(array_locales(i).cerramientos(j).sDescripcion, """") & ""","
                    ' iExterior and iUbicacion are integers and are appended unquoted.
                    error_txt_m(j) = error_txt_m(j) & array_locales(i).cerramientos(j).iExterior & ","
                    error_txt_m(j) = error_txt_m(j) & array_locales(i).cerramientos(j).iUbicacion & ")"
                Next j
                error_txt = acceso_bd_P.ejecuta_multiples_actualizaciones_con(error_txt_m)
            End If

        Next i
    End Sub

    ''' <summary>
    ''' Rebuilds three parallel list boxes on every repaint, listing only rooms whose check box is
    ''' ticked. The same index in each list refers to the same room. fixNothing stands in for a
    ''' Nothing emitter name.
    ''' </summary>
    Private Sub Panel13_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel13.Paint
        Dim i As Integer
        Lbox_local.Items.Clear()
        Lbox_modelo.Items.Clear()
        Lbox_elementos.Items.Clear()
        For i = 0 To array_locales.Length - 1
            If array_locales(i).control_local.ck.Checked Then
                Lbox_local.Items.Add(array_locales(i).sNombre_local.ToString)
                Lbox_modelo.Items.Add(funciones.funciones.fixNothing(array_locales(i).sNom_Emisor))
                Lbox_elementos.Items.Add(array_locales(i).iNum_elementos.ToString)
            End If
        Next i

    End Sub


    ''' <summary>
    ''' Records state 1 for this form and language, while grabar_estado_finalizar records 2. Both
    ''' then raise evento_estado with "memoria".
    ''' </summary>
    Private Sub grabar_estado()
        funciones.funciones.grabar_estado(Id_Form, idiomaToInt, 1, oConn_P)
        RaiseEvent evento_estado("memoria")
    End Sub
    Private Sub grabar_estado_finalizar()
        funciones.funciones.grabar_estado(Id_Form, idiomaToInt, 2, oConn_P)
        RaiseEvent evento_estado("memoria")
    End Sub

    ''' <summary>
    ''' Closed handler of the needs-program form. The surfaces are reloaded only once that form has
    ''' closed, because it is shown without blocking.
    ''' </summary>
    Private Sub valores_prog_nec(ByVal sender As System.Object, ByVal e As System.EventArgs)

        carga_superficie()
    End Sub

    Private Sub Control_ir_a_02_Evento_click_co_rato() Handles Control_ir_a_02.Evento_click_co_rato
        ' Each click creates a new form instance and hands it the three connections. It opens as a
        ' child of the same MDI parent, and its Closed event is wired to valores_prog_nec.
        prog_necesidades = New Proyecto_Basico.Form_Proyecto_Basico_programa_necesidades(oConn_G, oConn_P, oConn_Cat)
        prog_necesidades.id_proyecto = id_proyecto
        prog_necesidades.ruta_proyecto = ruta_proyecto
        prog_necesidades.add_dir_idiomas(dir_idiomas)
        prog_necesidades.cargar_idioma(idioma())
        prog_necesidades.MdiParent = Me.MdiParent
        AddHandler prog_necesidades.Closed, AddressOf valores_prog_nec
        prog_necesidades.Show()
    End Sub

    Private Sub Control_ir_a_01_Evento_click_co_rato() Handles Control_ir_a_01.Evento_click_co_rato
        Dim mapa As New Mapas.form_mapa(oConn_Cat, oConn_P, oConn_G, True)
        mapa.add_dir_idiomas(dir_idiomas)
        mapa.cargar_idioma(idioma())
        ' Only OK reloads the temperatures and marks the form as modified. Cancel leaves both the
        ' fields and modificado as they were.
        If mapa.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            cargar_temperaturas_de_la_bd()
            modificado = True
        End If
    End Sub

    Private Sub PictureBox1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Control_ir_a_02.MouseHover

        ToolTip1.SetToolTip(Control_ir_a_02, "Estas superficies se obtienen del programa de necesidades,pulse en la admiración para modificar datos")
    End Sub

    Private Sub lb_cierra_form_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb_cierra_form.Click
        ' The close label does the same work as the image button by calling its handler.
        WinImageButton1_Click(sender, e)
    End Sub
    ''' <summary>
    ''' Only the first row of Datos_Localizacion is used. Each value goes through Int32.Parse, so a
    ''' null or a value with decimals, such as "-3.5", throws and the box is set to 0. Each temp_*
    ''' field is then parsed back from its box, so field and box agree. An empty table changes
    ''' nothing, and a query error shows message 116.
    ''' </summary>
    Private Sub cargar_temperaturas_de_la_bd()
        Dim dts As System.Data.DataSet
        Dim sSQL As String
        Dim Error_ As String

        sSQL = "SELECT * FROM Datos_Localizacion"
        acceso_bd_P.conexion = oConn_P
        dts = acceso_bd_P.ejecuta_consulta(sSQL, Error_)
        If Error_ = "" Then
            If dts.Tables(0).Rows.Count > 0 Then


                Try
                    txt_exterior_temp_exterior.Text = Int32.Parse(dts.Tables(0).Rows(0).Item("temp_minima"))
                Catch ex As Exception

                    txt_exterior_temp_exterior.Text = 0
                End Try
                temp_ext = Int32.Parse(txt_exterior_temp_exterior.Text)

                Try
                    txt_exterior_temp_grados_dia.Text = Int32.Parse(dts.Tables(0).Rows(0).Item("temp_grados_dia"))
                Catch ex As Exception

                    txt_exterior_temp_grados_dia.Text = 0
                End Try
                ' The zone is also passed to the degree-day help form so that the help shown
                ' matches it.
                zona_grados_dia = FixNull(dts.Tables(0).Rows(0).Item("zona_temp_grados_dia"))
                form_axuda_GradosAnuais.zona_grados_dia = zona_grados_dia
                Try
                    txt_exterior_temp_locales_no_calefactados.Text = Int32.Parse(dts.Tables(0).Rows(0).Item("temp_local_no_calefactado"))
                Catch ex As Exception

                    txt_exterior_temp_locales_no_calefactados.Text = 0
                End Try
                temp_no_calef = Int32.Parse(txt_exterior_temp_locales_no_calefactados.Text)
                Try
                    txt_exterior_temp_terreno.Text = Int32.Parse(dts.Tables(0).Rows(0).Item("temp_terreno"))
                Catch ex As Exception

                    txt_exterior_temp_terreno.Text = 0
                End Try
                temp_terreno = Int32.Parse(txt_exterior_temp_terreno.Text)
                Try
                    txt_interior_local_calefactado.Text = Int32.Parse(dts.Tables(0).Rows(0).Item("temp_interior"))
                Catch ex As Exception

                    txt_interior_local_calefactado.Text = 0
                End Try
                temp_int = Int32.Parse(txt_interior_local_calefactado.Text)

            End If
        Else
            mostrar_mensaje(116, True, MsgBoxStyle.Information)

        End If
    End Sub
    ''' <summary>
    ''' Exactly one row is updated by an UPDATE that has no WHERE clause. Any other row count,
    ''' including zero, takes the INSERT branch and adds a row.
    ''' </summary>
    Private Sub guardar_temperaturas_en_la_bd()
        Dim dts As System.Data.DataSet
        Dim sSQL As String
        Dim Error_ As String

        sSQL = "SELECT * FROM Datos_Localizacion"
        acceso_bd_P.conexion = oConn_P
        dts = acceso_bd_P.ejecuta_consulta(sSQL, Error_)
        If Error_ = "" Then
            If dts.Tables(0).Rows.Count = 1 Then
                ' The text box contents go into the SQL unquoted, so they must hold plain numbers.
                ' The degree-day value is read with Val first, since its LostFocus check does not
                ' revert the text. The others depend on the LostFocus checks having run.
                sSQL = "UPDATE Datos_Localizacion SET temp_grados_dia = " & Val(txt_exterior_temp_grados_dia.Text).ToString(System.Globalization.CultureInfo.InvariantCulture) & ", temp_minima = " & txt_exterior_temp_exterior.Text & ", temp_local_no_calefactado = " & txt_exterior_temp_locales_no_calefactados.Text & ", temp_interior = " & txt_interior_local_calefactado.Text & ", temp_terreno = " & txt_exterior_temp_terreno.Text
            Else
                sSQL = "INSERT INTO Datos_Localizacion (temp_grados_dia, temp_minima,temp_local_no_calefactado,temp_interior, temp_terreno) VALUES (" & Val(txt_exterior_temp_grados_dia.Text).ToString(System.Globalization.CultureInfo.InvariantCulture) & ",  " & txt_exterior_temp_exterior.Text & ",  " & txt_exterior_temp_locales_no_calefactados.Text & ",  " & txt_interior_local_calefactado.Text & ",  " & txt_exterior_temp_terreno.Text & ")"
            End If

            ' Errors from the write are shown as a warning. An error from the initial query shows
            ' message 116 instead.
            Error_ = acceso_bd_P.ejecuta_actualizacion(sSQL)
            If Error_ <> "" Then
                mostrar_mensaje(Error_, MsgBoxStyle.Exclamation)
            End If

        Else
            mostrar_mensaje(116, True, MsgBoxStyle.Information)

        End If

    End Sub
    ''' <summary>
    ''' Hides the help form when the pointer leaves the question-mark control.
    ''' </summary>
    Private Sub lbl_Axuda_Exterior_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ctrl_interrogacion_02.MouseLeave

        form_axuda.Visible = False
    End Sub
    Private Sub lbl_Axuda_Interior_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ctrl_interrogacion_03.MouseLeave

        form_axuda.Visible = False
    End Sub

    ''' <summary>
    ''' An accepted value sets temp_modificadas and becomes the new temp_ext. A rejected value puts
    ''' the last accepted temp_ext back in the box, so after focus leaves, the box always holds an
    ''' integer. The three handlers below follow the same pattern with their own fields.
    ''' </summary>
    Private Sub txt_exterior_temp_exterior_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_exterior_temp_exterior.LostFocus


        If validar_temperatura(txt_exterior_temp_exterior.Text) Then
            temp_modificadas = True

            temp_ext = Int32.Parse(txt_exterior_temp_exterior.Text)
        Else
            txt_exterior_temp_exterior.Text = temp_ext
        End If
    End Sub

    Private Sub txt_exterior_temp_grados_dia_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_exterior_temp_grados_dia.LostFocus
        Dim liminf As Integer
        Dim Limsup As Integer

        ' limites_grados_dia fills liminf and Limsup by reference for the current zone. They are
        ' used only to build the warning text, and no field here keeps the degree-day value.
        limites_grados_dia(liminf, Limsup, zona_grados_dia)
        If validar_temperatura_grados_dia(txt_exterior_temp_grados_dia.Text, zona_grados_dia) Then
            temp_modificadas = True
        Else
            ' The warning is shown only for a zone's range (an unknown zone gives -1 and 0). The message
            ' reads as the text, liminf, the "and" word, then Limsup.
            If Limsup > 0 Then
                mostrar_mensaje(mostrar_mensaje("Grados_dia_calefaccion", False) & liminf.ToString & mostrar_mensaje("conjuncion_Y", False) & Limsup.ToString, MsgBoxStyle.Exclamation)
            End If

        End If


    End Sub

    ''' <summary>
    ''' Same pattern as the outdoor temperature, with temp_no_calef as the fallback.
    ''' </summary>
    Private Sub txt_exterior_temp_locales_no_calefactados_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_exterior_temp_locales_no_calefactados.LostFocus
        If validar_temperatura(txt_exterior_temp_locales_no_calefactados.Text) Then
            temp_modificadas = True
            temp_no_calef = Int32.Parse(txt_exterior_temp_locales_no_calefactados.Text)
        Else
            txt_exterior_temp_locales_no_calefactados.Text = temp_no_calef
        End If

    End Sub

    ''' <summary>
    ''' Same pattern, with temp_terreno as the fallback.
    ''' </summary>
    Private Sub txt_exterior_temp_terreno_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_exterior_temp_terreno.LostFocus
        If validar_temperatura(txt_exterior_temp_terreno.Text) Then
            temp_modificadas = True
            temp_terreno = Int32.Parse(txt_exterior_temp_terreno.Text)
        Else
            txt_exterior_temp_terreno.Text = temp_terreno
        End If
    End Sub

    ''' <summary>
    ''' Same pattern, with temp_int as the fallback.
    ''' </summary>
    Private Sub txt_interior_local_calefactado_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_interior_local_calefactado.LostFocus
        If validar_temperatura(txt_interior_local_calefactado.Text) Then
            temp_modificadas = True
            temp_int = Int32.Parse(txt_interior_local_calefactado.Text)
        Else
            txt_interior_local_calefactado.Text = temp_int
        End If

    End Sub

    ''' <summary>
    ''' Valid indexes run from 0 to PasosTotales - 1. An index outside that range leaves
    ''' panel_actual and the visible panel unchanged, but the progress position and the
    ''' next/previous labels are still refreshed. The progress position is 1-based, so panel 0 shows
    ''' as step 1.
    ''' </summary>
    Public Shadows Sub mostrar_panel(ByVal index As Integer)

        Dim i As Integer
        If index < progressCaracteristicas.PasosTotales And index >= 0 Then
            panel_actual = index

            For i = 0 To paneles.Length - 1
                paneles(i).Visible = False

            Next i
            paneles(panel_actual).Visible = True
            paneles(panel_actual).BringToFront()

        End If
        progressCaracteristicas.PosicionActual = panel_actual + 1
        comprobar_lb_siguiente_y_anterior()
    End Sub

    ''' <summary>
    ''' Hides the degree-day help form when the pointer leaves its question-mark control.
    ''' </summary>
    Private Sub lb_axudaGradosDia_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ctrl_interrogacion_01.MouseLeave

        form_axuda_GradosAnuais.Visible = False
    End Sub

    ''' <summary>
    ''' In guided mode the text panel is hidden and Panel1 to Panel12 are chained, each call naming
    ''' a panel and the one it follows. Panel6 is absent from the chain, so Panel7 follows Panel5.
    ''' Unchecking this radio does nothing here.
    ''' </summary>
    Private Sub Radio_01_asistencia_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_01_asistencia.CheckedChanged
        If Radio_01_asistencia.Checked Then
            TPanel.ocultar_des()
            TPanel.Visible = False

            'la asistencia está seleccionada
            Poner_Panel(Panel1, Panel0)
            Poner_Panel(Panel2, Panel1)
            Poner_Panel(Panel3, Panel2)
            Poner_Panel(Panel4, Panel3)
            Poner_Panel(Panel5, Panel4)
            Poner_Panel(Panel7, Panel5)
            Poner_Panel(Panel8, Panel7)
            Poner_Panel(Panel9, Panel8)
            Poner_Panel(Panel10, Panel9)
            Poner_Panel(Panel11, Panel10) 'grafica de instalaciones
            Poner_Panel(Panel12, Panel11)
            ' modificado is set only when guided mode is switched on. Radio_01_texto_CheckedChanged
            ' covers the other direction.
            modificado = True
        End If

    End Sub

    ''' <summary>
    ''' Hiding the progress bar leaves only the text panel as the view. Because this handler also
    ''' runs when the radio is cleared, the Else branch restores the progress bar when guided mode
    ''' is chosen.
    ''' </summary>
    Private Sub Radio_01_texto_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_01_texto.CheckedChanged

        If Radio_01_texto.Checked Then
            ' Panels are removed in the reverse of the order in which
            ' Radio_01_asistencia_CheckedChanged places them.
            QUitar_Panel(Panel12)
            QUitar_Panel(Panel11)
            QUitar_Panel(Panel10)
            QUitar_Panel(Panel9)
            QUitar_Panel(Panel8)
            QUitar_Panel(Panel7)
            QUitar_Panel(Panel5)
            QUitar_Panel(Panel4)
            QUitar_Panel(Panel3)
            QUitar_Panel(Panel2)
            QUitar_Panel(Panel1)
            progressCaracteristicas.Visible = False


            TPanel.mostrar_des()
            TPanel.Visible = True
        Else
            progressCaracteristicas.Visible = True
        End If

        ' This is set on both checking and clearing, so switching modes always marks the form as
        ' modified.
        modificado = True
    End Sub

    ''' <summary>
    ''' Any edit in the free-text control marks the form as modified.
    ''' </summary>
    Private Sub TextControl_011_TextoModificado(ByVal sender As controles.TextControl_01) Handles TextControl_011.TextoModificado
        modificado = True
    End Sub

End Class
