' Event handlers in this part of Form_Codigo_Tecnico_DB_HS turn yes/no radio answers and
' checkboxes into the visibility of dependent question panels. Each Si handler calls mostrar_des
' on its TPanel controls and sets them visible, and its No partner calls ocultar_des on the same
' set and hides it. Nested pairs such as Radio_P38_02_Si_03 each control one further sub-panel on
' their own. Some answers also add or remove whole section panels through Poner_Panel and
' Quitar_Panel, and Colocacion_seccion_DB_HS_1 uses the P03 answer to set Es_de_aplicacion, add or
' strip the section panels, and raise Evento_HS_e_de_aplicacion. Two P41 checkbox pairs each share
' a warning control, which these handlers show only when both boxes of the pair are cleared.
Imports formulario_resx.com.cone
Imports forms_comunes.comunes
Imports controles.Tablas
Imports controles.com.cone
Imports Tipos_de_datos.Tipos_Datos
Imports Tipos_de_datos.com.cone
Imports funciones.comunes
Imports funciones.Errores
Imports idiomas.clases_idiomas
Imports formularios.CLS
Imports Tipos_de_datos.Validador_expr
Imports TXTextControl
Imports Acceso_datos

Partial Public Class Form_Codigo_Tecnico_DB_HS
    Inherits formulario_resx.form_resx
    ''' <summary>
    ''' Acts only when this button has become checked, because CheckedChanged also fires when a
    ''' button is cleared, and the guard keeps that event from showing the panels. Each of the three
    ''' P38_02 sub-panels gets mostrar_des followed by Visible = True. The No handler below reverses
    ''' exactly this set, so a panel added here needs its matching hide step there.
    ''' </summary>
    Private Sub Radio_P38_02_Si_CheckedChanged(ByVal sender As System.Object, _
                                             ByVal e As System.EventArgs) Handles Radio_P38_02_Si.CheckedChanged
        If Radio_P38_02_Si.Checked = True Then
            '44 Conducto as
            TPanel_P38_02_01.mostrar_des()
            TPanel_P38_02_01.Visible = True

            TPanel_P38_02_02.mostrar_des()
            TPanel_P38_02_02.Visible = True

            TPanel_P38_02_03.mostrar_des()
            TPanel_P38_02_03.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Hides the same three panels the Si handler shows. TPanel_P38_02_03_01 is not touched here;
    ''' its visibility follows only the Radio_P38_02_Si_03 pair.
    ''' </summary>
    Private Sub Radio_P38_02_No_CheckedChanged(ByVal sender As System.Object, _
                                             ByVal e As System.EventArgs) Handles Radio_P38_02_No.CheckedChanged
        If Radio_P38_02_No.Checked = True Then
            TPanel_P38_02_01.ocultar_des()
            TPanel_P38_02_01.Visible = False

            TPanel_P38_02_02.ocultar_des()
            TPanel_P38_02_02.Visible = False

            TPanel_P38_02_03.ocultar_des()
            TPanel_P38_02_03.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Nested pair inside the P38_02 answer. It controls only TPanel_P38_02_03_01 and reads nothing
    ''' from the outer Radio_P38_02 pair, so within this handler showing the sub-panel does not
    ''' depend on the outer answer.
    ''' </summary>
    Private Sub Radio_P38_02_Si_03_Si_CheckedChanged(ByVal sender As System.Object, _
                                                   ByVal e As System.EventArgs) Handles _
        Radio_P38_02_Si_03_Si.CheckedChanged
        If Radio_P38_02_Si_03_Si.Checked = True Then
            '44 Conducto as 8
            TPanel_P38_02_03_01.mostrar_des()
            TPanel_P38_02_03_01.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Hides the single sub-panel that the nested Si handler shows, calling ocultar_des before
    ''' Visible = False, the same order used by every hide step in this class.
    ''' </summary>
    Private Sub Radio_P38_02_Si_03_No_CheckedChanged(ByVal sender As System.Object, _
                                                   ByVal e As System.EventArgs) Handles _
        Radio_P38_02_Si_03_No.CheckedChanged
        If Radio_P38_02_Si_03_No.Checked = True Then
            TPanel_P38_02_03_01.ocultar_des()
            TPanel_P38_02_03_01.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Shows the P39_01 detail panel and its image panel together. Radio_P39_01_No hides both, so
    ''' the two stay in step only while both handlers list the same panels.
    ''' </summary>
    Private Sub Radio_P39_01_Si_CheckedChanged(ByVal sender As System.Object, _
                                             ByVal e As System.EventArgs) Handles Radio_P39_01_Si.CheckedChanged
        If Radio_P39_01_Si.Checked = True Then
            '46 Sistema contraincendios
            TPanel_P39_01_01.mostrar_des()
            TPanel_P39_01_01.Visible = True

            '46 Sistema contraincendios
            TPanel_P39_01_imaxe.mostrar_des()
            TPanel_P39_01_imaxe.Visible = True
        End If
    End Sub

    Private Sub Radio_P39_01_No_CheckedChanged(ByVal sender As System.Object, _
                                             ByVal e As System.EventArgs) Handles Radio_P39_01_No.CheckedChanged
        If Radio_P39_01_No.Checked = True Then
            TPanel_P39_01_01.ocultar_des()
            TPanel_P39_01_01.Visible = False

            TPanel_P39_01_imaxe.ocultar_des()
            TPanel_P39_01_imaxe.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Shows the two P40_01 panels. TPanel_P40_01_02_01 beneath them is left to the
    ''' Radio_P40_01_Si_02 pair, so switching this answer does not change that sub-panel.
    ''' </summary>
    Private Sub Radio_P40_01_Si_CheckedChanged(ByVal sender As System.Object, _
                                             ByVal e As System.EventArgs) Handles Radio_P40_01_Si.CheckedChanged
        If Radio_P40_01_Si.Checked = True Then
            '49 Abastecimiento
            TPanel_P40_01_01.mostrar_des()
            TPanel_P40_01_01.Visible = True

            '49 Abastecimiento
            TPanel_P40_01_02.mostrar_des()
            TPanel_P40_01_02.Visible = True
        End If
    End Sub

    Private Sub Radio_P40_01_No_CheckedChanged(ByVal sender As System.Object, _
                                             ByVal e As System.EventArgs) Handles Radio_P40_01_No.CheckedChanged
        If Radio_P40_01_No.Checked = True Then
            TPanel_P40_01_01.ocultar_des()
            TPanel_P40_01_01.Visible = False

            TPanel_P40_01_02.ocultar_des()
            TPanel_P40_01_02.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Nested pair for TPanel_P40_01_02_01 only. Like the other nested pairs, it acts on its own
    ''' Checked value and ignores the outer P40_01 answer.
    ''' </summary>
    Private Sub Radio_P40_01_Si_02_Si_CheckedChanged(ByVal sender As System.Object, _
                                                   ByVal e As System.EventArgs) Handles _
        Radio_P40_01_Si_02_Si.CheckedChanged
        If Radio_P40_01_Si_02_Si.Checked = True Then
            TPanel_P40_01_02_01.mostrar_des()
            TPanel_P40_01_02_01.Visible = True
        End If
    End Sub

    Private Sub Radio_P40_01_Si_02_No_CheckedChanged(ByVal sender As System.Object, _
                                                   ByVal e As System.EventArgs) Handles _
        Radio_P40_01_Si_02_No.CheckedChanged
        If Radio_P40_01_Si_02_No.Checked = True Then
            TPanel_P40_01_02_01.ocultar_des()
            TPanel_P40_01_02_01.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Besides showing TPanel_P41_01_01, this brings the sub-panel TPanel_P41_01_02_01 into line
    ''' with Ckb_P41_02 at the moment the answer turns to Si. For example, with Ckb_P41_02 checked
    ''' the sub-panel is shown; with it cleared the sub-panel is hidden, even if it was visible
    ''' before.
    ''' </summary>
    Private Sub Radio_P41_01_Si_CheckedChanged(ByVal sender As System.Object, _
                                             ByVal e As System.EventArgs) Handles Radio_P41_01_Si.CheckedChanged
        If Radio_P41_01_Si.Checked = True Then
            '30 Caudal nominal
            TPanel_P41_01_01.mostrar_des()
            TPanel_P41_01_01.Visible = True
            If Ckb_P41_02.Checked = True Then
                '30.1 Contador
                TPanel_P41_01_02_01.mostrar_des()
                TPanel_P41_01_02_01.Visible = True
            Else
                TPanel_P41_01_02_01.ocultar_des()
                TPanel_P41_01_02_01.Visible = False
            End If

        End If

    End Sub
    ''' <summary>
    ''' Hides only TPanel_P41_01_01. TPanel_P41_01_02_01 keeps whatever state Ckb_P41_02 or the Si
    ''' handler last gave it.
    ''' </summary>
    Private Sub Radio_P41_01_No_CheckedChanged(ByVal sender As System.Object, _
                                             ByVal e As System.EventArgs) Handles Radio_P41_01_No.CheckedChanged
        If Radio_P41_01_No.Checked = True Then
            TPanel_P41_01_01.ocultar_des()
            TPanel_P41_01_01.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Works with Ckb_P41_02_CheckedChanged to keep Control_advertencia_P41_01 hidden while at
    ''' least one of the two boxes is checked, and to show it when the last checked box is cleared.
    ''' Example: with both boxes checked, clearing Ckb_P41_01 finds Ckb_P41_02 still checked and
    ''' leaves the warning hidden. Clearing Ckb_P41_02 next finds Ckb_P41_01 clear and shows the
    ''' warning.
    ''' </summary>
    Private Sub Ckb_P41_01_CheckedChanged(ByVal sender As System.Object, _
                                          ByVal e As System.EventArgs) Handles Ckb_P41_01.CheckedChanged

        If Ckb_P41_01.Checked = True Then
            Control_advertencia_P41_01.Visible = False
        Else
            ' The other box is read here, so the warning appears only when this clear leaves
            ' neither box checked. When the other box is still checked, the warning is left
            ' untouched.
            If Ckb_P41_02.Checked = False Then
                Control_advertencia_P41_01.Visible = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Does two jobs: it applies the warning rule it shares with Ckb_P41_01, and it sets the
    ''' visibility of TPanel_P41_01_02_01. This handler drives that sub-panel regardless of the
    ''' Radio_P41_01 answer.
    ''' </summary>
    Private Sub Ckb_P41_02_CheckedChanged(ByVal sender As System.Object, _
                                          ByVal e As System.EventArgs) Handles Ckb_P41_02.CheckedChanged
        If Ckb_P41_02.Checked = True Then
            Control_advertencia_P41_01.Visible = False
            '30.1 Contador
            TPanel_P41_01_02_01.mostrar_des()
            TPanel_P41_01_02_01.Visible = True
        Else
            ' The sub-panel is hidden before the warning check, so clearing this box always hides
            ' it. This happens even while Ckb_P41_01 is still checked and the warning stays off.
            TPanel_P41_01_02_01.ocultar_des()
            TPanel_P41_01_02_01.Visible = False
            If Ckb_P41_01.Checked = False Then
                Control_advertencia_P41_01.Visible = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Applies the same one-of-two rule as the Ckb_P41_01 pair, here for Ckb_P41_02_01 and
    ''' Ckb_P41_02_02 sharing Control_advertencia_P41_02. This pair changes no panel visibility.
    ''' </summary>
    Private Sub Ckb_P41_02_01_CheckedChanged(ByVal sender As System.Object, _
                                             ByVal e As System.EventArgs) Handles Ckb_P41_02_01.CheckedChanged
        If Ckb_P41_02_01.Checked = True Then
            Control_advertencia_P41_02.Visible = False
        Else
            If Ckb_P41_02_02.Checked = False Then
                Control_advertencia_P41_02.Visible = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Mirrors Ckb_P41_02_01_CheckedChanged with the two boxes' roles swapped, so any change to the
    ''' rule must be made in both handlers.
    ''' </summary>
    Private Sub Ckb_P41_02_02_CheckedChanged(ByVal sender As System.Object, _
                                             ByVal e As System.EventArgs) Handles Ckb_P41_02_02.CheckedChanged
        If Ckb_P41_02_02.Checked = True Then
            Control_advertencia_P41_02.Visible = False
        Else
            If Ckb_P41_02_01.Checked = False Then
                Control_advertencia_P41_02.Visible = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Shows the three P42_01 panels. The No partner hides the same three, and neither handler
    ''' touches a Panel_DB_HS section.
    ''' </summary>
    Private Sub Radio_P42_01_Si_CheckedChanged(ByVal sender As System.Object, _
                                             ByVal e As System.EventArgs) Handles Radio_P42_01_Si.CheckedChanged
        If Radio_P42_01_Si.Checked = True Then
            '23 Prioridad cambio suministro  
            TPanel_P42_01_01.mostrar_des()
            TPanel_P42_01_01.Visible = True
            ''1
            TPanel_P42_01_02.mostrar_des()
            TPanel_P42_01_02.Visible = True
            ' 2
            TPanel_P42_01_03.mostrar_des()
            TPanel_P42_01_03.Visible = True
        End If
    End Sub

    Private Sub Radio_P42_01_No_CheckedChanged(ByVal sender As System.Object, _
                                             ByVal e As System.EventArgs) Handles Radio_P42_01_No.CheckedChanged
        If Radio_P42_01_No.Checked = True Then
            TPanel_P42_01_01.ocultar_des()
            TPanel_P42_01_01.Visible = False

            TPanel_P42_01_02.ocultar_des()
            TPanel_P42_01_02.Visible = False

            TPanel_P42_01_03.ocultar_des()
            TPanel_P42_01_03.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' TPanel_P43_01_03_01 is controlled separately by the Radio_P43_01_Si_03 pair and is not part of
    ''' either list here.
    ''' </summary>
    Private Sub Radio_P43_01_Si_CheckedChanged(ByVal sender As System.Object, _
                                             ByVal e As System.EventArgs) Handles Radio_P43_01_Si.CheckedChanged
        If Radio_P43_01_Si.Checked = True Then
            '24 Cambio de titular
            TPanel_P43_01_01.mostrar_des()
            TPanel_P43_01_01.Visible = True
            ''1
            TPanel_P43_01_02.mostrar_des()
            TPanel_P43_01_02.Visible = True
            ''2
            TPanel_P43_01_03.mostrar_des()
            TPanel_P43_01_03.Visible = True
        End If
    End Sub

    Private Sub Radio_P43_01_No_CheckedChanged(ByVal sender As System.Object, _
                                             ByVal e As System.EventArgs) Handles Radio_P43_01_No.CheckedChanged
        If Radio_P43_01_No.Checked = True Then
            TPanel_P43_01_01.ocultar_des()
            TPanel_P43_01_01.Visible = False

            TPanel_P43_01_02.ocultar_des()
            TPanel_P43_01_02.Visible = False

            TPanel_P43_01_03.ocultar_des()
            TPanel_P43_01_03.Visible = False
        End If
    End Sub


    ''' <summary>
    ''' Nested pair for TPanel_P43_01_03_01. It acts on its own Checked value, independently of the
    ''' outer P43_01 answer, as the Si handler's summary describes.
    ''' </summary>
    Private Sub Radio_P43_01_Si_03_Si_CheckedChanged(ByVal sender As System.Object, _
                                                   ByVal e As System.EventArgs) Handles _
        Radio_P43_01_Si_03_Si.CheckedChanged
        If Radio_P43_01_Si_03_Si.Checked = True Then
            '24 Cambio de titularidad
            TPanel_P43_01_03_01.mostrar_des()
            TPanel_P43_01_03_01.Visible = True
        End If
    End Sub

    Private Sub Radio_P43_01_Si_03_No_CheckedChanged(ByVal sender As System.Object, _
                                                   ByVal e As System.EventArgs) Handles _
        Radio_P43_01_Si_03_No.CheckedChanged
        If Radio_P43_01_Si_03_No.Checked = True Then
            TPanel_P43_01_03_01.ocultar_des()
            TPanel_P43_01_03_01.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Shows the three P44_01 panels. Unlike P47_01 and P50_01, this answer adds or removes no
    ''' Panel_DB_HS section.
    ''' </summary>
    Private Sub Radio_P44_01_Si_CheckedChanged(ByVal sender As System.Object, _
                                             ByVal e As System.EventArgs) Handles Radio_P44_01_Si.CheckedChanged
        If Radio_P44_01_Si.Checked = True Then
            '35 Cimentaciones
            TPanel_P44_01_01.mostrar_des()
            TPanel_P44_01_01.Visible = True
            ''1
            TPanel_P44_01_02.mostrar_des()
            TPanel_P44_01_02.Visible = True
            ''2
            TPanel_P44_01_03.mostrar_des()
            TPanel_P44_01_03.Visible = True
        End If
    End Sub
    Private Sub Radio_P44_01_No_CheckedChanged(ByVal sender As System.Object, _
                                             ByVal e As System.EventArgs) Handles Radio_P44_01_No.CheckedChanged
        If Radio_P44_01_No.Checked = True Then
            TPanel_P44_01_01.ocultar_des()
            TPanel_P44_01_01.Visible = False

            TPanel_P44_01_02.ocultar_des()
            TPanel_P44_01_02.Visible = False

            TPanel_P44_01_03.ocultar_des()
            TPanel_P44_01_03.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Two-panel pair. The Si and No handlers list the same two panels, so the answer fully decides
    ''' their visibility.
    ''' </summary>
    Private Sub Radio_P45_01_Si_CheckedChanged(ByVal sender As System.Object, _
                                             ByVal e As System.EventArgs) Handles Radio_P45_01_Si.CheckedChanged
        If Radio_P45_01_Si.Checked = True Then
            '31 Caudal mínimo
            TPanel_P45_01_01.mostrar_des()
            TPanel_P45_01_01.Visible = True
            ''1
            TPanel_P45_01_02.mostrar_des()
            TPanel_P45_01_02.Visible = True
        End If
    End Sub
    Private Sub Radio_P45_01_No_CheckedChanged(ByVal sender As System.Object, _
                                             ByVal e As System.EventArgs) Handles Radio_P45_01_No.CheckedChanged
        If Radio_P45_01_No.Checked = True Then
            TPanel_P45_01_01.ocultar_des()
            TPanel_P45_01_01.Visible = False

            TPanel_P45_01_02.ocultar_des()
            TPanel_P45_01_02.Visible = False
        End If
    End Sub
    Private Sub Radio_P46_01_Si_CheckedChanged(ByVal sender As System.Object, _
                                             ByVal e As System.EventArgs) Handles Radio_P46_01_Si.CheckedChanged
        If Radio_P46_01_Si.Checked = True Then
            '33 Red de riego / Red contra incendios
            TPanel_P46_01_01.mostrar_des()
            TPanel_P46_01_01.Visible = True
            ''1
            TPanel_P46_01_02.mostrar_des()
            TPanel_P46_01_02.Visible = True
        End If
    End Sub
    Private Sub Radio_P46_01_No_CheckedChanged(ByVal sender As System.Object, _
                                             ByVal e As System.EventArgs) Handles Radio_P46_01_No.CheckedChanged
        If Radio_P46_01_No.Checked = True Then
            TPanel_P46_01_01.ocultar_des()
            TPanel_P46_01_01.Visible = False

            TPanel_P46_01_02.ocultar_des()
            TPanel_P46_01_02.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Shows the four P47_01 panels and then calls Poner_Panel with Panel_DB_HS_48 and
    ''' Panel_DB_HS_47. This is the same call shape Colocacion_seccion_DB_HS_1 uses for
    ''' Panel_DB_HS_01_01 and Panel_DB_HS_03. The No handler undoes the call with
    ''' Quitar_Panel(Panel_DB_HS_48).
    ''' </summary>
    Private Sub Radio_P47_01_Si_CheckedChanged(ByVal sender As System.Object, _
                                             ByVal e As System.EventArgs) Handles Radio_P47_01_Si.CheckedChanged
        If Radio_P47_01_Si.Checked = True Then
            '34 Red de saneamiento
            TPanel_P47_01_01.mostrar_des()
            TPanel_P47_01_01.Visible = True
            ''1
            TPanel_P47_01_02.mostrar_des()
            TPanel_P47_01_02.Visible = True
            ''2
            TPanel_P47_01_03.mostrar_des()
            TPanel_P47_01_03.Visible = True
            TPanel_P47_01_04.mostrar_des()
            TPanel_P47_01_04.Visible = True
            ' Panel_DB_HS_48 is also removed by Colocacion_seccion_DB_HS_1 when P03 is No. Its
            ' presence therefore depends on both answers, and it comes back only when this Si
            ' handler runs again.
            Poner_Panel(Panel_DB_HS_48, Panel_DB_HS_47)
        End If
    End Sub

    Private Sub Radio_P47_01_No_CheckedChanged(ByVal sender As System.Object, _
                                             ByVal e As System.EventArgs) Handles Radio_P47_01_No.CheckedChanged
        If Radio_P47_01_No.Checked = True Then
            TPanel_P47_01_01.ocultar_des()
            TPanel_P47_01_01.Visible = False

            TPanel_P47_01_02.ocultar_des()
            TPanel_P47_01_02.Visible = False

            TPanel_P47_01_03.ocultar_des()
            TPanel_P47_01_03.Visible = False
            TPanel_P47_01_04.ocultar_des()
            TPanel_P47_01_04.Visible = False
            Quitar_Panel(Panel_DB_HS_48)
        End If
    End Sub

    ''' <summary>
    ''' Nested pair for TPanel_P47_01_04_01. It is independent of the outer P47_01 answer and of the
    ''' section panel that answer adds.
    ''' </summary>
    Private Sub Radio_P47_01_Si_04_Si_CheckedChanged(ByVal sender As System.Object, _
                                                   ByVal e As System.EventArgs) Handles _
        Radio_P47_01_Si_04_Si.CheckedChanged
        If Radio_P47_01_Si_04_Si.Checked = True Then
            '34 Red de saneamiento 6
            TPanel_P47_01_04_01.mostrar_des()
            TPanel_P47_01_04_01.Visible = True
        End If

    End Sub

    Private Sub Radio_P47_01_Si_04_No_CheckedChanged(ByVal sender As System.Object, _
                                                   ByVal e As System.EventArgs) Handles _
        Radio_P47_01_Si_04_No.CheckedChanged
        If Radio_P47_01_Si_04_No.Checked = True Then
            TPanel_P47_01_04_01.ocultar_des()
            TPanel_P47_01_04_01.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Shows the P48_01 detail panel and its image panel together. The No handler hides both.
    ''' </summary>
    Private Sub Radio_P48_01_Si_CheckedChanged(ByVal sender As System.Object, _
                                             ByVal e As System.EventArgs) Handles Radio_P48_01_Si.CheckedChanged
        If Radio_P48_01_Si.Checked = True Then
            '50 Instalaciones deportivas
            TPanel_P48_01_01.mostrar_des()
            TPanel_P48_01_01.Visible = True

            '50 Instalaciones deportivas
            TPanel_P48_01_imaxe.mostrar_des()
            TPanel_P48_01_imaxe.Visible = True
        End If
    End Sub

    Private Sub Radio_P48_01_No_CheckedChanged(ByVal sender As System.Object, _
                                             ByVal e As System.EventArgs) Handles Radio_P48_01_No.CheckedChanged
        If Radio_P48_01_No.Checked = True Then
            TPanel_P48_01_01.ocultar_des()
            TPanel_P48_01_01.Visible = False

            TPanel_P48_01_imaxe.ocultar_des()
            TPanel_P48_01_imaxe.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' No Checked guard, so Colocacion_Asistencia_programa runs each time this button's state
    ''' changes, both on checking and on clearing.
    ''' </summary>
    Private Sub Radio_01_asistencia_CheckedChanged(ByVal sender As Object, _
                                                 ByVal e As System.EventArgs) Handles Radio_01_asistencia.CheckedChanged
        Colocacion_Asistencia_programa()
    End Sub
    ''' <summary>
    ''' Applies the P03 answer to the whole DB HS section. On Si it sets Es_de_aplicacion, adds
    ''' Panel_DB_HS_01_01 through Poner_Panel with Panel_DB_HS_03, reruns
    ''' Colocacion_Asistencia_programa and raises Evento_HS_e_de_aplicacion. On No it clears the
    ''' flag, removes the listed section panels one by one and raises the same event. If neither
    ''' radio is checked, nothing changes and no event is raised.
    ''' </summary>
    Private Sub Colocacion_seccion_DB_HS_1()
        If Radio_P03_01_Si.Checked = True Then
            ' The flag is set before RaiseEvent in both branches, so event listeners read the new
            ' value of Es_de_aplicacion.
            Es_de_aplicacion = True
            Poner_Panel(Panel_DB_HS_01_01, Panel_DB_HS_03)
            Colocacion_Asistencia_programa()
            RaiseEvent Evento_HS_e_de_aplicacion()
        ElseIf Radio_P03_01_No.Checked = True Then
            Es_de_aplicacion = False
            ' A section panel that must disappear when P03 is No needs its own Quitar_Panel call
            ' in this list. The list includes Panel_DB_HS_48 and Panel_DB_HS_51, which the P47 and
            ' P50 answers add.
            Quitar_Panel(Panel_DB_HS_01_01)
            Quitar_Panel(Panel_DB_HS_04)
            Quitar_Panel(Panel_DB_HS_04_01)
            Quitar_Panel(Panel_DB_HS_04_02)
            Quitar_Panel(Panel_DB_HS_04_03)
            Quitar_Panel(Panel_DB_HS_04_04)
            Quitar_Panel(Panel_DB_HS_04_05)
            Quitar_Panel(Panel_DB_HS_04_06)
            Quitar_Panel(Panel_DB_HS_04_07)
            Quitar_Panel(Panel_DB_HS_04_08)
            Quitar_Panel(Panel_DB_HS_05)
            Quitar_Panel(Panel_DB_HS_05_01)
            Quitar_Panel(Panel_DB_HS_05_02)
            Quitar_Panel(Panel_DB_HS_05_03)
            Quitar_Panel(Panel_DB_HS_06)
            Quitar_Panel(Panel_DB_HS_06_01)
            Quitar_Panel(Panel_DB_HS_06_02)
            Quitar_Panel(Panel_DB_HS_06_03)
            Quitar_Panel(Panel_DB_HS_06_04)
            Quitar_Panel(Panel_DB_HS_06_05)
            Quitar_Panel(Panel_DB_HS_06_06)
            Quitar_Panel(Panel_DB_HS_06_07)
            Quitar_Panel(Panel_DB_HS_06_08)
            Quitar_Panel(Panel_DB_HS_06_09)
            Quitar_Panel(Panel_DB_HS_06_10)
            Quitar_Panel(Panel_DB_HS_06_11)
            Quitar_Panel(Panel_DB_HS_06_12)
            Quitar_Panel(Panel_DB_HS_06_13)
            Quitar_Panel(Panel_DB_HS_06_14)
            Quitar_Panel(Panel_DB_HS_07)
            Quitar_Panel(Panel_DB_HS_08)
            Quitar_Panel(Panel_DB_HS_09)
            Quitar_Panel(Panel_DB_HS_10)
            Quitar_Panel(Panel_DB_HS_11)
            Quitar_Panel(Panel_DB_HS_12)
            Quitar_Panel(Panel_DB_HS_13)
            Quitar_Panel(Panel_DB_HS_14)
            Quitar_Panel(Panel_DB_HS_15)
            Quitar_Panel(Panel_DB_HS_16)
            Quitar_Panel(Panel_DB_HS_17_01)
            Quitar_Panel(Panel_DB_HS_17_07)
            Quitar_Panel(Panel_DB_HS_17_06)
            Quitar_Panel(Panel_DB_HS_17_05)
            Quitar_Panel(Panel_DB_HS_17_04)
            Quitar_Panel(Panel_DB_HS_17_03)
            Quitar_Panel(Panel_DB_HS_17_02)
            Quitar_Panel(Panel_DB_HS_18)
            Quitar_Panel(Panel_DB_HS_19)
            Quitar_Panel(Panel_DB_HS_20)
            Quitar_Panel(Panel_DB_HS_21)
            Quitar_Panel(Panel_DB_HS_22)
            Quitar_Panel(Panel_DB_HS_22_01)
            Quitar_Panel(Panel_DB_HS_22_02)
            Quitar_Panel(Panel_DB_HS_23)
            Quitar_Panel(Panel_DB_HS_23_01)
            Quitar_Panel(Panel_DB_HS_24)
            Quitar_Panel(Panel_DB_HS_25)
            Quitar_Panel(Panel_DB_HS_26)
            Quitar_Panel(Panel_DB_HS_27)
            Quitar_Panel(Panel_DB_HS_28)
            Quitar_Panel(Panel_DB_HS_29)
            Quitar_Panel(Panel_DB_HS_30)
            Quitar_Panel(Panel_DB_HS_31)
            Quitar_Panel(Panel_DB_HS_32)
            Quitar_Panel(Panel_DB_HS_33)
            Quitar_Panel(Panel_DB_HS_34)
            Quitar_Panel(Panel_DB_HS_35)
            Quitar_Panel(Panel_DB_HS_36)
            Quitar_Panel(Panel_DB_HS_37)
            Quitar_Panel(Panel_DB_HS_38)
            Quitar_Panel(Panel_DB_HS_39)
            Quitar_Panel(Panel_DB_HS_40)
            Quitar_Panel(Panel_DB_HS_41)
            Quitar_Panel(Panel_DB_HS_42)
            Quitar_Panel(Panel_DB_HS_43)
            Quitar_Panel(Panel_DB_HS_44)
            Quitar_Panel(Panel_DB_HS_45)
            Quitar_Panel(Panel_DB_HS_46)
            Quitar_Panel(Panel_DB_HS_47)
            Quitar_Panel(Panel_DB_HS_48)
            Quitar_Panel(Panel_DB_HS_49)
            Quitar_Panel(Panel_DB_HS_50)
            Quitar_Panel(Panel_DB_HS_51)
            Quitar_Panel(Panel_DB_HS_52)
            Quitar_Panel(Panel_DB_HS_53)
            Quitar_Panel(Panel_DB_HS_54)
            Quitar_Panel(Panel_DB_HS_55)
            Quitar_Panel(Panel_DB_HS_56)
            Quitar_Panel(Panel_DB_HS_57)

            Quitar_Panel(Panel_DB_HS_59)
            Quitar_Panel(Panel_DB_HS_60)
            Quitar_Panel(Panel_DB_HS_61)
            Quitar_Panel(Panel_DB_HS_62)
            Quitar_Panel(Panel_DB_HS_63)
            Quitar_Panel(Panel_DB_HS_64)
            Quitar_Panel(Panel_DB_HS_65)
            Quitar_Panel(Panel_DB_HS_66)
            Quitar_Panel(Panel_DB_HS_67)
            Quitar_Panel(Panel_DB_HS_68)
            Quitar_Panel(Panel_DB_HS_69)
            Quitar_Panel(Panel_DB_HS_70)
            Quitar_Panel(Panel_DB_HS_71)
            Quitar_Panel(Panel_DB_HS_72)
            Quitar_Panel(Panel_DB_HS_73)
            Quitar_Panel(Panel_DB_HS_74)
            Quitar_Panel(Panel_DB_HS_75)
            Quitar_Panel(Panel_DB_HS_76)
            ' Raised after every removal, so listeners see the section already stripped.
            RaiseEvent Evento_HS_e_de_aplicacion()
        End If
    End Sub
    ''' <summary>
    ''' No Checked guard, as with Radio_01_asistencia: runs on both checking and clearing this option.
    ''' </summary>
    Private Sub Radio_01_texto_CheckedChanged(ByVal sender As Object, _
                                            ByVal e As System.EventArgs) Handles Radio_01_texto.CheckedChanged
        Colocacion_Asistencia_programa()
    End Sub
    ''' <summary>
    ''' Both P50 radios route to one routine. That routine reads the current Checked values rather
    ''' than the sender, so any state change of either button applies whichever answer is now
    ''' selected.
    ''' </summary>
    Private Sub Radio_P50_01_Si_CheckedChanged(ByVal sender As Object, _
                                             ByVal e As System.EventArgs) Handles Radio_P50_01_Si.CheckedChanged
        Sub_Radio_P50_01_Si()
    End Sub

    ''' <summary>
    ''' Calls the routine named after the Si button on purpose, because that routine also handles
    ''' the No case.
    ''' </summary>
    Private Sub Radio_P50_01_No_CheckedChanged(ByVal sender As Object, _
                                             ByVal e As System.EventArgs) Handles Radio_P50_01_No.CheckedChanged
        Sub_Radio_P50_01_Si()
    End Sub
    ''' <summary>
    ''' Checks Si first, then No. On Si it shows the four TPanel_P50 panels and adds Panel_DB_HS_51,
    ''' with Panel_DB_HS_50 as Poner_Panel's second argument. On No it hides the same four panels
    ''' and removes Panel_DB_HS_51. With neither checked, nothing changes.
    ''' </summary>
    Private Sub Sub_Radio_P50_01_Si()
        If Radio_P50_01_Si.Checked = True Then
            '50 Instalaciones de almacenamiento de combustible
            TPanel_P50_01.mostrar_des()
            TPanel_P50_01.Visible = True
            '50 Instalaciones de almacenamiento de combustible
            TPanel_P50_02.mostrar_des()
            TPanel_P50_02.Visible = True
            '50 Instalaciones de almacenamiento de combustible
            TPanel_P50_03.mostrar_des()
            TPanel_P50_03.Visible = True
            '50 Instalaciones de almacenamiento de combustible
            TPanel_P50_04.mostrar_des()
            TPanel_P50_04.Visible = True
            ' Panel_DB_HS_51 is also removed by Colocacion_seccion_DB_HS_1 when P03 is No. After
            ' that, only a new Si here adds it back.
            Poner_Panel(Panel_DB_HS_51, Panel_DB_HS_50)
        ElseIf Radio_P50_01_No.Checked = True Then
            '50 Instalaciones de almacenamiento de combustible
            TPanel_P50_01.ocultar_des()
            TPanel_P50_01.Visible = False
            '50 Instalaciones de almacenamiento de combustible
            TPanel_P50_02.ocultar_des()
            TPanel_P50_02.Visible = False
            '50 Instalaciones de almacenamiento de combustible
            TPanel_P50_03.ocultar_des()
            TPanel_P50_03.Visible = False
            '50 Instalaciones de almacenamiento de combustible
            TPanel_P50_04.ocultar_des()
            TPanel_P50_04.Visible = False
            Quitar_Panel(Panel_DB_HS_51)
        End If
    End Sub
End Class
