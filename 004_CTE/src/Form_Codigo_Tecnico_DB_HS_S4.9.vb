Partial Public Class Form_Codigo_Tecnico_DB_HS_S4
    Inherits formulario_resx.form_resx

#Region "cargar Form"

    Private Sub Inicio()
        Definicion_panel_DB_HS4_80()
        Definicion_panel_DB_HS4_81()
        Definicion_panel_DB_HS4_82()
        Definicion_panel_DB_HS4_83()
        Definicion_panel_DB_HS4_84()
        Definicion_panel_DB_HS4_85()
        Definicion_panel_DB_HS4_86()
        Definicion_panel_DB_HS4_87()
        Definicion_panel_DB_HS4_88()
        Definicion_panel_DB_HS4_89()
        Definicion_panel_DB_HS4_90()
        Definicion_panel_DB_HS4_91()
    End Sub

    Public Overrides Sub recargar_formulario()
        Cargar_idiomas_paneles()

    End Sub


#End Region

#Region "Funciones generales"

    Private Sub LinkLabel_anterior_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_anterior.LinkClicked
        If panel_actual > 0 Then
            panel_actual -= 1
            Paneles(panel_actual).BringToFront()
            progressCaracteristicas.PosicionActual = panel_actual + 1
        Else
            ' Before the first panel, this hands over to section 3 instead of wrapping.
            RaiseEvent Evento_ir_a_seccion(3)
        End If
        Comprobar_lbl_siguiente_y_anterior()
    End Sub

    Private Sub LinkLabel_siguiente_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_seguinte.LinkClicked
        If panel_actual < Paneles.Length - 1 Then
            panel_actual += 1
            Paneles(panel_actual).BringToFront()
            progressCaracteristicas.PosicionActual = panel_actual + 1
        Else
            ' Past the last panel, this hands over to section 5.
            RaiseEvent Evento_ir_a_seccion(5)
        End If
        Comprobar_lbl_siguiente_y_anterior()
    End Sub

    Private Sub progressCaracteristicas_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles progressCaracteristicas.MouseDown
        Dim ancho As Integer = CInt(sender.size.width)
        Dim pasos As Integer = progressCaracteristicas.PasosTotales
        ' Each step spans ancho / pasos pixels. For example, 300 px wide with 12 steps gives 25 px
        ' per step, so a click at X = 130 selects index 5, the sixth panel.
        Dim posicion As Integer = CInt(Math.Floor((e.X) / (ancho / pasos)))

        If posicion < progressCaracteristicas.PasosTotales And posicion >= 0 Then
            If posicion <> panel_actual Then
                panel_actual = posicion
                Paneles(panel_actual).BringToFront()
            End If
        End If

        ' This is reassigned even when the click falls outside the steps, so the bar snaps back to
        ' the panel still shown. PosicionActual is 1-based while panel_actual is 0-based.
        progressCaracteristicas.PosicionActual = panel_actual + 1
        Comprobar_lbl_siguiente_y_anterior()
    End Sub

    Private Sub Comprobar_lbl_siguiente_y_anterior()
        If Paneles IsNot Nothing Then
            If Paneles IsNot Nothing Then
                ' The last panel is tested first, so with a single panel the next-section hint is
                ' shown rather than the previous-section one.
                If Paneles.Length - 1 = panel_actual Then
                    Lbl_info_sig_ant.Text = mostrar_mensaje("lbl_db_hs_ant_sig_05", False, MsgBoxStyle.Information, "")
                    Lbl_info_sig_ant.Visible = True
                ElseIf panel_actual = 0 Then
                    Lbl_info_sig_ant.Text = mostrar_mensaje("lbl_db_hs_ant_sig_09", False, MsgBoxStyle.Information, "")
                    Lbl_info_sig_ant.Visible = True
                Else
                    Lbl_info_sig_ant.Visible = False
                End If
            End If
        End If
    End Sub

#End Region

End Class
