' Runs a multi-page wizard form of yes/no questions. The paneles array holds the pages currently
' in the sequence, and panel_actual indexes the one shown. The previous and next links and clicks
' on the progress bar all move that index, hide every page, show the selected one, and then resync
' the progress bar and link visibility. The top-level radio answers rebuild paneles through
' coloca_paneis, so the number of pages depends on the answers. Inside a page, yes answers expand
' detail sub-panels and move the panels below them down, while no answers show warning controls.
Imports Tipos_de_datos.Enumerados
Imports System.IO

Partial Public Class Form_Codigo_Tecnico_DB_SE
    Inherits formulario_resx.form_resx

#Region " Codigo xerado por Windows Forms "


    ''' <summary>
    ''' Exposes the work type as a string, although the setter parses the incoming text as an
    ''' integer before storing it.
    ''' </summary>
    Public Property Tipo_de_Obra() As String
        Get
            Return _tipo_de_obra
        End Get
        Set(ByVal Value As String)
            ' Any parse failure is caught and stored as 0 instead of being raised: Nothing, empty
            ' or non-numeric text, or a number outside the Integer range.
            Try
                _tipo_de_obra = Integer.Parse(Value)
            Catch ex As Exception
                _tipo_de_obra = 0
            End Try
        End Set
    End Property


    ''' <summary>
    ''' Steps back one page. On the first page the index stays at 0, but the progress bar and links
    ''' are still resynced.
    ''' </summary>
    Private Sub LinkLabel_anterior_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_anterior.LinkClicked

        If panel_actual > 0 Then
            panel_actual = panel_actual - 1
            ' Hiding every page before showing the chosen one leaves exactly one page visible,
            ' whatever was shown before.
            For i As Integer = 0 To paneles.Length - 1
                paneles(i).Visible = False
            Next
            paneles(panel_actual).Visible = True
        End If
        ' The progress bar position is 1-based, while panel_actual is a 0-based index into
        ' paneles.
        progressCaracteristicas.PosicionActual = panel_actual + 1
        comprobar_lb_siguiente_y_anterior()
    End Sub

    ''' <summary>
    ''' Steps forward one page. The limit is the length of the current paneles array, which
    ''' coloca_paneis rebuilds as answers change.
    ''' </summary>
    Private Sub LinkLabel_siguiente_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_seguinte.LinkClicked
        If panel_actual < paneles.Length - 1 Then
            panel_actual = panel_actual + 1
            For i As Integer = 0 To paneles.Length - 1
                paneles(i).Visible = False
            Next
            paneles(panel_actual).Visible = True
        End If
        progressCaracteristicas.PosicionActual = panel_actual + 1
        comprobar_lb_siguiente_y_anterior()
    End Sub


    ''' <summary>
    ''' Lets the user jump to a page by clicking the progress bar, which is treated as PasosTotales
    ''' segments of equal width.
    ''' </summary>
    Private Sub progressCaracteristicas_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles progressCaracteristicas.MouseDown
        Dim ancho As Integer = sender.size.width
        Dim num_total As Integer = progressCaracteristicas.PasosTotales
        ' For example, a 400-pixel bar with 8 steps gives 50-pixel segments, and a click at X =
        ' 130 gives 2.6, which floors to 2, the third page. sender is late-bound here.
        Dim seleccionado As Integer = Math.Floor(e.X / (ancho / num_total))
        ' The bounds check uses PasosTotales, not paneles.Length, so the two must stay equal, as
        ' coloca_paneis keeps them. Clicking the page already shown changes nothing.
        If seleccionado < progressCaracteristicas.PasosTotales And seleccionado >= 0 And seleccionado <> panel_actual Then
            panel_actual = seleccionado
            For i As Integer = 0 To paneles.Length - 1
                paneles(i).Visible = False
            Next
            paneles(panel_actual).Visible = True
        End If
        progressCaracteristicas.PosicionActual = panel_actual + 1
        comprobar_lb_siguiente_y_anterior()
    End Sub

    ''' <summary>
    ''' Hides Next on the last step and Previous on the first. Callers must set PosicionActual
    ''' before calling this.
    ''' </summary>
    Private Sub comprobar_lb_siguiente_y_anterior()
        If progressCaracteristicas.PosicionActual = progressCaracteristicas.PasosTotales Then
            Lkl_seguinte.Visible = False
        Else
            Lkl_seguinte.Visible = True
        End If
        If progressCaracteristicas.PosicionActual = 1 Then
            Lkl_anterior.Visible = False
        Else
            Lkl_anterior.Visible = True
        End If
    End Sub
