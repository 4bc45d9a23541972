' Drives part of a questionnaire form. Each yes/no answer or checkbox shows or hides the content
' that depends on it, and loader routines fill information controls with RTF text in the chosen
' language. Both buttons of each radio pair call one routine that reads the Checked state of both
' buttons. A Yes answer calls mostrar_des and sets Visible to True on inner panels, or adds
' follow-up question panels through Poner_Panel. A No answer mirrors this with ocultar_des,
' Visible set to False, and Quitar_Panel. Every routine here works only on controls of the form,
' and two handlers open a help PDF and an image viewer.
Imports Tipos_de_datos


Partial Public Class Form_Codigo_Tecnico_DB_HS_S4
    Inherits formulario_resx.form_resx


#Region "P42"

    'P43_03_Conclusion. Obras de saneamiento general o de reparación de conducciones vistas (ver P2.43)
    Private Sub Ckb_P43_03_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ckb_P43_03.CheckedChanged
        ' The warning follows the checkbox on each change: checking Ckb_P43_03 shows it and
        ' unchecking hides it.
        If (Ckb_P43_03.Checked) Then
            Control_advertencia_P43_01.Visible = True
        Else
            Control_advertencia_P43_01.Visible = False
        End If

    End Sub

    'P3-03 Idem P2.75
    Private Sub Radio_P43_03_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P43_03_Si.CheckedChanged
        ' Both buttons of the pair go to the same routine. It ignores sender and reads both
        ' buttons, so the result depends only on the current state of the pair, not on which
        ' button raised the event.
        Sub_Radio_P43_03_Si()
    End Sub

    Private Sub Radio_P43_03_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P43_03_No.CheckedChanged
        ' Changing the answer changes Checked on both buttons, so the routine can run once for
        ' each of them. Both runs set the same Visible values, because those values come only from
        ' the pair's state.
        Sub_Radio_P43_03_Si()
    End Sub

    ''' <summary>
    ''' Yes shows the follow-up panels P43_04 and P43_05, and No hides them. If neither button is
    ''' checked, as before the user has answered, no branch runs and the panels keep their current
    ''' state.
    ''' </summary>
    Private Sub Sub_Radio_P43_03_Si()
        If Radio_P43_03_Si.Checked Then
            ' Each panel gets mostrar_des before it is made visible. The No branch mirrors this by
            ' calling ocultar_des before hiding the panel, so every panel receives the matching
            ' call in both directions.
            TPanel_P43_04.mostrar_des()
            TPanel_P43_04.Visible = True
            TPanel_P43_05.mostrar_des()
            TPanel_P43_05.Visible = True

        ElseIf Radio_P43_03_No.Checked Then
            TPanel_P43_04.ocultar_des()
            TPanel_P43_04.Visible = False
            TPanel_P43_05.ocultar_des()
            TPanel_P43_05.Visible = False

        End If
    End Sub

    ''' <summary>
    ''' Loads the four P48 information controls with RTF text in the given language. For each one,
    ''' the resource name is the base constant followed by the extension that
    ''' get_extenxion_rtf_del_idioma returns for idioma. The embedded stream found under that name
    ''' goes to Cargar_RTF as rich text. The block repeats for RTF_P48_01 to RTF_P48_04, and each
    ''' target control has the same number as its constant.
    ''' </summary>
    Private Sub Cargar_idioma_Panel_DB_HS4_48(ByVal idioma As Idiomas.IdiomasUtilidades.Idiomas)
        Dim rutas_rtf_recurso As String = RTF_P48_01

        Dim stream As System.IO.Stream

        ' String.Concat puts the language extension after the base name, so the language changes
        ' only the end of the resource name. Finding the resource is left entirely to
        ' Get_Stream_Recurso_Incrustado.
        stream = Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(String.Concat(rutas_rtf_recurso, Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(idioma)))

        ' Title, alternate title and description start empty and are passed to Cargar_RTF together
        ' with the stream and the display mode.
        Dim titulo As String = ""
        Dim titulo_alt As String = ""
        Dim descripcion As String = ""

        Control_informacion_P48_01.Cargar_RTF(stream, System.Windows.Forms.RichTextBoxStreamType.RichText, titulo, titulo_alt, descripcion, controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)

        ' The stream variable and the text variables are reused for the next resource. The strings
        ' are set back to empty before each call, so every control receives the same empty values.
        rutas_rtf_recurso = RTF_P48_02

        stream = Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(String.Concat(rutas_rtf_recurso, Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(idioma)))

        titulo = ""
        titulo_alt = ""
        descripcion = ""

        Control_informacion_P48_02.Cargar_RTF(stream, System.Windows.Forms.RichTextBoxStreamType.RichText, titulo, titulo_alt, descripcion, controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)

        rutas_rtf_recurso = RTF_P48_03

        stream = Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(String.Concat(rutas_rtf_recurso, Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(idioma)))

        titulo = ""
        titulo_alt = ""
        descripcion = ""

        Control_informacion_P48_03.Cargar_RTF(stream, System.Windows.Forms.RichTextBoxStreamType.RichText, titulo, titulo_alt, descripcion, controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)

        rutas_rtf_recurso = RTF_P48_04

        stream = Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(String.Concat(rutas_rtf_recurso, Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(idioma)))

        titulo = ""
        titulo_alt = ""
        descripcion = ""

        Control_informacion_P48_04.Cargar_RTF(stream, System.Windows.Forms.RichTextBoxStreamType.RichText, titulo, titulo_alt, descripcion, controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)

    End Sub

    ''' <summary>
    ''' Opens the bundled PDF through the shell with whatever program the system links to that file
    ''' type.
    ''' </summary>
    Private Sub Lbl_Axuda_P49_01_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lbl_Axuda_P49_01.Click
        Try
            ' The path is built from the executable's folder, so it does not depend on the
            ' working directory.
            System.Diagnostics.Process.Start(System.Windows.Forms.Application.StartupPath & "\00 Documentos\Otros\Codigo tecnico\R.D. 13712007 db-hr.pdf")
        Catch ex As Exception
            ' Any exception from Process.Start, such as a missing file or no program able to open
            ' it, is caught. It is shown as message "203" in the current interface language in an
            ' exclamation box, and the click handler does not fail.
            Idiomas.IdiomasUtilidades.mostrar_mensaxe("203", idiomaToInt(), MsgBoxStyle.Exclamation, "", False)
        End Try
    End Sub

    'P51_02_Aplicación.Tendido de cables( ver P2.51 y 52)
    Private Sub Radio_P51_02_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P51_02_Si.CheckedChanged
        Sub_Radio_P51_02_Si()
    End Sub
    Private Sub Radio_P51_02_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P51_02_No.CheckedChanged
        Sub_Radio_P51_02_Si()
    End Sub

    ''' <summary>
    ''' Yes shows both P51 follow-up panels and No hides them. With neither button checked, nothing
    ''' changes.
    ''' </summary>
    Private Sub Sub_Radio_P51_02_Si()
        If Radio_P51_02_Si.Checked Then
            TPanel_P51_02.mostrar_des()
            TPanel_P51_02.Visible = True

            TPanel_P51_03.mostrar_des()
            TPanel_P51_03.Visible = True

        ElseIf Radio_P51_02_No.Checked Then
            TPanel_P51_02.ocultar_des()
            TPanel_P51_02.Visible = False
            TPanel_P51_03.ocultar_des()
            TPanel_P51_03.Visible = False

        End If
    End Sub

    'P52_03_Diseño y dimensionado de instalaciones eléctricas (ver P2.52)
    Private Sub Radio_P52_03_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P52_03_Si.CheckedChanged
        Sub_Radio_P52_03_Si()
    End Sub
    Private Sub Radio_P52_03_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P52_03_No.CheckedChanged
        Sub_Radio_P52_03_Si()
    End Sub
    ''' <summary>
    ''' Besides toggling TPanel_P52_01, this answer adds or removes a whole question panel.
    ''' Poner_Panel receives Panel_DB_HS4_53 first and the current question's Panel_DB_HS4_52
    ''' second. The No branch passes only Panel_DB_HS4_53 to Quitar_Panel.
    ''' </summary>
    Private Sub Sub_Radio_P52_03_Si()
        If Radio_P52_03_Si.Checked Then
            TPanel_P52_01.mostrar_des()
            TPanel_P52_01.Visible = True

            Poner_Panel(Panel_DB_HS4_53, Panel_DB_HS4_52)

        ElseIf Radio_P52_03_No.Checked Then
            TPanel_P52_01.ocultar_des()
            TPanel_P52_01.Visible = False

            Quitar_Panel(Panel_DB_HS4_53)

        End If
    End Sub

    Private Sub Radio_P53_01_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P53_01_Si.CheckedChanged
        Sub_Radio_P53_01_Si()
    End Sub
    Private Sub Radio_P53_01_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P53_01_No.CheckedChanged
        Sub_Radio_P53_01_Si()
    End Sub

    ''' <summary>
    ''' Yes shows both P53_01 sub-panels and No hides them, using the same mostrar_des and
    ''' ocultar_des pairing as the other routines.
    ''' </summary>
    Private Sub Sub_Radio_P53_01_Si()
        If Radio_P53_01_Si.Checked Then
            TPanel_P53_01_01.mostrar_des()
            TPanel_P53_01_01.Visible = True
            TPanel_P53_01_02.mostrar_des()
            TPanel_P53_01_02.Visible = True

        ElseIf Radio_P53_01_No.Checked Then
            TPanel_P53_01_01.ocultar_des()
            TPanel_P53_01_01.Visible = False
            TPanel_P53_01_02.ocultar_des()
            TPanel_P53_01_02.Visible = False

        End If
    End Sub

    'P54_01_Conclusión
    Private Sub Ckb_P54_01_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ckb_P54_01.CheckedChanged
        Sub_Ckb_P54_01()
    End Sub

    Private Sub Ckb_P54_02_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ckb_P54_02.CheckedChanged
        Sub_Ckb_P54_01()
    End Sub

    ''' <summary>
    ''' The warning appears only when both checkboxes are clear. For example, P54_01 clear and
    ''' P54_02 checked gives False Or True, which is True, so the warning is hidden. Both checkboxes
    ''' call this routine, so the result always reflects both states.
    ''' </summary>
    Private Sub Sub_Ckb_P54_01()
        If Ckb_P54_01.Checked Or Ckb_P54_02.Checked Then
            Control_advertencia_P54_01.Visible = False
        Else
            Control_advertencia_P54_01.Visible = True
        End If
    End Sub
    
    'P55_01_Definición de líneas mediante esquemas unifilares con los diámetros calculados
    Private Sub Radio_P55_01_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P55_01_Si.CheckedChanged
        Sub_Radio_P55_01_Si()
    End Sub
    Private Sub Radio_P55_01_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P55_01_No.CheckedChanged
        Sub_Radio_P55_01_Si()
    End Sub

    ''' <summary>
    ''' Yes toggles TPanel_P55_01 and adds three question panels as a chain: 56 with 55 as second
    ''' argument, 57 with 56, and 58 with 57. Each call names the panel from the previous call, so
    ''' the calls follow the chain from the current question outward. No hides the inner panel and
    ''' removes the same three panels in the same order.
    ''' </summary>
    Private Sub Sub_Radio_P55_01_Si()
        If Radio_P55_01_Si.Checked Then
            TPanel_P55_01.mostrar_des()
            TPanel_P55_01.Visible = True
            Poner_Panel(Panel_DB_HS4_56, Panel_DB_HS4_55)
            Poner_Panel(Panel_DB_HS4_57, Panel_DB_HS4_56)
            Poner_Panel(Panel_DB_HS4_58, Panel_DB_HS4_57)

        ElseIf Radio_P55_01_No.Checked Then
            TPanel_P55_01.ocultar_des()
            TPanel_P55_01.Visible = False
            Quitar_Panel(Panel_DB_HS4_56)
            Quitar_Panel(Panel_DB_HS4_57)
            Quitar_Panel(Panel_DB_HS4_58)

        End If
    End Sub

    'P61_01_En ramales de sección constante.
    Private Sub Radio_P61_01_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P61_01_Si.CheckedChanged
        Sub_Radio_P61_01_Si()
    End Sub
    Private Sub Radio_P61_01_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P61_01_No.CheckedChanged
        Sub_Radio_P61_01_Si()
    End Sub

    ''' <summary>
    ''' This answer has no inner panels and only adds or removes Panel_DB_HS4_62, passing
    ''' Panel_DB_HS4_61 as the second argument. The "= True" test gives the same result as the plain
    ''' Checked tests elsewhere.
    ''' </summary>
    Private Sub Sub_Radio_P61_01_Si()
        If Radio_P61_01_Si.Checked Then
            Poner_Panel(Panel_DB_HS4_62, Panel_DB_HS4_61)

        ElseIf Radio_P61_01_No.Checked = True Then
            Quitar_Panel(Panel_DB_HS4_62)
            
        End If
    End Sub

    'P65_01_Aislamiento térmico en conductos de agua
    Private Sub Radio_P65_01_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P65_01_Si.CheckedChanged
        Sub_Radio_P65_01_Si()
    End Sub
    Private Sub Radio_P65_01_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P65_01_No.CheckedChanged
        Sub_Radio_P65_01_Si()
    End Sub

    ''' <summary>
    ''' Yes shows the three P65 panels and No hides them. Each panel gets mostrar_des or ocultar_des
    ''' just before its Visible change.
    ''' </summary>
    Private Sub Sub_Radio_P65_01_Si()
        If Radio_P65_01_Si.Checked Then
            TPanel_P65_01.mostrar_des()
            TPanel_P65_01.Visible = True
            TPanel_P65_02.mostrar_des()
            TPanel_P65_02.Visible = True
            TPanel_P65_03.mostrar_des()
            TPanel_P65_03.Visible = True


        ElseIf Radio_P65_01_No.Checked Then
            TPanel_P65_01.ocultar_des()
            TPanel_P65_01.Visible = False
            TPanel_P65_02.ocultar_des()
            TPanel_P65_02.Visible = False
            TPanel_P65_03.ocultar_des()
            TPanel_P65_03.Visible = False

        End If
    End Sub


    'P69_01_Aislamiento térmico y acústico en conductos de extracción de aire
    Private Sub Radio_P69_01_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P69_01_Si.CheckedChanged
        Sub_Radio_P69_01_Si()
    End Sub
    Private Sub Radio_P69_01_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P69_01_No.CheckedChanged
        Sub_Radio_P69_01_Si()
    End Sub

    ''' <summary>
    ''' Yes shows both P69 panels and No hides them; with neither button checked, nothing changes.
    ''' </summary>
    Private Sub Sub_Radio_P69_01_Si()
        If Radio_P69_01_Si.Checked Then
            TPanel_P69_01.mostrar_des()
            TPanel_P69_01.Visible = True
            TPanel_P69_02.mostrar_des()
            TPanel_P69_02.Visible = True

        ElseIf Radio_P69_01_No.Checked Then
            TPanel_P69_01.ocultar_des()
            TPanel_P69_01.Visible = False
            TPanel_P69_02.ocultar_des()
            TPanel_P69_02.Visible = False

        End If
    End Sub

    'P70_01_Barandillas
    Private Sub Radio_P70_01_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P70_01_Si.CheckedChanged
        Sub_Radio_P70_01_Si()
    End Sub
    Private Sub Radio_P70_01_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P70_01_No.CheckedChanged
        Sub_Radio_P70_01_Si()
    End Sub

    ''' <summary>
    ''' Yes chains two question panels: 71 after 70, then 72 after 71. No removes 71 and then 72.
    ''' Nothing else on the form changes.
    ''' </summary>
    Private Sub Sub_Radio_P70_01_Si()
        If Radio_P70_01_Si.Checked Then
            Poner_Panel(Panel_DB_HS4_71, Panel_DB_HS4_70)
            Poner_Panel(Panel_DB_HS4_72, Panel_DB_HS4_71)

        ElseIf Radio_P70_01_No.Checked Then
            Quitar_Panel(Panel_DB_HS4_71)
            Quitar_Panel(Panel_DB_HS4_72)

        End If
    End Sub

    ''' <summary>
    ''' Single-resource form of the loader pattern. It fills Control_informacion_P71_01 from
    ''' RTF_P71_01 plus the language extension.
    ''' </summary>
    Private Sub Cargar_idioma_Panel_DB_HS4_71(ByVal idioma As Idiomas.IdiomasUtilidades.Idiomas)
        Dim rutas_rtf_recurso As String = RTF_P71_01

        Dim stream As System.IO.Stream

        stream = Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(String.Concat(rutas_rtf_recurso, Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(idioma)))

        Dim titulo As String = ""
        Dim titulo_alt As String = ""
        Dim descripcion As String = ""

        Control_informacion_P71_01.Cargar_RTF(stream, System.Windows.Forms.RichTextBoxStreamType.RichText, titulo, titulo_alt, descripcion, controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
    End Sub

    'P73_01. Dimensionado y trazado de las conducciones
    Private Sub Radio_P73_01_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P73_01_Si.CheckedChanged
        Sub_Radio_P73_01_Si()
    End Sub
    Private Sub Radio_P73_01_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P73_01_No.CheckedChanged
        Sub_Radio_P73_01_Si()
    End Sub

    ''' <summary>
    ''' Yes adds panel 74 after 73 and panel 75 after 74, and No removes 74 and then 75. The second
    ''' argument of each Poner_Panel call is the panel added just before it.
    ''' </summary>
    Private Sub Sub_Radio_P73_01_Si()
        If Radio_P73_01_Si.Checked Then
            Poner_Panel(Panel_DB_HS4_74, Panel_DB_HS4_73)
            Poner_Panel(Panel_DB_HS4_75, Panel_DB_HS4_74)


        ElseIf Radio_P73_01_No.Checked Then
            Quitar_Panel(Panel_DB_HS4_74)
            Quitar_Panel(Panel_DB_HS4_75)

        End If
    End Sub

    'P76_01_Evacuación de las aguas residuales y pluviales
    Private Sub Radio_P76_01_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P76_01_Si.CheckedChanged
        Sub_Radio_P76_01_Si()
    End Sub
    Private Sub Radio_P76_01_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P76_01_No.CheckedChanged
        Sub_Radio_P76_01_Si()
    End Sub

    ''' <summary>
    ''' Yes chains three panels from 76: 77, then 78, then 79. No removes them in the same order.
    ''' </summary>
    Private Sub Sub_Radio_P76_01_Si()
        If Radio_P76_01_Si.Checked Then
            Poner_Panel(Panel_DB_HS4_77, Panel_DB_HS4_76)
            Poner_Panel(Panel_DB_HS4_78, Panel_DB_HS4_77)
            Poner_Panel(Panel_DB_HS4_79, Panel_DB_HS4_78)
        ElseIf Radio_P76_01_No.Checked Then
            Quitar_Panel(Panel_DB_HS4_77)
            Quitar_Panel(Panel_DB_HS4_78)
            Quitar_Panel(Panel_DB_HS4_79)
        End If
    End Sub

    'P80_01_Amianto
    Private Sub Radio_P80_01_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P80_01_Si.CheckedChanged
        Sub_Radio_P80_01_Si()
    End Sub

    ''' <summary>
    ''' This handler is wired to Radio_P80_01_No, so it drives the P80 answer despite its name.
    ''' </summary>
    Private Sub Radio_P81_01_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P80_01_No.CheckedChanged
        Sub_Radio_P80_01_Si()
    End Sub

    ''' <summary>
    ''' Only Panel_DB_HS4_81 depends on this answer. It is added with Panel_DB_HS4_80 as second
    ''' argument on Yes and removed on No.
    ''' </summary>
    Private Sub Sub_Radio_P80_01_Si()
        If Radio_P80_01_Si.Checked Then
            Poner_Panel(Panel_DB_HS4_81, Panel_DB_HS4_80)

        ElseIf Radio_P80_01_No.Checked Then
            Quitar_Panel(Panel_DB_HS4_81)
        End If
    End Sub

    'P82_01_Instalación de tubos y aparatos en cubiertas
    Private Sub Radio_P82_01_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P82_01_Si.CheckedChanged
        Sub_Radio_P82_01_Si()
    End Sub
    Private Sub Radio_P82_01_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P82_01_No.CheckedChanged
        Sub_Radio_P82_01_Si()
    End Sub

    ''' <summary>
    ''' Uses both mechanisms in one answer. The two inner P82 panels are toggled first, and then
    ''' question panel 83 is added with 82 as second argument, or removed.
    ''' </summary>
    Private Sub Sub_Radio_P82_01_Si()
        If Radio_P82_01_Si.Checked Then
            TPanel_P82_01.mostrar_des()
            TPanel_P82_01.Visible = True
            TPanel_P82_02.mostrar_des()
            TPanel_P82_02.Visible = True
            Poner_Panel(Panel_DB_HS4_83, Panel_DB_HS4_82)

        ElseIf Radio_P82_01_No.Checked Then
            TPanel_P82_01.ocultar_des()
            TPanel_P82_01.Visible = False
            TPanel_P82_02.ocultar_des()
            TPanel_P82_02.Visible = False
            Quitar_Panel(Panel_DB_HS4_83)
        End If
    End Sub

    'P83_02_Evacuación de humos y gases de la combustión
    Private Sub Radio_P83_02_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P83_02_Si.CheckedChanged
        Sub_Radio_P83_02_Si()
    End Sub
    Private Sub Radio_P83_02_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P83_02_No.CheckedChanged
        Sub_Radio_P83_02_Si()
    End Sub

    ''' <summary>
    ''' Yes shows both P83_02 sub-panels and No hides them. No question panel is added or removed.
    ''' </summary>
    Private Sub Sub_Radio_P83_02_Si()
        If Radio_P83_02_Si.Checked Then
            TPanel_P83_02_01.mostrar_des()
            TPanel_P83_02_01.Visible = True
            TPanel_P83_02_02.mostrar_des()
            TPanel_P83_02_02.Visible = True

        ElseIf Radio_P83_02_No.Checked Then
            TPanel_P83_02_01.ocultar_des()
            TPanel_P83_02_01.Visible = False
            TPanel_P83_02_02.ocultar_des()
            TPanel_P83_02_02.Visible = False

        End If
    End Sub

    'P85_01_Punto limpio
    Private Sub Radio_P85_01_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P85_01_Si.CheckedChanged
        Sub_Radio_P85_01_Si()
    End Sub
    Private Sub Radio_P85_01_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P85_01_No.CheckedChanged
        Sub_Radio_P85_01_Si()
    End Sub

    ''' <summary>
    ''' Yes shows both P85 panels and No hides them; with neither button checked, nothing changes.
    ''' </summary>
    Private Sub Sub_Radio_P85_01_Si()
        If Radio_P85_01_Si.Checked Then
            TPanel_P85_01.mostrar_des()
            TPanel_P85_01.Visible = True
            TPanel_P85_02.mostrar_des()
            TPanel_P85_02.Visible = True

        ElseIf Radio_P85_01_No.Checked Then
            TPanel_P85_01.ocultar_des()
            TPanel_P85_01.Visible = False
            TPanel_P85_02.ocultar_des()
            TPanel_P85_02.Visible = False
        End If
    End Sub

    'P86_01_Accesibilidad
    Private Sub Radio_P86_01_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P86_01_Si.CheckedChanged
        Sub_Radio_P86_01_Si()
    End Sub
    Private Sub Radio_P86_01_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P86_01_No.CheckedChanged
        Sub_Radio_P86_01_Si()
    End Sub

    ''' <summary>
    ''' Like P82, this toggles two inner panels and then adds or removes question panel 87, which is
    ''' tied to panel 86.
    ''' </summary>
    Private Sub Sub_Radio_P86_01_Si()
        If Radio_P86_01_Si.Checked Then
            TPanel_P86_01.mostrar_des()
            TPanel_P86_01.Visible = True
            TPanel_P86_02.mostrar_des()
            TPanel_P86_02.Visible = True
            Poner_Panel(Panel_DB_HS4_87, Panel_DB_HS4_86)

        ElseIf Radio_P86_01_No.Checked Then
            TPanel_P86_01.ocultar_des()
            TPanel_P86_01.Visible = False
            TPanel_P86_02.ocultar_des()
            TPanel_P86_02.Visible = False
            Quitar_Panel(Panel_DB_HS4_87)

        End If
    End Sub
    ''' <summary>
    ''' Loads the two P88 information controls, RTF_P88_01 into Control_informacion_P88_01 and
    ''' RTF_P88_02 into Control_informacion_P88_02, with the language extension added to each name.
    ''' </summary>
    Private Sub Cargar_idioma_Panel_DB_HS4_88(ByVal idioma As Idiomas.IdiomasUtilidades.Idiomas)
        Dim rutas_rtf_recurso As String = RTF_P88_01

        Dim stream As System.IO.Stream

        stream = Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(String.Concat(rutas_rtf_recurso, Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(idioma)))

        Dim titulo As String = ""
        Dim titulo_alt As String = ""
        Dim descripcion As String = ""

        Control_informacion_P88_01.Cargar_RTF(stream, System.Windows.Forms.RichTextBoxStreamType.RichText, titulo, titulo_alt, descripcion, controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)

        rutas_rtf_recurso = RTF_P88_02

        stream = Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(String.Concat(rutas_rtf_recurso, Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(idioma)))

        titulo = ""
        titulo_alt = ""
        descripcion = ""

        Control_informacion_P88_02.Cargar_RTF(stream, System.Windows.Forms.RichTextBoxStreamType.RichText, titulo, titulo_alt, descripcion, controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)

    End Sub


    ''' <summary>
    ''' Loads the four P89 information controls in numeric order, each from its own RTF constant
    ''' plus the extension for idioma, using the same stream and text reset steps.
    ''' </summary>
    Private Sub Cargar_idioma_Panel_DB_HS4_89(ByVal idioma As Idiomas.IdiomasUtilidades.Idiomas)
        Dim rutas_rtf_recurso As String = RTF_P89_01

        Dim stream As System.IO.Stream

        stream = Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(String.Concat(rutas_rtf_recurso, Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(idioma)))

        Dim titulo As String = ""
        Dim titulo_alt As String = ""
        Dim descripcion As String = ""

        Control_informacion_P89_01.Cargar_RTF(stream, System.Windows.Forms.RichTextBoxStreamType.RichText, titulo, titulo_alt, descripcion, controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)

        rutas_rtf_recurso = RTF_P89_02

        stream = Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(String.Concat(rutas_rtf_recurso, Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(idioma)))

        titulo = ""
        titulo_alt = ""
        descripcion = ""

        Control_informacion_P89_02.Cargar_RTF(stream, System.Windows.Forms.RichTextBoxStreamType.RichText, titulo, titulo_alt, descripcion, controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)

        rutas_rtf_recurso = RTF_P89_03

        stream = Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(String.Concat(rutas_rtf_recurso, Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(idioma)))

        titulo = ""
        titulo_alt = ""
        descripcion = ""

        Control_informacion_P89_03.Cargar_RTF(stream, System.Windows.Forms.RichTextBoxStreamType.RichText, titulo, titulo_alt, descripcion, controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)

        rutas_rtf_recurso = RTF_P89_04

        stream = Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(String.Concat(rutas_rtf_recurso, Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(idioma)))

        titulo = ""
        titulo_alt = ""
        descripcion = ""

        Control_informacion_P89_04.Cargar_RTF(stream, System.Windows.Forms.RichTextBoxStreamType.RichText, titulo, titulo_alt, descripcion, controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)

    End Sub

    ''' <summary>
    ''' Fills the one P90 information control from RTF_P90_01 plus the language extension.
    ''' </summary>
    Private Sub Cargar_idioma_Panel_DB_HS4_90(ByVal idioma As Idiomas.IdiomasUtilidades.Idiomas)
        Dim rutas_rtf_recurso As String = RTF_P90_01

        Dim stream As System.IO.Stream

        stream = Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(String.Concat(rutas_rtf_recurso, Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(idioma)))

        Dim titulo As String = ""
        Dim titulo_alt As String = ""
        Dim descripcion As String = ""

        Control_informacion_P90_01.Cargar_RTF(stream, System.Windows.Forms.RichTextBoxStreamType.RichText, titulo, titulo_alt, descripcion, controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
    End Sub

    ''' <summary>
    ''' Loads the two P91 information controls from RTF_P91_01 and RTF_P91_02, with the language
    ''' extension added to each name.
    ''' </summary>
    Private Sub Cargar_idioma_Panel_DB_HS4_91(ByVal idioma As Idiomas.IdiomasUtilidades.Idiomas)
        Dim rutas_rtf_recurso As String = RTF_P91_01

        Dim stream As System.IO.Stream

        stream = Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(String.Concat(rutas_rtf_recurso, Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(idioma)))

        Dim titulo As String = ""
        Dim titulo_alt As String = ""
        Dim descripcion As String = ""

        Control_informacion_P91_01.Cargar_RTF(stream, System.Windows.Forms.RichTextBoxStreamType.RichText, titulo, titulo_alt, descripcion, controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)

        rutas_rtf_recurso = RTF_P91_02

        stream = Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(String.Concat(rutas_rtf_recurso, Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(idioma)))

        titulo = ""
        titulo_alt = ""
        descripcion = ""

        Control_informacion_P91_02.Cargar_RTF(stream, System.Windows.Forms.RichTextBoxStreamType.RichText, titulo, titulo_alt, descripcion, controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)

    End Sub

    ''' <summary>
    ''' One handler serves all six image controls listed. It receives the clicked control as c and
    ''' opens a viewer showing that control's title and image, with an empty window title.
    ''' </summary>
    Private Sub Ctrl_imagen_Evento_click_sobre_la_imagen(ByVal c As controles.Ctrl_imagen) Handles Ctrl_imagen_P08_01.Evento_click_sobre_la_imagen, Ctrl_imagen_P47_01.Evento_click_sobre_la_imagen, _
        Ctrl_imagen_P26_02.Evento_click_sobre_la_imagen, Ctrl_imagen_P26_01.Evento_click_sobre_la_imagen, Ctrl_imagen_P13_02.Evento_click_sobre_la_imagen, _
        Ctrl_imagen_P13_01.Evento_click_sobre_la_imagen

        Dim frm As New controles.Form_mostrar_imaxe
        frm.TituloFormulario = ""

        frm.TituloImaxe = c.Titulo

        frm.Imaxe = c.Imagen

        ' ShowDialog blocks until the viewer is closed. A form shown this way is not disposed when
        ' it closes, so Dispose is called right after to free it.
        frm.ShowDialog()
        frm.Dispose()
    End Sub

#End Region

    ''' <summary>
    ''' Public delegate types nested in the form: one takes no arguments, one takes a menu string
    ''' and one takes a section number.
    ''' </summary>
    Public Delegate Sub Evento_HS_e_de_aplicacionEventHandler()
    Public Delegate Sub Evento_estadoEventHandler(ByVal menu As String)
    Public Delegate Sub Evento_ir_a_seccionEventHandler(ByVal num_seccion As Integer)
End Class
