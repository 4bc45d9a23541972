' Holds the heating form's wizard logic: record structures for rooms and their enclosing elements,
' saving of five design temperatures, LostFocus checks on the temperature boxes, panel navigation,
' and switching between the guided panel sequence and the free-text TPanel. The temperature checks
' set temp_modificadas and keep the last accepted integer in temp_ext, temp_no_calef, temp_terreno
' and temp_int. Mode switches, text edits and an accepted map choice set modificado. The Closing
' handler reads modificado before calling graba_datos and then grabar_estado. Database work goes
' through acceso_bd_P on oConn_P, and an empty error string means success.
Imports formularios.frm_tablas_extendidas_materiais
Imports Acceso_datos
Imports controles.funciones
Imports tipos_datos

Partial Public Class frm_instal_calefaccion_CTE
    Inherits formulario_resx.form_resx

    Public Delegate Sub evento_estadoEventHandler(ByVal menu As String)
    Public Delegate Sub evento_imagenEventHandler(ByVal memoria As String, ByVal valor As Integer)

#Region "Struct"
    Public Structure Text_box_no_gen
        Dim textbox As TextBox
        Dim nombre As String
        Dim tabla As String
    End Structure

    ''' <summary>
    ''' One record per enclosing element. It is kept in the cerramientos array of caract_locales,
    ''' and orientation is stored both as a number and as text.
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
    ''' Per-room record. As a structure it is copied on assignment, so changes must be written back
    ''' to where it is stored. Its cerramientos array stays Nothing until it is assigned.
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
        Friend dRenovaciones As Double

        '-- datos para o cálculo da potencia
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
#End Region

    ''' <summary>
    ''' Parses with the user's culture and writes the result in invariant culture, so the decimal
    ''' separator in the SQL text is always a dot. For example, under a comma-decimal culture "12,5"
    ''' becomes "12.5". Empty or unparseable text becomes the literal NULL, so a blank box clears
    ''' the column instead of breaking the statement.
    ''' </summary>
    Private Function numero_sql(ByVal texto As String) As String
        Dim dValor As Double
        If Double.TryParse(texto, Globalization.NumberStyles.Float, Globalization.CultureInfo.CurrentCulture, dValor) Then
            Return dValor.ToString(Globalization.CultureInfo.InvariantCulture)
        End If
        Return "NULL"
    End Function

    ''' <summary>
    ''' Writes the five temperature boxes, read as text rather than from the cached integers, into
    ''' Datos_Localizacion. The table is first read to choose between updating and inserting.
    ''' </summary>
    Private Sub guardar_temperaturas_en_la_bd()

        Dim oDTS As DataSet
        Dim sSQL As String
        Dim sError As String

        sSQL = "SELECT * FROM Datos_Localizacion"
        ' The shared data-access object is pointed at the project connection before the query,
        ' because the select and the later update both use it.
        acceso_bd_P.conexion = oConn_P
        oDTS = acceso_bd_P.ejecuta_consulta(sSQL, sError)

        If sError = "" Then 'non hai erro
            ' Exactly one row means the UPDATE without WHERE changes that row. With no row, or
            ' with more than one, a new row is inserted instead.
            If oDTS.Tables(0).Rows.Count = 1 Then
                'tabla cargada, faremos update
                sSQL = "UPDATE Datos_Localizacion SET " & _
                    "temp_grados_dia = " & numero_sql(txt_exterior_temp_grados_dia.Text) & ", " & _
                    "temp_minima = " & numero_sql(txt_exterior_temp_exterior.Text) & ", " & _
                    "temp_local_no_calefactado = " & numero_sql(txt_exterior_temp_locales_no_calefactados.Text) & ", " & _
                    "temp_interior = " & numero_sql(txt_interior_local_calefactado.Text) & ", " & _
                    "temp_terreno = " & numero_sql(txt_exterior_temp_terreno.Text)

            Else
                sSQL = "INSERT INTO Datos_Localizacion (temp_grados_dia, temp_minima,temp_local_no_calefactado,temp_interior, temp_terreno) " & _
                        "VALUES (" & numero_sql(txt_exterior_temp_grados_dia.Text) & ", " & _
                                " " & numero_sql(txt_exterior_temp_exterior.Text) & ", " & _
                                " " & numero_sql(txt_exterior_temp_locales_no_calefactados.Text) & ", " & _
                                " " & numero_sql(txt_interior_local_calefactado.Text) & ", " & _
                                " " & numero_sql(txt_exterior_temp_terreno.Text) & ")"
            End If
            ' The same convention as the select applies: the returned string is empty on success,
            ' and otherwise its text is shown as a warning.
            sError = acceso_bd_P.ejecuta_actualizacion(sSQL)
            If sError <> "" Then
                mostrar_mensaje(sError, MsgBoxStyle.Exclamation)
            End If
        Else

            ' The select failed, so nothing is written and message 116 is shown by its number.
            mostrar_mensaje(116, True, MsgBoxStyle.Information, "")

        End If
    End Sub

#Region "Axuda"


    ''' <summary>
    ''' form_axuda is shared by Ctrl_interrogacion_02 and Ctrl_interrogacion_03. Leaving either icon
    ''' hides it, and the matching MouseEnter handlers move it beside the icon being hovered.
    ''' </summary>
    Private Sub lbl_Axuda_Exterior_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ctrl_interrogacion_02.MouseLeave

        form_axuda.Visible = False

    End Sub

    Private Sub lbl_Axuda_Interior_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ctrl_interrogacion_03.MouseLeave
        form_axuda.Visible = False

    End Sub

#End Region

#Region "validar_Temperaturas"
    ''' <summary>
    ''' Accepted text marks the temperatures as changed and becomes the new fallback in temp_ext.
    ''' Rejected text is replaced by the last accepted value, converted implicitly from Integer. For
    ''' example, with temp_ext = -5 and "abc" typed, the box shows "-5" again.
    ''' </summary>
    Private Sub txt_exterior_temp_exterior_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_exterior_temp_exterior.LostFocus

        If funciones.funciones.validar_temperatura(txt_exterior_temp_exterior.Text) Then
            temp_modificadas = True
            temp_ext = Integer.Parse(txt_exterior_temp_exterior.Text)
        Else
            txt_exterior_temp_exterior.Text = temp_ext
        End If

    End Sub

    Private Sub txt_exterior_temp_grados_dia_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_exterior_temp_grados_dia.LostFocus

        Dim min, max As Integer

        ' max is still 0 here, so sMax starts as "0". limites_grados_dia works on the string form,
        ' and it is converted back to an Integer straight after the call.
        Dim sMax As String = max


        ' The limits and the validation both depend on the form-level zona_grados_dia, so the
        ' accepted range changes with the selected zone.
        funciones.funciones.limites_grados_dia(min, sMax, zona_grados_dia)
        max = CInt(sMax)

        If funciones.funciones.validar_temperatura_grados_dia(txt_exterior_temp_grados_dia.Text, zona_grados_dia) Then
            temp_modificadas = True
        Else
            ' The warning is shown only for a zone's range (an unknown zone gives -1 and 0). With
            ' min 1000 and max 2000 it reads the localized prefix, then 1000, the localized
            ' conjunction, then 2000. Unlike the temperature boxes, rejected text here is left as typed.
            If max > 0 Then

                mostrar_mensaje(mostrar_mensaje("Grados_dia_calefaccion", False, MsgBoxStyle.Information, "") & min.ToString & mostrar_mensaje("conjuncion_Y", False, MsgBoxStyle.Information, "") & max.ToString, MsgBoxStyle.Exclamation)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same accept-or-restore pattern as the outdoor box, with temp_no_calef as the stored
    ''' fallback.
    ''' </summary>
    Private Sub txt_exterior_temp_locales_no_calefactados_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_exterior_temp_locales_no_calefactados.LostFocus

        If funciones.funciones.validar_temperatura(txt_exterior_temp_locales_no_calefactados.Text) Then
            temp_modificadas = True
            temp_no_calef = Integer.Parse(txt_exterior_temp_locales_no_calefactados.Text)
        Else
            txt_exterior_temp_locales_no_calefactados.Text = temp_no_calef
        End If

    End Sub

    ''' <summary>
    ''' Same pattern again, with temp_terreno holding the last accepted ground temperature.
    ''' </summary>
    Private Sub txt_exterior_temp_terreno_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_exterior_temp_terreno.LostFocus

        If funciones.funciones.validar_temperatura(txt_exterior_temp_terreno.Text) Then
            temp_modificadas = True
            temp_terreno = Integer.Parse(txt_exterior_temp_terreno.Text)
        Else
            txt_exterior_temp_terreno.Text = temp_terreno
        End If

    End Sub

    ''' <summary>
    ''' Same pattern for the indoor heated-room temperature, with temp_int as the fallback.
    ''' </summary>
    Private Sub txt_interior_local_calefactado_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_interior_local_calefactado.LostFocus

        If funciones.funciones.validar_temperatura(txt_interior_local_calefactado.Text) Then
            temp_modificadas = True
            temp_int = Integer.Parse(txt_interior_local_calefactado.Text)

        Else
            txt_interior_local_calefactado.Text = temp_int
        End If

    End Sub

