' Event handlers and language loaders for panels 05 to 13 of the DB_SU form. The
' Cargar_idioma_PanelNN methods fill information boxes for the chosen language, either from
' embedded RTF resources or from message keys, and set the text of each warning control. The
' CheckedChanged handlers react to Si/No radios and checkboxes in three ways: they show or hide
' warnings, they reveal or hide nested TPanel sub-sections, and they add or remove whole later
' panels through Poner_Panel and Quitar_Panel. All state lives in the controls' Checked and
' Visible values, plus _tipo_de_obra, which picks the panel 07 variant. The link labels open help
' through Mostrar_informacion, using the same keys the loaders use.
Imports CTE.Tipos_de_datos.Enumerados
Imports CTE.Tipos_de_datos.Funciones_Nuevos_Tipos
Imports CTE.Constantes
Imports Idiomas.IdiomasUtilidades

Partial Public Class Form_Codigo_Tecnico_DB_SU
    Inherits formulario_resx.form_resx

    ''' <summary>
    ''' WinForms raises CheckedChanged both on the radio being selected and on the one being
    ''' cleared, so the Checked test lets only the newly selected option act. The Visible test only
    ''' skips assigning a value the control already has. Selecting this option shows
    ''' CAdvertencia_P05_01.
    ''' </summary>
    Private Sub Radio_P05_01_Si_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P05_01_Si_No.CheckedChanged
        If Radio_P05_01_Si_No.Checked And Me.CAdvertencia_P05_01.Visible = False Then Me.CAdvertencia_P05_01.Visible = True
    End Sub
    ''' <summary>
    ''' Selecting No_Si hides CAdvertencia_P05_02 and selecting No_No (next handler) shows it. In
    ''' this file, only these two handlers change that warning.
    ''' </summary>
    Private Sub Radio_P05_01_No_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P05_01_No_Si.CheckedChanged
        If Radio_P05_01_No_Si.Checked And Me.CAdvertencia_P05_02.Visible = True Then Me.CAdvertencia_P05_02.Visible = False
    End Sub
    Private Sub Radio_P05_01_No_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P05_01_No_No.CheckedChanged
        If Radio_P05_01_No_No.Checked And Me.CAdvertencia_P05_02.Visible = False Then Me.CAdvertencia_P05_02.Visible = True
    End Sub
    ''' <summary>
    ''' Si reveals the dependent TPanel_P05_03 and No hides it. Each reveal here calls mostrar_des
    ''' and then sets Visible, and each hide calls ocultar_des and then clears Visible, so keep both
    ''' calls together when adding similar toggles.
    ''' </summary>
    Private Sub Radio_P05_02_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P05_02_Si.CheckedChanged
        If Radio_P05_02_Si.Checked Then
            Me.TPanel_P05_03.mostrar_des()
            Me.TPanel_P05_03.Visible = True
        End If
    End Sub
    Private Sub Radio_P05_02_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P05_02_No.CheckedChanged
        If Radio_P05_02_No.Checked Then
            Me.TPanel_P05_03.ocultar_des()
            Me.TPanel_P05_03.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' These answer the question inside TPanel_P05_03: Si_Si hides CAdvertencia_P05_03 and Si_No
    ''' shows it. Hiding the parent panel does not reset this warning, so the last answer's state
    ''' returns when the panel is shown again.
    ''' </summary>
    Private Sub Radio_P05_02_Si_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P05_02_Si_Si.CheckedChanged
        If Radio_P05_02_Si_Si.Checked Then Me.CAdvertencia_P05_03.Visible = False
    End Sub
    Private Sub Radio_P05_02_Si_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P05_02_Si_No.CheckedChanged
        If Radio_P05_02_Si_No.Checked Then Me.CAdvertencia_P05_03.Visible = True
    End Sub

    ''' <summary>
    ''' mostrar_mensaje(key, False) returns the text stored under a message key. RTF help is read
    ''' from an embedded resource whose name is a base name plus the extension
    ''' get_extenxion_rtf_del_idioma gives for idioma. For example, "DB_SU_Info_P06_02" is joined
    ''' with that language's extension, so each language's file is found under the same base name.
    ''' </summary>
    Private Sub Cargar_idioma_Panel06(ByVal idioma As Idiomas.IdiomasUtilidades.Idiomas)

        'mensaxe
        Dim mensaxe As String = mostrar_mensaje("489", False)

        'DB_SU_Info_P06_01
        CInformacion_P06_01.Cargar_Texto(mensaxe, mostrar_mensaje("488", False))

        'DB_SU_Info_P06_02" & extension
        Dim streamRTF_DB_SU_Info_P06_02 As System.IO.Stream = Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado("DB_SU_Info_P06_02" & Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(idioma))
        ' The stream opened for DB_SU_Info_P06_02 goes to this box and also to CInformacion_P06_03
        ' below; the two boxes differ only in the title key passed with it.
        CInformacion_P06_02.Cargar_RTF(streamRTF_DB_SU_Info_P06_02, RichTextBoxStreamType.RichText, mostrar_mensaje("Titulo_DB_SU_Info_P06_02", False))

        'DB_SU_Info_P06_03" & extension
        CInformacion_P06_03.Cargar_RTF(streamRTF_DB_SU_Info_P06_02, RichTextBoxStreamType.RichText, mostrar_mensaje("Titulo_DB_SU_Info_P06_03", False))

        '##### Advertencias panel 06 #####

        CAdvertencia_P06_01.mensaxe = mostrar_mensaje("CAdvertencia_P06_01", False)
        CAdvertencia_P06_02.mensaxe = mostrar_mensaje("CAdvertencia_P06_01", False)

    End Sub
    ''' <summary>
    ''' Master checkbox for panel 06. Checking it reveals all four TPanel sub-sections and
    ''' unchecking hides them. The radios and warnings inside keep their state, so checking the box
    ''' again shows the earlier answers. Because Checked is a Boolean, the ElseIf test is true
    ''' whenever it is reached.
    ''' </summary>
    Private Sub Ckb_P06_01_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ckb_P06_01.CheckedChanged
        If Ckb_P06_01.Checked Then
            Me.TPanel_P06_01.mostrar_des()
            TPanel_P06_01.Visible = True
            Me.TPanel_P06_02.mostrar_des()
            TPanel_P06_02.Visible = True
            Me.TPanel_P06_03.mostrar_des()
            TPanel_P06_03.Visible = True
            Me.TPanel_P06_04.mostrar_des()
            TPanel_P06_04.Visible = True
        ElseIf Ckb_P06_01.Checked = False Then
            Me.TPanel_P06_01.ocultar_des()
            TPanel_P06_01.Visible = False
            Me.TPanel_P06_02.ocultar_des()
            TPanel_P06_02.Visible = False
            Me.TPanel_P06_03.ocultar_des()
            TPanel_P06_03.Visible = False
            Me.TPanel_P06_04.ocultar_des()
            TPanel_P06_04.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' In each P06 pair, Si hides its warning and No shows it. P06_01 drives CAdvertencia_P06_01
    ''' and P06_02 drives CAdvertencia_P06_02.
    ''' </summary>
    Private Sub Radio_P06_01_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P06_01_Si.CheckedChanged
        If Radio_P06_01_Si.Checked And CAdvertencia_P06_01.Visible = True Then CAdvertencia_P06_01.Visible = False
    End Sub
    Private Sub Radio_P06_01_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P06_01_No.CheckedChanged
        If Radio_P06_01_No.Checked And CAdvertencia_P06_01.Visible = False Then CAdvertencia_P06_01.Visible = True
    End Sub
    Private Sub Radio_P06_02_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P06_02_Si.CheckedChanged
        If Radio_P06_02_Si.Checked And CAdvertencia_P06_02.Visible = True Then CAdvertencia_P06_02.Visible = False
    End Sub
    Private Sub Radio_P06_02_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P06_02_No.CheckedChanged
        If Radio_P06_02_No.Checked And CAdvertencia_P06_02.Visible = False Then CAdvertencia_P06_02.Visible = True
    End Sub

    ''' <summary>
    ''' Loads the panel 07 help. The terminology RTF goes to CInformacion_P07_01. The P07_02 RTF is
    ''' given to the A and B boxes and to CInformacion_P07_04, each with the title key
    ''' Titulo_DB_SU_Info_P07_02. Ckb_P07_01 decides which of A and B is visible.
    ''' </summary>
    Private Sub Cargar_idioma_Panel07(ByVal idioma As Idiomas.IdiomasUtilidades.Idiomas)
        'DB_SU_Info_P07_01" & extension
        Dim streamRTF_DB_SU_Info_P07_01 As System.IO.Stream = Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado("DB_SU_Info_P07_01" & Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(idioma))
        CInformacion_P07_01.Cargar_RTF(streamRTF_DB_SU_Info_P07_01, RichTextBoxStreamType.RichText, mostrar_mensaje("DB_SU_Terminoloxia", False))

        'DB_SU_Info_P07_02" & extension
        Dim streamRTF_DB_SU_Info_P07_02 As System.IO.Stream = Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado("DB_SU_Info_P07_02" & Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(idioma))
        CInformacion_P07_02_A.Cargar_RTF(streamRTF_DB_SU_Info_P07_02, RichTextBoxStreamType.RichText, mostrar_mensaje("Titulo_DB_SU_Info_P07_02", False))
        CInformacion_P07_02_B.Cargar_RTF(streamRTF_DB_SU_Info_P07_02, RichTextBoxStreamType.RichText, mostrar_mensaje("Titulo_DB_SU_Info_P07_02", False))

        'DB_SU_Info_P07_04" & extension
        CInformacion_P07_04.Cargar_RTF(streamRTF_DB_SU_Info_P07_02, RichTextBoxStreamType.RichText, mostrar_mensaje("Titulo_DB_SU_Info_P07_02", False))

        'DB_SU_Info_P07_03" & extension
        Dim streamRTF_DB_SU_Info_P07_03 As System.IO.Stream = Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado("DB_SU_Info_P07_03" & Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(idioma))
        CInformacion_P07_03.Cargar_RTF(streamRTF_DB_SU_Info_P07_03, RichTextBoxStreamType.RichText, mostrar_mensaje("Titulo_DB_SU_Info_P07_03", False))


        '##### Advertencias panel 07 #####

        CAdvertencia_P07_01_A.mensaxe = mostrar_mensaje("CAdvertencia_P07_01", False)
        ' The A and B warnings are the two work-type variants of one question (see the Select Case
        ' in Ckb_P07_01), and both take their text from the key CAdvertencia_P07_01.
        CAdvertencia_P07_01_B.mensaxe = mostrar_mensaje("CAdvertencia_P07_01", False)
        CAdvertencia_P07_02.mensaxe = mostrar_mensaje("CAdvertencia_P07_02", False)
        CAdvertencia_P07_03.mensaxe = mostrar_mensaje("CAdvertencia_P07_03", False)
        CAdvertencia_P07_04.mensaxe = mostrar_mensaje("CAdvertencia_P07_04", False)
    End Sub
    ''' <summary>
    ''' Master checkbox for panel 07. When checked, it shows the common sub-panels, picks the A or B
    ''' variant from _tipo_de_obra, restores the nested TPanel_P07_03_01 to match its radio, and
    ''' then inserts panels 08 and 09. When unchecked, it hides everything and removes panels 08 and
    ''' 09.
    ''' </summary>
    Private Sub Ckb_P07_01_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ckb_P07_01.CheckedChanged
        If Ckb_P07_01.Checked Then
            Me.TPanel_P07_pedanhos.mostrar_des()
            TPanel_P07_pedanhos.Visible = True
            Me.TPanel_P07_tramos.mostrar_des()
            TPanel_P07_tramos.Visible = True
            ' The four listed Tipo_de_obras values (OE_Sin_soportes_sin_malla_contra_pajaros,
            ' Sin_soportes_con_malla_contra_pajaros, OE_Con_soportes_sin_malla_contra_pajaros and
            ' OE_Con_soportes_con_malla_contra_pajaros) hide A and show B. Any other value of
            ' _tipo_de_obra hides B and shows A, so exactly one variant is visible.
            Select Case _tipo_de_obra
                Case Tipos_de_datos.Enumerados.Tipo_de_obras.OE_Sin_soportes_sin_malla_contra_pajaros, Tipos_de_datos.Enumerados.Tipo_de_obras.Sin_soportes_con_malla_contra_pajaros, Tipos_de_datos.Enumerados.Tipo_de_obras.OE_Con_soportes_sin_malla_contra_pajaros, Tipos_de_datos.Enumerados.Tipo_de_obras.OE_Con_soportes_con_malla_contra_pajaros
                    Me.TPanel_P07_01_A.Visible = False
                    Me.TPanel_P07_01_B.mostrar_des()
                    Me.TPanel_P07_01_B.Visible = True
                Case Else
                    Me.TPanel_P07_01_B.Visible = False
                    Me.TPanel_P07_01_A.mostrar_des()
                    Me.TPanel_P07_01_A.Visible = True
            End Select
            Me.TPanel_P07_02.mostrar_des()
            TPanel_P07_02.Visible = True
            Me.TPanel_P07_03.mostrar_des()
            TPanel_P07_03.Visible = True
            Me.TPanel_P07_04.mostrar_des()
            TPanel_P07_04.Visible = True
            ' The nested sub-panel normally follows Radio_P07_03_Si/No. It is set again here from
            ' the radio's current state because those handlers fire only when the radio itself
            ' changes, not when the parent section reappears.
            If Radio_P07_03_Si.Checked Then
                Me.TPanel_P07_03_01.mostrar_des()
                TPanel_P07_03_01.Visible = True
            Else
                Me.TPanel_P07_03_01.ocultar_des()
                TPanel_P07_03_01.Visible = False
            End If

            ' Each call passes, as its second argument, the panel that comes just before. Panel 08
            ' is placed after 07, then 09 after 08, so the calls form a chain and must stay in
            ' this order.
            Poner_Panel(Panel_DB_SU_08, Panel_DB_SU_07)
            Poner_Panel(Panel_DB_SU_09, Panel_DB_SU_08)
        ElseIf Ckb_P07_01.Checked = False Then
            Me.TPanel_P07_01_A.ocultar_des()
            TPanel_P07_01_A.Visible = False
            Me.TPanel_P07_01_B.ocultar_des()
            TPanel_P07_01_B.Visible = False
            Me.TPanel_P07_02.ocultar_des()
            TPanel_P07_02.Visible = False
            Me.TPanel_P07_03.ocultar_des()
            TPanel_P07_03.Visible = False
            Me.TPanel_P07_04.ocultar_des()
            TPanel_P07_04.Visible = False
            Me.TPanel_P07_pedanhos.ocultar_des()
            TPanel_P07_pedanhos.Visible = False
            Me.TPanel_P07_tramos.ocultar_des()
            TPanel_P07_tramos.Visible = False

            ' Quitar_Panel takes only the panel to remove; panels 08 and 09 are removed in the
            ' order they were added.
            Quitar_Panel(Panel_DB_SU_08)
            Quitar_Panel(Panel_DB_SU_09)

        End If
    End Sub
    ''' <summary>
    ''' The A and B variants each have their own Si/No pair and their own warning: Si hides it and
    ''' No shows it.
    ''' </summary>
    Private Sub Radio_P07_01_A_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P07_01_A_Si.CheckedChanged
        If Radio_P07_01_A_Si.Checked Then Me.CAdvertencia_P07_01_A.Visible = False
    End Sub
    Private Sub Radio_P07_01_A_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P07_01_A_No.CheckedChanged
        If Radio_P07_01_A_No.Checked Then Me.CAdvertencia_P07_01_A.Visible = True
    End Sub
    Private Sub Radio_P07_01_B_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P07_01_B_Si.CheckedChanged
        If Radio_P07_01_B_Si.Checked Then Me.CAdvertencia_P07_01_B.Visible = False
    End Sub
    Private Sub Radio_P07_01_B_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P07_01_B_No.CheckedChanged
        If Radio_P07_01_B_No.Checked Then Me.CAdvertencia_P07_01_B.Visible = True
    End Sub
    ''' <summary>
    ''' For P07_02 and P07_04 the sense is reversed: Si shows the warning and No hides it.
    ''' </summary>
    Private Sub Radio_P07_02_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P07_02_Si.CheckedChanged
        If Radio_P07_02_Si.Checked Then Me.CAdvertencia_P07_02.Visible = True
    End Sub
    Private Sub Radio_P07_02_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P07_02_No.CheckedChanged
        If Radio_P07_02_No.Checked Then Me.CAdvertencia_P07_02.Visible = False
    End Sub
    ''' <summary>
    ''' These answer the question in the nested TPanel_P07_03_01: Si_Si hides CAdvertencia_P07_03
    ''' and Si_No shows it.
    ''' </summary>
    Private Sub Radio_P07_03_Si_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P07_03_Si_Si.CheckedChanged
        If Radio_P07_03_Si_Si.Checked Then Me.CAdvertencia_P07_03.Visible = False
    End Sub
    Private Sub Radio_P07_03_Si_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P07_03_Si_No.CheckedChanged
        If Radio_P07_03_Si_No.Checked Then Me.CAdvertencia_P07_03.Visible = True
    End Sub
    Private Sub Radio_P07_04_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P07_04_Si.CheckedChanged
        If Radio_P07_04_Si.Checked Then Me.CAdvertencia_P07_04.Visible = True
    End Sub
    Private Sub Radio_P07_04_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P07_04_No.CheckedChanged
        If Radio_P07_04_No.Checked Then Me.CAdvertencia_P07_04.Visible = False
    End Sub
    ''' <summary>
    ''' Si reveals the nested TPanel_P07_03_01 and No hides it. Ckb_P07_01 repeats this test when
    ''' panel 07 is shown again.
    ''' </summary>
    Private Sub Radio_P07_03_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P07_03_Si.CheckedChanged
        If Radio_P07_03_Si.Checked Then
            Me.TPanel_P07_03_01.mostrar_des()
            Me.TPanel_P07_03_01.Visible = True
        End If
    End Sub
    Private Sub Radio_P07_03_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P07_03_No.CheckedChanged
        If Radio_P07_03_No.Checked Then
            Me.TPanel_P07_03_01.ocultar_des()
            Me.TPanel_P07_03_01.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' The text under key "465" is fetched once and shared by all four panel 08 warnings, so a
    ''' language change updates them together.
    ''' </summary>
    Private Sub Cargar_idioma_Panel08(ByVal idioma As Idiomas.IdiomasUtilidades.Idiomas)

        Dim mensaxe As String = mostrar_mensaje("465", False)

        'DB_SU_Info_P08_01" & extension
        Dim streamRTF_DB_SU_Info_P08_01 As System.IO.Stream = Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado("DB_SU_Info_P08_01" & Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(idioma))
        CInformacion_P08_01.Cargar_RTF(streamRTF_DB_SU_Info_P08_01, RichTextBoxStreamType.RichText, mostrar_mensaje("Titulo_DB_SU_Info_P08_01", False))

        '##### Advertencias panel 08 #####

        CAdvertencia_P08_01.mensaxe = mensaxe
        CAdvertencia_P08_02.mensaxe = mensaxe
        CAdvertencia_P08_03.mensaxe = mensaxe
        CAdvertencia_P08_04.mensaxe = mensaxe
    End Sub
    ''' <summary>
    ''' By matching the keys the loaders use, Mostrar_informacion takes an RTF base name, then a
    ''' message key for the body, then a title key. Lkl_P08_01 passes "489" and "488", the same body
    ''' and title keys that Cargar_idioma_Panel06 gives to CInformacion_P06_01.
    ''' </summary>
    Private Sub Lkl_P08_01_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_P08_01.LinkClicked
        Mostrar_informacion("", "489", "488", "")
    End Sub
    Private Sub Lkl_P08_02_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_P08_02.LinkClicked
        Mostrar_informacion("", "491", "490", "")
    End Sub
    Private Sub Lkl_P08_03_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_P08_03.LinkClicked
        ' This link opens the embedded RTF DB_SU_Info_P02_01 under the title key "492" and leaves
        ' the message-key argument empty.
        Mostrar_informacion("DB_SU_Info_P02_01", "", "492", "")
    End Sub
    ''' <summary>
    ''' For every P08 pair, Si hides the matching CAdvertencia_P08_NN and No shows it. The four
    ''' pairs do not depend on each other.
    ''' </summary>
    Private Sub Radio_P08_01_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P08_01_Si.CheckedChanged
        If Radio_P08_01_Si.Checked Then Me.CAdvertencia_P08_01.Visible = False
    End Sub
    Private Sub Radio_P08_01_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P08_01_No.CheckedChanged
        If Radio_P08_01_No.Checked Then Me.CAdvertencia_P08_01.Visible = True
    End Sub
    Private Sub Radio_P08_02_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P08_02_Si.CheckedChanged
        If Radio_P08_02_Si.Checked Then Me.CAdvertencia_P08_02.Visible = False
    End Sub
    Private Sub Radio_P08_02_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P08_02_No.CheckedChanged
        If Radio_P08_02_No.Checked Then Me.CAdvertencia_P08_02.Visible = True
    End Sub
    Private Sub Radio_P08_03_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P08_03_Si.CheckedChanged
        If Radio_P08_03_Si.Checked Then Me.CAdvertencia_P08_03.Visible = False
    End Sub
    Private Sub Radio_P08_03_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P08_03_No.CheckedChanged
        If Radio_P08_03_No.Checked Then Me.CAdvertencia_P08_03.Visible = True
    End Sub
    Private Sub Radio_P08_04_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P08_04_Si.CheckedChanged
        If Radio_P08_04_Si.Checked Then Me.CAdvertencia_P08_04.Visible = False
    End Sub
    Private Sub Radio_P08_04_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P08_04_No.CheckedChanged
        If Radio_P08_04_No.Checked Then Me.CAdvertencia_P08_04.Visible = True
    End Sub

    ''' <summary>
    ''' As in panel 08, the key "465" is read once and shared by both panel 09 warnings.
    ''' </summary>
    Private Sub Cargar_idioma_Panel09(ByVal idioma As Idiomas.IdiomasUtilidades.Idiomas)

        Dim mensaxe As String = mostrar_mensaje("465", False)

        'DB_SU_Info_P09_01" & extension
        Dim streamRTF_DB_SU_Info_P09_01 As System.IO.Stream = Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado("DB_SU_Info_P09_01" & Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(idioma))
        CInformacion_P09_01.Cargar_RTF(streamRTF_DB_SU_Info_P09_01, RichTextBoxStreamType.RichText, mostrar_mensaje("Titulo_DB_SU_Info_P09_01", False))

        '##### Advertencias panel 09 #####

        CAdvertencia_P09_01.mensaxe = mensaxe
        CAdvertencia_P09_02.mensaxe = mensaxe
    End Sub
    ''' <summary>
    ''' Si reveals TPanel_P09_01_01 and No hides it. The Si_Si/Si_No handlers further down then
    ''' control CAdvertencia_P09_01.
    ''' </summary>
    Private Sub Radio_P09_01_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P09_01_Si.CheckedChanged
        If Radio_P09_01_Si.Checked Then
            Me.TPanel_P09_01_01.mostrar_des()
            Me.TPanel_P09_01_01.Visible = True
        End If
    End Sub
    Private Sub Radio_P09_01_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P09_01_No.CheckedChanged
        If Radio_P09_01_No.Checked Then
            Me.TPanel_P09_01_01.ocultar_des()
            Me.TPanel_P09_01_01.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' The same two-level pattern applies to P09_02: this radio controls TPanel_P09_02_01, and the
    ''' nested pair controls CAdvertencia_P09_02.
    ''' </summary>
    Private Sub Radio_P09_02_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P09_02_Si.CheckedChanged
        If Radio_P09_02_Si.Checked Then
            Me.TPanel_P09_02_01.mostrar_des()
            Me.TPanel_P09_02_01.Visible = True
        End If
    End Sub
    Private Sub Radio_P09_02_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P09_02_No.CheckedChanged
        If Radio_P09_02_No.Checked Then
            Me.TPanel_P09_02_01.ocultar_des()
            Me.TPanel_P09_02_01.Visible = False
        End If
    End Sub
    Private Sub Radio_P09_01_Si_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P09_01_Si_Si.CheckedChanged
        If Radio_P09_01_Si_Si.Checked Then Me.CAdvertencia_P09_01.Visible = False
    End Sub
    Private Sub Radio_P09_01_Si_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P09_01_Si_No.CheckedChanged
        If Radio_P09_01_Si_No.Checked Then Me.CAdvertencia_P09_01.Visible = True
    End Sub
    Private Sub Radio_P09_02_Si_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P09_02_Si_Si.CheckedChanged
        If Radio_P09_02_Si_Si.Checked Then Me.CAdvertencia_P09_02.Visible = False
    End Sub
    Private Sub Radio_P09_02_Si_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P09_02_Si_No.CheckedChanged
        If Radio_P09_02_Si_No.Checked Then Me.CAdvertencia_P09_02.Visible = True
    End Sub

    ''' <summary>
    ''' Empty body: this method sets no panel 10 text. The Lkl_P10 links open panel 10's help when
    ''' they are clicked.
    ''' </summary>
    Private Sub Cargar_idioma_Panel10(ByVal idioma As Idiomas.IdiomasUtilidades.Idiomas)

    End Sub
    ''' <summary>
    ''' The Visible guard keeps mostrar_des from running again when the sub-panel is already shown.
    ''' </summary>
    Private Sub Radio_P10_01_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P10_01_Si.CheckedChanged
        If Radio_P10_01_Si.Checked And TPanel_P10_01.Visible = False Then
            Me.TPanel_P10_01.mostrar_des()
            Me.TPanel_P10_01.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Clearing the three checkboxes raises their CheckedChanged only for boxes that were checked.
    ''' For Ckb_P10_01, that runs its Else branch and removes panels 11 to 14, so choosing No
    ''' collapses those later panels too. The Visible guard limits this to the case where
    ''' TPanel_P10_01 was showing.
    ''' </summary>
    Private Sub Radio_P10_01_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P10_01_No.CheckedChanged
        If Radio_P10_01_No.Checked And TPanel_P10_01.Visible = True Then
            Me.TPanel_P10_01.ocultar_des()
            Me.TPanel_P10_01.Visible = False
            Ckb_P10_01.Checked = False
            Ckb_P10_02.Checked = False
            Ckb_P10_03.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' Opens the same terminology RTF and title that Cargar_idioma_Panel07 loads into
    ''' CInformacion_P07_01.
    ''' </summary>
    Private Sub Lkl_P10_01_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_P10_01.LinkClicked
        Mostrar_informacion("DB_SU_Info_P07_01", "", "DB_SU_Terminoloxia", "")
    End Sub
    Private Sub Lkl_P10_02_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_P10_02.LinkClicked
        Mostrar_informacion("DB_SU_Info_P01_03", "", "488", "")
    End Sub
    Private Sub Lkl_P10_03_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_P10_03.LinkClicked
        Mostrar_informacion("DB_SU_Info_P10_01", "", "Titulo_DB_SU_Info_P10_01", "")
    End Sub


    ''' <summary>
    ''' Checking the box chains panels 11 to 14 after panel 10. As with panel 07, each call names
    ''' the panel just added as its anchor, so the four calls must run in this order.
    ''' </summary>
    Private Sub Ckb_P10_01_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ckb_P10_01.CheckedChanged
        If Ckb_P10_01.Checked Then
            Poner_Panel(Panel_DB_SU_11, Panel_DB_SU_10)
            Poner_Panel(Panel_DB_SU_12, Panel_DB_SU_11)
            Poner_Panel(Panel_DB_SU_13, Panel_DB_SU_12)
            Poner_Panel(Panel_DB_SU_14, Panel_DB_SU_13)
        Else
            Quitar_Panel(Panel_DB_SU_11)
            Quitar_Panel(Panel_DB_SU_12)
            Quitar_Panel(Panel_DB_SU_13)
            Quitar_Panel(Panel_DB_SU_14)
        End If
    End Sub

    ''' <summary>
    ''' Panel 11 has one warning, and its text comes from the key "465".
    ''' </summary>
    Private Sub Cargar_idioma_Panel11(ByVal idioma As Idiomas.IdiomasUtilidades.Idiomas)
        '##### Advertencias panel 11 #####
        CAdvertencia_P11_01.mensaxe = mostrar_mensaje("465", False)
    End Sub
    ''' <summary>
    ''' Si hides CAdvertencia_P11_01 and No shows it. The Visible tests only skip assigning a value
    ''' the control already has.
    ''' </summary>
    Private Sub Radio_P11_01_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P11_01_Si.CheckedChanged
        If Radio_P11_01_Si.Checked And Me.CAdvertencia_P11_01.Visible = True Then Me.CAdvertencia_P11_01.Visible = False
    End Sub
    Private Sub Radio_P11_01_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P11_01_No.CheckedChanged
        If Radio_P11_01_No.Checked And Me.CAdvertencia_P11_01.Visible = False Then Me.CAdvertencia_P11_01.Visible = True
    End Sub

    ''' <summary>
    ''' The key "465" is read once and shared by the three panel 12 warnings.
    ''' </summary>
    Private Sub Cargar_idioma_Panel12(ByVal idioma As Idiomas.IdiomasUtilidades.Idiomas)
        Dim mensaxe As String = mostrar_mensaje("465", False)
        '##### Advertencias panel 12 #####
        CAdvertencia_P12_01.mensaxe = mensaxe
        CAdvertencia_P12_02.mensaxe = mensaxe
        CAdvertencia_P12_03.mensaxe = mensaxe
    End Sub
    ''' <summary>
    ''' Each P12 pair drives only its own warning: Si hides it and No shows it.
    ''' </summary>
    Private Sub Radio_P12_01_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P12_01_Si.CheckedChanged
        If Radio_P12_01_Si.Checked And Me.CAdvertencia_P12_01.Visible = True Then Me.CAdvertencia_P12_01.Visible = False
    End Sub
    Private Sub Radio_P12_01_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P12_01_No.CheckedChanged
        If Radio_P12_01_No.Checked And Me.CAdvertencia_P12_01.Visible = False Then Me.CAdvertencia_P12_01.Visible = True
    End Sub

    Private Sub Radio_P12_02_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P12_02_Si.CheckedChanged
        If Radio_P12_02_Si.Checked And Me.CAdvertencia_P12_02.Visible = True Then Me.CAdvertencia_P12_02.Visible = False
    End Sub
    Private Sub Radio_P12_02_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P12_02_No.CheckedChanged
        If Radio_P12_02_No.Checked And Me.CAdvertencia_P12_02.Visible = False Then Me.CAdvertencia_P12_02.Visible = True
    End Sub
    Private Sub Radio_P12_03_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P12_03_Si.CheckedChanged
        If Radio_P12_03_Si.Checked And Me.CAdvertencia_P12_03.Visible = True Then Me.CAdvertencia_P12_03.Visible = False
    End Sub
    Private Sub Radio_P12_03_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P12_03_No.CheckedChanged
        If Radio_P12_03_No.Checked And Me.CAdvertencia_P12_03.Visible = False Then Me.CAdvertencia_P12_03.Visible = True
    End Sub

    ''' <summary>
    ''' The three panel 13 warnings share the text from the key "465", read once.
    ''' </summary>
    Private Sub Cargar_idioma_Panel13(ByVal idioma As Idiomas.IdiomasUtilidades.Idiomas)
        Dim mensaxe As String = mostrar_mensaje("465", False)
        CAdvertencia_P13_01.mensaxe = mensaxe
        CAdvertencia_P13_02.mensaxe = mensaxe
        CAdvertencia_P13_03.mensaxe = mensaxe
    End Sub
    ''' <summary>
    ''' Si reveals all three nested P13_01 sub-panels together and No hides all three. The
    ''' sub-panels' own answers are left unchanged.
    ''' </summary>
    Private Sub Radio_P13_01_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P13_01_Si.CheckedChanged
        If Radio_P13_01_Si.Checked Then
            Me.TPanel_P13_01_01.mostrar_des()
            Me.TPanel_P13_01_01.Visible = True
            Me.TPanel_P13_01_02.mostrar_des()
            Me.TPanel_P13_01_02.Visible = True
            Me.TPanel_P13_01_03.mostrar_des()
            Me.TPanel_P13_01_03.Visible = True
        End If
    End Sub
    Private Sub Radio_P13_01_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P13_01_No.CheckedChanged
        If Radio_P13_01_No.Checked Then
            Me.TPanel_P13_01_01.ocultar_des()
            Me.TPanel_P13_01_01.Visible = False
            Me.TPanel_P13_01_02.ocultar_des()
            Me.TPanel_P13_01_02.Visible = False
            Me.TPanel_P13_01_03.ocultar_des()
            Me.TPanel_P13_01_03.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Choosing Si_01_Si hides CAdvertencia_P13_01.
    ''' </summary>
    Private Sub Radio_P13_01_Si_01_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P13_01_Si_01_Si.CheckedChanged
        If Radio_P13_01_Si_01_Si.Checked Then Me.CAdvertencia_P13_01.Visible = False
    End Sub

End Class