#End Region
    ''' <summary>
    ''' Reloading the form only reapplies the language-dependent texts, using the same routine that
    ''' Load uses.
    ''' </summary>
    Public Overrides Sub recargar_formulario()

        Cargar_idiomas_nos_paneis()
    End Sub

    Private Sub Form_Codigo_Tecnico_DB_SE_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The notice text is an embedded RTF resource, and its name carries the extension for the
        ' current language.
        Rtb_P00_01.LoadFile(Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado("Aviso_DB_SI_y_SU" + Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(idiomaToInt)), RichTextBoxStreamType.RichText)

        ' Only the first two slots are filled here, so paneles must already hold at least two
        ' elements. The full page sequence is built later by coloca_paneis.
        paneles(0) = Panel_DB_SE_00
        paneles(1) = Panel0
        ' Every page panel is hidden first, so only the first page of the sequence ends up
        ' visible.
        Panel_DB_SE_00.Visible = False
        Panel0.Visible = False
        Panel_01.Visible = False
        Panel_DB_SE_1.Visible = False
        Panel_DB_SE_2.Visible = False
        Panel_DB_SE_3.Visible = False
        Panel_DB_SE_4.Visible = False
        Panel_DB_SE_5.Visible = False

        paneles(0).Visible = True
        asigna_eventos(Me.Controls)

        Cargar_idiomas_nos_paneis()

        TPanel.Visible = True
        TPanel.Visible = False

        ' Restores saved control values from the table named after the form plus "_controis",
        ' through the form's connection.
        funciones.Clase_paneis_estaticos.Cargar_valores_da_taboa_dun_formulario(Me, _conexionP, Me.Name + "_controis")

        'Cargamos os datos nos controis texto 
        Dim tes(0) As controles.TextControl_01
        tes(0) = TextControl_011
        ' The text-control contents are read from a folder under the project path: "07 BD", then
        ' "Textos", then the form name.
        funciones.funciones.Cargar_TextControis(tes, Me._ruta_proxecto + Path.DirectorySeparatorChar + "07 BD" + Path.DirectorySeparatorChar + "Textos" + Path.DirectorySeparatorChar + Me.Name)

        ' The change handler is attached only after the text has been loaded, so loading the text
        ' does not count as a user edit.
        AddHandler TextControl_011.TextControl.TextChanged, AddressOf cambia_algo

        ' Cleared last, so any change raised while stored values were being restored does not
        ' leave the form marked as modified.
        modificado = False

    End Sub

