' Form logic for a structural-system page that checks the foundation aggregate size, shows or
' hides the secondary-structure panel, and switches between assisted panels and free text. It also
' marks the form as modified whenever a wired control changes. The aggregate size is checked
' twice: TextChanged moves warning labels as the user types, and LostFocus shows a message. The
' mode handlers and the secondary-structure handler share paneis_aux and paneles, which are walked
' in parallel by index. asigna_eventos walks a control tree so that edits anywhere set modificado.
Imports controles

Partial Class Form_Proy_Ejecucion_sistema_estructural
    Inherits formulario_resx.form_resx

    'se usan para ocultar los paneles al cambiar de estado la página

    Public Delegate Sub evento_estadoEventHandler(ByVal menu As String)

    'tipos de datos creados para poder manipular con facilidad los datos que se almacenan en el proyecto
    Public Structure datos_planta
        ''' <summary>
        ''' The four load inputs are held as Textbox_num controls, while the geometry below is kept
        ''' as strings, including iId_forjado.
        ''' </summary>
        Public TB_peso_propio As Textbox_num
        Public TB_concarga As Textbox_num
        Public TB_sobrecarga_uso As Textbox_num
        Public TB_tabiqueria As Textbox_num

        Public sNom_forjado As String
        Public iId_forjado As String
        Public sBloque_alig As String
        Public sAncho_vigueta As String
        Public sIntereje_vigueta As String
        Public sEspesor_CC As String
        Public sEspesor_tablero As String
        Public sBloque_alig_ret As String
        Public iIndex_forxado As Integer
    End Structure
    ''usadas para almacenar temporalemente los forjados
    Public Structure forjados
        ''' <summary>
        ''' Geometry and names stay as strings here, and the three loads are Double.
        ''' </summary>
        Public ancho, intereje, espesor, nombre, aligerante As String
        Public tipo As Integer
        Public dPeso_propio, dCargas_muertas, dSobrecarga As Double
    End Structure
    Private Sub tb_tam_arido_cim1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_tam_arido_cim1.TextChanged
        If tb_tam_arido_cim1.Text <> "" Then
            Dim num As Double
            Try
                ' The dot is replaced by a comma before the implicit conversion to Double; if the
                ' conversion throws, num becomes -1.
                num = Replace(tb_tam_arido_cim1.Text, ".", ",")
            Catch ex As Exception
                num = -1
            End Try
            ' Values that are not above zero, including -1 from a failed conversion, change
            ' neither label, so each label keeps its last visibility.
            If num > 0 Then
                ' Example: "3.5" becomes 3,5 and shows only the first warning; "50" shows only the
                ' second; "20" hides both.
                If num < 4 Then
                    lb_avisoArido1_cim.Visible = True


                    lb_avisoArido2_cim.Visible = False
                    ' The warning is placed 16 px to the right of the textbox and level with its
                    ' top.
                    lb_avisoArido1_cim.Location = New Point(tb_tam_arido_cim1.Left + tb_tam_arido_cim1.Width + 16, tb_tam_arido_cim1.Top)

                Else
                    lb_avisoArido1_cim.Visible = False
                    If num > 40 Then
                        lb_avisoArido2_cim.Visible = True
                        lb_avisoArido2_cim.Location = New Point(tb_tam_arido_cim1.Left + tb_tam_arido_cim1.Width + 16, tb_tam_arido_cim1.Top)
                    Else
                        lb_avisoArido2_cim.Visible = False
                    End If
                End If
            End If
        Else
            lb_avisoArido1_cim.Visible = False
            lb_avisoArido2_cim.Visible = False
        End If
    End Sub
    Private Sub ck_estructura_secundaria_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ck_estructura_secundaria.CheckedChanged
        If ck_estructura_secundaria.Checked Then
            ' Panel_estruct_resist_comp_tip is collapsed and its seven options are cleared, so no
            ' hidden option stays selected.
            Panel_estruct_resist_comp_tip.mostrar_des()
        Else
            Panel_estruct_resist_comp_tip.ocultar_des()
            estructura_resistente_comp1.Checked = False
            estructura_resistente_comp2.Checked = False
            estructura_resistente_comp3.Checked = False
            estructura_resistente_comp4.Checked = False
            estructura_resistente_comp5.Checked = False
            estructura_resistente_comp6.Checked = False
            estructura_resistente_comp7.Checked = False
            'quita el panel 
            If paneles.Length <> 1 Then
                ' ReDim Preserve keeps the entries up to the new upper bound and drops any above
                ' it. paneis_aux ends with 10 entries, paneles with 11, and the step total of 11
                ' matches the new length of paneles.
                ReDim Preserve paneis_aux(9)
                ReDim Preserve paneles(10)
                progressCaracteristicas.PasosTotales = 11
            Else
                ReDim Preserve paneis_aux(9)

            End If
        End If
    End Sub
    Private Sub tb_tam_arido_cim1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_tam_arido_cim1.LostFocus
        If tb_tam_arido_cim1.Text <> "" Then
            Dim num As Double
            Try
                num = Replace(tb_tam_arido_cim1.Text, ".", ",")
            Catch ex As Exception
                num = -1
            End Try
            ' This check has no lower bound, so unparseable text (-1), zero and negative values
            ' all show message 125.
            If num < 4 Then
                mostrar_mensaje(125, True, MsgBoxStyle.Exclamation, "")
            End If
        End If
    End Sub
    Private Sub dibujo_estructuras_forjado_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dibujo_estructuras_forjado.Click
        dibujo_estructuras_forjado.MostraPanelCar(-1, 0)
    End Sub

    Private Sub Radio_01_asistencia_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_01_asistencia.CheckedChanged
        If Radio_01_asistencia.Checked Then
            TPanel.ocultar_des()
            TPanel.Visible = False
            Dim i As Integer
            ' Each paneis_aux(i) is paired with paneles(i), so paneles must hold at least as many
            ' entries as paneis_aux.
            For i = 0 To paneis_aux.Length - 1
                Poner_Panel(paneis_aux(i), paneles(i))
            Next

            progressCaracteristicas.Visible = True
            Me.modificado = True
        End If
    End Sub

    Private Sub Radio_01_texto_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_01_texto.CheckedChanged
        If Radio_01_texto.Checked = True Then
            Dim i As Integer
            For i = 0 To paneis_aux.Length - 1
                Quitar_Panel(paneis_aux(i))
            Next
            progressCaracteristicas.Visible = False
            TPanel.mostrar_des()
            TPanel.Visible = True
        End If
        ' This assignment sits outside the If, so the flag is set both when the text option is
        ' checked and when it is unchecked.
        Me.modificado = True
    End Sub

#Region "asignar eventos de modificación"
    ''' <summary>
    ''' Handlers are chosen by matching the lowercased full runtime type name exactly, so a control
    ''' of any unlisted type is skipped. Container types recurse into their children. Each call adds
    ''' handlers again, so calling it twice on the same controls makes every change fire
    ''' evento_modificado twice.
    ''' </summary>
    Private Sub asigna_eventos(ByVal coleccion_controles As Control.ControlCollection)
        For Each c As Control In coleccion_controles
            Select Case LCase(c.GetType.ToString)
                ''se lista cada uno de los tipos que contiene algún elemento del document que me interesa 
                Case "system.windows.forms.checkbox"
                    Dim ck As CheckBox = c
                    AddHandler ck.CheckedChanged, AddressOf evento_modificado
                Case "controles.control_radio_flat"
                    Dim rd As control_radio_flat = c
                    AddHandler rd.CheckedChanged, AddressOf evento_modificado
                Case "system.windows.forms.textbox"
                    Dim txt As TextBox = c
                    AddHandler txt.TextChanged, AddressOf evento_modificado
                Case "controles.textbox_num"
                    Dim txt As Textbox_num = c
                    AddHandler txt.TextChanged, AddressOf evento_modificado
                Case "system.windows.forms.panel", "system.windows.forms.panel"
                    'se supone que con el que no estoy evaluando los transparent en datos que no son comunes no provoca problemas
                    asigna_eventos(c.Controls)
                Case "controles.control_combo_flat"
                    Dim cb As control_combo_flat = c
                    ' Combos are routed to ComboBox_SelectedIndexChanged instead of
                    ' evento_modificado.
                    AddHandler cb.SelectedIndexChanged, AddressOf ComboBox_SelectedIndexChanged
                Case "system.windows.forms.groupbox", "controles.panelredondeado", "documentos_tortafen.checks", "controles.groupb", "controles.transpanel"
                    ''IMPORTANTE UDAR CONTROLES.TRANSPARENT EN VEZ DE TRANSPANEL
                    asigna_eventos(c.Controls)
                Case "system.windows.forms.radiobutton"
                    Dim rd As RadioButton = c
                    AddHandler rd.CheckedChanged, AddressOf evento_modificado
                Case "system.windows.forms.checkedlistbox"
                    Dim rd As CheckedListBox = c
                    ' CheckedListBox is wired through SelectedValueChanged and ItemCheck, so changes
                    ' are marked when the selection or an item's check state changes.
                    AddHandler rd.SelectedValueChanged, AddressOf evento_modificado
                    AddHandler rd.ItemCheck, AddressOf evento_modificado
                Case "system.windows.forms.datetimepicker"
                    Dim dt As DateTimePicker = c
                    AddHandler dt.ValueChanged, AddressOf evento_modificado

            End Select

        Next

    End Sub
#End Region
    ''' <summary>
    ''' This is the single handler shared by every control wired in asigna_eventos.
    ''' </summary>
    Private Sub evento_modificado(ByVal sender As Object, ByVal e As System.EventArgs)

        Me.modificado = True

    End Sub

#Region "Arriostrado"

    ''' <summary>
    ''' Pairs a TextBox with a nombre and a tabla string.
    ''' </summary>
    Public Structure Text_box_no_gen
        Dim textbox As TextBox
        Dim nombre As String
        Dim tabla As String
    End Structure

#End Region
    ''' <summary>
    ''' TextControl_01 raises its own TextoModificado event, so it is handled here rather than
    ''' through asigna_eventos.
    ''' </summary>
    Private Sub TextControl_011_TextoModificado(ByVal sender As controles.TextControl_01) Handles TextControl_011.TextoModificado
        Me.modificado = True
    End Sub


End Class
