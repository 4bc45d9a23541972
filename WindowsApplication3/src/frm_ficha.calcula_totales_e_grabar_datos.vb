' Computes, saves and reloads the enclosure data of frm_ficha. Each entry of Array_listas pairs
' enclosure names and kc values with up to five surface boxes. calcula_totales weights those pairs
' into suma and sums every box into superficie_total. grabar_datos rewrites the Kc tables and the
' location row in one batch of SQL statements and regenerates the RTF, while carga_valores fills
' the lists, boxes and location fields back from those tables. The modificado flag is shared by
' all the handlers: edits set it, a successful grabar_datos clears it, and only then do the save
' and finish buttons record status 1 or 2 and raise evento_estado.
Imports system.io
Imports acceso_datos.Acceso_datos
Imports VisualizadorRTF.VisualizadorRTF
Imports funciones.funciones
Imports controles
Imports formulario_resx
Partial Public Class frm_ficha
    Inherits formulario_resx.form_resx

    ''' <summary>
    ''' grabar_estado and grabar_estado_finalizar raise evento_estado with "memoria" as this
    ''' argument.
    ''' </summary>
    Public Delegate Sub evento_estadoEventHandler(ByVal menu As String)
    ''' <summary>
    ''' Item j of lista (the name) and of lista_kc (the kc) belong together, and box(j+1) holds that
    ''' enclosure's surface. This is why every loop in this file stops at five items per list.
    ''' </summary>
    Structure listas
        Dim lista As ListBox
        Dim lista_kc As ListBox
        Dim box1 As TextBox
        Dim box2 As TextBox
        Dim box3 As TextBox
        Dim box4 As TextBox
        Dim box5 As TextBox
    End Structure





    ''' <summary>
    ''' Rebuilds suma as the sum of kc × surface × a factor chosen by list index. It also rebuilds
    ''' superficie_total as the plain sum of every surface box. Box texts convert implicitly to
    ''' numbers, so an empty or non-numeric box throws, and the exception is swallowed.
    ''' </summary>
    Private Sub calcula_totales()
        superficie_total = 0
        suma = 0
        Dim cerramiento As Double
        Dim lista As ListBox
        ' The list index picks the factor: lists 0–2 use 1, 3–5 and 9–11 use 0.5, and 6–8 use 0.8.
        ' For example, list 4 with kc 2 and box1 "10" adds 2 × 10 × 0.5 = 10 to suma.
        For i As Integer = 0 To 11
            Select Case i
                Case 0, 1, 2
                    cerramiento = 1
                Case 3, 4, 5
                    cerramiento = 0.5
                Case 6, 7, 8
                    cerramiento = 0.8
                Case 9, 10, 11
                    cerramiento = 0.5
            End Select
            lista = Array_listas(i).lista_kc
            ' Each level of nesting handles the next item. Reading an index past the end of the
            ' list, or a box that fails to convert, throws into that level's Catch. This skips
            ' that item and every later item of the same list, but not the other lists.
            Try
                If lista.Items(0) Is Nothing Then

                Else
                    suma += lista.Items(0) * Array_listas(i).box1.Text * cerramiento
                    Try
                        If lista.Items(1) Is Nothing Then

                        Else
                            suma += lista.Items(1) * Array_listas(i).box2.Text * cerramiento
                            Try
                                If lista.Items(2) Is Nothing Then

                                Else
                                    suma += lista.Items(2) * Array_listas(i).box3.Text * cerramiento
                                    Try
                                        If lista.Items(3) Is Nothing Then

                                        Else
                                            suma += lista.Items(3) * Array_listas(i).box4.Text * cerramiento
                                            Try
                                                If lista.Items(4) Is Nothing Then

                                                Else
                                                    suma += lista.Items(4) * Array_listas(i).box5.Text * cerramiento
                                                End If
                                            Catch ex As Exception

                                            End Try
                                        End If
                                    Catch ex As Exception

                                    End Try
                                End If
                            Catch ex As Exception

                            End Try
                        End If
                    Catch ex As Exception

                    End Try
                End If
            Catch ex As Exception

            End Try
        Next

        ' Unlike suma, this loop adds all five boxes of each list independently, whether or not
        ' the list holds items. A failing box skips only itself.
        For i As Integer = 0 To 11
            Try
                superficie_total += Array_listas(i).box1.Text
            Catch ex2 As Exception

            End Try
            Try
                superficie_total += Array_listas(i).box2.Text
            Catch ex2 As Exception

            End Try
            Try
                superficie_total += Array_listas(i).box3.Text
            Catch ex2 As Exception

            End Try
            Try
                superficie_total += Array_listas(i).box4.Text
            Catch ex2 As Exception

            End Try
            Try
                superficie_total += Array_listas(i).box5.Text
            Catch ex2 As Exception

            End Try
        Next
        ' An empty volume box only produces informational message 38; the totals are still kept.
        If WinTextBox38.Text = "" Then
            mostrar_mensaje(38, True, MsgBoxStyle.Information, "")
        Else
            Try

            Catch ex As Exception
                mostrar_mensaje(38, True, MsgBoxStyle.Exclamation, "")
            End Try
        End If

    End Sub

    ''' <summary>
    ''' The totals are recalculated and the RTF regenerated before the viewer opens, so it shows the
    ''' current values rather than the last saved file.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_visualizar.Click
        calcula_totales()
        generar_rtf()

        Dim frm_visor As New VisualizadorRTF.visualizadorRTF

        With frm_visor
            ' The viewer reads the file that generar_rtf writes, which is named after fichero with
            ' "_gen.rtf" inside the project's directorio.
            .fichero = ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & "_gen.rtf"
        End With

        frm_visor.MdiParent = Me.ParentForm
        frm_visor.Left = Me.Left
        frm_visor.Top = Me.Top
        frm_visor.Show()
        ' The viewer becomes an MDI child of this form's parent, opens at this form's position,
        ' and is kept in form_visualizador.
        form_visualizador = frm_visor
    End Sub

    ''' <summary>
    ''' grabar_datos leaves modificado False only when every statement succeeded. Status 1 is
    ''' therefore recorded only after a successful save.
    ''' </summary>
    Private Sub btn_grabar_datos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_grabar_datos.Click
        grabar_datos()
        If Not modificado Then
            grabar_estado()
            modificado = False
        End If
    End Sub

    ''' <summary>
    ''' Doubles embedded double quotes so the value stays inside the double-quoted SQL literal. For
    ''' example, Muro "A" becomes Muro ""A"".
    ''' </summary>
    Private Function sql_texto(ByVal valor As String) As String
        Return Replace(valor, """", """""")
    End Function

    ''' <summary>
    ''' Turns a comma decimal into a dot before Val, which reads dots regardless of culture, and
    ''' writes the result back out with the invariant culture. For example, "12,5" gives "12.5". Val
    ''' returns 0 for an empty or non-numeric start.
    ''' </summary>
    Private Function sql_numero(ByVal valor As String) As String
        Return Val(Replace(valor, ",", ".")).ToString(System.Globalization.CultureInfo.InvariantCulture)
    End Function

    ''' <summary>
    ''' Builds the whole list of statements first and hands it to ejecuta_multiples_actualizaciones
    ''' in one call. The free text and control values are stored separately, in the text file and in
    ''' the form's "_controis" table.
    ''' </summary>
    Private Sub grabar_datos()
        Dim oData As New acceso_datos.Acceso_datos
        Dim mens As String
        Dim seleccionar() As String

        gardar_TextControis(New controles.TextControl_01() {TextControl_011}, ruta_proyecto & System.IO.Path.DirectorySeparatorChar & "07 BD" & System.IO.Path.DirectorySeparatorChar & "Textos" & System.IO.Path.DirectorySeparatorChar & Me.Name)
        funciones.Clase_paneis_estaticos.Gardar_valores_na_taboa_dun_formulario(Me, Me.oConn_P, Me.Name & "_controis")
        oData.conexion = Me.oConn_P


        ' The DELETE comes first so that the INSERTs that follow leave Kc_cerramiento_Tab holding
        ' exactly the lists currently on screen.
        ReDim Preserve seleccionar(0)
        seleccionar(0) = "DELETE FROM Kc_cerramiento_Tab"

        For i As Integer = 0 To Array_listas.Length - 1
            ' lista_kc must hold at least as many items as lista, because item j of both lists is
            ' read together.
            For j As Integer = 0 To Array_listas(i).lista.Items.Count - 1
                ' ReDim sets the upper bound, so an array of Length n becomes n+1 long. The new
                ' last slot receives this item's INSERT.
                ReDim Preserve seleccionar(seleccionar.Length)
                Dim superficie As String
                Select Case j

                    Case 0
                        superficie = Array_listas(i).box1.Text
                    Case 1
                        superficie = Array_listas(i).box2.Text
                    Case 2
                        superficie = Array_listas(i).box3.Text
                    Case 3
                        superficie = Array_listas(i).box4.Text
                    Case 4
                        superficie = Array_listas(i).box5.Text
                End Select
                ' num_lista stores the list index, which carga_valores later uses to put the row
                ' back into the same Array_listas entry.
                seleccionar(seleccionar.Length - 1) = "INSERT INTO Kc_cerramiento_Tab (num_lista,nombre_cerramiento,kc,superficie) values (" & _
                    i.ToString & ",""" & _
                    sql_texto(Array_listas(i).lista.Items(j).ToString) & """," & _
                    sql_numero(Array_listas(i).lista_kc.Items(j).ToString) & "," & _
                    sql_numero(superficie) & _
                    ")"
            Next
        Next

        ' Adds three slots at the end, which receive the DELETE, the INSERT for Kc_valores_ficha
        ' and the UPDATE of Datos_Localizacion, in that order.
        ReDim Preserve seleccionar(seleccionar.Length + 2)

        seleccionar(seleccionar.Length - 3) = "DELETE FROM Kc_valores_ficha"
        Dim master As String

        ' An empty volume is stored as 0, so the INSERT always has a numeric value.
        master = Replace(WinTextBox38.Text, ",", ".")

        If master = "" Then
            master = "0"
        End If
        master = sql_numero(master)

        ' The radio states are written as the text True or False of Boolean.ToString.
        ' carga_valores converts them back with CType.
        seleccionar(seleccionar.Length - 2) = "INSERT INTO Kc_valores_ficha (volumen,provincia,localidad,zona1,zona2,radio1,radio2) VALUES (" & _
        master & ",""" & _
        sql_texto(txt_Provincia.Text) & """,""" & _
        sql_texto(Me.txt_Localidad.Text) & """,""" & _
        sql_texto(lbl_dato_zona1.Text) & """,""" & _
         sql_texto(lbl_dato_zona2.Text) & """," & _
         WinRadioButton1.Checked.ToString & "," & _
         WinRadioButton2.Checked.ToString & ")"

        ' The UPDATE has no WHERE clause, so it applies to every row of Datos_Localizacion. The
        ' minimum and ground temperatures are derived from the zone 2 label at save time.
        seleccionar(seleccionar.Length - 1) = "UPDATE Datos_Localizacion SET zona_temp_grados_dia = """ & _
             sql_texto(Me.lbl_dato_zona1.Text) & """, zona_temp_minima = """ & _
             sql_texto(Me.lbl_dato_zona2.Text) & """, temp_minima = """ & _
             funciones.funciones.calcular_temperatura_minima_media(Me.lbl_dato_zona2.Text).ToString & """, temp_terreno = """ & _
             funciones.funciones.calcular_temperatura_terreo(Me.lbl_dato_zona2.Text).ToString & """, zona_eolica = """ & _
             sql_texto(sZona_Eolica) & """"


        ' A non-empty return means the save failed. In that case modificado stays True and the RTF
        ' is not regenerated, so closing the form will try to save again.
        mens = oData.ejecuta_multiples_actualizaciones(seleccionar)
        If mens <> "" Then
            MsgBox(mens, MsgBoxStyle.Exclamation)
            modificado = True
            Exit Sub
        End If
        modificado = False

        generar_rtf()

    End Sub

    ''' <summary>
    ''' Rows are appended to the lists, so the lists are expected to be empty before this runs.
    ''' Setting the volume box and the radio buttons here fires their change handlers, which set
    ''' modificado.
    ''' </summary>
    Private Sub carga_valores()
        Dim oData As New acceso_datos.Acceso_datos
        Dim datos As DataSet
        oData.conexion = Me.oConn_P

        datos = oData.ejecuta_consulta("select * from Kc_cerramiento_Tab", error_txt)

        For i As Integer = 0 To datos.Tables(0).Rows.Count - 1
            Dim num_lista As Integer
            num_lista = CType(datos.Tables(0).Rows(i).Item("num_lista"), Integer)
            Array_listas(num_lista).lista.Items.Add(datos.Tables(0).Rows(i).Item("nombre_cerramiento"))
            Array_listas(num_lista).lista_kc.Items.Add(datos.Tables(0).Rows(i).Item("kc"))
            ' The box is chosen by the list's item count after the append. The first row read for
            ' a list goes to box1, and so on up to box5. A sixth or later row adds its name and kc
            ' but gets no surface box.
            Select Case Array_listas(num_lista).lista.Items.Count
                Case 1
                    Array_listas(num_lista).box1.Text = datos.Tables(0).Rows(i).Item("superficie")
                Case 2
                    Array_listas(num_lista).box2.Text = datos.Tables(0).Rows(i).Item("superficie")
                Case 3
                    Array_listas(num_lista).box3.Text = datos.Tables(0).Rows(i).Item("superficie")
                Case 4
                    Array_listas(num_lista).box4.Text = datos.Tables(0).Rows(i).Item("superficie")
                Case 5
                    Array_listas(num_lista).box5.Text = datos.Tables(0).Rows(i).Item("superficie")
            End Select

        Next
        oData.conexion = Me.oConn_P
        ' Only the first row of Kc_valores_ficha is used, and only when the query reports no
        ' error.
        datos = oData.ejecuta_consulta("SELECT * FROM Kc_valores_ficha", error_txt)
        If error_txt = "" Then
            If datos.Tables(0).Rows.Count > 0 Then
                WinTextBox38.Text = datos.Tables(0).Rows(0).Item("volumen").ToString
                WinRadioButton1.Checked = CType(datos.Tables(0).Rows(0).Item("radio1"), Boolean)
                WinRadioButton2.Checked = CType(datos.Tables(0).Rows(0).Item("radio2"), Boolean)
                Try
                    ' CDbl follows the current culture. A volume that fails to convert leaves
                    ' dVolumen at 0.
                    dVolumen = CDbl(WinTextBox38.Text)
                Catch ex As Exception
                    dVolumen = 0
                End Try

            End If
        End If


        datos = oData.ejecuta_consulta("SELECT * FROM Datos_Proyecto", error_txt)
        If error_txt = "" Then
            If datos.Tables(0).Rows.Count > 0 Then
                txt_Provincia.Text = FixNull(datos.Tables(0).Rows(0).Item("provincia"))
                txt_Localidad.Text = FixNull(datos.Tables(0).Rows(0).Item("municipio"))
                nombre_proy = FixNull(datos.Tables(0).Rows(0).Item("nombre_proy"))
                desc_obra = FixNull(datos.Tables(0).Rows(0).Item("descripcion"))
                enderezo = FixNull(datos.Tables(0).Rows(0).Item("direccion"))
                localidade = FixNull(datos.Tables(0).Rows(0).Item("municipio"))
                provincia = FixNull(datos.Tables(0).Rows(0).Item("provincia"))

            End If
        End If


        ' sTemperatura_grados_ext and zona_climatica both come from the zone 2 label, and
        ' cambia_coef is driven by that same value.
        datos = oData.ejecuta_consulta("SELECT * FROM Datos_Localizacion", error_txt)
        If error_txt = "" Then
            If datos.Tables(0).Rows.Count > 0 Then
                lbl_dato_zona1.Text = FixNull(datos.Tables(0).Rows(0).Item("zona_temp_grados_dia"))
                lbl_dato_zona2.Text = FixNull(datos.Tables(0).Rows(0).Item("zona_temp_minima"))
                sTemperatura_grados_ext = lbl_dato_zona2.Text
                sTemperatura_ext = lbl_dato_zona1.Text
                zona_climatica = FixNull(datos.Tables(0).Rows(0).Item("zona_temp_minima"))
                cambia_coef(sTemperatura_grados_ext)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Dots are turned into commas before CDbl, which then parses with the current culture. On
    ''' failure dVolumen keeps its previous value and message 39 is shown. The flag is set even when
    ''' the text is empty.
    ''' </summary>
    Private Sub WinTextBox38_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WinTextBox38.TextChanged
        If WinTextBox38.Text <> "" Then
            Try
                dVolumen = CDbl(Replace(WinTextBox38.Text, ".", ","))
            Catch ex As Exception
                mostrar_mensaje(39, True, MsgBoxStyle.Exclamation, "")
            End Try

        End If
        modificado = True
    End Sub

    ''' <summary>
    ''' Status 1 is recorded by the save button and on closing, while grabar_estado_finalizar
    ''' records status 2 from the finish button. Both raise evento_estado with "memoria".
    ''' </summary>
    Private Sub grabar_estado()
        funciones.funciones.grabar_estado(Id_Form, idiomaToInt(), 1, oConn_P)
        RaiseEvent evento_estado("memoria")
    End Sub
    Private Sub grabar_estado_finalizar()
        funciones.funciones.grabar_estado(Id_Form, idiomaToInt(), 2, oConn_P)
        RaiseEvent evento_estado("memoria")
    End Sub

    ''' <summary>
    ''' Like the save button, except that a successful save records status 2 instead of 1.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_rematar.Click
        grabar_datos()
        If Not modificado Then
            grabar_estado_finalizar()
            modificado = False
        End If
    End Sub


    ''' <summary>
    ''' Closing with unsaved changes saves them and marks the sheet in progress.
    ''' </summary>
    Private Sub frm_ficha_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        If modificado Then
            grabar_datos()
            grabar_estado()
        End If
    End Sub

    Private Sub lb_cierra_form_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb_cierra_form.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Both radio handlers mark the sheet as modified. The checked states themselves are saved as
    ''' radio1 and radio2 in Kc_valores_ficha.
    ''' </summary>
    Private Sub WinRadioButton1_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WinRadioButton1.CheckedChanged
        a = 1
        modificado = True
    End Sub

    Private Sub WinRadioButton2_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WinRadioButton2.CheckedChanged
        a = 2
        modificado = True
    End Sub

    ''' <summary>
    ''' Panels 2 to 6 are placed in ascending order, each call naming the panel placed just before
    ''' it. The text option removes them in the reverse order.
    ''' </summary>
    Private Sub Radio_01_asistencia_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_01_asistencia.CheckedChanged
        If Radio_01_asistencia.Checked Then
            TPanel.ocultar_des()
            TPanel.Visible = False
            Poner_Panel(WinPanel2, Panel0)
            Poner_Panel(WinPanel3, WinPanel2)
            Poner_Panel(WinPanel4, WinPanel3)
            Poner_Panel(WinPanel5, WinPanel4)
            Poner_Panel(WinPanel6, WinPanel5)

            progressCaracteristicas.Visible = True
            Lbl_camuflouge.SendToBack()
            Lbl_camuflouge.Visible = False
            modificado = True
        End If
    End Sub

    Private Sub Radio_01_texto_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_01_texto.CheckedChanged
        If Radio_01_texto.Checked Then

            ' The panels are removed only when paneles exists. Without this check, a switch before
            ' any panel was placed would skip nothing and try to remove them.
            If Not paneles Is Nothing Then
                Quitar_Panel(WinPanel6)
                Quitar_Panel(WinPanel5)
                Quitar_Panel(WinPanel4)
                Quitar_Panel(WinPanel3)
                Quitar_Panel(WinPanel2)
            End If

            progressCaracteristicas.Visible = False
            Lbl_camuflouge.BringToFront()
            Lbl_camuflouge.Visible = True

            TPanel.mostrar_des()
            TPanel.Visible = True

        End If

        ' This line runs on both checking and unchecking, so moving between the two options always
        ' marks the sheet as modified.
        modificado = True
    End Sub

    ''' <summary>
    ''' The image beside the province, locality and zones opens the map; the site accepted there is shown
    ''' and its minimum-temperature zone sets the coefficients, as on loading.
    ''' </summary>
    Private Sub Control_ir_a1_Evento_click_co_rato() Handles Control_ir_a1.Evento_click_co_rato
        Dim mapa As New Mapas.form_mapa(oConn_cat, oConn_P, oConn_G, True)
        mapa.add_dir_idiomas(dir_idiomas)
        mapa.cargar_idioma(idioma())
        If mapa.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            txt_Provincia.Text = mapa.txt_provincia.Text
            txt_Localidad.Text = mapa.cbx_municipio.Text
            provincia = txt_Provincia.Text
            localidade = txt_Localidad.Text
            lbl_dato_zona1.Text = mapa.sZonaGradoDiaAnual
            lbl_dato_zona2.Text = mapa.sZonaTempMinMedia
            sTemperatura_grados_ext = lbl_dato_zona2.Text
            sTemperatura_ext = lbl_dato_zona1.Text
            zona_climatica = lbl_dato_zona2.Text
            cambia_coef(sTemperatura_grados_ext)
            modificado = True
        End If
        ' Dispose runs whether or not the dialog was accepted. A form shown with ShowDialog is not
        ' disposed by closing it. Everything needed from the map is copied out before this line.
        mapa.Dispose()
    End Sub

    ''' <summary>
    ''' Edits to the free text also count as changes, so saving on close writes the text file
    ''' through gardar_TextControis in grabar_datos.
    ''' </summary>
    Private Sub TextControl_011_TextoModificado(ByVal sender As controles.TextControl_01) Handles TextControl_011.TextoModificado
        modificado = True
    End Sub
End Class
