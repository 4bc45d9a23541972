' Loads every room of the project with its saved heating data and enclosures, shows one row per
' room in two panels, computes heat loss, demand and emitter element counts per room, and saves it
' all back. cargar_locales fills the shared array_locales and wires each row's handlers, which
' find their room's slot through control_local.id or through the loss row that owns the clicked
' button. The loss, gain and emitter dialogs update a slot, then calcular_perdidas sets dPerdida
' and dDemanda, which calcula_elementos reads, so losses must be computed before element counts.
' Change handlers set the shared modificado flag, closing the form saves only while it is set, and
' graba_datos clears it.
Imports Acceso_datos
Imports funciones

Imports excepciones
Imports System.Math

Partial Public Class Form_calculo_calefaccion_CT79
    Inherits formulario_resx.form_resx
    ''' <summary>
    ''' Rounds the demand-to-output quotient up to a whole count: 1000 / 150 = 6.67 gives 7, 900 /
    ''' 150 = 6 stays 6, and a zero or negative quotient gives 0. Nothing runs when dW_emitido is
    ''' zero or negative, which also avoids a division by zero.
    ''' </summary>
    Private Sub calcular_num_elementos() 'calcula el núm de elementos
        If array_locales(iPosicion_local).dW_emitido > 0 Then
            Dim num_elementos1 As Double
            Dim num_elementos As Integer
            num_elementos1 = array_locales(iPosicion_local).dDemanda / array_locales(iPosicion_local).dW_emitido
            If num_elementos1 - Fix(num_elementos1) = 0 Then
                num_elementos = Fix(num_elementos1)
            Else
                num_elementos = Fix(num_elementos1) + 1

            End If
            If num_elementos1 = 0 Or num_elementos1 < 0 Then
                num_elementos = 0
            End If

        End If

    End Sub
    ''' <summary>
    ''' Saves unconditionally, unlike closing, which saves only when modificado is set;
    ''' grabar_estado_finalizar runs after the data is written.
    ''' </summary>
    Private Sub WinButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WinButton3.Click
        graba_datos()
        grabar_estado_finalizar()
    End Sub

    Private Sub WinImageButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub
    ''' <summary>
    ''' Walks a container recursively and hooks text boxes, radio buttons and check boxes to
    ''' cambia_algo, so an edit marks the form as modified. Types are matched by their exact
    ''' lower-cased full name, so a control of an unlisted type gets no handler and its children are
    ''' not visited.
    ''' </summary>
    Private Sub eventos_paneles(ByVal panel As Control)
        Dim objeto As Control
        Dim tb As TextBox
        Dim rb As RadioButton
        Dim chk As CheckBox
        Dim rb1 As controles.control_radio_flat
        Dim nom_control As String
        For Each objeto In panel.Controls
            nom_control = LCase(objeto.GetType.ToString)
            Select Case nom_control
                Case "system.windows.forms.groupbox"
                    eventos_groupbox(objeto)
                ' Custom containers recurse back into this method; plain group boxes go through
                ' eventos_groupbox, which in turn sends plain panels here.
                Case "controles.transpanel", "controles.groupb"
                    eventos_paneles(objeto)
                Case "system.windows.forms.textbox"
                    tb = objeto
                    AddHandler tb.TextChanged, AddressOf cambia_algo
                Case "system.windows.forms.radiobutton", "controles.control_radio_flat"
                    rb = objeto
                    AddHandler rb.CheckedChanged, AddressOf cambia_algo
                Case "system.windows.forms.checkbox"
                    chk = objeto
                    AddHandler chk.CheckedChanged, AddressOf cambia_algo
                Case "controles.control_radio.flat"
                    rb1 = objeto
                    AddHandler rb1.CheckedChanged, AddressOf cambia_algo
            End Select
        Next
    End Sub

    ''' <summary>
    ''' Same walk as eventos_paneles, but for group boxes; this one recognises a plain Panel and not
    ''' the custom container or flat radio types.
    ''' </summary>
    Private Sub eventos_groupbox(ByVal groupbox As Control)

        Dim objeto As Control
        Dim rb As RadioButton
        Dim chk As CheckBox
        Dim nom_control As String
        For Each objeto In groupbox.Controls
            nom_control = LCase(objeto.GetType.ToString)
            Select Case nom_control
                Case "system.windows.forms.groupbox"
                    eventos_groupbox(objeto)
                Case "system.windows.forms.panel"
                    eventos_paneles(objeto)
                Case "system.windows.forms.textbox"
                    AddHandler objeto.TextChanged, AddressOf cambia_algo
                Case "system.windows.forms.radiobutton"
                    rb = objeto
                    AddHandler rb.CheckedChanged, AddressOf cambia_algo
                Case "system.windows.forms.checkbox"
                    chk = objeto
                    AddHandler chk.CheckedChanged, AddressOf cambia_algo
            End Select
        Next


    End Sub
    ''' <summary>
    ''' Only raises the flag; saving happens on close or from the save button, and graba_datos
    ''' clears it.
    ''' </summary>
    Private Sub cambia_algo(ByVal sender As Object, ByVal e As System.EventArgs)

        modificado = True

    End Sub
    ''' <summary>
    ''' Default temperatures read by calcular_perdidas: with these, exterior enclosures see a
    ''' difference of 20, ground 12 and unheated spaces 10.
    ''' </summary>
    Private Sub cargar_temperaturas()
        temp_ext = 0
        temp_int = 20
        temp_terreno = 8
        temp_no_calef = 10
    End Sub
    ''' <summary>
    ''' Adds one row per room to panel_locales and one loss row to Panel_perdidas, grows
    ''' array_locales by one slot per room, and wires the row's handlers before filling the slot
    ''' from the database.
    ''' </summary>
    Private Sub cargar_locales() ' CARGA LOS LOCALES DEL PROYECTO
        Dim consulta As String = "select * from Datos_Proyecto"
        Dim ds_Datos_proyecto As DataSet = acceso_bd_P.ejecuta_consulta_con(consulta, error_txt)
        Dim num_plantas As Integer
        Dim num_sotanos As Integer
        ' With no project row, defaults apply: one floor and no basements.
        If ds_Datos_proyecto.Tables(0).Rows.Count > 0 Then
            num_plantas = ds_Datos_proyecto.Tables(0).Rows(0)("num_plantas")
            num_sotanos = ds_Datos_proyecto.Tables(0).Rows(0)("num_sotanos")
        Else
            num_plantas = 1
            num_sotanos = 0
        End If

        ' The left join keeps rooms with no saved heating data; for those the Ins_Cal_Loc_Tab
        ' columns, Id_Local included, come back as DBNull. Ordering by level and then room id
        ' fixes the row order and so each room's slot.
        Dim ds_Datos As DataSet = acceso_bd_P.ejecuta_consulta_con("select  *  from Pro_Nec_Niv_Loc_Tab left JOIN  Ins_Cal_Loc_Tab ON Ins_Cal_Loc_Tab.Id_local=Pro_Nec_Niv_Loc_Tab.id order by id_nivel,Pro_Nec_Niv_Loc_Tab.id", error_txt)

        Dim i As Integer
        Dim control_local As controles.control_locales_calefaccion
        Dim control_perdidas As controles.control_perdidas_local
        Dim lb_nom_local As Label
        Dim indice_local As Integer

        For i = 0 To ds_Datos.Tables(0).Rows.Count - 1
            control_local = New controles.control_locales_calefaccion
            Me.panel_locales.Controls.Add(control_local)
            ' Rows are stacked 28 pixels apart by row index; coloca_controles_perdidas later
            ' re-stacks only the checked loss rows.
            control_local.Location = New Point(0, i * 28)
            control_local.lb_nombre.Text = ds_Datos.Tables(0).Rows(i)("nombre_local")
            control_local.lb_superficie.Text = ds_Datos.Tables(0).Rows(i)("superficie_local")
            control_perdidas = New controles.control_perdidas_local
            Me.Panel_perdidas.Controls.Add(control_perdidas)
            control_perdidas.Location = New Point(0, i * 28)
            control_perdidas.txt_nombre_local.Text = ds_Datos.Tables(0).Rows(i)("nombre_local")

            ' Grows the array by one and keeps earlier slots; array_locales must already be an
            ' array, possibly empty, because its Length is read here.
            ReDim Preserve array_locales(array_locales.Length)
            array_locales(array_locales.Length - 1).control_local = control_local
            array_locales(array_locales.Length - 1).control_perdidas = control_perdidas
            ' Cleared before the handler is attached, so this assignment does not run
            ' CheckedChanged.
            control_local.ck.Checked = False
            AddHandler control_local.ck.CheckedChanged, AddressOf CheckedChanged
            AddHandler control_local.tb_volumen.TextChanged, AddressOf modifica_volumen

            AddHandler control_perdidas.btn_perdida.Click, AddressOf perdidas_Click
            AddHandler control_perdidas.btn_ganancia.Click, AddressOf ganancias_Click
            AddHandler control_perdidas.btn_emisor.Click, AddressOf emisores_Click

            ' A value that fails to convert ends the load for that room, and the failure is shown.
            ' The room stays in the list with the fields read before the failure.
            Try

                ' Slot of the room just appended; handlers reach it again through control_local.id
                ' and through indice_local on the loss row's buttons.
                indice_local = array_locales.Length - 1

                array_locales(indice_local).control_perdidas.pos_local = i
                array_locales(indice_local).control_local.id = array_locales.Length - 1
                array_locales(indice_local).dSuperficie = ds_Datos.Tables(0).Rows(i)("superficie_local")
                array_locales(indice_local).sNombre_local = funciones.funciones.FixNull(ds_Datos.Tables(0).Rows(i)("nombre_local"))
                array_locales(indice_local).iId_local = ds_Datos.Tables(0).Rows(i)("Pro_Nec_Niv_Loc_Tab.id")

                ' DBNull here means the join found no saved heating row: the room keeps default
                ' values, no enclosures are loaded and its check box stays cleared.
                If LCase(ds_Datos.Tables(0).Rows(i)("Id_Local").GetType.ToString) = "system.dbnull" Then

                Else
                    array_locales(indice_local).dVolumen = ds_Datos.Tables(0).Rows(i)("Volumen")
                    array_locales(indice_local).dDemanda = ds_Datos.Tables(0).Rows(i)("Demanda")
                    array_locales(indice_local).dPerdida = ds_Datos.Tables(0).Rows(i)("Perdida")
                    array_locales(indice_local).dGanancia = ds_Datos.Tables(0).Rows(i)("Ganancia")
                    array_locales(indice_local).dRenovaciones = ds_Datos.Tables(0).Rows(i)("Num_renov")
                    array_locales(indice_local).iNum_Personas = ds_Datos.Tables(0).Rows(i)("Num_personas")
                    array_locales(indice_local).sTipo_trabajo = funciones.funciones.FixNull(ds_Datos.Tables(0).Rows(i)("Tipo_trabajo"))
                    array_locales(indice_local).sActividad = funciones.funciones.FixNull(ds_Datos.Tables(0).Rows(i)("Actividad"))
                    array_locales(indice_local).sTipo_ilum = funciones.funciones.FixNull(ds_Datos.Tables(0).Rows(i)("Tipo_ilum"))
                    array_locales(indice_local).sUso_local = funciones.funciones.FixNull(ds_Datos.Tables(0).Rows(i)("Uso_local"))
                    array_locales(indice_local).dW_emitido = ds_Datos.Tables(0).Rows(i)("W_emitidos")
                    array_locales(indice_local).sNom_Emisor = funciones.funciones.FixNull(ds_Datos.Tables(0).Rows(i)("nombre_emisor"))
                    array_locales(indice_local).iNum_elementos = ds_Datos.Tables(0).Rows(i)("num_elementos")
                    array_locales(indice_local).iId_marca = ds_Datos.Tables(0).Rows(i)("id_marca")
                    array_locales(indice_local).sNom_marca_emisor = funciones.funciones.FixNull(ds_Datos.Tables(0).Rows(i)("nombre_marca_emisor"))
                    ' Setting Checked raises CheckedChanged when the value changes, so a room
                    ' saved as checked re-runs coloca_controles_perdidas and sets calefactado
                    ' while loading.
                    array_locales(indice_local).control_local.ck.Checked = ds_Datos.Tables(0).Rows(i)("modif")
                    array_locales(indice_local).control_perdidas.txt_perdidas.Text = array_locales(indice_local).dPerdida.ToString
                    array_locales(indice_local).control_perdidas.txt_ganancias.Text = array_locales(indice_local).dGanancia.ToString
                    array_locales(indice_local).control_perdidas.txt_emisores.Text = array_locales(indice_local).sNom_Emisor.ToString
                    array_locales(indice_local).control_perdidas.txt_num_elementos.Text = array_locales(indice_local).iNum_elementos.ToString
                    array_locales(indice_local).control_local.tb_volumen.Text = array_locales(indice_local).dVolumen.ToString


                    ' Loaded after all scalar fields, using the row index i as the slot to fill.
                    obtener_cerramientos_local(ds_Datos.Tables(0).Rows(i)("Id_Local"), i)

                End If
            Catch ex As Exception
                mostrar_mensaje(funciones.funciones.FixNull(ds_Datos.Tables(0).Rows(i)("nombre_local")) & ": " & ex.Message, MsgBoxStyle.Exclamation)
            End Try


        Next

        ' With no rooms a label shows a message instead; mostrar_mensaje's return value becomes
        ' the label text.
        If ds_Datos.Tables(0).Rows.Count = 0 Then
            lb_nom_local = New Label
            Me.panel_locales.Controls.Add(lb_nom_local)
            lb_nom_local.Location = New Point(200, 50)
            lb_nom_local.Width = 300
            lb_nom_local.Width = 300
            lb_nom_local.Text = mostrar_mensaje("defina_locais_programa_necesidades", False)
        Else
            ' Final layout pass so only checked rooms show a loss row, stacked without gaps.
            coloca_controles_perdidas()
        End If

    End Sub

    ''' <summary>
    ''' Lets a typed volume reach the room's slot without opening a dialog; the text box's parent
    ''' carries the slot index in id.
    ''' </summary>
    Private Sub modifica_volumen(ByVal sender As Object, ByVal e As System.EventArgs)
        modificado = True
        ' Empty text, or text that is not a number yet (a lone comma), leaves dVolumen unchanged.
        If IsNumeric(sender.text) Then
            array_locales(sender.parent.id).dVolumen = sender.text
        End If
    End Sub
    ''' <summary>
    ''' Re-stacks the loss rows before storing the new state; the re-stacking reads the check boxes
    ''' themselves, not calefactado.
    ''' </summary>
    Private Sub CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        coloca_controles_perdidas()
        array_locales(sender.parent.id).calefactado = sender.checked
    End Sub

    ''' <summary>
    ''' Removes all loss rows and re-adds only those of checked rooms, in array order, 28 pixels
    ''' apart: with rooms 0 and 2 checked, room 2's row lands at y = 28. The row controls stay
    ''' referenced from array_locales, so unchecking hides a row without losing its values.
    ''' </summary>
    Private Sub coloca_controles_perdidas()
        Me.Panel_perdidas.Controls.Clear()
        Dim contador As Integer
        Dim i As Integer
        contador = 0

        For i = 0 To array_locales.Length - 1
            If array_locales(i).control_local.ck.Checked Then
                Dim aux As controles.control_perdidas_local = array_locales(i).control_perdidas
                Me.Panel_perdidas.Controls.Add(aux)
                aux.Location = New Point(0, contador * 28)
                contador += 1
            End If
        Next
    End Sub


    ''' <summary>
    ''' Sums a transmission loss per enclosure, adds a ventilation term and then 10 percent, writes
    ''' the total to dPerdida and the text box, and sets dDemanda to loss minus gain, which
    ''' calcula_elementos then divides.
    ''' </summary>
    Private Sub calcular_perdidas(ByVal indice_local As Integer)

        Dim num_elementos As Integer
        Dim dW As Double
        Dim superficie As Double
        Dim t_exterior As Double
        Dim t_local As Double
        Dim delta_T As Double
        delta_T = temp_int - temp_ext
        Dim Kc As Double
        Dim perdidas_total As Double = 0
        Dim exterior As Integer
        Dim acumulado_orientacion As Double
        Dim volumen As Double
        Try
            t_local = temp_int
            t_exterior = temp_ext
        Catch ex As Exception
            mostrar_mensaje(43, True, MsgBoxStyle.Exclamation, "")
        End Try

        volumen = array_locales(indice_local).dVolumen
        Dim i, j As Integer
        For i = 0 To array_locales(indice_local).cerramientos.Length - 1
            ' Picks the temperature on the far side: 0 uses temp_terreno, 1 temp_no_calef, 2
            ' temp_ext. Any other value keeps the previous enclosure's choice, or temp_ext for the
            ' first one.
            Select Case array_locales(indice_local).cerramientos(i).iExterior
                Case 0
                    t_exterior = temp_terreno

                Case 1
                    t_exterior = temp_no_calef
                Case 2
                    t_exterior = temp_ext
            End Select
            t_local = temp_int
            dW = t_local - t_exterior
            With array_locales(indice_local)
                j = indice_local
                i = i
                Kc = array_locales(j).cerramientos(i).dKc
                superficie = array_locales(j).cerramientos(i).dSuperficie
                ' Orientation raises the loss by a percentage: an N enclosure (15) multiplies it
                ' by 1.15. Example: Kc 1.5, area 10, exterior with default temperatures (ΔT 20)
                ' gives 1.5 × 10 × 20 × 1.15 = 345.
                acumulado_orientacion = (100 + calcula_valor_orientacion(array_locales(j).cerramientos(i).sOrientacion)) / 100
                perdidas_total += Kc * superficie * dW * acumulado_orientacion
            End With
        Next

        ' The ventilation term always uses interior minus exterior: 1 renewal, volume 50 and ΔT 20
        ' give 1 × 50 × 20 × 0.24 × 1.24 / 0.86 ≈ 346.05. With the 345 above the sum is 691.05,
        ' and the ×1.1 below makes it about 760.15.
        perdidas_total += array_locales(indice_local).dRenovaciones * volumen * delta_T * 0.24 * 1.24 / 0.86

        perdidas_total *= 1.1

        ' Shown with at most three decimals; the tooltip shows the total multiplied by 0.86.
        array_locales(indice_local).control_perdidas.txt_perdidas.Text = Format((perdidas_total), "#.###").ToString()
        ToolTip1.SetToolTip(array_locales(indice_local).control_perdidas.txt_perdidas, (perdidas_total * 0.86).ToString + "Kcal/h")

        array_locales(indice_local).dPerdida = perdidas_total
        ' Uses the gain already stored, which is why ganancias_Click stores the new gain before
        ' calling this.
        array_locales(indice_local).dDemanda = array_locales(indice_local).dPerdida - array_locales(indice_local).dGanancia

    End Sub
    ''' <summary>
    ''' Rounds demand divided by per-element output up to a whole count: 1000 / 150 gives quotient 6
    ''' with 0.67 left over, so 7; 1050 / 150 gives exactly 7. When dW_emitido is zero or negative
    ''' the count stays 0, and 0 is written to the slot and the text box.
    ''' </summary>
    Private Sub calcula_elementos(ByVal posicion As Integer)

        Dim w_elem As Double
        Dim num_elementos As Integer
        Dim valor As Integer
        Dim valor_resto As Double
        w_elem = array_locales(posicion).dDemanda
        If array_locales(posicion).dW_emitido > 0 Then
            ' The \ operator rounds both operands to whole numbers before dividing; the leftover
            ' check below uses the true quotient.
            valor = w_elem \ array_locales(posicion).dW_emitido
            valor_resto = w_elem / array_locales(posicion).dW_emitido - valor
            If valor_resto > 0 Then
                num_elementos = valor + 1
            Else
                num_elementos = valor
            End If
        End If
        array_locales(posicion).iNum_elementos = num_elementos

        array_locales(posicion).control_perdidas.txt_num_elementos.Text = num_elementos.ToString

    End Sub


    ''' <summary>
    ''' Loads the room's enclosures joined to the Cerramiento catalogue by name, so catalogue
    ''' columns come back DBNull when no name matches; every field goes through FixNull.
    ''' </summary>
    Private Sub obtener_cerramientos_local(ByVal id_local As Integer, ByVal indice As Integer)
        Dim consulta As String

        consulta = "Select * from Ins_Cal_Cer_Tab LEFT JOIN Cerramiento ON Ins_Cal_Cer_Tab.Cerramiento=Cerramiento.Nombre  " & _
                    " where Ins_Cal_Cer_Tab.Id_Local=" & id_local.ToString
        Dim ds_cerramientos As DataSet = acceso_bd_P.ejecuta_consulta_con(consulta, error_txt)
        Dim i As Integer
        For i = 0 To ds_cerramientos.Tables(0).Rows.Count - 1
            ' The first row shrinks any earlier array to one slot, so reloading replaces the list
            ' rather than appending to it; later rows grow it by one.
            If i = 0 Then
                ReDim Preserve array_locales(indice).cerramientos(0)

            Else
                ReDim Preserve array_locales(indice).cerramientos(array_locales(indice).cerramientos.Length)
            End If
            With array_locales(indice)
                Dim j As Integer = indice
                Dim k As Integer = i


                .cerramientos(k).sNombre_cerr = FixNull(ds_cerramientos.Tables(0).Rows(i)("Cerramiento"))
                .cerramientos(k).sDescripcion = FixNull(ds_cerramientos.Tables(0).Rows(i)("Descripcion"))
                .cerramientos(k).dSuperficie = FixNull(ds_cerramientos.Tables(0).Rows(i)("Superficie"))
                .cerramientos(k).sUbicacion = FixNull(ds_cerramientos.Tables(0).Rows(i)("Ubicacion"))
                .cerramientos(k).sOrientacion = FixNull(ds_cerramientos.Tables(0).Rows(i)("Orientacion"))
                .cerramientos(k).dKc = FixNull(ds_cerramientos.Tables(0).Rows(i)("Coeficiente"))
                .cerramientos(k).iExterior = FixNull(ds_cerramientos.Tables(0).Rows(i)("iExterior"))
                .cerramientos(k).iUbicacion = FixNull(ds_cerramientos.Tables(0).Rows(i)("iUbicacion"))

            End With

        Next
        ' No enclosures leaves an empty array rather than Nothing, so its Length can be read.
        If ds_cerramientos.Tables(0).Rows.Count = 0 Then
            ReDim Preserve array_locales(indice).cerramientos(-1)

        End If
        ds_cerramientos = Nothing

    End Sub
    ''' <summary>
    ''' Percentage surcharge per orientation code, used by calcular_perdidas; matching is exact and
    ''' case-sensitive, and unknown or empty codes add nothing, as S does.
    ''' </summary>
    Private Function calcula_valor_orientacion(ByVal orientacion As String) As Double

        Select Case orientacion
            Case "S"
                Return 0
            Case "SO"
                Return 2.5
            Case "SE"
                Return 5
            Case "O"
                Return 5
            Case "E"
                Return 10
            Case "NO"
                Return 10
            Case "NE"
                Return 12.5
            Case "N"
                Return 15
            Case Else
                Return 0
        End Select

    End Function
    ''' <summary>
    ''' Saves in a fixed order: the text control to a file named after the form under the project's
    ''' "07 BD/Textos" folder, the form's control values to the table named after the form plus
    ''' "_controis", temperatures only if temp_modificadas, each static panel, then the rooms. The
    ''' image event and document regeneration follow, and modificado is cleared last, so a failure
    ''' partway leaves it set.
    ''' </summary>
    Private Sub graba_datos()
        Dim a(0) As controles.TextControl_01
        a(0) = TextControl_011
        funciones.funciones.Gardar_TextControis(a, ruta_proyecto & IO.Path.DirectorySeparatorChar & "07 BD" & IO.Path.DirectorySeparatorChar & "Textos" & IO.Path.DirectorySeparatorChar & Me.Name)
        funciones.Clase_paneis_estaticos.Gardar_valores_na_taboa_dun_formulario(Me, oConn_P, Me.Name & "_controis")

        If temp_modificadas Then
            guardar_temperaturas_en_la_bd()
        End If
        Dim i As Integer
        For i = 0 To paneles_estaticos.Length - 1
            panel_din.salva_paneles(paneles_estaticos(i).panel, paneles_estaticos(i).tabla)
        Next
        graba_locales()
        RaiseEvent evento_imagen("calefaccion", 1)
        generar_rtf()
        modificado = False
    End Sub
    ''' <summary>
    ''' Saves on close only when something changed; grabar_estado follows graba_datos, whereas the
    ''' button calls grabar_estado_finalizar.
    ''' </summary>
    Private Sub Form_calculo_calefaccion_CT79_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        If modificado Then
            graba_datos()
            grabar_estado()
        End If
    End Sub

    ''' <summary>
    ''' Regenerates the document first so the viewer shows current data, and closes any earlier
    ''' viewer so only one stays open. The path joins the project path, the directory and file name
    ''' looked up for this form and language, and "_gen.rtf".
    ''' </summary>
    Private Sub WinButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WinButton2.Click
        generar_rtf()
        If Not frm_visualizadorRTF Is Nothing Then
            frm_visualizadorRTF.Close()
        End If
        frm_visualizadorRTF = New VisualizadorRTF.visualizadorRTF
        frm_visualizadorRTF.fichero = ruta_proyecto & get_directorio_rtf(Me.Id_Form, Me.idiomaToInt, Me.oConn_Cat, "documentos") & System.IO.Path.DirectorySeparatorChar & get_fichero_rtf(Me.Id_Form, Me.idiomaToInt, Me.oConn_Cat, "documentos") & "_gen.rtf"
        frm_visualizadorRTF.MdiParent = Me.MdiParent
        frm_visualizadorRTF.Show()
    End Sub

    ''' <summary>
    ''' Shows the help form just below the icon: aligned with its left edge and 28 pixels under its
    ''' top, in screen coordinates. The two handlers below share a single help form between both of
    ''' their icons.
    ''' </summary>
    Private Sub lb_axudaGradosDia_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ctrl_interrogacion_01.MouseEnter
        form_axuda_GradosAnuais.Left = Ctrl_interrogacion_01.PointToScreen(New Point(0, 0)).X
        form_axuda_GradosAnuais.Top = Ctrl_interrogacion_01.PointToScreen(New Point(0, 0)).Y + 28
        form_axuda_GradosAnuais.Visible = True
    End Sub

    Private Sub lbl_Axuda_Exterior_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ctrl_interrogacion_02.MouseEnter
        form_axuda.Left = Ctrl_interrogacion_02.PointToScreen(New Point(0, 0)).X
        form_axuda.Top = Ctrl_interrogacion_02.PointToScreen(New Point(0, 0)).Y + 28
        form_axuda.Visible = True
    End Sub

    Private Sub lbl_Axuda_Interior_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ctrl_interrogacion_03.MouseEnter
        form_axuda.Left = Ctrl_interrogacion_03.PointToScreen(New Point(0, 0)).X
        form_axuda.Top = Ctrl_interrogacion_03.PointToScreen(New Point(0, 0)).Y + 28
        form_axuda.Visible = True
    End Sub

    ''' <summary>
    ''' Finds the room slot whose loss row is the button's parent, compared by reference; returns -1
    ''' when no row matches, and callers then do nothing.
    ''' </summary>
    Private Function indice_local(ByVal boton As Object) As Integer
        For i As Integer = 0 To array_locales.Length - 1
            If array_locales(i).control_perdidas Is boton.Parent Then Return i
        Next
        Return -1
    End Function

    ''' <summary>
    ''' Copies the room's enclosures into the dialog and, on OK, replaces them and the renewal rate
    ''' wholesale, then recomputes losses before element counts, because the count reads the demand
    ''' that the loss step sets. Cancel leaves the slot untouched; the volume is only passed in.
    ''' </summary>
    Private Sub perdidas_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim i As Integer = indice_local(sender)
        If i < 0 Then Exit Sub
        ' Rooms with no saved heating row never load enclosures, so an empty array is made here
        ' before its Length is read.
        If array_locales(i).cerramientos Is Nothing Then ReDim array_locales(i).cerramientos(-1)
        Dim formulario As New Instalaciones.frm_calefaccion_perdidas(oConn_G, oConn_P)
        ' An upper bound of Length − 1 gives an empty array when the room has no enclosures.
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
        array_locales(i).dRenovaciones = formulario.dRenovaciones
        calcular_perdidas(i)
        calcula_elementos(i)
        modificado = True
    End Sub

    ''' <summary>
    ''' Passes the room's occupancy and lighting inputs to the dialog; on OK it stores the new gain
    ''' and inputs first, so the loss step computes demand from the new gain.
    ''' </summary>
    Private Sub ganancias_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim i As Integer = indice_local(sender)
        If i < 0 Then Exit Sub
        Dim formulario As New Instalaciones.frm_calefaccion_ganancias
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

    ''' <summary>
    ''' On OK stores the chosen emitter and its output per element, then recounts elements from the
    ''' demand already stored; losses are not recomputed because they do not depend on the emitter.
    ''' </summary>
    Private Sub emisores_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim i As Integer = indice_local(sender)
        If i < 0 Then Exit Sub
        Dim formulario As New Instalaciones.frm_calefaccion_emisores(oConn_G, oConn_P)
        If formulario.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub
        array_locales(i).sNom_Emisor = formulario.nombre_radiador
        array_locales(i).sNom_marca_emisor = formulario.nombre_marca
        array_locales(i).iId_marca = formulario.id_marca
        array_locales(i).dW_emitido = formulario.dW_emitidos
        array_locales(i).control_perdidas.txt_emisores.Text = formulario.nombre_radiador
        calcula_elementos(i)
        modificado = True
    End Sub
End Class