#End Region


#Region " MOSTRAR PANELES "

    ''' <summary>
    ''' Only an index in 0 to PasosTotales-1 changes panel_actual, so paneles must have at least
    ''' PasosTotales entries. An out-of-range index leaves the current panel shown, but the progress
    ''' bar and navigation buttons are still refreshed.
    ''' </summary>
    Public Sub mostrar_panel(ByVal index As Integer)

        If index < progressCaracteristicas.PasosTotales And index >= 0 Then
            panel_actual = index
            Dim i As Integer
            For i = 0 To paneles.Length - 1
                paneles(i).Visible = False
            Next

            ' esconde los paneles 

            paneles(panel_actual).Visible = True
            ' Hiding all panels first and then raising the chosen one puts it above any sibling
            ' panels in the same area.
            paneles(panel_actual).BringToFront()


        End If

        ' The progress position is 1-based. For example, index 3 shows paneles(3) and sets
        ' PosicionActual to 4.
        progressCaracteristicas.PosicionActual = panel_actual + 1
        comprobar_lb_siguiente_y_anterior()

    End Sub

    Private Sub lb_axudaGradosDia_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ctrl_interrogacion_01.MouseLeave
        form_axuda_GradosAnuais.Visible = False
    End Sub

#End Region

#Region "Comprobar_Ver_Texto"

    ''' <summary>
    ''' Guided mode hides the free-text panel and calls Poner_Panel for each panel with the one
    ''' before it, from Panel1 up to Panel13. The text-mode handler removes them in the reverse
    ''' order.
    ''' </summary>
    Private Sub Radio_01_asistencia_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_01_asistencia.CheckedChanged


        If Radio_01_asistencia.Checked Then
            TPanel.ocultar_des()
            TPanel.Visible = False


            Poner_Panel(Panel1, Panel0)
            Poner_Panel(Panel2, Panel1)
            Poner_Panel(Panel3, Panel2)
            Poner_Panel(Panel4, Panel3)
            Poner_Panel(Panel5, Panel4)
            Poner_Panel(Panel6, Panel5)
            Poner_Panel(Panel7, Panel6)
            Poner_Panel(Panel8, Panel7)
            Poner_Panel(Panel9, Panel8)
            Poner_Panel(Panel10, Panel9)
            Poner_Panel(Panel11, Panel10)
            Poner_Panel(Panel12, Panel11)
            Poner_Panel(Panel13, Panel12)

            progressCaracteristicas.Visible = True

            modificado = True

        End If
    End Sub

    ''' <summary>
    ''' Unlike the guided-mode handler, this one sets modificado whether the radio became checked or
    ''' unchecked. A switch in either direction therefore marks the form as changed here.
    ''' </summary>
    Private Sub Radio_01_texto_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_01_texto.CheckedChanged


        If Radio_01_texto.Checked Then

            Quitar_Panel(Panel13)
            Quitar_Panel(Panel12)
            Quitar_Panel(Panel11)
            Quitar_Panel(Panel10)
            Quitar_Panel(Panel9)
            Quitar_Panel(Panel8)
            Quitar_Panel(Panel7)
            Quitar_Panel(Panel6)
            Quitar_Panel(Panel5)
            Quitar_Panel(Panel4)
            Quitar_Panel(Panel3)
            Quitar_Panel(Panel2)
            Quitar_Panel(Panel1)

            progressCaracteristicas.Visible = False
            TPanel.mostrar_des()
            TPanel.Visible = True

        End If
        modificado = True

    End Sub

    ''' <summary>
    ''' Any edit to the free-text control marks the form as changed, so the Closing handler will
    ''' save.
    ''' </summary>
    Private Sub TextControl_011_TextoModificado(ByVal sender As controles.TextControl_01) Handles TextControl_011.TextoModificado

        modificado = True

    End Sub

