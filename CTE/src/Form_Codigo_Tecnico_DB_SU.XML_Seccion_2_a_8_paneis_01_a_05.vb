' Builds the XML fragments for sections 2 to 8 of the DB SU report from language-specific resx
' texts and embedded resources. It also drives panels 1 to 5 of the form: it loads each panel's
' information and warning texts for a language, opens modal RTF viewers from link labels, and lets
' Si/No radio pairs show or hide sub-panels and warnings. Section 8 reads the class fields _Ng,
' _Ae, _C1 to _C5, _Ne and _Na together with several combo box and radio selections. Those fields
' must hold their final values before XML_DB_SU_Seccion_8 runs, because the ratio E and the choice
' of text come straight from them.
Imports Idiomas
Imports Idiomas.IdiomasUtilidades
Imports controles

Partial Public Class Form_Codigo_Tecnico_DB_SU
    Inherits formulario_resx.form_resx

#Region "xml do apartado"

    ''' <summary>
    ''' Sections 2 to 7 carry their text under DB_SU_seccion_N, as section 8 does.
    ''' </summary>
    Private Function XML_DB_SU_Seccion(ByVal n As Integer) As String
        ' The tag name and the resx key are both built from n, so n = 3 yields "<DB_SU_seccion_3>"
        ' + the text under key DB_SU_seccion_3 + "</DB_SU_seccion_3>". The resx text goes in
        ' unchanged, so it must already be valid element content.
        Return "<DB_SU_seccion_" & n & ">" & IdiomasUtilidades.leer_arquivo_resx("DB_SU_seccion_" & n, idiomaToInt, "Textos_xml_DB_SU", False) & "</DB_SU_seccion_" & n & ">"
    End Function

    ''' <summary>
    ''' Each wrapper below passes its fixed section number to the shared helper. Section 8 does not
    ''' use the helper, because it appends computed values and conditional texts after its own
    ''' heading text.
    ''' </summary>
    Private Function XML_DB_SU_Seccion_2() As String
        Return XML_DB_SU_Seccion(2)
    End Function

    Private Function XML_DB_SU_Seccion_3() As String
        Return XML_DB_SU_Seccion(3)
    End Function

    Private Function XML_DB_SU_Seccion_4() As String
        Return XML_DB_SU_Seccion(4)
    End Function

    Private Function XML_DB_SU_Seccion_5() As String
        Return XML_DB_SU_Seccion(5)
    End Function

    Private Function XML_DB_SU_Seccion_6() As String
        Return XML_DB_SU_Seccion(6)
    End Function

    Private Function XML_DB_SU_Seccion_7() As String
        Return XML_DB_SU_Seccion(7)
    End Function

    ''' <summary>
    ''' Returns several sibling elements rather than one root: the section text, the input values
    ''' and the selected categories, then one DB_SU_comparar_Ne_y_Na element chosen by comparing Ne
    ''' with Na and by the protection level. It ends with optional installation, annex B and
    ''' terminology texts.
    ''' </summary>
    Private Function XML_DB_SU_Seccion_8() As String

        Dim xml As String
        xml = ""
        Dim entrada As IO.StreamReader

        Dim texto_intervalo As String
        texto_intervalo = ""

        Dim v_E As Double

        Dim nivel_proteccion As Integer
        nivel_proteccion = 0

        ' The section heading text is written first, so every value element that follows comes
        ' after it in the fragment.
        xml = xml & "<" & "DB_SU_seccion_8" & ">"

        xml = xml & IdiomasUtilidades.leer_arquivo_resx("DB_SU_seccion_8", idiomaToInt, "Textos_xml_DB_SU", False)
        xml = xml & "</" & "DB_SU_seccion_8" & ">"

        ' Plain values are concatenated with their default string conversion. Only Ne and Na go
        ' through Format "#0.0000", so for example 0.012345 becomes "0.0123".
        xml = xml + "<" & "valor_Ng" & ">" & _Ng & "</" & "valor_Ng" & ">"

        xml = xml + "<" & "valor_Ae" & ">" & _Ae & "</" & "valor_Ae" & ">"

        ' SelectedItem is an Object, and VB's & turns Nothing into an empty string. A combo with
        ' no selection therefore yields an empty element instead of an error.
        xml = xml + "<" & "situacion_edificio" & ">" & Ccf_P35_01.SelectedItem & "</" & "situacion_edificio" & ">"

        xml = xml + "<" & "valor_C1" & ">" & _C1 & "</" & "valor_C1" & ">"

        xml = xml + "<" & "valor_Ne" & ">" & Format(_Ne, "#0.0000") & "</" & "valor_Ne" & ">"

        xml = xml + "<" & "tipo_estructura" & ">" & Ccf_P36_02_estructura.SelectedItem & "</" & "tipo_estructura" & ">"

        xml = xml + "<" & "tipo_cubierta" & ">" & Ccf_P36_01_cuberta.SelectedItem & "</" & "tipo_cubierta" & ">"
        xml = xml + "<" & "valor_C2" & ">" & _C2 & "</" & "valor_C2" & ">"

        xml = xml + "<" & "tipo_categoria_C3" & ">" & Ccf_P36_03_contido_edificio.SelectedItem & "</" & "tipo_categoria_C3" & ">"
        xml = xml + "<" & "valor_C3" & ">" & _C3 & "</" & "valor_C3" & ">"

        xml = xml + "<" & "tipo_categoria_C4" & ">" & Ccf_P36_04_uso_edificio.SelectedItem & "</" & "tipo_categoria_C4" & ">"
        xml = xml + "<" & "valor_C4" & ">" & _C4 & "</" & "valor_C4" & ">"

        xml = xml + "<" & "tipo_categoria_C5" & ">" & Ccf_P36_05_actividades_no_edificio.SelectedItem & "</" & "tipo_categoria_C5" & ">"
        xml = xml + "<" & "valor_C5" & ">" & _C5 & "</" & "valor_C5" & ">"

        xml = xml + "<" & "valor_Na" & ">" & Format(_Na, "#0.0000") & "</" & "valor_Na" & ">"

        ' E = 1 - Na/Ne; with Na = 0.0055 and Ne = 0.02 this gives 1 - 0.275 = 0.725. Ne = 0 makes
        ' the Double division produce an infinity or NaN rather than throw. E is computed before
        ' the branch, but only the last branch writes it out.
        v_E = 1 - (_Na / _Ne)

        ' The protection level is derived only from E. The branches below test it only for the
        ' value 4.
        nivel_proteccion = Obtener_nivel_de_proteccion(v_E)

        ' Branch order matters. Ne < Na is tested first and wins whatever the level; for example,
        ' Ne = 0.01 and Na = 0.02 give E = -1 and text 01. Level 4 then picks text 03 or 04 by the
        ' P35_01 radio. If neither of those radios is checked, level 4 falls through to the last
        ' branch.
        If _Ne < _Na Then
            xml = xml & "<" & "DB_SU_comparar_Ne_y_Na" & ">"
            xml = xml & IdiomasUtilidades.leer_arquivo_resx("DB_SU_instalacion_exigida_01", idiomaToInt, "Textos_xml_DB_SU", False)
            xml = xml & "</" & "DB_SU_comparar_Ne_y_Na" & ">"
        ElseIf nivel_proteccion = 4 And Radio_P35_01_No.Checked Then
            xml = xml & "<" & "DB_SU_comparar_Ne_y_Na" & ">"
            xml = xml & IdiomasUtilidades.leer_arquivo_resx("DB_SU_instalacion_exigida_03", idiomaToInt, "Textos_xml_DB_SU", False)
            xml = xml & "</" & "DB_SU_comparar_Ne_y_Na" & ">"

        ElseIf nivel_proteccion = 4 And Radio_P35_01_Si.Checked Then
            xml = xml & "<" & "DB_SU_comparar_Ne_y_Na" & ">"
            xml = xml & IdiomasUtilidades.leer_arquivo_resx("DB_SU_instalacion_exigida_04", idiomaToInt, "Textos_xml_DB_SU", False)
            xml = xml & "</" & "DB_SU_comparar_Ne_y_Na" & ">"

        Else
            xml = xml & "<" & "DB_SU_comparar_Ne_y_Na" & ">"
            xml = xml & IdiomasUtilidades.leer_arquivo_resx("DB_SU_instalacion_exigida_02", idiomaToInt, "Textos_xml_DB_SU", False)
            xml = xml & "</" & "DB_SU_comparar_Ne_y_Na" & ">"

            ' The file name is the resource base name plus a language suffix. The reader is built
            ' outside the Try, so a missing resource surfaces as an exception from this method,
            ' not in the Catch below.
            entrada = New IO.StreamReader(Get_Stream_Recurso_Incrustado("DB_SU_Info_P37_04" & get_extension_del_idioma(idiomaToInt)))

            ' A failed read is silently ignored. texto_intervalo then keeps its previous value,
            ' which is empty only on the first read in this call.
            Try
                texto_intervalo = entrada.ReadToEnd()
            Catch ex As Exception

            End Try

            xml = xml & "<" & "DB_SU_tipo_instalacion" & ">" & texto_intervalo & "</" & "DB_SU_tipo_instalacion" & ">"

            ' E uses the same four-decimal format as Ne and Na, so 0.725 is written as "0.7250".
            xml = xml & "<" & "DB_SU_valor_E" & ">" & Format(v_E, "#0.0000") & "</" & "DB_SU_valor_E" & ">"

            xml = xml & "<" & "DB_SU_nivel_proteccion" & ">" & nivel_proteccion & "</" & "DB_SU_nivel_proteccion" & ">"

            ' Annex B is nested under this branch, so it appears only when an installation is
            ' required and P37_02 is set to Si.
            If Radio_P37_02_Si.Checked Then

                entrada = New IO.StreamReader(Get_Stream_Recurso_Incrustado("DB_SU_seccion_8_B_1_1_1" & get_extension_del_idioma(idiomaToInt)))
                Try
                    texto_intervalo = entrada.ReadToEnd()
                Catch ex As Exception
                End Try

                xml = xml & "<" & "DB_SU_anexo_B" & ">" & texto_intervalo & "</" & "DB_SU_anexo_B" & ">"


                ' The three checkboxes are independent: any subset of subsections 1, 2 and 3 can
                ' be appended, always in that order after the annex B text.
                If Ckb_P37_01.Checked Then
                    entrada = New IO.StreamReader(Get_Stream_Recurso_Incrustado("DB_SU_seccion_8_B_1_1_1_1" & get_extension_del_idioma(idiomaToInt)))
                    Try
                        texto_intervalo = entrada.ReadToEnd()
                    Catch ex As Exception
                    End Try

                    xml = xml & "<" & "DB_SU_B_1_1_1_1" & ">" & texto_intervalo & "</" & "DB_SU_B_1_1_1_1" & ">"

                End If

                If Ckb_P37_02.Checked Then
                    entrada = New IO.StreamReader(Get_Stream_Recurso_Incrustado("DB_SU_seccion_8_B_1_1_1_2" & get_extension_del_idioma(idiomaToInt)))
                    Try
                        texto_intervalo = entrada.ReadToEnd()
                    Catch ex As Exception
                    End Try

                    xml = xml & "<" & "DB_SU_B_1_1_1_2" & ">" & texto_intervalo & "</" & "DB_SU_B_1_1_1_2" & ">"

                End If

                If Ckb_P37_03.Checked Then
                    entrada = New IO.StreamReader(Get_Stream_Recurso_Incrustado("DB_SU_seccion_8_B_1_1_1_3" & get_extension_del_idioma(idiomaToInt)))
                    Try
                        texto_intervalo = entrada.ReadToEnd()
                    Catch ex As Exception
                    End Try

                    xml = xml & "<" & "DB_SU_B_1_1_1_3" & ">" & texto_intervalo & "</" & "DB_SU_B_1_1_1_3" & ">"

                End If
            End If
        End If

        'se comprueba si se tiene que meter la terminoloxia
        If Radio_P37_01_Si.Checked Then
            ' Terminology is tested outside the comparison branches, so it can follow any of the
            ' four outcomes and is always the last element.
            entrada = New IO.StreamReader(Get_Stream_Recurso_Incrustado("DB_SU_seccion_8_anejo_A_terminologia" & get_extension_del_idioma(idiomaToInt)))
            Try
                texto_intervalo = entrada.ReadToEnd()
            Catch ex As Exception
            End Try
            ' The literal " \page " puts the RTF page-break control word in front of the annex
            ' text inside the element.
            xml = xml & "<" & "DB_SU_terminologia" & "> \page " & texto_intervalo & "</" & "DB_SU_terminologia" & ">"
        End If

        ' An empty string is never returned, because the section heading elements are always
        ' written.
        Return xml
    End Function