#Region " Paneis panel 1 "

    ''' <summary>
    ''' Rebuilds the page sequence from the nested yes/no answers and keeps PasosTotales equal to
    ''' the number of pages. ReDim without Preserve discards the old array, so every slot must be
    ''' refilled.
    ''' </summary>
    Private Sub coloca_paneis()

        If Radio_01_asistencia.Checked Then

            If Radio_P01_Si.Checked Then


                If Radio_P02_01_Si.Checked Then

                    ' When both the first-page and second-page answers are yes, all eight pages
                    ' are used, in form order.
                    ReDim paneles(7)
                    paneles(0) = Panel_DB_SE_00
                    paneles(1) = Panel0
                    paneles(2) = Panel_01
                    paneles(3) = Panel_DB_SE_1
                    paneles(4) = Panel_DB_SE_2
                    paneles(5) = Panel_DB_SE_3
                    paneles(6) = Panel_DB_SE_4
                    paneles(7) = Panel_DB_SE_5

                    progressCaracteristicas.PasosTotales = 8


                Else
                    ' When the second-page answer is no, Panel_DB_SE_3 and Panel_DB_SE_4 are
                    ' skipped, so Panel_DB_SE_5 follows Panel_DB_SE_2 at index 5.
                    ReDim paneles(5)
                    paneles(0) = Panel_DB_SE_00
                    paneles(1) = Panel0
                    paneles(2) = Panel_01
                    paneles(3) = Panel_DB_SE_1
                    paneles(4) = Panel_DB_SE_2
                    paneles(5) = Panel_DB_SE_5

                    progressCaracteristicas.PasosTotales = 6


                End If
            Else
                ' Three pages when Radio_P01_Si is not checked, and two pages below when
                ' Radio_01_asistencia is not checked.
                ReDim paneles(2)
                paneles(0) = Panel_DB_SE_00
                paneles(1) = Panel0
                paneles(2) = Panel_01
                progressCaracteristicas.PasosTotales = 3

            End If

        Else

            ReDim paneles(1)
            paneles(0) = Panel_DB_SE_00
            paneles(1) = Panel0
            progressCaracteristicas.PasosTotales = 2

        End If
        ' The step count may have changed, so the link visibility is recomputed. panel_actual, the
        ' page visibility and PosicionActual are left unchanged.
        comprobar_lb_siguiente_y_anterior()

    End Sub


    ''' <summary>
    ''' Reloads every page's help texts in the current language. It also gives all fourteen warning
    ''' controls the same criteria message, fetched once per control.
    ''' </summary>
    Private Sub Cargar_idiomas_nos_paneis()
        Cargar_idioma_Panel_01(idiomaToInt)
        Cargar_idioma_Panel_DB_SE_01(idiomaToInt)
        Cargar_idioma_Panel_DB_SE_02(idiomaToInt)
        Cargar_idioma_Panel_DB_SE_03(idiomaToInt)
        Cargar_idioma_Panel_DB_SE_04(idiomaToInt)
        Cargar_idioma_Panel_DB_SE_05(idiomaToInt)
        For Each aviso As controles.control_advertencia In {CAdvertencia_P01_01, CAdvertencia_P01_02, CAdvertencia_P01_03, CAdvertencia_P01_04, CAdvertencia_P02_01, CAdvertencia_P02_03, CAdvertencia_P02_04, CAdvertencia_P03_01, CAdvertencia_P03_02, CAdvertencia_P04_01, CAdvertencia_P04_02, CAdvertencia_P05_01, CAdvertencia_P05_02, CAdvertencia_P05_03}
            aviso.mensaxe = mostrar_mensaje("aviso_DB_SE_criterios", False)
        Next

    End Sub

    ''' <summary>
    ''' Shared handler that flags unsaved changes. Load attaches it to the text control.
    ''' </summary>
    Private Sub cambia_algo(ByVal sender As Object, ByVal e As System.EventArgs)
        modificado = True
    End Sub

    ''' <summary>
    ''' Runs both when the option is checked and when it is unchecked, because either state changes
    ''' which pages are in the sequence.
    ''' </summary>
    Private Sub Radio_P01_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P01_Si.CheckedChanged
        coloca_paneis()
    End Sub

    ''' <summary>
    ''' The warning's visibility simply follows whether the "no" option is checked. sender is read
    ''' late-bound.
    ''' </summary>
    Private Sub Radio_P01_01_no_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P01_01_no.CheckedChanged
        If sender.checked Then
            CAdvertencia_P01_01.Visible = True
        Else
            CAdvertencia_P01_01.Visible = False
        End If
    End Sub

    Private Sub Radio_P01_02_no_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P01_02_no.CheckedChanged
        If sender.checked Then
            CAdvertencia_P01_02.Visible = True
        Else
            CAdvertencia_P01_02.Visible = False
        End If
    End Sub

    Private Sub Radio_P01_03_no_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P01_03_no.CheckedChanged
        If sender.checked Then
            CAdvertencia_P01_03.Visible = True
        Else
            CAdvertencia_P01_03.Visible = False
        End If
    End Sub

    Private Sub Radio_P01_04_no_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P01_04_no.CheckedChanged
        If sender.checked Then
            CAdvertencia_P01_04.Visible = True
        Else
            CAdvertencia_P01_04.Visible = False
        End If
    End Sub

