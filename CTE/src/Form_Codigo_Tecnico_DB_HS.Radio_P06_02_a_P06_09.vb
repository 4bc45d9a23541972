' Shows and hides the nested yes/no question panels of sections 06_02 to 06_09 on this form, and
' loads their help texts for the chosen language. Each Cargar_idioma_Panel_* method fetches an
' embedded resource stream, named by a base constant plus the extension that
' get_extenxion_rtf_del_idioma returns for the language, and hands it to an information control's
' Cargar_RTF. The CheckedChanged handlers form a tree of answers: in most branches Si calls
' mostrar_des and makes the dependent TPanels visible, and No calls ocultar_des and hides them.
' Each leaf pair toggles a Control_advertencia warning, with No showing it and Si hiding it. Some
' top-level answers also call Poner_Panel or Quitar_Panel for the following section, and parent
' handlers read nested buttons' Checked state to restore sub-panels.
Imports VB = Microsoft.VisualBasic

Imports Idiomas.IdiomasUtilidades

Partial Public Class Form_Codigo_Tecnico_DB_HS
    Inherits formulario_resx.form_resx

    ''' <summary>
    ''' Loads the two information controls of panel 06_02, both from the same base resource, with a
    ''' separate Get_Stream_Recurso_Incrustado call for each control rather than one shared
    ''' buff_text stream.
    ''' </summary>
    Private Sub Cargar_idioma_Panel_DB_HS_06_02(ByVal idioma As Idiomas.IdiomasUtilidades.Idiomas)

        Dim buff_text As System.IO.Stream
        ' password, titulo and nombre_tabla_ventana are fixed locals passed unchanged to every
        ' Cargar_RTF call in this method; titulo is initialised from password, so the two start
        ' equal.
        Dim password As String = ""
        Dim titulo As String = password

        Dim nombre_tabla_ventana As String = ""

        ' The resource name is the base constant followed by the language extension, so switching
        ' idioma selects a different embedded RTF under the same base name.
        buff_text = Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(RTF_P06_02_01 & get_extenxion_rtf_del_idioma(idioma))
        Me.Control_informacion_P06_02_02.Cargar_RTF(buff_text, System.Windows.Forms.RichTextBoxStreamType.RichText, password, nombre_tabla_ventana, titulo, controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
        ' La siguiente información son necesarios para los bloqueos
        buff_text = Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(RTF_P06_02_01 & get_extenxion_rtf_del_idioma(idioma))
        ' Control_informacion_P06_02_03 gets the same text as _02, but from the new stream
        ' requested on the line above.
        Me.Control_informacion_P06_02_03.Cargar_RTF(buff_text, System.Windows.Forms.RichTextBoxStreamType.RichText, password, nombre_tabla_ventana, titulo, controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)

    End Sub

    ''' <summary>
    ''' WinForms raises CheckedChanged both on the button being checked and on the one being
    ''' cleared, so the If guard lets only the newly selected answer act. Si reveals both dependent
    ''' TPanels and then passes Panel_DB_HS_06_03 and this panel to Poner_Panel, so the next section
    ''' depends on this answer.
    ''' </summary>
    Private Sub Radio_P06_02_01_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P06_02_01_Si.CheckedChanged
        If Radio_P06_02_01_Si.Checked Then
            ' Every reveal in this file pairs mostrar_des with Visible = True, and every hide
            ' pairs ocultar_des with Visible = False; the handlers never set one without the
            ' other.
            TPanel_P06_02_01.mostrar_des() : TPanel_P06_02_01.Visible = True
            TPanel_P06_02_02.mostrar_des() : TPanel_P06_02_02.Visible = True

            Poner_Panel(Panel_DB_HS_06_03, Panel_DB_HS_06_02)
        End If
    End Sub
    ''' <summary>
    ''' No hides both TPanels and passes Panel_DB_HS_06_03 to Quitar_Panel, the reverse of the Si
    ''' handler. The nested answers inside the hidden panels keep their Checked state, because
    ''' nothing here clears them.
    ''' </summary>
    Private Sub Radio_P06_02_01_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P06_02_01_No.CheckedChanged
        If Radio_P06_02_01_No.Checked Then
            TPanel_P06_02_01.ocultar_des() : TPanel_P06_02_01.Visible = False
            TPanel_P06_02_02.ocultar_des() : TPanel_P06_02_02.Visible = False

            Quitar_Panel(Panel_DB_HS_06_03)
        End If
    End Sub

    ''' <summary>
    ''' Nested question inside TPanel_P06_02_01: Si hides Control_advertencia_P06_02_01 and No shows
    ''' it. While neither button is checked, the warning keeps whatever Visible value it already
    ''' has.
    ''' </summary>
    Private Sub Radio_P06_02_01_Si_01_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P06_02_01_Si_01_Si.CheckedChanged
        If Radio_P06_02_01_Si_01_Si.Checked Then Control_advertencia_P06_02_01.Visible = False
    End Sub
    Private Sub Radio_P06_02_01_Si_01_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P06_02_01_Si_01_No.CheckedChanged
        If Radio_P06_02_01_Si_01_No.Checked Then Control_advertencia_P06_02_01.Visible = True
    End Sub
    ''' <summary>
    ''' Same warning rule for the second nested question, driving Control_advertencia_P06_02_02.
    ''' </summary>
    Private Sub Radio_P06_02_01_Si_02_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P06_02_01_Si_02_Si.CheckedChanged
        If Radio_P06_02_01_Si_02_Si.Checked Then Control_advertencia_P06_02_02.Visible = False
    End Sub
    Private Sub Radio_P06_02_01_Si_02_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P06_02_01_Si_02_No.CheckedChanged
        If Radio_P06_02_01_Si_02_No.Checked Then Control_advertencia_P06_02_02.Visible = True
    End Sub

    '**********************************************************************************
    '
    '    Panel_DB_HS_06_03
    '
    '**********************************************************************************

    Private Sub Cargar_idioma_Panel_DB_HS_06_03(ByVal idioma As Idiomas.IdiomasUtilidades.Idiomas)

        ' Loads the three information controls of panel 06_03. _01 and _02 get different
        ' resources, and _03 gets the _01 resource again from a freshly fetched stream.
        Dim buff_text As System.IO.Stream
        Dim password As String = ""
        Dim titulo As String = password

        Dim nombre_tabla_ventana As String = ""

        buff_text = Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(RTF_P06_03_01 & get_extenxion_rtf_del_idioma(idioma))
        Me.Control_informacion_P06_03_01.Cargar_RTF(buff_text, System.Windows.Forms.RichTextBoxStreamType.RichText, password, nombre_tabla_ventana, titulo, controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
        buff_text = Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(RTF_P06_03_02 & get_extenxion_rtf_del_idioma(idioma))
        Me.Control_informacion_P06_03_02.Cargar_RTF(buff_text, System.Windows.Forms.RichTextBoxStreamType.RichText, password, nombre_tabla_ventana, titulo, controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
        ' La siguiente información son necesarios para los bloqueos
        buff_text = Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(RTF_P06_03_01 & get_extenxion_rtf_del_idioma(idioma))
        Me.Control_informacion_P06_03_03.Cargar_RTF(buff_text, System.Windows.Forms.RichTextBoxStreamType.RichText, password, nombre_tabla_ventana, titulo, controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)

    End Sub

    ''' <summary>
    ''' These are single-line If statements. In VB every colon-separated statement after Then
    ''' belongs to that condition, so both mostrar_des and Visible = True run only when Si is
    ''' checked. Unlike 06_02 and 06_04, this Si answer does not call Poner_Panel.
    ''' </summary>
    Private Sub Radio_P06_03_01_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P06_03_01_Si.CheckedChanged
        If Radio_P06_03_01_Si.Checked Then TPanel_P06_03_01.mostrar_des() : TPanel_P06_03_01.Visible = True
        ' The condition is tested again on each line. Both lines act on the same answer, revealing
        ' the two TPanels.
        If Radio_P06_03_01_Si.Checked Then TPanel_P06_03_02.mostrar_des() : TPanel_P06_03_02.Visible = True

    End Sub
    ''' <summary>
    ''' Mirror of the Si handler: each line hides one TPanel under the same colon rule.
    ''' </summary>
    Private Sub Radio_P06_03_01_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P06_03_01_No.CheckedChanged
        If Radio_P06_03_01_No.Checked Then TPanel_P06_03_01.ocultar_des() : TPanel_P06_03_01.Visible = False
        If Radio_P06_03_01_No.Checked Then TPanel_P06_03_02.ocultar_des() : TPanel_P06_03_02.Visible = False

    End Sub
    ''' <summary>
    ''' Radio_P06_03_02 drives Control_advertencia_P06_03_03, not _02. The warning numbers in this
    ''' panel do not follow the button numbers, so match them by the handler bodies.
    ''' </summary>
    Private Sub Radio_P06_03_02_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P06_03_02_Si.CheckedChanged
        If Radio_P06_03_02_Si.Checked Then Control_advertencia_P06_03_03.Visible = False
    End Sub
    Private Sub Radio_P06_03_02_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P06_03_02_No.CheckedChanged
        If Radio_P06_03_02_No.Checked Then Control_advertencia_P06_03_03.Visible = True
    End Sub

    Private Sub Radio_P06_03_01_Si_01_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P06_03_01_Si_01_Si.CheckedChanged
        If Radio_P06_03_01_Si_01_Si.Checked Then Control_advertencia_P06_03_01.Visible = False
    End Sub
    Private Sub Radio_P06_03_01_Si_01_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P06_03_01_Si_01_No.CheckedChanged
        If Radio_P06_03_01_Si_01_No.Checked Then Control_advertencia_P06_03_01.Visible = True
    End Sub
    ''' <summary>
    ''' The second nested question opens one more level: Si reveals TPanel_P06_03_02_01, whose own
    ''' question, handled below, controls Control_advertencia_P06_03_02.
    ''' </summary>
    Private Sub Radio_P06_03_01_Si_02_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P06_03_01_Si_02_Si.CheckedChanged
        If Radio_P06_03_01_Si_02_Si.Checked Then TPanel_P06_03_02_01.mostrar_des() : TPanel_P06_03_02_01.Visible = True

    End Sub
    Private Sub Radio_P06_03_01_Si_02_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P06_03_01_Si_02_No.CheckedChanged
        If Radio_P06_03_01_Si_02_No.Checked Then TPanel_P06_03_02_01.ocultar_des() : TPanel_P06_03_02_01.Visible = False

    End Sub

    ''' <summary>
    ''' Third-level question inside TPanel_P06_03_02_01, keeping the usual rule: Si hides
    ''' Control_advertencia_P06_03_02 and No shows it.
    ''' </summary>
    Private Sub Radio_P06_03_01_Si_02_Si_01_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P06_03_01_Si_02_Si_01_Si.CheckedChanged
        If Radio_P06_03_01_Si_02_Si_01_Si.Checked Then Control_advertencia_P06_03_02.Visible = False
    End Sub
    Private Sub Radio_P06_03_01_Si_02_Si_01_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P06_03_01_Si_02_Si_01_No.CheckedChanged
        If Radio_P06_03_01_Si_02_Si_01_No.Checked Then Control_advertencia_P06_03_02.Visible = True
    End Sub


    '**********************************************************************************
    '
    '    Panel_DB_HS_06_04
    '
    '**********************************************************************************
    Private Sub Radio_P06_04_01_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P06_04_01_Si.CheckedChanged
        ' Panel 06_04 has one top-level question. Si reveals TPanel_P06_04_01 and passes
        ' Panel_DB_HS_06_05 and this panel to Poner_Panel.
        If Radio_P06_04_01_Si.Checked Then
            TPanel_P06_04_01.mostrar_des() : TPanel_P06_04_01.Visible = True

            Poner_Panel(Panel_DB_HS_06_05, Panel_DB_HS_06_04)
        End If
    End Sub
    ''' <summary>
    ''' No hides TPanel_P06_04_01 and passes Panel_DB_HS_06_05 to Quitar_Panel, the counterpart of
    ''' the Si branch.
    ''' </summary>
    Private Sub Radio_P06_04_01_no_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P06_04_01_No.CheckedChanged
        If Radio_P06_04_01_No.Checked Then
            TPanel_P06_04_01.ocultar_des() : TPanel_P06_04_01.Visible = False

            Quitar_Panel(Panel_DB_HS_06_05)
        End If
    End Sub
    ''' <summary>
    ''' Nested question inside TPanel_P06_04_01: No shows Control_advertencia_P06_04_01 and Si hides
    ''' it.
    ''' </summary>
    Private Sub Radio_P06_04_01_Si_01_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P06_04_01_Si_01_Si.CheckedChanged
        If Radio_P06_04_01_Si_01_Si.Checked Then Control_advertencia_P06_04_01.Visible = False
    End Sub
    Private Sub Radio_P06_04_01_Si_01_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P06_04_01_Si_01_No.CheckedChanged
        If Radio_P06_04_01_Si_01_No.Checked Then Control_advertencia_P06_04_01.Visible = True
    End Sub

    '**********************************************************************************
    '
    '    Panel_DB_HS_06_05
    '
    '**********************************************************************************
    Private Sub Cargar_idioma_Panel_DB_HS_06_05(ByVal idioma As Idiomas.IdiomasUtilidades.Idiomas)

        ' Fills three information controls for the 06_05 section. Each one receives its own stream
        ' from a separate Get_Stream_Recurso_Incrustado call.
        Dim buff_text As System.IO.Stream
        Dim password As String = ""
        Dim titulo As String = password

        Dim nombre_tabla_ventana As String = ""

        buff_text = Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(RTF_P06_04_01 & get_extenxion_rtf_del_idioma(idioma))
        Me.Control_informacion_P06_05_01.Cargar_RTF(buff_text, System.Windows.Forms.RichTextBoxStreamType.RichText, password, nombre_tabla_ventana, titulo, controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
        buff_text = Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(RTF_P06_04_01 & get_extenxion_rtf_del_idioma(idioma))
        Me.Control_informacion_P06_05_02.Cargar_RTF(buff_text, System.Windows.Forms.RichTextBoxStreamType.RichText, password, nombre_tabla_ventana, titulo, controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
        ' La siguiente información son necesarios para los bloqueos
        buff_text = Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(RTF_P31_01 & get_extenxion_rtf_del_idioma(idioma))
        ' _03 is filled from the RTF_P31_01 base, not from a P06 constant.
        Me.Control_informacion_P06_05_03.Cargar_RTF(buff_text, System.Windows.Forms.RichTextBoxStreamType.RichText, password, nombre_tabla_ventana, titulo, controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)

    End Sub

    ''' <summary>
    ''' Si reveals TPanel_P06_05_01. It restores the sub-panel only when the nested No answer is
    ''' already checked, so answering Si again brings back the state the user left.
    ''' </summary>
    Private Sub Radio_P06_05_01_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P06_05_01_Si.CheckedChanged
        If Radio_P06_05_01_Si.Checked Then

            TPanel_P06_05_01.mostrar_des() : TPanel_P06_05_01.Visible = True
            ' Example: the user picks Si, then nested No, then No, then Si again. This check finds
            ' nested No still checked and shows TPanel_P06_05_01_01 again. With no nested answer
            ' yet, the sub-panel is left as it is.
            If Radio_P06_05_01_Si_01_No.Checked Then
                TPanel_P06_05_01_01.mostrar_des() : TPanel_P06_05_01_01.Visible = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' No hides TPanel_P06_05_01 and also hides TPanel_P06_05_01_01 explicitly. The nested radio
    ''' states are kept for the restore in the Si handler.
    ''' </summary>
    Private Sub Radio_P06_05_01_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P06_05_01_No.CheckedChanged
        If Radio_P06_05_01_No.Checked Then
            TPanel_P06_05_01.ocultar_des() : TPanel_P06_05_01.Visible = False
            TPanel_P06_05_01_01.ocultar_des() : TPanel_P06_05_01_01.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' The polarity is reversed in this branch: nested Si hides TPanel_P06_05_01_01 and nested No
    ''' reveals it. This matches the Radio_P06_05_01_Si_01_No test in the parent Si handler.
    ''' </summary>
    Private Sub Radio_P06_05_01_Si_01_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P06_05_01_Si_01_Si.CheckedChanged
        If Radio_P06_05_01_Si_01_Si.Checked Then
            TPanel_P06_05_01_01.ocultar_des() : TPanel_P06_05_01_01.Visible = False
        End If
    End Sub
    Private Sub Radio_P06_05_01_Si_01_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P06_05_01_Si_01_No.CheckedChanged
        If Radio_P06_05_01_Si_01_No.Checked Then
            TPanel_P06_05_01_01.mostrar_des() : TPanel_P06_05_01_01.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Same reversed polarity one level down: Si hides TPanel_P06_05_01_01_01 and No shows it.
    ''' </summary>
    Private Sub Radio_P06_05_01_Si_01_No_01_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P06_05_01_Si_01_No_01_Si.CheckedChanged
        If Radio_P06_05_01_Si_01_No_01_Si.Checked Then
            TPanel_P06_05_01_01_01.ocultar_des() : TPanel_P06_05_01_01_01.Visible = False
        End If
    End Sub
    Private Sub Radio_P06_05_01_Si_01_No_01_NO_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P06_05_01_Si_01_No_01_No.CheckedChanged
        If Radio_P06_05_01_Si_01_No_01_No.Checked Then
            TPanel_P06_05_01_01_01.mostrar_des() : TPanel_P06_05_01_01_01.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Leaf question inside TPanel_P06_05_01_01_01. It follows the usual warning rule, with No
    ''' showing Control_advertencia_P06_05_01.
    ''' </summary>
    Private Sub Radio_P06_05_01_Si_01_No_01_No_01_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P06_05_01_Si_01_No_01_No_01_Si.CheckedChanged
        If Radio_P06_05_01_Si_01_No_01_No_01_Si.Checked Then Control_advertencia_P06_05_01.Visible = False
    End Sub
    Private Sub Radio_P06_05_01_Si_01_No_01_No_01_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P06_05_01_Si_01_No_01_No_01_No.CheckedChanged
        If Radio_P06_05_01_Si_01_No_01_No_01_No.Checked Then Control_advertencia_P06_05_01.Visible = True
    End Sub

    '**********************************************************************************
    '
    '    Panel_DB_HS_06_06
    '
    '**********************************************************************************
    Private Sub Cargar_idioma_Panel_DB_HS_06_06(ByVal idioma As Idiomas.IdiomasUtilidades.Idiomas)

        ' Loads the single information control of panel 06_06 from the RTF_P06_02_01 base plus the
        ' language extension.
        Dim buff_text As System.IO.Stream
        Dim password As String = ""
        Dim titulo As String = password

        Dim nombre_tabla_ventana As String = ""

        buff_text = Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(RTF_P06_02_01 & get_extenxion_rtf_del_idioma(idioma))
        Me.Control_informacion_P06_06_01.Cargar_RTF(buff_text, System.Windows.Forms.RichTextBoxStreamType.RichText, password, nombre_tabla_ventana, titulo, controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)

    End Sub

    ''' <summary>
    ''' Si reveals TPanel_P06_06_01 and then restores exactly one of its two alternative sub-panels
    ''' from the nested answer. Nested Si shows _01 and hides _02; nested No does the reverse.
    ''' </summary>
    Private Sub Radio_P06_06_01_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P06_06_01_Si.CheckedChanged
        If Radio_P06_06_01_Si.Checked Then
            TPanel_P06_06_01.mostrar_des() : TPanel_P06_06_01.Visible = True
            ' Example: nested No, then No, then Si again leaves nested No checked, so this block
            ' is skipped and the next one shows _02 while _01 stays hidden. If neither nested
            ' button is checked, both sub-panels are left untouched.
            If Radio_P06_06_01_Si_01_Si.Checked Then
                TPanel_P06_06_01_02.ocultar_des() : TPanel_P06_06_01_02.Visible = False
                TPanel_P06_06_01_01.mostrar_des() : TPanel_P06_06_01_01.Visible = True
            End If
            If Radio_P06_06_01_Si_01_No.Checked Then
                TPanel_P06_06_01_01.ocultar_des() : TPanel_P06_06_01_01.Visible = False
                TPanel_P06_06_01_02.mostrar_des() : TPanel_P06_06_01_02.Visible = True

            End If

            ' Runs after the sub-panel restore, whatever the nested answer is. It passes
            ' Panel_DB_HS_06_07 and this panel to Poner_Panel, pairing with the Quitar_Panel call
            ' in the No handler.
            Poner_Panel(Panel_DB_HS_06_07, Panel_DB_HS_06_06)
        End If
    End Sub
    ''' <summary>
    ''' No hides the parent and both alternative sub-panels, then passes Panel_DB_HS_06_07 to
    ''' Quitar_Panel.
    ''' </summary>
    Private Sub Radio_P06_06_01_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P06_06_01_No.CheckedChanged
        If Radio_P06_06_01_No.Checked Then
            TPanel_P06_06_01.ocultar_des() : TPanel_P06_06_01.Visible = False
            TPanel_P06_06_01_01.ocultar_des() : TPanel_P06_06_01_01.Visible = False
            TPanel_P06_06_01_02.ocultar_des() : TPanel_P06_06_01_02.Visible = False

            Quitar_Panel(Panel_DB_HS_06_07)
        End If
    End Sub

    ''' <summary>
    ''' The two nested handlers keep _01 and _02 mutually exclusive: each hides the other panel
    ''' before showing its own, which is the same logic the parent Si handler repeats.
    ''' </summary>
    Private Sub Radio_P06_06_01_Si_01_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P06_06_01_Si_01_Si.CheckedChanged
        If Radio_P06_06_01_Si_01_Si.Checked Then
            TPanel_P06_06_01_02.ocultar_des() : TPanel_P06_06_01_02.Visible = False
            TPanel_P06_06_01_01.mostrar_des() : TPanel_P06_06_01_01.Visible = True
        End If
    End Sub
    Private Sub Radio_P06_06_01_Si_01_NO_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P06_06_01_Si_01_No.CheckedChanged
        If Radio_P06_06_01_Si_01_No.Checked Then
            TPanel_P06_06_01_01.ocultar_des() : TPanel_P06_06_01_01.Visible = False
            TPanel_P06_06_01_02.mostrar_des() : TPanel_P06_06_01_02.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Leaf question inside TPanel_P06_06_01_01, driving Control_advertencia_P06_06_01 with the
    ''' usual polarity.
    ''' </summary>
    Private Sub Radio_P06_06_01_Si_01_Si_01_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P06_06_01_Si_01_Si_01_Si.CheckedChanged
        If Radio_P06_06_01_Si_01_Si_01_Si.Checked Then Control_advertencia_P06_06_01.Visible = False
    End Sub
    Private Sub Radio_P06_06_01_Si_01_Si_01_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P06_06_01_Si_01_Si_01_No.CheckedChanged
        If Radio_P06_06_01_Si_01_Si_01_No.Checked Then Control_advertencia_P06_06_01.Visible = True
    End Sub

    ''' <summary>
    ''' Inside the _02 alternative, Si reveals TPanel_P06_06_01_02_01 and No hides it. The question
    ''' inside that panel drives Control_advertencia_P06_06_02.
    ''' </summary>
    Private Sub Radio_P06_06_01_Si_01_No_01_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P06_06_01_Si_01_No_01_Si.CheckedChanged
        If Radio_P06_06_01_Si_01_No_01_Si.Checked Then TPanel_P06_06_01_02_01.mostrar_des() : TPanel_P06_06_01_02_01.Visible = True
    End Sub
    Private Sub Radio_P06_06_01_Si_01_No_01_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P06_06_01_Si_01_No_01_No.CheckedChanged
        If Radio_P06_06_01_Si_01_No_01_No.Checked Then TPanel_P06_06_01_02_01.ocultar_des() : TPanel_P06_06_01_02_01.Visible = False
    End Sub

    Private Sub Radio_P06_06_01_Si_01_No_01_Si_01_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P06_06_01_Si_01_No_01_Si_01_Si.CheckedChanged
        If Radio_P06_06_01_Si_01_No_01_Si_01_Si.Checked Then Control_advertencia_P06_06_02.Visible = False
    End Sub
    Private Sub Radio_P06_06_01_Si_01_No_01_Si_01_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P06_06_01_Si_01_No_01_Si_01_No.CheckedChanged
        If Radio_P06_06_01_Si_01_No_01_Si_01_No.Checked Then Control_advertencia_P06_06_02.Visible = True
    End Sub

    '**********************************************************************************
    '
    '    Panel_DB_HS_06_07
    '
    '**********************************************************************************
    Private Sub Cargar_idioma_Panel_DB_HS_06_07(ByVal idioma As Idiomas.IdiomasUtilidades.Idiomas)

        ' Loads the single information control of panel 06_07, using the same base resource as the
        ' 06_06 loader.
        Dim buff_text As System.IO.Stream
        Dim password As String = ""
        Dim titulo As String = password

        Dim nombre_tabla_ventana As String = ""

        buff_text = Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(RTF_P06_02_01 & get_extenxion_rtf_del_idioma(idioma))
        Me.Control_informacion_P06_07_01.Cargar_RTF(buff_text, System.Windows.Forms.RichTextBoxStreamType.RichText, password, nombre_tabla_ventana, titulo, controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)

    End Sub

    ''' <summary>
    ''' Panel 06_07 has two independent top-level questions, each revealing its own TPanel. Neither
    ''' calls Poner_Panel or Quitar_Panel, and neither restores nested state.
    ''' </summary>
    Private Sub Radio_P06_07_01_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P06_07_01_Si.CheckedChanged
        If Radio_P06_07_01_Si.Checked Then
            TPanel_P06_07_01.mostrar_des() : TPanel_P06_07_01.Visible = True
        End If
    End Sub
    Private Sub Radio_P06_07_01_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P06_07_01_No.CheckedChanged
        If Radio_P06_07_01_No.Checked Then
            TPanel_P06_07_01.ocultar_des() : TPanel_P06_07_01.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Second independent question, with the same show and hide pattern for TPanel_P06_07_02.
    ''' </summary>
    Private Sub Radio_P06_07_02_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P06_07_02_Si.CheckedChanged
        If Radio_P06_07_02_Si.Checked Then
            TPanel_P06_07_02.mostrar_des() : TPanel_P06_07_02.Visible = True
        End If
    End Sub
    Private Sub Radio_P06_07_02_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P06_07_02_No.CheckedChanged
        If Radio_P06_07_02_No.Checked Then
            TPanel_P06_07_02.ocultar_des() : TPanel_P06_07_02.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Nested question inside TPanel_P06_07_01, driving Control_advertencia_P06_07_01.
    ''' </summary>
    Private Sub Radio_P06_07_01_Si_01_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P06_07_01_Si_01_Si.CheckedChanged
        If Radio_P06_07_01_Si_01_Si.Checked Then Control_advertencia_P06_07_01.Visible = False
    End Sub
    Private Sub Radio_P06_07_01_Si_01_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P06_07_01_Si_01_No.CheckedChanged
        If Radio_P06_07_01_Si_01_No.Checked Then Control_advertencia_P06_07_01.Visible = True
    End Sub

    ''' <summary>
    ''' Nested question inside TPanel_P06_07_02, driving Control_advertencia_P06_07_02.
    ''' </summary>
    Private Sub Radio_P06_07_02_Si_01_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P06_07_02_Si_01_Si.CheckedChanged
        If Radio_P06_07_02_Si_01_Si.Checked Then Control_advertencia_P06_07_02.Visible = False
    End Sub
    Private Sub Radio_P06_07_02_Si_01_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P06_07_02_Si_01_No.CheckedChanged
        If Radio_P06_07_02_Si_01_No.Checked Then Control_advertencia_P06_07_02.Visible = True
    End Sub

    '**********************************************************************************
    '
    '    Panel_DB_HS_06_08
    '
    '**********************************************************************************
    Private Sub Cargar_idioma_Panel_DB_HS_06_08(ByVal idioma As Idiomas.IdiomasUtilidades.Idiomas)

        Dim buff_text As System.IO.Stream
        Dim password As String = ""
        Dim titulo As String = password

        Dim nombre_tabla_ventana As String = ""

        ' The resource for the 06_08 controls is named by RTF_P06_02_01 plus the language
        ' extension.
        buff_text = Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(RTF_P06_02_01 & get_extenxion_rtf_del_idioma(idioma))
        Me.Control_informacion_P06_08_01.Cargar_RTF(buff_text, System.Windows.Forms.RichTextBoxStreamType.RichText, password, nombre_tabla_ventana, titulo, controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)

        Me.Control_informacion_P06_08_02.Cargar_RTF(buff_text, System.Windows.Forms.RichTextBoxStreamType.RichText, password, nombre_tabla_ventana, titulo, controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)

    End Sub

    ''' <summary>
    ''' Si reveals TPanel_P06_08_01. It restores both sub-panels _01 and _02 together only when the
    ''' nested Si is already checked; a nested No, or no nested answer, leaves them as they are.
    ''' </summary>
    Private Sub Radio_P06_08_01_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P06_08_01_Si.CheckedChanged
        If Radio_P06_08_01_Si.Checked Then
            TPanel_P06_08_01.mostrar_des() : TPanel_P06_08_01.Visible = True

            ' Example: Si, nested Si, No, then Si again; the nested Si is still checked, so both
            ' sub-panels reappear with their parent.
            If Radio_P06_08_01_Si_01_Si.Checked Then
                TPanel_P06_08_01_01.mostrar_des() : TPanel_P06_08_01_01.Visible = True
                TPanel_P06_08_01_02.mostrar_des() : TPanel_P06_08_01_02.Visible = True
            End If

        End If
    End Sub
    ''' <summary>
    ''' No hides the parent and both sub-panels, so they come back only through the restore in the
    ''' Si handler or a new nested answer.
    ''' </summary>
    Private Sub Radio_P06_08_01_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P06_08_01_No.CheckedChanged
        If Radio_P06_08_01_No.Checked Then
            TPanel_P06_08_01.ocultar_des() : TPanel_P06_08_01.Visible = False
            TPanel_P06_08_01_01.ocultar_des() : TPanel_P06_08_01_01.Visible = False
            TPanel_P06_08_01_02.ocultar_des() : TPanel_P06_08_01_02.Visible = False

        End If
    End Sub

    ''' <summary>
    ''' The nested question shows or hides _01 and _02 as one pair, unlike 06_06, where the two
    ''' sub-panels are alternatives.
    ''' </summary>
    Private Sub Radio_P06_08_01_Si_01_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P06_08_01_Si_01_Si.CheckedChanged
        If Radio_P06_08_01_Si_01_Si.Checked Then
            TPanel_P06_08_01_01.mostrar_des() : TPanel_P06_08_01_01.Visible = True
            TPanel_P06_08_01_02.mostrar_des() : TPanel_P06_08_01_02.Visible = True
        End If
    End Sub
    Private Sub Radio_P06_08_01_Si_01_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P06_08_01_Si_01_No.CheckedChanged
        If Radio_P06_08_01_Si_01_No.Checked Then
            TPanel_P06_08_01_01.ocultar_des() : TPanel_P06_08_01_01.Visible = False
            TPanel_P06_08_01_02.ocultar_des() : TPanel_P06_08_01_02.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Third level: the question in TPanel_P06_08_01_01 controls TPanel_P06_08_01_01_01, with Si
    ''' showing and No hiding.
    ''' </summary>
    Private Sub Radio_P06_08_01_Si_01_Si_01_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P06_08_01_Si_01_Si_01_Si.CheckedChanged
        If Radio_P06_08_01_Si_01_Si_01_Si.Checked Then
            TPanel_P06_08_01_01_01.mostrar_des() : TPanel_P06_08_01_01_01.Visible = True
        End If
    End Sub
    Private Sub Radio_P06_08_01_Si_01_Si_01_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P06_08_01_Si_01_Si_01_No.CheckedChanged
        If Radio_P06_08_01_Si_01_Si_01_No.Checked Then
            TPanel_P06_08_01_01_01.ocultar_des() : TPanel_P06_08_01_01_01.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Same pattern for the question in TPanel_P06_08_01_02, which controls TPanel_P06_08_01_02_01.
    ''' </summary>
    Private Sub Radio_P06_08_01_Si_01_Si_02_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P06_08_01_Si_01_Si_02_Si.CheckedChanged
        If Radio_P06_08_01_Si_01_Si_02_Si.Checked Then
            TPanel_P06_08_01_02_01.mostrar_des() : TPanel_P06_08_01_02_01.Visible = True
        End If
    End Sub
    Private Sub Radio_P06_08_01_Si_01_Si_02_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P06_08_01_Si_01_Si_02_No.CheckedChanged
        If Radio_P06_08_01_Si_01_Si_02_No.Checked Then
            TPanel_P06_08_01_02_01.ocultar_des() : TPanel_P06_08_01_02_01.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Fourth-level leaves: each chain ends in its own warning, _01 under the first sub-panel chain
    ''' and _02 under the second.
    ''' </summary>
    Private Sub Radio_P06_08_01_Si_01_Si_01_Si_01_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P06_08_01_Si_01_Si_01_Si_01_Si.CheckedChanged
        If Radio_P06_08_01_Si_01_Si_01_Si_01_Si.Checked Then
            Control_advertencia_P06_08_01.Visible = False
        End If
    End Sub
    Private Sub Radio_P06_08_01_Si_01_Si_01_Si_01_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P06_08_01_Si_01_Si_01_Si_01_No.CheckedChanged
        If Radio_P06_08_01_Si_01_Si_01_Si_01_No.Checked Then
            Control_advertencia_P06_08_01.Visible = True
        End If
    End Sub
    Private Sub Radio_P06_08_01_Si_01_Si_02_Si_01_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P06_08_01_Si_01_Si_02_Si_01_Si.CheckedChanged
        If Radio_P06_08_01_Si_01_Si_02_Si_01_Si.Checked Then
            Control_advertencia_P06_08_02.Visible = False
        End If
    End Sub
    Private Sub Radio_P06_08_01_Si_01_Si_02_Si_01_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P06_08_01_Si_01_Si_02_Si_01_No.CheckedChanged
        If Radio_P06_08_01_Si_01_Si_02_Si_01_No.Checked Then
            Control_advertencia_P06_08_02.Visible = True
        End If
    End Sub

    '**********************************************************************************
    '
    '    Panel_DB_HS_06_09
    '
    '**********************************************************************************
    Private Sub Cargar_idioma_Panel_DB_HS_06_09(ByVal idioma As Idiomas.IdiomasUtilidades.Idiomas)

        ' Both information controls of panel 06_09 receive RTF_P06_09_01, each from its own
        ' Get_Stream_Recurso_Incrustado call.
        Dim buff_text As System.IO.Stream
        Dim password As String = ""
        Dim titulo As String = password
        Dim nombre_tabla_ventana As String = ""

        buff_text = Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(RTF_P06_09_01 & get_extenxion_rtf_del_idioma(idioma))
        Me.Control_informacion_P06_09_01.Cargar_RTF(buff_text, System.Windows.Forms.RichTextBoxStreamType.RichText, password, nombre_tabla_ventana, titulo, controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)

        buff_text = Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(RTF_P06_09_01 & get_extenxion_rtf_del_idioma(idioma))
        Me.Control_informacion_P06_09_02.Cargar_RTF(buff_text, System.Windows.Forms.RichTextBoxStreamType.RichText, password, nombre_tabla_ventana, titulo, controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
    End Sub

    ''' <summary>
    ''' Si reveals all three TPanels of panel 06_09 at once, each with mostrar_des followed by
    ''' Visible = True.
    ''' </summary>
    Private Sub Radio_P06_09_01_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P06_09_01_Si.CheckedChanged
        If Radio_P06_09_01_Si.Checked Then
            TPanel_P06_09_01.mostrar_des() : TPanel_P06_09_01.Visible = True
            TPanel_P06_09_02.mostrar_des() : TPanel_P06_09_02.Visible = True
            TPanel_P06_09_03.mostrar_des() : TPanel_P06_09_03.Visible = True
        End If
    End Sub
End Class
'** Fin del archivo
