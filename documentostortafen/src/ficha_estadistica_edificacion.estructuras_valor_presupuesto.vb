' Reacts to the user on the statistics form: it switches panels and free-text boxes as options
' change, filters the numeric text boxes, and saves data and state. Five radio buttons each pass
' an index from 1 to 5 to coloca_paneles, or 0 when they are unchecked. Closing the form saves
' data and state 1 only while modificado is set. The finish button warns about missing agents,
' saves, writes the RTF document and records state 2, in that order. Opening the budget form links
' its Closed event, so the budget is reloaded when that form is dismissed.
Imports funciones.funciones
Imports formulario_resx.form_resx
Imports Idiomas.cambiar_idioma
Imports VisualizadorRTF.visualizador
Imports controles.controles
Imports OleDb
Imports Agentes
Partial Public Class ficha_estadistica_edificacion
    Inherits formulario_resx.form_resx

    ''' <summary>
    ''' Its signature carries the menu text, matching the string that the state methods below raise
    ''' through evento_estado.
    ''' </summary>
    Public Delegate Sub evento_estadoEventHandler(ByVal menu As String)
    'Este formulario tiene muchos radiobuttons relacionados con los paneles.
    'La estructura "controles_paneles" indicará que radiobutons afectan al panel
    Public Structure controles_paneles
        ''' <summary>
        ''' Each array lists one kind of control that a panel depends on, so one value describes
        ''' everything a given option switches.
        ''' </summary>
        Dim control() As Control
        Dim radio() As controles.control_radio_flat
        Dim checks() As checks
        Dim checkbox() As CheckBox
    End Structure

    Private Structure caract_viv_nueva
        Dim tb_superficie As TextBox
        Dim tb_habitaciones As TextBox
        Dim tb_baños As TextBox
        Dim tb_num_viviendas As TextBox
        Dim check As checks    'Para la tabla dinámica de tipo de entorno
    End Structure
    Private Structure caract_viv_rehab
        Dim tb_superficie As TextBox
        Dim tb_habitaciones As TextBox
        Dim tb_baños As TextBox
        Dim tb_num_viviendas As TextBox
    End Structure
    Private Structure tipo_edif
        Dim tb_g As TextBox
        Dim tb_h As TextBox
        Dim tb_i As TextBox
        Dim tb_j As TextBox
        Dim tb_k As TextBox
    End Structure

    ''' <summary>
    ''' Checking the option passes panel index 1 and unchecking it passes 0; the four handlers below
    ''' follow the same pattern with indices 2 to 5.
    ''' </summary>
    Private Sub radio_30_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles radio_30.CheckedChanged
        If radio_30.Checked Then
            coloca_paneles(1)
        Else
            coloca_paneles(0)
        End If
    End Sub

    Private Sub radio_31_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles radio_31.CheckedChanged
        If radio_31.Checked Then
            coloca_paneles(2)
        Else
            coloca_paneles(0)
        End If
    End Sub

    Private Sub rb_rehabilitación_con_demolicion_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles radio_32.CheckedChanged
        If radio_32.Checked Then
            coloca_paneles(3)
        Else
            coloca_paneles(0)
        End If
    End Sub

    Private Sub radio_33_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles radio_33.CheckedChanged
        If radio_33.Checked Then
            coloca_paneles(4)
        Else
            coloca_paneles(0)
        End If
    End Sub

    Private Sub radio_29_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles radio_29.CheckedChanged
        If radio_29.Checked Then
            coloca_paneles(5)
        Else
            coloca_paneles(0)
        End If
    End Sub

    ''' <summary>
    ''' Shared numeric filter: digits, Backspace, comma and period pass through, and any other key
    ''' is dropped by setting Handled. Enter is also consumed and moves focus to the next control,
    ''' wrapping at the end. For example, typing "1a,5" into tb60 leaves "1,5".
    ''' </summary>
    Private Sub TextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tb60.KeyPress, tb61.KeyPress, TextBox2.KeyPress, TextBox3.KeyPress, TextBox4.KeyPress, TextBox5.KeyPress, TextBox6.KeyPress, TextBox7.KeyPress, TextBox8.KeyPress, TextBox9.KeyPress, TextBox10.KeyPress, TextBox11.KeyPress, TextBox12.KeyPress, TextBox13.KeyPress, TextBox14.KeyPress, TextBox15.KeyPress, TextBox16.KeyPress, TextBox17.KeyPress, TextBox18.KeyPress, TextBox19.KeyPress, tb_sup_edif.KeyPress, tb_sup_solar.KeyPress, TextBox20.KeyPress, tb62.KeyPress
        If Not Char.IsDigit(e.KeyChar) Then
            If e.KeyChar <> Convert.ToChar(Keys.Back) And _
            e.KeyChar <> "," And e.KeyChar <> "." And e.KeyChar <> Convert.ToChar(Keys.Enter) Then
                e.Handled = True
            Else
                If (e.KeyChar = Convert.ToChar(Keys.Enter)) Then
                    e.Handled = True
                    Me.SelectNextControl(sender, True, False, True, True)
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same filter as above, but it has no Handles clause, so it acts only on controls it is
    ''' attached to with AddHandler.
    ''' </summary>
    Private Sub TextBox1_1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If Not Char.IsDigit(e.KeyChar) Then
            If e.KeyChar <> Convert.ToChar(Keys.Back) And _
                e.KeyChar <> "," And e.KeyChar <> "." And e.KeyChar <> Convert.ToChar(Keys.Enter) Then
                e.Handled = True
            Else
                If (e.KeyChar = Convert.ToChar(Keys.Enter)) Then
                    e.Handled = True
                    Me.SelectNextControl(sender, True, False, True, True)
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' The text box for another type stays visible only while this option is checked; radio_8 and
    ''' CheckBox29 below do the same for their boxes.
    ''' </summary>
    Private Sub radio_5_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles radio_5.CheckedChanged
        If radio_5.Checked Then
            tb_otros_tipochan.Visible = True
        Else
            tb_otros_tipochan.Visible = False
        End If
    End Sub

    '-----------------ESTADO-------------------
    Private Sub grabar_estado()
        ' State 1 is stored for this form and language, and the event tells listeners to refresh
        ' the "otros documentos" menu.
        funciones.funciones.grabar_estado(Id_Form, idiomaToInt(), 1, oConexionP)
        RaiseEvent evento_estado("otros documentos")
    End Sub

    Private Sub ficha_estadistica_edificacion_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        ' Without changes nothing is written, so a form that was only viewed keeps its stored
        ' state.
        If modificado Then
            grabar_datos()
            grabar_estado()
        End If
    End Sub

    Private Sub grabar_estado_finalizar()
        ' State 2 marks the document as finished, unlike the state 1 written when the form closes.
        funciones.funciones.grabar_estado(Id_Form, idiomaToInt(), 2, oConexionP)
        RaiseEvent evento_estado("otros documentos")
    End Sub


    Private Sub WinButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WinButton3.Click
        ' The agent check only warns the user; saving and generation continue either way.
        comprobar_as_listas_de_axentes()
        grabar_datos()
        generar_rtf(False)
        grabar_estado_finalizar()
        ' Clearing the flag stops the closing handler from saving again and overwriting state 2
        ' with state 1.
        modificado = False

    End Sub
    'Historicamente estaba con radiobuttons.
    'El usuario tiene que ser el que incluya esta información comprobando el
    'campo en el programa
    Private Sub valor_presupuesto(ByVal sender As Object, ByVal e As System.EventArgs)
        ''Se ejecuta cuando cambia algo en el formulario operación.
        oAcceso_datos.conexion = oConexionP
        ' Copies the pec column of the first Presupuesto_basico row into lb_presupuesto; with no
        ' rows the label keeps its previous text.
        Dim dSet As DataSet

        dSet = oAcceso_datos.ejecuta_consulta("SELECT * FROM Presupuesto_basico", error_txt)

        If dSet.Tables(0).Rows.Count > 0 Then
            lb_presupuesto.Text = dSet.Tables(0).Rows(0)("pec").ToString
        End If
        ' A failure while closing the connection is swallowed, so the label update stands.
        Try
            oAcceso_datos.cerrar_conexion()
        Catch Exceptio As Exception

        End Try
    End Sub

    Private Sub Control_radio_flat1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles radio_18.CheckedChanged, radio_17.CheckedChanged, radio_19.CheckedChanged
        ' Late-bound on sender, so whichever of the three radios last changed decides whether
        ' Panel8_2 is shown.
        If sender.checked Then
            Panel8_2.Visible = True
        Else
            Panel8_2.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Any one of radio_13 to radio_16 (an extension, horizontal or vertical, or an emptying) controls Panel8_1;
    ''' radio_17 to radio_19 do the same for Panel8_2.
    ''' </summary>
    Private Sub Control_radio_flat2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles radio_13.CheckedChanged, radio_14.CheckedChanged, radio_16.CheckedChanged, radio_15.CheckedChanged
        ' As with Panel8_2, the most recent change among these four radios decides whether
        ' Panel8_1 is visible.
        If sender.checked Then
            Panel8_1.Visible = True
        Else
            Panel8_1.Visible = False
        End If
    End Sub

    Private Sub radio_8_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles radio_8.CheckedChanged
        If radio_8.Checked Then
            tb_otros_carpinteria.Visible = True

        Else
            tb_otros_carpinteria.Visible = False

        End If
    End Sub

    Private Sub CheckBox29_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox29.CheckedChanged
        If CheckBox29.Checked Then
            TextBox148.Visible = True
        Else
            TextBox148.Visible = False
        End If
    End Sub

    Private Sub Label188_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label188.Click
        ' Closing goes through the Closing handler, which saves any pending changes.
        Me.Close()
    End Sub
    Private Sub comprobar_as_listas_de_axentes()
        Dim error_obligatorios As String = ""
        ' A missing list and an empty list both add message 103 to the collected errors.
        If Control_lista_axentes_cliente.Elementos Is Nothing Then
            error_obligatorios &= mostrar_mensaje(103, False, MsgBoxStyle.Information, "")
        ElseIf Control_lista_axentes_cliente.Elementos.Length <= 0 Then
            error_obligatorios &= mostrar_mensaje(103, False, MsgBoxStyle.Information, "")
        End If

        If error_obligatorios <> "" Then
            ' The warning is built as message 137, then the collected errors, a period and a line
            ' feed, then message 138.
            mostrar_mensaje(mostrar_mensaje(137, False, MsgBoxStyle.Information, "") & error_obligatorios & ". " & vbLf & mostrar_mensaje(138, False, MsgBoxStyle.Information, ""), MsgBoxStyle.Exclamation)
        End If

    End Sub

    Private Sub Control_lista_axentes_Evento_modificouse(ByVal c As Agentes.Control_lista_axentes) Handles Control_lista_axentes_cliente.Evento_modificouse
        ' This flag decides whether closing the form saves data and state.
        modificado = True
    End Sub


    Private Sub generar_rtf(ByVal visualizar As Boolean)
        ' File name and directory come from the catalog connection for this form and language, and
        ' both feed the viewer path below.
        fichero = Global.funciones.funciones.get_fichero_rtf(Me.Id_Form, Me.idiomaToInt, oConn_CAT, "documentos")
        directorio = Global.funciones.funciones.get_directorio_rtf(Me.Id_Form, Me.idiomaToInt, oConn_CAT, "documentos")
        ' The XML is built before the RTF is generated from it.
        montar_xml()
        genera_rtf()
        If visualizar Then
            ' Any open viewer is closed first, so only one is shown at a time.
            If Not form_visualizador Is Nothing Then
            form_visualizador.Close()
        End If
        form_visualizador = New VisualizadorRTF.visualizadorRTF
        ' For example, directory "docs" and file "ficha" give ruta_proyecto followed by "docs",
        ' the separator and "ficha_gen.rtf".
        form_visualizador.fichero = ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & "_gen.rtf"
        form_visualizador.MdiParent = Me.ParentForm
        form_visualizador.Left = Me.Left
        form_visualizador.Top = Me.Top
        form_visualizador.Show()
        End If
    End Sub

    Private Sub Control_ir_a_01_Evento_click_co_rato() Handles Control_ir_a_01.Evento_click_co_rato
        ' The budget form gets the same project, general and catalog connections and the same
        ' project path as this form.
        presupuesto = New Proyecto_Basico.Form_Proyecto_Basico_presupuesto
        presupuesto.conexion_p = oConexionP
        presupuesto.conexion_g = oConexionG
        presupuesto.oConn_Cat = oConn_CAT
        presupuesto.ruta_proyecto = ruta_proyecto
        ' Placed and in the language as the main window places its chapter windows.
        presupuesto.add_dir_idiomas(get_dir_idiomas())
        presupuesto.cargar_idioma(idioma())
        presupuesto.StartPosition = FormStartPosition.Manual
        presupuesto.Location = Me.Location
        presupuesto.MdiParent = Me.MdiParent
        ' The Closed handler added here is what brings the edited budget back into this form.
        AddHandler presupuesto.Closed, AddressOf presupuesto_Closed
        presupuesto.Show()
    End Sub

    Private Sub presupuesto_Closed(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Runs after the budget form closes, so this form shows the budget as last saved there.
        cargar_presupuesto()
    End Sub
End Class