#End Region
#Region " funcions de carga de idoma "


    ''' <summary>
    ''' Gives the help control an embedded RTF stream, chosen by base resource name plus the
    ''' extension for the given language.
    ''' </summary>
    Private Sub Cargar_idioma_Panel_01(ByVal idioma As Idiomas.IdiomasUtilidades.Idiomas)

        Control_informacion_P01_01.Cargar_RTF(Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(RTF_P01_01 + Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(idioma)), RichTextBoxStreamType.RichText, "", "", "", controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)

    End Sub

    ''' <summary>
    ''' Loads the three help texts of the first question page, one resource per control, all in the
    ''' same language.
    ''' </summary>
    Private Sub Cargar_idioma_Panel_DB_SE_01(ByVal idioma As Idiomas.IdiomasUtilidades.Idiomas)
        Control_informacion_pnl01_01.Cargar_RTF(Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(RTF_P01 + Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(idioma)), RichTextBoxStreamType.RichText, "", "", "", controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
        Control_informacion_pnl01_02.Cargar_RTF(Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(RTF_P02 + Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(idioma)), RichTextBoxStreamType.RichText, "", "", "", controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
        Control_informacion_pnl01_03.Cargar_RTF(Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(RTF_P03 + Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(idioma)), RichTextBoxStreamType.RichText, "", "", "", controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)

    End Sub

#End Region

#Region " Paneis panel 2 "

    ''' <summary>
    ''' Acts only when this option becomes checked. Both buttons of a pair raise CheckedChanged when
    ''' the choice flips, and the matching "no" handler covers the other side.
    ''' </summary>
    Private Sub Radio_P02_01_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P02_01_Si.CheckedChanged
        If Radio_P02_01_Si.Checked Then
            TPanel_P02_01_01.mostrar_des()
            TPanel_P02_01_01.Visible = True
            TPanel_P02_01_02.mostrar_des()
            TPanel_P02_01_02.Visible = True
            TPanel_P02_01_03.mostrar_des()
            TPanel_P02_01_03.Visible = True
            ' Rebuilding the sequence now includes Panel_DB_SE_3 and Panel_DB_SE_4.
            coloca_paneis()
        End If
    End Sub

    ''' <summary>
    ''' Hides the three sub-panels and rebuilds the page sequence without the two pages that depend
    ''' on a yes here.
    ''' </summary>
    Private Sub Radio_P02_01_no_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P02_01_no.CheckedChanged
        If Radio_P02_01_no.Checked Then
            TPanel_P02_01_01.ocultar_des()
            TPanel_P02_01_01.Visible = False
            TPanel_P02_01_02.ocultar_des()
            TPanel_P02_01_02.Visible = False
            TPanel_P02_01_03.ocultar_des()
            TPanel_P02_01_03.Visible = False
            coloca_paneis()
        End If
    End Sub

    ''' <summary>
    ''' On yes, expands the second sub-panel to 174. Otherwise it shrinks back to the first
    ''' sub-panel's fixed height. The group box is always kept 8 pixels taller than the panel.
    ''' </summary>
    Private Sub Radio_P02_01_Si_02_si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P02_01_Si_02_si.CheckedChanged
        If sender.checked Then
            TPanel_P02_01_02.Alto_fijo = 174
            TPanel_P02_01_02.Height = 174
            GB_P02_01_02.Height = TPanel_P02_01_02.Alto_fijo + 8
            TPanel_P02_01_02_01.mostrar_des()
            TPanel_P02_01_02_01.Visible = True
        Else
            TPanel_P02_01_02.Alto_fijo = TPanel_P02_01_01.Alto_fijo
            TPanel_P02_01_02.Height = TPanel_P02_01_01.Alto_fijo
            GB_P02_01_02.Height = TPanel_P02_01_02.Alto_fijo + 8
            TPanel_P02_01_02_01.ocultar_des()
            TPanel_P02_01_02_01.Visible = False
        End If
        ' The third sub-panel sits below the second one, so it has to be moved after the second
        ' one's height changes.
        coloca_paneis_P2()

    End Sub

    ''' <summary>
    ''' Same as the second sub-panel, but nothing sits below the third, so nothing is moved. The
    ''' containing group box is only repainted.
    ''' </summary>
    Private Sub Radio_P02_01_Si_03_si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P02_01_Si_03_si.CheckedChanged
        If sender.checked Then
            TPanel_P02_01_03.Alto_fijo = 174
            TPanel_P02_01_03.Height = 174
            GB_P02_01_03.Height = TPanel_P02_01_03.Alto_fijo + 8
            TPanel_P02_01_03_01.mostrar_des()
            TPanel_P02_01_03_01.Visible = True
        Else
            TPanel_P02_01_03.Alto_fijo = TPanel_P02_01_01.Alto_fijo
            TPanel_P02_01_03.Height = TPanel_P02_01_01.Alto_fijo
            GB_P02_01_03.Height = TPanel_P02_01_03.Alto_fijo + 8
            TPanel_P02_01_03_01.ocultar_des()
            TPanel_P02_01_03_01.Visible = False
        End If
        Groupb3.Refresh()

    End Sub

    ''' <summary>
    ''' Handled on Click rather than CheckedChanged, so setting Checked from code does not update
    ''' this warning.
    ''' </summary>
    Private Sub Radio_P02_01_Si_02_si_01_no_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P02_01_Si_02_si_01_no.Click
        If sender.checked Then
            CAdvertencia_P02_03.Visible = True
        Else
            CAdvertencia_P02_03.Visible = False
        End If
    End Sub

    Private Sub Radio_P02_01_Si_03_si_01_no_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P02_01_Si_03_si_01_no.Click
        If sender.checked Then
            CAdvertencia_P02_04.Visible = True
        Else
            CAdvertencia_P02_04.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Places the third sub-panel 4 pixels below the second one's fixed height, not its current
    ''' Height. For example, Top 10 with Alto_fijo 174 puts it at 188.
    ''' </summary>
    Private Sub coloca_paneis_P2()
        Dim posicion As Integer = TPanel_P02_01_02.Alto_fijo + TPanel_P02_01_02.Top + 4
        TPanel_P02_01_03.Top = posicion
    End Sub

    ''' <summary>
    ''' Loads the help texts of the second question page in the given language.
    ''' </summary>
    Private Sub Cargar_idioma_Panel_DB_SE_02(ByVal idioma As Idiomas.IdiomasUtilidades.Idiomas)
        Control_informacion_pnl02_02.Cargar_RTF(Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(RTF_P04 + Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(idioma)), RichTextBoxStreamType.RichText, "", "", "", controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
        Control_informacion_pnl02_03.Cargar_RTF(Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(RTF_P05 + Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(idioma)), RichTextBoxStreamType.RichText, "", "", "", controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
        Control_informacion_pnl02_04.Cargar_RTF(Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(RTF_P06 + Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(idioma)), RichTextBoxStreamType.RichText, "", "", "", controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
    End Sub

#End Region

#Region " Paneis panel 3 "
    ''' <summary>
    ''' On yes, expands the first panel of page 3 to 164 to show its detail sub-panel. Otherwise it
    ''' collapses to 80. The group box follows at +8, then the second panel is moved.
    ''' </summary>
    Private Sub Radio_P03_01_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P03_01_Si.CheckedChanged

        If sender.Checked Then
            TPanel_P3_01.Alto_fijo = 164
            TPanel_P3_01.Height = 164
            GB_P3_01.Height = TPanel_P3_01.Alto_fijo + 8
            TPanel_P3_01_01.mostrar_des()
            TPanel_P3_01_01.Visible = True
        Else
            TPanel_P3_01.Alto_fijo = 80
            TPanel_P3_01.Height = 80
            GB_P3_01.Height = TPanel_P3_01.Alto_fijo + 8
            TPanel_P3_01_01.ocultar_des()
            TPanel_P3_01_01.Visible = False
        End If
        coloca_paneis_P3()
    End Sub

    ''' <summary>
    ''' Same expand and collapse as the first panel, but this is the last panel on the page, so
    ''' nothing below it is moved.
    ''' </summary>
    Private Sub Radio_P03_02_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P03_02_Si.CheckedChanged


        If sender.Checked Then
            TPanel_P3_02.Alto_fijo = 164
            TPanel_P3_02.Height = 164
            GB_P3_02.Height = TPanel_P3_02.Alto_fijo + 8
            TPanel_P3_02_01.mostrar_des()
            TPanel_P3_02_01.Visible = True
        Else
            TPanel_P3_02.Alto_fijo = 80
            TPanel_P3_02.Height = 80
            GB_P3_02.Height = TPanel_P3_02.Alto_fijo + 8
            TPanel_P3_02_01.ocultar_des()
            TPanel_P3_02_01.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Handled on Click, so only a user click updates this warning, not a change made in code.
    ''' </summary>
    Private Sub Radio_P03_01_Si_01_no_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P03_01_Si_01_no.Click
        If sender.checked Then
            CAdvertencia_P03_01.Visible = True
        Else
            CAdvertencia_P03_01.Visible = False
        End If

    End Sub

    Private Sub Radio_P03_02_Si_01_no_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P03_02_Si_01_no.Click
        If sender.checked Then
            CAdvertencia_P03_02.Visible = True
        Else
            CAdvertencia_P03_02.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Leaves a 50-pixel gap below the first panel. With Top 20, the second panel moves to 234 when
    ''' expanded and to 150 when collapsed.
    ''' </summary>
    Private Sub coloca_paneis_P3()
        Dim posicion As Integer = TPanel_P3_01.Alto_fijo + TPanel_P3_01.Top + 50
        TPanel_P3_02.Top = posicion

    End Sub

    ''' <summary>
    ''' Loads the two help texts of page 3 in the given language.
    ''' </summary>
    Private Sub Cargar_idioma_Panel_DB_SE_03(ByVal idioma As Idiomas.IdiomasUtilidades.Idiomas)
        Control_informacion_pnl03_01.Cargar_RTF(Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(RTF_P07 + Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(idioma)), RichTextBoxStreamType.RichText, "", "", "", controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
        Control_informacion_pnl03_02.Cargar_RTF(Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(RTF_P08 + Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(idioma)), RichTextBoxStreamType.RichText, "", "", "", controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)

    End Sub
#End Region
#Region " Paneis panel 4 "
    ''' <summary>
    ''' Page 4 follows the same layout rules as page 3: 164 when expanded, 80 when collapsed, the
    ''' group box 8 pixels taller, then the second panel is moved.
    ''' </summary>
    Private Sub Radio_P04_01_si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P04_01_si.CheckedChanged

        If sender.Checked Then
            TPanel_P4_01.Alto_fijo = 164
            TPanel_P4_01.Height = 164
            GB_P4_01.Height = TPanel_P4_01.Alto_fijo + 8
            TPanel_P4_01_01.mostrar_des()
            TPanel_P4_01_01.Visible = True
        Else
            TPanel_P4_01.Alto_fijo = 80
            TPanel_P4_01.Height = 80
            GB_P4_01.Height = TPanel_P4_01.Alto_fijo + 8
            TPanel_P4_01_01.ocultar_des()
            TPanel_P4_01_01.Visible = False
        End If
        coloca_paneis_P4()

    End Sub

    ''' <summary>
    ''' Last panel of page 4, so its size change does not move any other panel.
    ''' </summary>
    Private Sub Radio_P04_02_si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P04_02_si.CheckedChanged
        If sender.Checked Then
            TPanel_P4_02.Alto_fijo = 164
            TPanel_P4_02.Height = 164
            GB_P4_02.Height = TPanel_P4_02.Alto_fijo + 8
            TPanel_P4_02_01.mostrar_des()
            TPanel_P4_02_01.Visible = True
        Else
            TPanel_P4_02.Alto_fijo = 80
            TPanel_P4_02.Height = 80
            GB_P4_02.Height = TPanel_P4_02.Alto_fijo + 8
            TPanel_P4_02_01.ocultar_des()
            TPanel_P4_02_01.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Only a click refreshes this warning. Changing Checked from code leaves it as it was.
    ''' </summary>
    Private Sub Radio_P04_01_si_01_no_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P04_01_si_01_no.Click
        If sender.checked Then
            CAdvertencia_P04_01.Visible = True
        Else
            CAdvertencia_P04_01.Visible = False
        End If
    End Sub

    Private Sub Radio_P04_02_si_01_no_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P04_02_si_01_no.Click
        If sender.checked Then
            CAdvertencia_P04_02.Visible = True
        Else
            CAdvertencia_P04_02.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Uses the same 50-pixel gap as page 3 and reads the fixed height, not the current Height.
    ''' </summary>
    Private Sub coloca_paneis_P4()
        Dim posicion As Integer = TPanel_P4_01.Alto_fijo + TPanel_P4_01.Top + 50
        TPanel_P4_02.Top = posicion

    End Sub

    ''' <summary>
    ''' Loads the two help texts of page 4 in the given language.
    ''' </summary>
    Private Sub Cargar_idioma_Panel_DB_SE_04(ByVal idioma As Idiomas.IdiomasUtilidades.Idiomas)
        Control_informacion_pnl04_01.Cargar_RTF(Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(RTF_P09 + Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(idioma)), RichTextBoxStreamType.RichText, "", "", "", controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
        Control_informacion_pnl04_02.Cargar_RTF(Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(RTF_P10 + Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(idioma)), RichTextBoxStreamType.RichText, "", "", "", controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
    End Sub
#End Region

#Region " Paneles 05 "

    ''' <summary>
    ''' Page 5 answers only show or hide a detail sub-panel. No heights or positions change, so
    ''' nothing is moved.
    ''' </summary>
    Private Sub Radio_P05_01_si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P05_01_si.CheckedChanged
        If sender.checked Then
            TPanel_P5_01_01.mostrar_des()
            TPanel_P5_01_01.Visible = True
        Else
            TPanel_P5_01_01.ocultar_des()
            TPanel_P5_01_01.Visible = False
        End If
    End Sub

    Private Sub Radio_P05_02_si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P05_02_si.CheckedChanged
        If sender.checked Then
            TPanel_P5_02_01.mostrar_des()
            TPanel_P5_02_01.Visible = True
        Else
            TPanel_P5_02_01.ocultar_des()
            TPanel_P5_02_01.Visible = False
        End If
    End Sub

    Private Sub Radio_P05_03_si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P05_03_si.CheckedChanged
        If sender.checked Then
            TPanel_P5_03_01.mostrar_des()
            TPanel_P5_03_01.Visible = True
        Else
            TPanel_P5_03_01.ocultar_des()
            TPanel_P5_03_01.Visible = False
        End If
    End Sub
#End Region
End Class
