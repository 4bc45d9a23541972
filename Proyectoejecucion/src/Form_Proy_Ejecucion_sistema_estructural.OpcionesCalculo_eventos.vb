' Handles the calculation-options events of the structural system form: it keeps the wizard's
' panel arrays and progress step count in line with the chosen structures, and it updates labels
' and warnings as the user edits. Choosing a main structure maps the radio's Tag through
' tipo_estructura to one of four material panels (concrete, masonry, steel, timber) and stores it
' in paneles/paneis_aux. It then re-evaluates any complementary structure, which adds one more
' step only when its type differs from the main one. iEstructuraresistente is shared state: the
' main handler sets it before the complementary logic compares against it. The schema helpers
' probe a table or column with a SELECT on oConn_P and treat any returned error message as absence
' before issuing DDL.
Imports Acceso_datos
Imports controles

Partial Public Class Form_Proy_Ejecucion_sistema_estructural
    Inherits formulario_resx.form_resx



    ''' <summary>
    ''' Picks the environment class for exterior beams from three nested indices, where indice1 is
    ''' the direction (0 = y, 1 = x). For example, indice1 = 0, indice2 = 1, indice3 = 1 gives "II
    ''' b", while indice1 = 0, indice2 = 0 gives "III a". Any index combination not listed leaves
    ''' the label text unchanged.
    ''' </summary>
    Private Sub ambiente_vigas_exteriores(ByVal indice1 As Integer, ByVal indice2 As Integer, ByVal indice3 As Integer)
        Select Case indice1
            Case 0 'direccion y
                Select Case indice2
                    Case 0 ' las vigas estan dentro-> enterradas
                        lb_ambiente_vigas_exterior.Text = "III a"
                    Case 1
                        Select Case indice3
                            Case 0
                                lb_ambiente_vigas_exterior.Text = "II a"
                            Case 1
                                lb_ambiente_vigas_exterior.Text = "II b"
                        End Select
                End Select
            Case 1 'direccion x
                Select Case indice2
                    Case 0
                        lb_ambiente_vigas_exterior.Text = "II a"
                    Case 1
                        Select Case indice3
                            Case 0
                                lb_ambiente_vigas_exterior.Text = "II a"
                            Case 1
                                lb_ambiente_vigas_exterior.Text = "II b"
                        End Select
                End Select
        End Select
    End Sub

    ''' <summary>
    ''' Exterior (index 0) sets "II b" and interior (index 1) sets "III a"; any other index, such as
    ''' -1 with no selection, keeps the previous text.
    ''' </summary>
    Private Sub combo_posicion_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles combo_posicion.SelectedIndexChanged
        Select Case combo_posicion.SelectedIndex
            Case 0 'exterior
                lb_ambiente_forjado_ext.Text = "II b"
            Case 1 'interior
                lb_ambiente_forjado_ext.Text = "III a"
        End Select

    End Sub

    ''' <summary>
    ''' Has no Handles clause, so it runs only for controls attached with AddHandler; it just raises
    ''' the modificado flag so the form knows it has unsaved edits.
    ''' </summary>
    Private Sub TextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        modificado = True
    End Sub

    ''' <summary>
    ''' Ensures a column exists. It selects the column, and a non-empty message from
    ''' ejecuta_consulta is read as "column missing", which triggers an ADD COLUMN with formato as
    ''' the type text. Table and column names are concatenated into the SQL unquoted, so they must
    ''' be valid identifiers.
    ''' </summary>
    Private Sub comprueba_campo_tabla(ByVal tabla As String, ByVal campo As String, ByVal formato As String)
        Dim result As System.Data.DataSet
        Dim message As String
        Dim consulta As String = ""
        acceso_bd.conexion = oConn_P
        consulta = "select " & campo & " from " & tabla
        result = acceso_bd.ejecuta_consulta(consulta, message)
        ' Any query error, not only a missing column, leads to the ADD COLUMN attempt; the result
        ' message of that update is not inspected.
        If message <> "" Then
            consulta = "ALTER TABLE " & tabla & " ADD COLUMN " & campo & " " & formato
            message = acceso_bd.ejecuta_actualizacion(consulta)
        End If
    End Sub

    ''' <summary>
    ''' Like comprueba_campo_tabla, but when the probe succeeds it issues ALTER COLUMN, so every
    ''' call re-applies formato to an existing column.
    ''' </summary>
    Private Sub modifica_campo_tabla(ByVal tabla As String, ByVal campo As String, ByVal formato As String)
        Dim result As System.Data.DataSet
        Dim message As String
        Dim consulta As String = ""

        acceso_bd.conexion = oConn_P
        consulta = "select " & campo & " from " & tabla
        result = acceso_bd.ejecuta_consulta(consulta, message)
        If message <> "" Then
            consulta = "ALTER TABLE " & tabla & " ADD COLUMN " & campo & " " & formato
            message = acceso_bd.ejecuta_actualizacion(consulta)
        Else
            consulta = "ALTER TABLE " & tabla & " ALTER COLUMN " & campo & " " & formato
            message = acceso_bd.ejecuta_actualizacion(consulta)
        End If
    End Sub

    ''' <summary>
    ''' Returns True only when the table was missing and the CREATE TABLE reported no error. A table
    ''' that already exists yields False. formato is appended straight after the name, so it must
    ''' carry the column list itself; for example, tabla "T" with formato "(Id INTEGER)" gives
    ''' "CREATE TABLE T(Id INTEGER)".
    ''' </summary>
    Private Function compruebaExisteTabla(ByVal tabla As String, Optional ByVal formato As String = "") As Boolean
        Dim result As System.Data.DataSet
        Dim message As String
        Dim consulta As String = ""
        Dim existetabla As Boolean = False
        acceso_bd.conexion = oConn_P

        consulta = "select * from " & tabla
        result = acceso_bd.ejecuta_consulta(consulta, message)
        If message <> "" Then
            ' Cleared so the success test below reflects only the CREATE TABLE result.
            message = ""
            consulta = "CREATE TABLE " & tabla & formato
            message = acceso_bd.ejecuta_actualizacion(consulta)
            If message = "" Then
                existetabla = True
            End If

        End If

        Return existetabla
    End Function

    ''' <summary>
    ''' Shared handler for the seven main-structure radios. It first sizes the arrays so slot 10 of
    ''' paneles and slot 9 of paneis_aux exist. When paneles has a single entry, only paneis_aux is
    ''' grown and the step count is untouched. The Length guards mean arrays already extended to 12
    ''' and 11 entries by a complementary structure are not shrunk here, so their last slot keeps
    ''' its panel.
    ''' </summary>
    Private Sub radioEstructura_1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles radioEstructura_1.CheckedChanged, radioEstructura_2.CheckedChanged, radioEstructura_3.CheckedChanged, radioEstructura_4.CheckedChanged, radioEstructura_5.CheckedChanged, radioEstructura_6.CheckedChanged, radioEstructura_7.CheckedChanged
        If paneles.Length = 1 Then
            If paneis_aux.Length <= 9 Then ReDim Preserve paneis_aux(9)
        Else
            If paneles.Length <= 10 Then
                ReDim Preserve paneles(10)
                ReDim Preserve paneis_aux(9)
                progressCaracteristicas.PasosTotales = 11
            End If
        End If
        Dim indice_panel As Integer
        Dim Panel_estructuraresistente As System.Windows.Forms.Panel
        ' CheckedChanged also fires on the radio being cleared; only the newly checked one does
        ' the work, read late-bound through sender.
        If sender.checked Then
            Panel_estruct_resist_comp.Visible = True
            ' The Tag is a 1-based index into tipo_estructura, so Tag 3 reads tipo_estructura(2);
            ' a Tag of 0 only shows the complementary panel.
            indice_panel = sender.tag
            If indice_panel > 0 Then
                Select Case tipo_estructura(indice_panel - 1)
                    Case 1 'hormigon
                        Panel_estructuraresistente = Panel_formigon
                    Case 2 'fabrica
                        Panel_estructuraresistente = Panel_fabrica
                    Case 3 'acero
                        Panel_estructuraresistente = Panel_acero
                    Case 4 'madera
                        Panel_estructuraresistente = Panel_madera
                End Select
                ' Slot 10 of paneles and slot 9 of paneis_aux hold the main-structure step; in
                ' single-entry mode only paneis_aux carries it.
                If paneles.Length = 1 Then
                    paneis_aux(9) = Panel_estructuraresistente
                Else
                    paneles(10) = Panel_estructuraresistente
                    paneis_aux(9) = Panel_estructuraresistente
                End If

                ' Recorded before the calls below because PonerSubPanelEstructuraComp compares the
                ' complementary type against it.
                iEstructuraresistente = tipo_estructura(indice_panel - 1)

                OpcionesCalculoPpal(tipo_estructura(indice_panel - 1))
                ' Re-applies the complementary choice, since whether it adds a twelfth step
                ' depends on the main type just chosen.
                CompruebaEstructComp()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Only acts when the secondary-structure checkbox is ticked. It passes the Tag of each checked
    ''' radio in Panel_estruct_resist_comp_tip to PonerSubPanelEstructuraComp, and the loop
    ''' variable's type casts every child control to control_radio_flat.
    ''' </summary>
    Private Sub CompruebaEstructComp()
        If ck_estructura_secundaria.Checked Then
            For Each ecr As controles.control_radio_flat In Panel_estruct_resist_comp_tip.Controls
                If ecr.Checked Then
                    Dim tag As Integer = ecr.Tag
                    PonerSubPanelEstructuraComp(tag)
                End If
            Next
        End If
    End Sub

    Private Sub OpcionesCalculoPpal(ByVal tipo_estructura As Integer)
        Select Case tipo_estructura
            Case 1 'hormigon

                Panel_calculo_ppal = Panel_calculo_hormigon
                lb_calculo_ppal = lb_calculo_hormigon
                lb_titulo_est_ppal = lb_titulo_hormigon
                lb_titulo_est_ppal.Text = mostrar_mensaje("Estructura_ppal", False, MsgBoxStyle.Information, "") & mostrar_mensaje("Hormigon", False, MsgBoxStyle.Information, "")
            Case 2 'fabrica
                Panel_calculo_ppal = Panel_calculo_fabrica
                lb_calculo_ppal = lb_calculo_fabrica
                lb_titulo_est_ppal = lb_titulo_fabrica
                lb_titulo_est_ppal.Text = mostrar_mensaje("Estructura_ppal", False, MsgBoxStyle.Information, "") & mostrar_mensaje("Fabrica", False, MsgBoxStyle.Information, "")
            Case 3 'acero
                Panel_calculo_ppal = Panel_calculo_acero
                lb_calculo_ppal = lb_calculo_acero
                lb_titulo_est_ppal = lb_titulo_acero
                lb_titulo_est_ppal.Text = mostrar_mensaje("Estructura_ppal", False, MsgBoxStyle.Information, "") & mostrar_mensaje("Acero", False, MsgBoxStyle.Information, "")
            Case 4 'madera
                Panel_calculo_ppal = Panel_calculo_madera
                lb_calculo_ppal = lb_calculo_madera
                lb_titulo_est_ppal = lb_titulo_madera
                lb_titulo_est_ppal.Text = mostrar_mensaje("Estructura_ppal", False, MsgBoxStyle.Information, "") & mostrar_mensaje("Madera", False, MsgBoxStyle.Information, "")
        End Select
        lb_calculo_ppal.Text = mostrar_mensaje("Tipo_calculo_estructura_ppal", False, MsgBoxStyle.Information, "")
    End Sub

    ''' <summary>
    ''' Scans only the direct children of panel and returns the first whose Name and Tag both match,
    ''' or Nothing. And is not short-circuiting, so both comparisons are evaluated for every
    ''' control, and Tag is compared late-bound with the string.
    ''' </summary>
    Private Function devuelve_radio(ByVal panel As System.Windows.Forms.Panel, ByVal nombre As String, ByVal tag As String) As Object
        Dim rbt_aux As System.Windows.Forms.Control
        For Each rbt_aux In panel.Controls
            If rbt_aux.Name = nombre And rbt_aux.Tag = tag Then
                Return rbt_aux
            End If
        Next

        Return Nothing
    End Function

    ''' <summary>
    ''' Shared handler for the seven complementary-structure radios; as with the main radios, only
    ''' the newly checked one acts, and its Tag is the 1-based type index.
    ''' </summary>
    Private Sub radio_comp_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles estructura_resistente_comp1.CheckedChanged, estructura_resistente_comp2.CheckedChanged, estructura_resistente_comp3.CheckedChanged, estructura_resistente_comp4.CheckedChanged, estructura_resistente_comp5.CheckedChanged, estructura_resistente_comp6.CheckedChanged, estructura_resistente_comp7.CheckedChanged

        If sender.checked Then
            Dim indice_panel As Integer
            indice_panel = sender.tag
            PonerSubPanelEstructuraComp(indice_panel)
        End If

    End Sub

    ''' <summary>
    ''' Sets the complementary structure step. When its type equals the main type, the arrays are
    ''' cut back to the main-only size (paneles 11, paneis_aux 10, 11 steps), and ReDim Preserve
    ''' drops any extra slot. Otherwise they grow by one and the material panel goes in the last
    ''' slot. For example, main steel with complementary concrete puts Panel_formigon in paneles(11)
    ''' and sets 12 steps.
    ''' </summary>
    Private Sub PonerSubPanelEstructuraComp(ByVal indice As Integer)
        Dim Panel_estructuraresistente As System.Windows.Forms.Panel
        If indice > 0 Then
            iEstructuraresistente_complementaria = tipo_estructura(indice - 1)
            If iEstructuraresistente_complementaria = iEstructuraresistente Then
                ' In single-entry mode paneles is left alone and only paneis_aux is resized.
                If paneles.Length = 1 Then
                    ReDim Preserve paneis_aux(9)
                Else
                    ReDim Preserve paneles(10)
                    ReDim Preserve paneis_aux(9)
                    progressCaracteristicas.PasosTotales = 11
                End If

            Else
                If paneles.Length = 1 Then
                    ReDim Preserve paneis_aux(10)
                Else
                    ReDim Preserve paneles(11)
                    ReDim Preserve paneis_aux(10)
                    progressCaracteristicas.PasosTotales = 12
                End If

                ' Every case writes to Length - 1, which after the resize above is index 11 of
                ' paneles and index 10 of paneis_aux.
                Select Case tipo_estructura(indice - 1)
                    Case 1 'hormigon
                        Panel_estructuraresistente = Panel_formigon
                        If paneles.Length = 1 Then
                            paneis_aux(paneis_aux.Length - 1) = Panel_estructuraresistente
                        Else
                            paneis_aux(paneis_aux.Length - 1) = Panel_estructuraresistente
                            paneles(paneles.Length - 1) = Panel_estructuraresistente
                        End If

                    Case 2 'fabrica
                        Panel_estructuraresistente = Panel_fabrica
                        If paneles.Length = 1 Then
                            paneis_aux(paneis_aux.Length - 1) = Panel_estructuraresistente
                        Else
                            paneis_aux(paneis_aux.Length - 1) = Panel_estructuraresistente
                            paneles(paneles.Length - 1) = Panel_estructuraresistente
                        End If

                    Case 3 'acero
                        Panel_estructuraresistente = Panel_acero
                        If paneles.Length = 1 Then
                            paneis_aux(paneis_aux.Length - 1) = Panel_estructuraresistente
                        Else
                            paneis_aux(paneis_aux.Length - 1) = Panel_estructuraresistente
                            paneles(paneles.Length - 1) = Panel_estructuraresistente
                        End If

                    Case 4 'madera
                        Panel_estructuraresistente = Panel_madera
                        If paneles.Length = 1 Then
                            paneis_aux(paneis_aux.Length - 1) = Panel_estructuraresistente
                        Else
                            paneis_aux(paneis_aux.Length - 1) = Panel_estructuraresistente
                            paneles(paneles.Length - 1) = Panel_estructuraresistente
                        End If
                End Select
                ' Skipped when the types match, because both structures would then share the same
                ' material's title and calculation labels, and the complementary title would
                ' overwrite the main one.
                OpcionesCalculoComp(iEstructuraresistente_complementaria)
            End If

        End If
    End Sub

    ''' <summary>
    ''' Mirror of OpcionesCalculoPpal for the complementary fields, bound to the same per-material
    ''' controls, so each material's labels show whichever role last claimed them.
    ''' </summary>
    Private Sub OpcionesCalculoComp(ByVal tipo_estructura As Integer)
        Select Case tipo_estructura
            Case 1 'hormigon
                Panel_calculo_comp = Panel_calculo_hormigon
                lb_calculo_comp = lb_calculo_hormigon
                lb_titulo_est_comp = lb_titulo_hormigon
                lb_titulo_est_comp.Text = mostrar_mensaje("Estructura_comp", False, MsgBoxStyle.Information, "") & mostrar_mensaje("Hormigon", False, MsgBoxStyle.Information, "")
            Case 2 'fabrica
                Panel_calculo_comp = Panel_calculo_fabrica
                lb_calculo_comp = lb_calculo_fabrica
                lb_titulo_est_comp = lb_titulo_fabrica
                lb_titulo_est_comp.Text = mostrar_mensaje("Estructura_comp", False, MsgBoxStyle.Information, "") & mostrar_mensaje("Fabrica", False, MsgBoxStyle.Information, "")
            Case 3 'acero
                Panel_calculo_comp = Panel_calculo_acero
                lb_calculo_comp = lb_calculo_acero
                lb_titulo_est_comp = lb_titulo_acero
                lb_titulo_est_comp.Text = mostrar_mensaje("Estructura_comp", False, MsgBoxStyle.Information, "") & mostrar_mensaje("Acero", False, MsgBoxStyle.Information, "")
            Case 4 'madera
                Panel_calculo_comp = Panel_calculo_madera
                lb_calculo_comp = lb_calculo_madera
                lb_titulo_est_comp = lb_titulo_madera
                lb_titulo_est_comp.Text = mostrar_mensaje("Estructura_comp", False, MsgBoxStyle.Information, "") & mostrar_mensaje("Madera", False, MsgBoxStyle.Information, "")
        End Select
        lb_calculo_comp.Text = mostrar_mensaje("Tipo_calculo_estructura_comp", False, MsgBoxStyle.Information, "")
    End Sub



    ''' <summary>
    ''' Has no Handles clause; when attached to a checkbox, the seismic action panel's visibility
    ''' follows its checked state.
    ''' </summary>
    Private Sub ck_CalculoSismico_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)


        If sender.checked Then
            Panel_accion_sismica.Visible = True
        Else
            Panel_accion_sismica.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Hides the description on every timber panel, then shows it on the one whose index is the
    ''' radio's Tag, so the Tag must be a valid index into paneles_madera. Invalidate forces each
    ''' panel to repaint with its new state.
    ''' </summary>
    Private Sub radio_MaderaEsc_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles radio_MaderaEsc.CheckedChanged, radio_MaderaLam.CheckedChanged
        Dim radio As controles.control_radio_flat = CType(sender, controles.control_radio_flat)
        If CType(sender, controles.control_radio_flat).Checked Then

            For i As Integer = 0 To paneles_madera.Length - 1
                paneles_madera(i).ocultar_des()
                paneles_madera(i).Invalidate()
            Next
            paneles_madera(CInt(radio.Tag)).mostrar_des()
            paneles_madera(CInt(radio.Tag)).Invalidate()

        End If
    End Sub

    ''' <summary>
    ''' Looks up the steel class in the catalogue database (oConn_Cat) and shows the Caracteristicas
    ''' column of the first matching row. Embedded double quotes are doubled so the text stays
    ''' inside the quoted literal, e.g. S"1 becomes "S""1". With no match or an error, the label
    ''' keeps its previous text.
    ''' </summary>
    Private Sub cb_tipo_aceiro_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cb_tipo_aceiro.TextChanged
        Dim result As System.Data.DataSet
        Dim consulta As String = ""
        acceso_bd.conexion = oConn_Cat
        If Me.cb_tipo_aceiro.Text <> "" Then
            consulta = "select * from Est_Aceiro_Datos where Clase_aceiro=""" & Replace(Me.cb_tipo_aceiro.Text, """", """""") & """ "
            result = acceso_bd.ejecuta_consulta(consulta, error_txt)
            If error_txt = "" And result.Tables(0).Rows.Count > 0 Then
                Me.lb_Caracteristica_aceiro.Text = CType(result.Tables(0).Rows(0)("Caracteristicas"), String)
            End If
        End If

    End Sub

    Private Sub cb_tipoFabrica_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cb_TipoFabrica.TextChanged
        Dim result As System.Data.DataSet
        Dim consulta As String = ""
        acceso_bd.conexion = oConn_Cat
    End Sub

    ''' <summary>
    ''' Index 0 shows the description of masonry panel 0 and hides the warning. Any other index
    ''' shows the warning, and a positive one shows panel 1. Index 5 additionally reveals the
    ''' free-text box; for example, index 5 shows paneles_fabrica(1), lb_aviso_fab and
    ''' tb_otros_fabrica.
    ''' </summary>
    Private Sub cb_TipoFabrica_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cb_TipoFabrica.SelectedIndexChanged
        Dim indice As Integer = sender.selectedindex
        If indice = 0 Then ' bloque ceramico
            For i As Integer = 0 To paneles_fabrica.Length - 1
                paneles_fabrica(i).ocultar_des()
                paneles_fabrica(i).Invalidate()
            Next
            paneles_fabrica(0).mostrar_des()
            paneles_fabrica(0).Invalidate()
            lb_aviso_fab.Visible = False
        Else
            lb_aviso_fab.Visible = True
            If indice > 0 Then
                For i As Integer = 0 To paneles_fabrica.Length - 1
                    paneles_fabrica(i).ocultar_des()
                    paneles_fabrica(i).Invalidate()
                Next
                paneles_fabrica(1).mostrar_des()
                paneles_fabrica(1).Invalidate()
            End If
        End If

        If indice = 5 Then 'otros
            tb_otros_fabrica.Visible = True
        Else
            tb_otros_fabrica.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Live check of the first aggregate size. A dot is turned into a comma before CDbl, so "12.5"
    ''' is parsed as "12,5". Values below 4 show warning 1, values above 40 show warning 2, and 4 to
    ''' 40 hide both. Each warning is placed 16 px to the right of the text box, top-aligned with
    ''' it.
    ''' </summary>
    Private Sub tb_tam_arido1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_tam_arido1.TextChanged
        If Me.tb_tam_arido1.Text <> "" Then
            Dim numero As Double
            Try
                numero = CDbl(Replace(Me.tb_tam_arido1.Text, ".", ","))
            Catch ex As Exception
                numero = -1
            End Try
            ' Zero, negative and unparsable input (mapped to -1) leave both warnings as they were.
            If numero > 0 Then
                If numero < 4.0 Then
                    lb_aviso_hormigon1.Visible = True
                    lb_aviso_hormigon2.Visible = False
                    lb_aviso_hormigon1.Location = New Point(Me.tb_tam_arido1.Left + tb_tam_arido1.Width + 16, Me.tb_tam_arido1.Top)

                Else
                    lb_aviso_hormigon1.Visible = False
                    If numero > 40.0 Then
                        lb_aviso_hormigon2.Visible = True
                        lb_aviso_hormigon2.Location = New Point(Me.tb_tam_arido1.Left + tb_tam_arido1.Width + 16, Me.tb_tam_arido1.Top)
                    Else
                        lb_aviso_hormigon2.Visible = False
                    End If
                End If
            End If
        Else
            lb_aviso_hormigon1.Visible = False
            lb_aviso_hormigon2.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' On leaving the field, any value below 4, including zero and unparsable text (taken as -1),
    ''' raises message 125 as an exclamation; values above 40 raise nothing here.
    ''' </summary>
    Private Sub tb_tam_arido1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_tam_arido1.LostFocus
        If Me.tb_tam_arido1.Text <> "" Then
            Dim numero As Double
            Try
                numero = CDbl(Replace(Me.tb_tam_arido1.Text, ".", ","))
            Catch ex As Exception
                numero = -1
            End Try
            If numero < 4 Then
                mostrar_mensaje(125, True, MsgBoxStyle.Exclamation, "")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same thresholds and placement as tb_tam_arido1_TextChanged, applied to the second aggregate
    ''' size with warnings 3 and 4.
    ''' </summary>
    Private Sub tb_tam_arido2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_tam_arido2.TextChanged
        If Me.tb_tam_arido2.Text <> "" Then
            Dim numero As Double
            Try
                numero = CDbl(Replace(Me.tb_tam_arido2.Text, ".", ","))
            Catch ex As Exception
                numero = -1
            End Try
            If numero > 0 Then
                If numero < 4.0 Then
                    lb_aviso_hormigon3.Visible = True
                    lb_aviso_hormigon4.Visible = False
                    lb_aviso_hormigon3.Location = New Point(Me.tb_tam_arido2.Left + tb_tam_arido2.Width + 16, Me.tb_tam_arido2.Top)
                Else
                    lb_aviso_hormigon3.Visible = False
                    If numero > 40.0 Then
                        lb_aviso_hormigon4.Visible = True
                        lb_aviso_hormigon4.Location = New Point(Me.tb_tam_arido2.Left + tb_tam_arido2.Width + 16, Me.tb_tam_arido2.Top)
                    Else
                        lb_aviso_hormigon4.Visible = False
                    End If
                End If
            End If
        Else
            lb_aviso_hormigon3.Visible = False
            lb_aviso_hormigon4.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Same rule as tb_tam_arido1_LostFocus for the second aggregate size: anything below 4, or
    ''' unparsable, shows message 125.
    ''' </summary>
    Private Sub tb_tam_arido2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_tam_arido2.LostFocus
        If Me.tb_tam_arido2.Text <> "" Then
            Dim numero As Double
            Try
                numero = CDbl(Replace(Me.tb_tam_arido2.Text, ".", ","))
            Catch ex As Exception
                numero = -1
            End Try
            If numero < 4 Then
                mostrar_mensaje(125, True, MsgBoxStyle.Exclamation, "")
            End If
        End If
    End Sub
    ''' <summary>
    ''' Returns six localised floor texts in a fixed order (roof, floor, basement, ground, copy
    ''' floor, copy basement), so callers depend on these positions 0 to 5.
    ''' </summary>
    Private Function cargar_textos_idioma_plantas() As String()
        Dim textos_plantas(5) As String
        textos_plantas(0) = mostrar_mensaje("Cubierta", False, MsgBoxStyle.Information, "")
        textos_plantas(1) = mostrar_mensaje("Planta", False, MsgBoxStyle.Information, "")
        textos_plantas(2) = mostrar_mensaje("Sotano", False, MsgBoxStyle.Information, "")
        textos_plantas(3) = mostrar_mensaje("Bajo", False, MsgBoxStyle.Information, "")
        textos_plantas(4) = mostrar_mensaje("Copiar_planta", False, MsgBoxStyle.Information, "")
        textos_plantas(5) = mostrar_mensaje("Copiar_sotano", False, MsgBoxStyle.Information, "")
        Return textos_plantas
    End Function

    ''' <summary>
    ''' Converts the acceleration label's text with obten_doble and keeps it in valor_zona_sismica
    ''' for later use.
    ''' </summary>
    Private Sub lb_valor_aceleracion_sis_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lb_valor_aceleracion_sis_lb.TextChanged
        valor_zona_sismica = funciones.funciones.obten_doble(Me.lb_valor_aceleracion_sis.Text)

    End Sub

End Class