#End Region

#Region "Crea_validacion"

    ''' <summary>
    ''' Fills indices 0 to 56 with 57 validation table names, so tablas_val_creadas must have room
    ''' for index 56. The loop then passes every slot of the array to crea_taboa.
    ''' </summary>
    Private Sub crea_taboas_val()
        tablas_val_creadas(0) = "CTE_Ins_Cal_Bom_Byp_Val"
        tablas_val_creadas(1) = "CTE_Ins_Cal_Bom_Ci1_Val"
        tablas_val_creadas(2) = "CTE_Ins_Cal_Bom_Ci2_Val"
        tablas_val_creadas(3) = "CTE_Ins_Cal_Bom_Otr_Val"
        tablas_val_creadas(4) = "CTE_Ins_Cal_Bom_Val"
        tablas_val_creadas(5) = "CTE_Ins_Cal_Chi_Cal_Otr_Val"
        tablas_val_creadas(6) = "CTE_Ins_Cal_Chi_Cal_Val"
        tablas_val_creadas(7) = "CTE_Ins_Cal_Chi_Est_Otr_Val"
        tablas_val_creadas(8) = "CTE_Ins_Cal_Chi_Est_Val"
        tablas_val_creadas(9) = "CTE_Ins_Cal_Chi_Otr_Val"
        tablas_val_creadas(10) = "CTE_Ins_Cal_Chi_Val"
        tablas_val_creadas(11) = "CTE_Ins_Cal_Com_Gas_Ot1_Val"
        tablas_val_creadas(12) = "CTE_Ins_Cal_Com_Gas_Ot2_Val"
        tablas_val_creadas(13) = "CTE_Ins_Cal_Com_Gas_Val"
        tablas_val_creadas(14) = "CTE_Ins_Cal_Com_Val"
        tablas_val_creadas(15) = "CTE_Ins_Cal_Con_Ext_Val"
        tablas_val_creadas(16) = "CTE_Ins_Cal_Con_Int_Val"
        tablas_val_creadas(17) = "CTE_Ins_Cal_Des_Viv_Val"
        tablas_val_creadas(18) = "CTE_Ins_Cal_Gen_Cal_Int_Loc_Otr_Val"
        tablas_val_creadas(19) = "CTE_Ins_Cal_Gen_Cal_Int_Loc_Val"
        tablas_val_creadas(20) = "CTE_Ins_Cal_Gen_Cal_Int_Otr_Val"
        tablas_val_creadas(21) = "CTE_Ins_Cal_Gen_Cal_Int_Val"
        tablas_val_creadas(22) = "CTE_Ins_Cal_Gen_Cal_Mic_Loc_Otr_Val"
        tablas_val_creadas(23) = "CTE_Ins_Cal_Gen_Cal_Mic_Loc_Val"
        tablas_val_creadas(24) = "CTE_Ins_Cal_Gen_Cal_Mic_Otr_Val"
        tablas_val_creadas(25) = "CTE_Ins_Cal_Gen_Cal_Mic_Val"
        tablas_val_creadas(26) = "CTE_Ins_Cal_Gen_Cal_Mix_Otr_Val"
        tablas_val_creadas(27) = "CTE_Ins_Cal_Gen_Cal_Mix_Otv_Val"
        tablas_val_creadas(28) = "CTE_Ins_Cal_Gen_Cal_Mix_Val"
        tablas_val_creadas(29) = "CTE_Ins_Cal_Gen_Cal_Otr_Val"
        tablas_val_creadas(30) = "CTE_Ins_Cal_Gen_Cal_Val"
        tablas_val_creadas(31) = "CTE_Ins_Cal_Jus_Otr_Val"
        tablas_val_creadas(32) = "CTE_Ins_Cal_Jus_Sue_Val"
        tablas_val_creadas(33) = "CTE_Ins_Cal_Jus_Val"
        tablas_val_creadas(34) = "CTE_Ins_Cal_Nor_Otr_Val"
        tablas_val_creadas(35) = "CTE_Ins_Cal_Nor_Val"
        tablas_val_creadas(36) = "CTE_Ins_Cal_Pot_Cal_Acu_Val"
        tablas_val_creadas(37) = "CTE_Ins_Cal_Pot_Cal_Mic_Val"
        tablas_val_creadas(38) = "CTE_Ins_Cal_Pot_Cal_Mix_Que_Val"
        tablas_val_creadas(39) = "CTE_Ins_Cal_Pot_Cal_Mix_Val"
        tablas_val_creadas(40) = "CTE_Ins_Cal_Pot_Cal_Val"
        tablas_val_creadas(41) = "CTE_Ins_Cal_Red_Tub_Otr_Val"
        tablas_val_creadas(42) = "CTE_Ins_Cal_Red_Tub_Val"
        tablas_val_creadas(43) = "CTE_Ins_Cal_Sis_Cal_Emi_Ins_Val"
        tablas_val_creadas(44) = "CTE_Ins_Cal_Sis_Cal_Emi_Reg_Val"
        tablas_val_creadas(45) = "CTE_Ins_Cal_Sis_Cal_Emi_Tub_Val"
        tablas_val_creadas(46) = "CTE_Ins_Cal_Sis_Cal_Emi_Val"
        tablas_val_creadas(47) = "CTE_Ins_Cal_Sis_Cal_Otr_Val"
        tablas_val_creadas(48) = "CTE_Ins_Cal_Sis_Cal_Sue_Otr_Val"
        tablas_val_creadas(49) = "CTE_Ins_Cal_Sis_Cal_Sue_Val"
        tablas_val_creadas(50) = "CTE_Ins_Cal_Sis_Cal_Val"
        tablas_val_creadas(51) = "CTE_Ins_Cal_Sup_Val"
        tablas_val_creadas(52) = "CTE_Ins_Cal_Tip_Edi_Otr_Val"
        tablas_val_creadas(53) = "CTE_Ins_Cal_Tip_Edi_Val"
        tablas_val_creadas(54) = "CTE_Ins_Cal_Vas_Exp_Cer_Val"
        tablas_val_creadas(55) = "CTE_Ins_Cal_Vas_Exp_Otr_Val"
        tablas_val_creadas(56) = "CTE_Ins_Cal_Vas_Exp_Val"

        Dim i As Integer
        For i = 0 To tablas_val_creadas.Length - 1
            crea_taboa(tablas_val_creadas(i))
        Next

    End Sub

    ''' <summary>
    ''' Every validation table gets the same column list: a COUNTER key, the project id, the related
    ''' item id and a nullable text value of up to 255 characters. The list is passed with the name
    ''' and the project connection to compruebaExisteTabla.
    ''' </summary>
    Private Sub crea_taboa(ByVal nome_taboa As String)
        Dim sDatos As String = "( ID counter , Id_Proyecto int , Id_Relacionado int , valor text(255)NULL)"
        funciones.funciones.compruebaExisteTabla(nome_taboa, oConn_P, sDatos)
    End Sub

#End Region


    ''' <summary>
    ''' Nothing is written on close unless a handler set modificado. Form data is saved before the
    ''' wizard state.
    ''' </summary>
    Private Sub frm_instal_calefaccion_CTE_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        If modificado Then
            graba_datos()
            grabar_estado()
        End If
    End Sub

    ''' <summary>
    ''' The RTF is generated first so the viewer opens the new file. Any earlier viewer is closed,
    ''' so only one stays open. The path joins ruta_proyecto directly to the directory name, so one
    ''' of them must supply the separator between them. The viewer becomes an MDI child of this
    ''' form's parent, placed at this form's position.
    ''' </summary>
    Private Sub WinButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WinButton2.Click
        generar_rtf()
        If Not frm_visualizadorRTF Is Nothing Then
            frm_visualizadorRTF.Close()
        End If
        frm_visualizadorRTF = New VisualizadorRTF.visualizadorRTF
        frm_visualizadorRTF.fichero = ruta_proyecto & Global.funciones.funciones.get_directorio_rtf(Me.Id_Form, Me.idiomaToInt, Me.oConn_Cat, "documentos") & System.IO.Path.DirectorySeparatorChar & Global.funciones.funciones.get_fichero_rtf(Me.Id_Form, Me.idiomaToInt, Me.oConn_Cat, "documentos") & "_gen.rtf"
        frm_visualizadorRTF.MdiParent = Me.ParentForm
        frm_visualizadorRTF.Left = Me.Left
        frm_visualizadorRTF.Top = Me.Top
        frm_visualizadorRTF.Show()
    End Sub

    ''' <summary>
    ''' The help popup is placed at the icon's top-left screen position, 28 pixels lower, so it
    ''' appears just below the icon.
    ''' </summary>
    Private Sub lb_axudaGradosDia_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ctrl_interrogacion_01.MouseEnter
        form_axuda_GradosAnuais.Left = Ctrl_interrogacion_01.PointToScreen(New Point(0, 0)).X
        form_axuda_GradosAnuais.Top = Ctrl_interrogacion_01.PointToScreen(New Point(0, 0)).Y + 28
        form_axuda_GradosAnuais.Visible = True
    End Sub

    ''' <summary>
    ''' Shares form_axuda with the interior icon, so only the position differs between the two
    ''' handlers.
    ''' </summary>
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
    ''' The map dialog is modal. Only an OK result reloads the temperatures from the database and
    ''' marks the form as changed, so cancelling leaves everything as it was.
    ''' </summary>
    Private Sub Control_ir_a_01_Evento_click_co_rato() Handles Control_ir_a_01.Evento_click_co_rato
        Dim mapa As New Mapas.form_mapa(oConn_Cat, oConn_P, oConn_G, True)
        mapa.add_dir_idiomas(dir_idiomas)
        mapa.cargar_idioma(idioma())
        If mapa.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            cargar_temperaturas_de_la_bd()
            modificado = True
        End If
    End Sub

    ''' <summary>
    ''' Each click creates a new modeless form, a child of this form's MdiParent, and replaces the
    ''' reference in prog_necesidades. When that form closes, valores_prog_nec runs so this form can
    ''' pick up its values.
    ''' </summary>
    Private Sub Control_ir_a_02_Evento_click_co_rato() Handles Control_ir_a_02.Evento_click_co_rato
        prog_necesidades = New Proyecto_Basico.Form_Proyecto_Basico_programa_necesidades(oConn_G, oConn_P, oConn_Cat)
        prog_necesidades.id_proyecto = id_proyecto
        prog_necesidades.ruta_proyecto = ruta_proyecto
        prog_necesidades.add_dir_idiomas(dir_idiomas)
        prog_necesidades.cargar_idioma(idioma())
        prog_necesidades.MdiParent = Me.MdiParent
        AddHandler prog_necesidades.Closed, AddressOf valores_prog_nec
        prog_necesidades.Show()
    End Sub
End Class