#End Region

#Region "Panel 01"

    ''' <summary>
    ''' The same embedded RTF is loaded twice. The second call passes the empty title and footer
    ''' strings, with the title value also given as the last argument.
    ''' </summary>
    Private Sub Cargar_idioma_Panel_01(ByVal idioma As IdiomasUtilidades.Idiomas)
        Control_informacion_P01.Cargar_RTF(Get_Stream_Recurso_Incrustado(RTF_P01 & get_extenxion_rtf_del_idioma(idioma)), RichTextBoxStreamType.RichText)

        Dim titulo As String
        titulo = ""


        Dim pe_de_paxina As String
        pe_de_paxina = ""

        '> se inicia o obxeto
        Control_informacion_P01.Cargar_RTF(Get_Stream_Recurso_Incrustado(RTF_P01 & get_extenxion_rtf_del_idioma(idioma)),
            RichTextBoxStreamType.RichText,
            titulo,
            pe_de_paxina, titulo)
    End Sub


    ''' <summary>
    ''' The title text under Titulo_DB_SU_Info_P01_02 goes in both title arguments of Cargar_RTF.
    ''' The two warning controls get their texts from message codes 487 and 465.
    ''' </summary>
    Private Sub Cargar_idioma_Panel01(ByVal idioma As IdiomasUtilidades.Idiomas)

        Dim titulo As String
        titulo = mostrar_mensaje("Titulo_DB_SU_Info_P01_02", False)
        Dim pe_de_paxina As String
        pe_de_paxina = ""

        '> se inicia o obxeto
        Cinformacion_P01_02.Cargar_RTF(Get_Stream_Recurso_Incrustado("DB_SU_Info_P01_02" & get_extenxion_rtf_del_idioma(idioma)),
                RichTextBoxStreamType.RichText,
           titulo,
           pe_de_paxina, titulo)

        CAdvertencia_P01_01.mensaxe = mostrar_mensaje("487", False)

        CAdvertencia_P01_02.mensaxe = mostrar_mensaje("465", False)
    End Sub


    ''' <summary>
    ''' ShowDialog blocks until the viewer closes. Forms shown modally are not disposed on close, so
    ''' Dispose is called explicitly afterwards.
    ''' </summary>
    Private Sub Lkl_P01_01_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_P01_01.LinkClicked
        Dim visorRTF As Form_Informacion_Rtf
        ' The ata_que_se_peche mode is passed to the viewer's constructor, and the same mode is
        ' used by every viewer opened in this file.
        visorRTF = New Form_Informacion_Rtf(Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
        visorRTF.titulo_formulario = mostrar_mensaje("DB_SU_Terminoloxia", False)
        visorRTF.Titulo = visorRTF.titulo_formulario
        visorRTF.pe_de_paxina = ""
        visorRTF.Cargar_rtf(Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado("DB_SU_Info_P01_01" & get_extenxion_rtf_del_idioma(idiomaToInt)), RichTextBoxStreamType.RichText)
        visorRTF.ShowDialog()
        visorRTF.Dispose()
    End Sub

    ''' <summary>
    ''' Same modal viewer pattern as Lkl_P01_01, with the title from code 488 and the P01_03
    ''' resource.
    ''' </summary>
    Private Sub Lkl_P01_03_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_P01_03.LinkClicked
        Dim visorRTF As Form_Informacion_Rtf
        visorRTF = New Form_Informacion_Rtf(Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
        visorRTF.titulo_formulario = mostrar_mensaje("488", False)
        visorRTF.Titulo = visorRTF.titulo_formulario
        visorRTF.pe_de_paxina = ""
        visorRTF.Cargar_rtf(Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado("DB_SU_Info_P01_03" & get_extenxion_rtf_del_idioma(idiomaToInt)), RichTextBoxStreamType.RichText)
        visorRTF.ShowDialog()
        visorRTF.Dispose()
    End Sub

    ''' <summary>
    ''' CheckedChanged fires both for the button being checked and for its partner being unchecked.
    ''' Each handler therefore acts only when its own button is the checked one. mostrar_des is
    ''' called before the panel is made visible.
    ''' </summary>
    Private Sub Radio_P01_01_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P01_01_Si.CheckedChanged
        If Radio_P01_01_Si.Checked = True Then
            Me.TPanel_P01_01.mostrar_des()
            Me.TPanel_P01_01.Visible = True
        End If
    End Sub

    Private Sub Radio_P01_01_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P01_01_No.CheckedChanged
        If Radio_P01_01_No.Checked = True Then
            Me.TPanel_P01_01.ocultar_des()
            Me.TPanel_P01_01.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' The warnings follow the answer: Si hides CAdvertencia_P01_01 and No shows it. The P01_03
    ''' pair does the same for CAdvertencia_P01_02.
    ''' </summary>
    Private Sub Radio_P01_02_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P01_02_Si.CheckedChanged
        If Radio_P01_02_Si.Checked = True Then
            Me.CAdvertencia_P01_01.Visible = False
        End If
    End Sub

    Private Sub Radio_P01_02_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P01_02_No.CheckedChanged
        If Radio_P01_02_No.Checked = True Then
            Me.CAdvertencia_P01_01.Visible = True
        End If
    End Sub

    Private Sub Radio_P01_03_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P01_03_Si.CheckedChanged
        If Radio_P01_03_Si.Checked = True Then
            Me.CAdvertencia_P01_02.Visible = False
        End If
    End Sub
    Private Sub Radio_P01_03_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P01_03_No.CheckedChanged
        If Radio_P01_03_No.Checked = True Then
            Me.CAdvertencia_P01_02.Visible = True
        End If
    End Sub


#End Region

#Region "Panel 02"


    ''' <summary>
    ''' Both warning texts are fetched with the Information style and an empty last argument, using
    ''' the warning control's own name as the message key.
    ''' </summary>
    Private Sub Cargar_idioma_Panel02(ByVal idioma As IdiomasUtilidades.Idiomas)
        Me.CAdvertencia_P02_01.mensaxe = mostrar_mensaje("CAdvertencia_P02_01", False, MsgBoxStyle.Information, "")
        Me.CAdvertencia_P02_03.mensaxe = mostrar_mensaje("CAdvertencia_P02_03", False, MsgBoxStyle.Information, "")
    End Sub

    Private Sub Radio_P02_01_Si_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P02_01_Si.CheckedChanged
        If Radio_P02_01_Si.Checked = True Then
            Me.TPanel_P02_01.mostrar_des()
            Me.TPanel_P02_01.Visible = True
        End If
    End Sub

    Private Sub Radio_P02_01_No_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P02_01_No.CheckedChanged
        If Radio_P02_01_No.Checked = True Then
            Me.TPanel_P02_01.ocultar_des()
            Me.TPanel_P02_01.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Nested Si/No pair inside TPanel_P02_01: a No answer shows CAdvertencia_P02_01 and a Si
    ''' answer hides it.
    ''' </summary>
    Private Sub Radio_P02_01_Si_Si_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P02_01_Si_Si.CheckedChanged
        If Radio_P02_01_Si_Si.Checked = True Then
            Me.CAdvertencia_P02_01.Visible = False
        End If
    End Sub

    Private Sub Radio_P02_01_Si_No_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P02_01_Si_No.CheckedChanged
        If Radio_P02_01_Si_No.Checked = True Then
            Me.CAdvertencia_P02_01.Visible = True
        End If
    End Sub

    Private Sub Radio_P02_02_Si_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P02_02_Si.CheckedChanged
        If Radio_P02_02_Si.Checked = True Then
            Me.TPanel_P02_02.mostrar_des()
            Me.TPanel_P02_02.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Unlike the P02_01 pair, No hides TPanel_P02_02 only when it is visible, so ocultar_des is
    ''' not called on a panel that is already hidden.
    ''' </summary>
    Private Sub Radio_P02_02_No_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P02_02_No.CheckedChanged
        If Me.TPanel_P02_02.Visible And Radio_P02_02_No.Checked = True Then
            Me.TPanel_P02_02.ocultar_des()
            Me.TPanel_P02_02.Visible = False
        End If
    End Sub


    ''' <summary>
    ''' The title comes from cod_titulo through cargar_mensaxe, or from the literal titulo when
    ''' cod_titulo is empty. If both are empty, titulo_formulario keeps the viewer's own value. The
    ''' body works the same way: the RTF resource wins over the message code, and if both are empty
    ''' no content is set.
    ''' </summary>
    Private Sub Mostrar_informacion(ByVal nome_rtf As String, ByVal codigo_mensaxe As String, ByVal cod_titulo As String, ByVal titulo As String)
        Dim visor As Form_Informacion_Rtf
        visor = New Form_Informacion_Rtf(Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
        If cod_titulo <> "" Then
            visor.titulo_formulario = IdiomasUtilidades.cargar_mensaxe(cod_titulo, idiomaToInt)
        ElseIf titulo <> "" Then
            visor.titulo_formulario = titulo
        End If
        visor.Titulo = visor.titulo_formulario
        visor.pe_de_paxina = ""
        If nome_rtf <> "" Then
            visor.Cargar_rtf(Get_Stream_Recurso_Incrustado(nome_rtf & get_extenxion_rtf_del_idioma(idiomaToInt)), RichTextBoxStreamType.RichText)
        ElseIf codigo_mensaxe <> "" Then
            visor.Texto = mostrar_mensaje(codigo_mensaxe, False)
        End If
        visor.ShowDialog()
        visor.Dispose()
    End Sub

    ''' <summary>
    ''' With no RTF name, message 489 becomes the body text and code 488 gives the title.
    ''' </summary>
    Private Sub Lkl_P02_01_LinkClicked_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_P02_01.LinkClicked
        Mostrar_informacion("", "489", "488", "")
    End Sub

    Private Sub Lkl_P02_02_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_P02_02.LinkClicked
        Mostrar_informacion("", "491", "490", "")
    End Sub


    ''' <summary>
    ''' This link uses an RTF resource instead of a message, so only nome_rtf and cod_titulo are
    ''' filled.
    ''' </summary>
    Private Sub Lkl_P02_03_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_P02_03.LinkClicked
        Mostrar_informacion("DB_SU_Info_P02_01", "", "492", "")
    End Sub

    ''' <summary>
    ''' The second nested pair drives CAdvertencia_P02_03 in the same way the P02_01 nested pair
    ''' drives its warning.
    ''' </summary>
    Private Sub Radio_P02_02_Si_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P02_02_Si_Si.CheckedChanged
        If Radio_P02_02_Si_Si.Checked = True Then
            Me.CAdvertencia_P02_03.Visible = False
        End If
    End Sub

    Private Sub Radio_P02_02_Si_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P02_02_Si_No.CheckedChanged
        If Radio_P02_02_Si_No.Checked = True Then
            Me.CAdvertencia_P02_03.Visible = True
        End If
    End Sub

#End Region

#Region "Panel 03"

    ''' <summary>
    ''' The panel 3 warning text is keyed by the warning control's own name, with the Information
    ''' style.
    ''' </summary>
    Private Sub Cargar_idioma_Panel03(ByVal idioma As IdiomasUtilidades.Idiomas)
        Me.CAdvertencia_P03_01.mensaxe = mostrar_mensaje("CAdvertencia_P03_01", False, MsgBoxStyle.Information, "")
    End Sub


    ''' <summary>
    ''' Each handler also checks the current visibility, so it acts only when the state actually
    ''' changes. Repeated events therefore do not call mostrar_des or ocultar_des again.
    ''' </summary>
    Private Sub Radio_P03_01_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P03_01_Si.CheckedChanged
        If Radio_P03_01_Si.Checked = True And Me.TPanel_P03_01.Visible = False Then
            Me.TPanel_P03_01.mostrar_des()
            Me.TPanel_P03_01.Visible = True
        End If
    End Sub

    Private Sub Radio_P03_01_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P03_01_No.CheckedChanged
        If Radio_P03_01_No.Checked = True And Me.TPanel_P03_01.Visible = True Then
            Me.TPanel_P03_01.ocultar_des()
            Me.TPanel_P03_01.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' The warning is shown only on No and hidden only on Si, each time guarded against its current
    ''' visibility.
    ''' </summary>
    Private Sub Radio_P03_02_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P03_02_Si.CheckedChanged
        If Radio_P03_02_Si.Checked = True And Me.CAdvertencia_P03_01.Visible Then
            Me.CAdvertencia_P03_01.Visible = False
        End If
    End Sub

    Private Sub Radio_P03_02_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P03_02_No.CheckedChanged
        If Radio_P03_02_No.Checked = True And Me.CAdvertencia_P03_01.Visible = False Then
            Me.CAdvertencia_P03_01.Visible = True
        End If
    End Sub

#End Region

#Region "Panel 04"

    ''' <summary>
    ''' The info controls here take the title as a third argument. Both panel 4 warnings reuse the
    ''' CAdvertencia_P03_01 text, so editing that message changes panels 3 and 4 together.
    ''' </summary>
    Private Sub Cargar_idioma_Panel04(ByVal idioma As IdiomasUtilidades.Idiomas)

        CInformacion_P04_01.Cargar_RTF(Get_Stream_Recurso_Incrustado("DB_SU_Info_P04_01" & get_extenxion_rtf_del_idioma(idioma)),
                       RichTextBoxStreamType.RichText, _
                 mostrar_mensaje("Titulo_DB_SU_Info_P04_01", False))

        CInformacion_P04_02.Cargar_RTF(Get_Stream_Recurso_Incrustado("DB_SU_Info_P04_02" & get_extenxion_rtf_del_idioma(idioma)),
                     RichTextBoxStreamType.RichText, _
                mostrar_mensaje("Titulo_DB_SU_Info_P04_02", False))

        CAdvertencia_P04_01.mensaxe = mostrar_mensaje("CAdvertencia_P03_01", False)
        CAdvertencia_P04_02.mensaxe = mostrar_mensaje("CAdvertencia_P03_01", False)

    End Sub


    ''' <summary>
    ''' Si hides the P04_01 warning and No shows it; these handlers also check visibility first,
    ''' unlike the P04_02 pair below.
    ''' </summary>
    Private Sub Radio_P04_01_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P04_01_Si.CheckedChanged
        If Radio_P04_01_Si.Checked = True And Me.CAdvertencia_P04_01.Visible = True Then
            Me.CAdvertencia_P04_01.Visible = False
        End If
    End Sub

    Private Sub Radio_P04_01_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P04_01_No.CheckedChanged
        If Radio_P04_01_No.Checked = True And Me.CAdvertencia_P04_01.Visible = False Then
            Me.CAdvertencia_P04_01.Visible = True
        End If
    End Sub

    Private Sub Radio_P04_02_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P04_02_Si.CheckedChanged
        If Radio_P04_02_Si.Checked = True Then
            Me.CAdvertencia_P04_02.Visible = False
        End If
    End Sub

    Private Sub Radio_P04_02_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P04_02_No.CheckedChanged
        If Radio_P04_02_No.Checked = True Then
            Me.CAdvertencia_P04_02.Visible = True
        End If
    End Sub

#End Region

#Region "Panel 05"

    ''' <summary>
    ''' CInformacion_P05_01 is titled with the DB_SU_Terminoloxia text, the same text Lkl_P01_01
    ''' uses. Warnings P05_01 and P05_02 share one message key, and P05_03 reuses code 465 from
    ''' panel 1.
    ''' </summary>
    Private Sub Cargar_idioma_Panel05(ByVal idioma As IdiomasUtilidades.Idiomas)
        CInformacion_P05_01.Cargar_RTF(Get_Stream_Recurso_Incrustado("DB_SU_Info_P05_01" & get_extenxion_rtf_del_idioma(idioma)),
                       RichTextBoxStreamType.RichText, _
                 mostrar_mensaje("DB_SU_Terminoloxia", False))

        Cinformacion_P05_02.Cargar_RTF(Get_Stream_Recurso_Incrustado("DB_SU_Info_P05_02" & get_extenxion_rtf_del_idioma(idioma)),
                     RichTextBoxStreamType.RichText, _
                mostrar_mensaje("Titulo_DB_SU_Info_P05_02", False))

        CInformacion_P05_03.Cargar_RTF(Get_Stream_Recurso_Incrustado("DB_SU_Info_P05_03" & get_extenxion_rtf_del_idioma(idioma)),
                     RichTextBoxStreamType.RichText, _
                mostrar_mensaje("Titulo_DB_SU_Info_P05_03", False))

        CInformacion_P05_04.Cargar_RTF(Get_Stream_Recurso_Incrustado("DB_SU_Info_P05_04" & get_extenxion_rtf_del_idioma(idioma)),
                     RichTextBoxStreamType.RichText, _
                mostrar_mensaje("Titulo_DB_SU_Info_P05_04", False))

        Me.CAdvertencia_P05_01.mensaxe = mostrar_mensaje("CAdvertencia_P05_01", False)
        Me.CAdvertencia_P05_02.mensaxe = mostrar_mensaje("CAdvertencia_P05_01", False)

        Me.CAdvertencia_P05_03.mensaxe = mostrar_mensaje("465", False)
    End Sub


    ''' <summary>
    ''' The two P05 panels are alternatives: each answer hides the other panel before showing its
    ''' own, so at most one is visible after the change.
    ''' </summary>
    Private Sub Radio_P05_01_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P05_01_Si.CheckedChanged
        If Radio_P05_01_Si.Checked = True Then
            Me.TPanel_P05_02.ocultar_des()
            Me.TPanel_P05_02.Visible = False

            Me.TPanel_P05_01.mostrar_des()
            Me.TPanel_P05_01.Visible = True
        End If
    End Sub

    Private Sub Radio_P05_01_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P05_01_No.CheckedChanged
        If Radio_P05_01_No.Checked = True Then
            Me.TPanel_P05_01.ocultar_des()
            Me.TPanel_P05_01.Visible = False

            Me.TPanel_P05_02.mostrar_des()
            Me.TPanel_P05_02.Visible = True
        End If
    End Sub


    ''' <summary>
    ''' The warning is hidden only if it is currently shown, following the same guard pattern as
    ''' panels 3 and 4.
    ''' </summary>
    Private Sub Radio_P05_01_Si_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P05_01_Si_Si.CheckedChanged
        If Radio_P05_01_Si_Si.Checked = True And Me.CAdvertencia_P05_01.Visible = True Then
            Me.CAdvertencia_P05_01.Visible = False
        End If
    End Sub

#End Region

End Class
