' Event handlers and language loaders for panels 28 to 35 of the form, plus the combo loaders used
' by panel 36. Most Yes/No radio pairs do one of two things: they reveal or hide sub-panels and
' chain later panels in or out with Poner_Panel and Quitar_Panel, or they toggle a CAdvertencia
' warning whose text the Cargar_idioma_Panel29 to 34 methods fill from message "465". Panel 35
' drives a calculation: the Ccf_P35_01 combo sets _C1 and the Txt_P35_Ae box sets _Ae. After
' either change, Calcular_Ne recomputes _Ne and Comparar_Ne_con_Na chooses which result panels are
' shown. Each combo loader reads the selected index before reloading the items and restores it
' afterwards, so a language change keeps the user's choices.
Imports formulario_resx
Imports Tipos_de_datos
Imports controles
Imports Idiomas
Imports System.IO


Partial Public Class Form_Codigo_Tecnico_DB_SU
    Inherits form_resx


#Region " Paneis 28 a 35 "


#Region " Panel 28 "


   ''' <summary>
   ''' Answering Yes opens the two follow-up questions and chains panels 29 to 31 into the form,
   ''' unless the work type skips them.
   ''' </summary>
   Private Sub Radio_P28_01_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P28_01_Si.CheckedChanged
      If Radio_P28_01_Si.Checked Then

         ' Nova_construcion and Cambio_de_uso_caraterizante fall into the empty first case, so for
         ' those work types a Yes shows nothing and adds no panels.
         Select Case _tipo_de_obra

            Case Enumerados.Tipo_de_obras.Nova_construcion, Enumerados.Tipo_de_obras.Cambio_de_uso_caraterizante

            Case Else

               TPanel_P28_01.mostrar_des()
               TPanel_P28_01.Visible = True
               TPanel_P28_02.mostrar_des()
               TPanel_P28_02.Visible = True

               ' Each call pairs a panel with the one before it (29 after 28, 30 after 29, 31
               ' after 30), and the calls run in that ascending order.
               Poner_Panel(Panel_DB_SU_29, Panel_DB_SU_28)
               Poner_Panel(Panel_DB_SU_30, Panel_DB_SU_29)
               Poner_Panel(Panel_DB_SU_31, Panel_DB_SU_30)

         End Select

      End If
   End Sub
   ''' <summary>
   ''' The No side undoes the Yes side for every work type, even those for which Yes added nothing.
   ''' </summary>
   Private Sub Radio_P28_01_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P28_01_No.CheckedChanged

      If Radio_P28_01_No.Checked Then

         TPanel_P28_01.ocultar_des()
         TPanel_P28_01.Visible = False
         TPanel_P28_02.ocultar_des()
         TPanel_P28_02.Visible = False

         ' Panels 29 to 31 are removed together, mirroring the three Poner_Panel calls in the Yes
         ' handler.
         Quitar_Panel(Panel_DB_SU_29)
         Quitar_Panel(Panel_DB_SU_30)
         Quitar_Panel(Panel_DB_SU_31)

      End If

   End Sub
   ''' <summary>
   ''' Each follow-up radio pair works the same way: Si hides the matching warning and No shows it.
   ''' Only the newly checked button acts, so the uncheck event of its partner changes nothing.
   ''' </summary>
   Private Sub Radio_P28_01_Si_01_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P28_01_Si_01_Si.CheckedChanged
      If Radio_P28_01_Si_01_Si.Checked Then
         CAdvertencia_P28_01.Visible = False
      End If
   End Sub
   Private Sub Radio_P28_01_Si_01_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P28_01_Si_01_No.CheckedChanged
      If Radio_P28_01_Si_01_No.Checked Then
         CAdvertencia_P28_01.Visible = True
      End If
   End Sub
   Private Sub Radio_P28_01_Si_02_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P28_01_Si_02_Si.CheckedChanged
      If Radio_P28_01_Si_02_Si.Checked Then
         CAdvertencia_P28_02.Visible = False
      End If
   End Sub
   Private Sub Radio_P28_01_Si_02_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P28_01_Si_02_No.CheckedChanged
      If Radio_P28_01_Si_02_No.Checked Then
         CAdvertencia_P28_02.Visible = True
      End If
   End Sub

#End Region
#Region " Panel 29 "

   ''' <summary>
   ''' Fills the three panel 29 warnings with one shared text. The message is looked up once and
   ''' reused rather than fetched for each control.
   ''' </summary>
   Private Sub Cargar_idioma_Panel29(ByVal idioma As Idiomas.IdiomasUtilidades.Idiomas)
      ' construción    
      Dim mens_adv As String

      ' Passing False appears to return the text without showing a box, since the result is stored
      ' and then assigned as the warning text.
      mens_adv = mostrar_mensaje("465", False, MsgBoxStyle.Information, "")

      CAdvertencia_P29_01.mensaxe = mens_adv
      CAdvertencia_P29_02.mensaxe = mens_adv
      CAdvertencia_P29_03.mensaxe = mens_adv

   End Sub
   ''' <summary>
   ''' Same Si/No warning toggle as panel 28, here for question 1 of panel 29.
   ''' </summary>
   Private Sub Radio_P29_01_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P29_01_Si.CheckedChanged
      If Radio_P29_01_Si.Checked Then
         CAdvertencia_P29_01.Visible = False
      End If
   End Sub
   Private Sub Radio_P29_01_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P29_01_No.CheckedChanged
      If Radio_P29_01_No.Checked Then
         CAdvertencia_P29_01.Visible = True
      End If
   End Sub
   Private Sub Radio_P29_02_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P29_02_Si.CheckedChanged
      If Radio_P29_02_Si.Checked Then
         CAdvertencia_P29_02.Visible = False
      End If
   End Sub
   Private Sub Radio_P29_02_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P29_02_No.CheckedChanged
      If Radio_P29_02_No.Checked Then
         CAdvertencia_P29_02.Visible = True
      End If
   End Sub
   Private Sub Radio_P29_03_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P29_03_Si.CheckedChanged
      If Radio_P29_03_Si.Checked Then
         CAdvertencia_P29_03.Visible = False
      End If
   End Sub
   Private Sub Radio_P29_03_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P29_03_No.CheckedChanged
      If Radio_P29_03_No.Checked Then
         CAdvertencia_P29_03.Visible = True
      End If
   End Sub

#End Region
#Region " Panel 30 "

   ''' <summary>
   ''' Same as the panel 29 loader: one message text is looked up and copied into the three panel 30
   ''' warnings.
   ''' </summary>
   Private Sub Cargar_idioma_Panel30(ByVal idioma As Idiomas.IdiomasUtilidades.Idiomas)
      ' construción    
      Dim mens_adv As String

      mens_adv = mostrar_mensaje("465", False, MsgBoxStyle.Information, "")

      CAdvertencia_P30_01.mensaxe = mens_adv
      CAdvertencia_P30_02.mensaxe = mens_adv
      CAdvertencia_P30_03.mensaxe = mens_adv

   End Sub
   Private Sub Radio_P30_01_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P30_01_Si.CheckedChanged
      If Radio_P30_01_Si.Checked Then
         CAdvertencia_P30_01.Visible = False
      End If
   End Sub
   Private Sub Radio_P30_01_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P30_01_No.CheckedChanged
      If Radio_P30_01_No.Checked Then
         CAdvertencia_P30_01.Visible = True
      End If
   End Sub
   Private Sub Radio_P30_02_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P30_02_Si.CheckedChanged
      If Radio_P30_02_Si.Checked Then
         CAdvertencia_P30_02.Visible = False
      End If
   End Sub
   Private Sub Radio_P30_02_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P30_02_No.CheckedChanged
      If Radio_P30_02_No.Checked Then
         CAdvertencia_P30_02.Visible = True
      End If
   End Sub
   Private Sub Radio_P30_03_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P30_03_Si.CheckedChanged
      If Radio_P30_03_Si.Checked Then
         CAdvertencia_P30_03.Visible = False
      End If
   End Sub
   Private Sub Radio_P30_03_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P30_03_No.CheckedChanged
      If Radio_P30_03_No.Checked Then
         CAdvertencia_P30_03.Visible = True
      End If
   End Sub

#End Region
#Region " Panel 31 "

   ''' <summary>
   ''' Same as the panel 29 loader, for the three panel 31 warnings.
   ''' </summary>
   Private Sub Cargar_idioma_Panel31(ByVal idioma As Idiomas.IdiomasUtilidades.Idiomas)
      ' construción    
      Dim mens_adv As String

      mens_adv = mostrar_mensaje("465", False, MsgBoxStyle.Information, "")

      CAdvertencia_P31_01.mensaxe = mens_adv
      CAdvertencia_P31_02.mensaxe = mens_adv
      CAdvertencia_P31_03.mensaxe = mens_adv

   End Sub
   Private Sub Radio_P31_01_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P31_01_Si.CheckedChanged
      If Radio_P31_01_Si.Checked Then
         CAdvertencia_P31_01.Visible = False
      End If
   End Sub
   Private Sub Radio_P31_01_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P31_01_No.CheckedChanged
      If Radio_P31_01_No.Checked Then
         CAdvertencia_P31_01.Visible = True
      End If
   End Sub
   Private Sub Radio_P31_02_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P31_02_Si.CheckedChanged
      If Radio_P31_02_Si.Checked Then
         CAdvertencia_P31_02.Visible = False
      End If
   End Sub
   Private Sub Radio_P31_02_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P31_02_No.CheckedChanged
      If Radio_P31_02_No.Checked Then
         CAdvertencia_P31_02.Visible = True
      End If
   End Sub
   Private Sub Radio_P31_03_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P31_03_Si.CheckedChanged
      If Radio_P31_03_Si.Checked Then
         CAdvertencia_P31_03.Visible = False
      End If
   End Sub
   Private Sub Radio_P31_03_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P31_03_No.CheckedChanged
      If Radio_P31_03_No.Checked Then
         CAdvertencia_P31_03.Visible = True
      End If
   End Sub

#End Region
#Region " Panel 32 "

   ''' <summary>
   ''' Panel 32 has a single warning, so only one control receives the shared text.
   ''' </summary>
   Private Sub Cargar_idioma_Panel32(ByVal idioma As Idiomas.IdiomasUtilidades.Idiomas)
      ' construción    
      Dim mens_adv As String

      mens_adv = mostrar_mensaje("465", False, MsgBoxStyle.Information, "")

      CAdvertencia_P32_01.mensaxe = mens_adv

   End Sub
   ''' <summary>
   ''' Yes reveals the single follow-up sub-panel of panel 32. Unlike panel 28, it adds no further
   ''' panels and does not depend on the work type.
   ''' </summary>
   Private Sub Radio_P32_01_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P32_01_Si.CheckedChanged
      If Radio_P32_01_Si.Checked Then
         TPanel_P32_01.mostrar_des()
         TPanel_P32_01.Visible = True
      End If
   End Sub
   ''' <summary>
   ''' Hiding the sub-panel leaves the state of its inner warning as it was; that warning becomes
   ''' visible again with the sub-panel only if its No was checked.
   ''' </summary>
   Private Sub Radio_P32_01_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P32_01_No.CheckedChanged
      If Radio_P32_01_No.Checked Then
         TPanel_P32_01.ocultar_des()
         TPanel_P32_01.Visible = False
      End If
   End Sub
   Private Sub Radio_P32_01_Si_01_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P32_01_Si_01_Si.CheckedChanged
      If Radio_P32_01_Si_01_Si.Checked Then
         CAdvertencia_P32_01.Visible = False
      End If
   End Sub
   Private Sub Radio_P32_01_Si_01_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P32_01_Si_01_No.CheckedChanged
      If Radio_P32_01_Si_01_No.Checked Then
         CAdvertencia_P32_01.Visible = True
      End If
   End Sub

#End Region
#Region " Panel 33 "

   ''' <summary>
   ''' Loads the three help documents for panel 33 in the current language and sets the four warning
   ''' texts.
   ''' </summary>
   Private Sub Cargar_idioma_Panel33(ByVal idioma As Idiomas.IdiomasUtilidades.Idiomas)
      ' construción    
      Dim mens_adv As String
      Dim texto_info As String
      Dim texto_pregunta As String
      Dim texto As String

      Dim flujo_destino_rtf As Stream

      mens_adv = mostrar_mensaje("465", False, MsgBoxStyle.Information, "")

      ' No help text is passed as info, while the title doubles as the question text for each help
      ' control.
      texto_info = ""

      ' The resource name is the base key followed by the language-specific RTF extension, so each
      ' language has its own embedded document. The first document reuses the P10_01 resource and
      ' title.
      flujo_destino_rtf = IdiomasUtilidades.Get_Stream_Recurso_Incrustado("DB_SU_Info_P10_01" & IdiomasUtilidades.get_extenxion_rtf_del_idioma(idioma))

      texto = mostrar_mensaje("Titulo_DB_SU_Info_P10_01", False, MsgBoxStyle.Information, "")
      texto_pregunta = texto

      ' The stream is handed over before the variable is reassigned to the next resource, so each
      ' help control receives its own stream.
      CInformacion_P33_01.Cargar_RTF(flujo_destino_rtf, RichTextBoxStreamType.RichText, texto, texto_info, texto_pregunta, Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)

      flujo_destino_rtf = IdiomasUtilidades.Get_Stream_Recurso_Incrustado("DB_SU_Info_P33_02" & IdiomasUtilidades.get_extenxion_rtf_del_idioma(idioma))

      texto = mostrar_mensaje("Titulo_DB_SU_Info_P33_02", False, MsgBoxStyle.Information, "")
      texto_pregunta = texto

      CInformacion_P33_02.Cargar_RTF(flujo_destino_rtf, RichTextBoxStreamType.RichText, texto, texto_info, texto_pregunta, Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)

      flujo_destino_rtf = IdiomasUtilidades.Get_Stream_Recurso_Incrustado("DB_SU_Info_P33_03" & IdiomasUtilidades.get_extenxion_rtf_del_idioma(idioma))

      texto = mostrar_mensaje("Titulo_DB_SU_Info_P33_03", False, MsgBoxStyle.Information, "")
      texto_pregunta = texto

      CInformacion_P33_03.Cargar_RTF(flujo_destino_rtf, RichTextBoxStreamType.RichText, texto, texto_info, texto_pregunta, Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)

      ' All four warnings share one text, including the fourth, which has no help document.
      CAdvertencia_P33_01.mensaxe = mens_adv
      CAdvertencia_P33_02.mensaxe = mens_adv
      CAdvertencia_P33_03.mensaxe = mens_adv
      CAdvertencia_P33_04.mensaxe = mens_adv

   End Sub
   ''' <summary>
   ''' Yes always shows sub-panel 02 and chains panel 34 after panel 33; the work type only decides
   ''' whether sub-panels 01, 03 and 04 appear as well.
   ''' </summary>
   Private Sub Radio_P33_00_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P33_00_Si.CheckedChanged
      If Radio_P33_00_Si.Checked Then

         Select Case _tipo_de_obra

            ' For new building, characterising change of use, change of use and extension, only
            ' the second question applies.
            Case Enumerados.Tipo_de_obras.Nova_construcion, Enumerados.Tipo_de_obras.Cambio_de_uso_caraterizante, Enumerados.Tipo_de_obras.Cambio_de_uso, Enumerados.Tipo_de_obras.Ampliacion
               TPanel_P33_02.mostrar_des()
               TPanel_P33_02.Visible = True
            ' Any other work type, including refurbishment-style values not listed above, gets all
            ' four questions.
            Case Else
               TPanel_P33_01.mostrar_des()
               TPanel_P33_01.Visible = True
               TPanel_P33_02.mostrar_des()
               TPanel_P33_02.Visible = True
               TPanel_P33_03.mostrar_des()
               TPanel_P33_03.Visible = True
               TPanel_P33_04.mostrar_des()
               TPanel_P33_04.Visible = True
         End Select

         ' Runs after the Select Case, so panel 34 is added for every work type.
         Poner_Panel(Panel_DB_SU_34, Panel_DB_SU_33)

      End If
   End Sub
   ''' <summary>
   ''' No hides all four sub-panels regardless of which ones Yes showed, so hiding an already hidden
   ''' one is harmless.
   ''' </summary>
   Private Sub Radio_P33_00_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P33_00_No.CheckedChanged
      If Radio_P33_00_No.Checked Then
         TPanel_P33_01.ocultar_des()
         TPanel_P33_01.Visible = False
         TPanel_P33_02.ocultar_des()
         TPanel_P33_02.Visible = False
         TPanel_P33_03.ocultar_des()
         TPanel_P33_03.Visible = False
         TPanel_P33_04.ocultar_des()
         TPanel_P33_04.Visible = False

         ' Removes panel 34, the only panel that the Yes handler chained in.
         Quitar_Panel(Panel_DB_SU_34)

      End If
   End Sub
   ''' <summary>
   ''' Warning toggles for the four panel 33 questions follow the same Si hides, No shows rule.
   ''' </summary>
   Private Sub Radio_P33_01_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P33_01_Si.CheckedChanged
      If Radio_P33_01_Si.Checked Then
         CAdvertencia_P33_01.Visible = False
      End If
   End Sub
   Private Sub Radio_P33_01_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P33_01_No.CheckedChanged
      If Radio_P33_01_No.Checked Then
         CAdvertencia_P33_01.Visible = True
      End If
   End Sub
   Private Sub Radio_P33_02_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P33_02_Si.CheckedChanged
      If Radio_P33_02_Si.Checked Then
         CAdvertencia_P33_02.Visible = False
      End If
   End Sub
   Private Sub Radio_P33_02_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P33_02_No.CheckedChanged
      If Radio_P33_02_No.Checked Then
         CAdvertencia_P33_02.Visible = True
      End If
   End Sub
   Private Sub Radio_P33_03_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P33_03_Si.CheckedChanged
      If Radio_P33_03_Si.Checked Then
         CAdvertencia_P33_03.Visible = False
      End If
   End Sub
   Private Sub Radio_P33_03_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P33_03_No.CheckedChanged
      If Radio_P33_03_No.Checked Then
         CAdvertencia_P33_03.Visible = True
      End If
   End Sub
   Private Sub Radio_P33_04_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P33_04_Si.CheckedChanged
      If Radio_P33_04_Si.Checked Then
         CAdvertencia_P33_04.Visible = False
      End If
   End Sub
   Private Sub Radio_P33_04_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P33_04_No.CheckedChanged
      If Radio_P33_04_No.Checked Then
         CAdvertencia_P33_04.Visible = True
      End If
   End Sub

#End Region
#Region " Panel 34 "

   ''' <summary>
   ''' Loads panel 34's help document and also the panel 35 help document, then sets the four panel
   ''' 34 warning texts.
   ''' </summary>
   Private Sub Cargar_idioma_Panel34(ByVal idioma As Idiomas.IdiomasUtilidades.Idiomas)
      ' construción    
      Dim mens_adv As String
      Dim texto_info As String
      Dim texto_pregunta As String
      Dim texto As String

      Dim flujo_destino_rtf As Stream

      mens_adv = mostrar_mensaje("465", False, MsgBoxStyle.Information, "")

      texto_info = ""

      ' The document name is built from a base key and the language's RTF extension, as in the
      ' panel 33 loader.
      flujo_destino_rtf = IdiomasUtilidades.Get_Stream_Recurso_Incrustado("DB_SU_Info_P34_01" & IdiomasUtilidades.get_extenxion_rtf_del_idioma(idioma))

      texto = mostrar_mensaje("Titulo_DB_SU_Info_P34_01", False, MsgBoxStyle.Information, "")
      texto_pregunta = texto

      CInformacion_P34_01.Cargar_RTF(flujo_destino_rtf, RichTextBoxStreamType.RichText, texto, texto_info, texto_pregunta, Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)

      ' The panel 35 help control is loaded here with an empty title and question, unlike the
      ' panel 34 control, which uses a translated title.
      flujo_destino_rtf = IdiomasUtilidades.Get_Stream_Recurso_Incrustado("DB_SU_Info_P35_01" & IdiomasUtilidades.get_extenxion_rtf_del_idioma(idioma))
      texto = ""
      texto_pregunta = texto

      CInformacion_P35_01.Cargar_RTF(flujo_destino_rtf, RichTextBoxStreamType.RichText, texto, texto_info, texto_pregunta, Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)

      ' One shared warning text is copied to all four panel 34 warnings.
      CAdvertencia_P34_01.mensaxe = mens_adv
      CAdvertencia_P34_02.mensaxe = mens_adv
      CAdvertencia_P34_03.mensaxe = mens_adv
      CAdvertencia_P34_04.mensaxe = mens_adv

   End Sub
   ''' <summary>
   ''' Warning toggles for the four panel 34 questions follow the same Si hides, No shows rule.
   ''' </summary>
   Private Sub Radio_P34_01_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P34_01_Si.CheckedChanged
      If Radio_P34_01_Si.Checked Then
         CAdvertencia_P34_01.Visible = False
      End If
   End Sub
   Private Sub Radio_P34_01_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P34_01_No.CheckedChanged
      If Radio_P34_01_No.Checked Then
         CAdvertencia_P34_01.Visible = True
      End If
   End Sub
   Private Sub Radio_P34_02_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P34_02_Si.CheckedChanged
      If Radio_P34_02_Si.Checked Then
         CAdvertencia_P34_02.Visible = False
      End If
   End Sub
   Private Sub Radio_P34_02_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P34_02_No.CheckedChanged
      If Radio_P34_02_No.Checked Then
         CAdvertencia_P34_02.Visible = True
      End If
   End Sub
   Private Sub Radio_P34_03_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P34_03_Si.CheckedChanged
      If Radio_P34_03_Si.Checked Then
         CAdvertencia_P34_03.Visible = False
      End If
   End Sub
   Private Sub Radio_P34_03_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P34_03_No.CheckedChanged
      If Radio_P34_03_No.Checked Then
         CAdvertencia_P34_03.Visible = True
      End If
   End Sub
   Private Sub Radio_P34_04_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P34_04_Si.CheckedChanged
      If Radio_P34_04_Si.Checked Then
         CAdvertencia_P34_04.Visible = False
      End If
   End Sub
   Private Sub Radio_P34_04_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P34_04_No.CheckedChanged
      If Radio_P34_04_No.Checked Then
         CAdvertencia_P34_04.Visible = True
      End If
   End Sub

#End Region
#Region " Panel 35 "

   ''' <summary>
   ''' The idioma argument is not passed on; reloading the situation combo is all that panel 35
   ''' needs on a language change.
   ''' </summary>
   Private Sub Cargar_idioma_Panel35(ByVal idioma As Idiomas.IdiomasUtilidades.Idiomas)

      Cargar_situacions()

   End Sub
   ''' <summary>
   ''' Refills the situation combo with four translated entries and keeps the previous selection.
   ''' </summary>
   Private Sub Cargar_situacions()
      Dim indice_anterior As Integer

      ' The index has to be read before cargar_combo_box runs, because the reload replaces the
      ' items and the old selection would be lost.
      indice_anterior = Ccf_P35_01.SelectedIndex

      Dim idiomas_combo_0() As String = {"Situacion_do_edificio_01", _
                                         "Situacion_do_edificio_02", _
                                         "Situacion_do_edificio_03", _
                                         "Situacion_do_edificio_04"}

      ' The four keys are in the order that Ccf_P35_01_SelectedIndexChanged expects: index 0 to 3
      ' maps to _C1 values 0.5, 0.75, 1.0 and 2.0.
      cargar_combo_box(Ccf_P35_01, idiomas_combo_0)

      ' On first load the index is -1 and item 0 is selected. Setting SelectedIndex raises
      ' SelectedIndexChanged when the index changes, which sets _C1 and recalculates.
      If indice_anterior > -1 Then
         Ccf_P35_01.SelectedIndex = indice_anterior
      Else
         Ccf_P35_01.SelectedIndex = 0
      End If

   End Sub
   ''' <summary>
   ''' Opens the same panel 35 help resource that Cargar_idioma_Panel34 loads into
   ''' CInformacion_P35_01, here with its translated title.
   ''' </summary>
   Private Sub Lkl_P35_01_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_P35_01.LinkClicked

      Mostrar_informacion("", "DB_SU_Info_P35_01", "Titulo_DB_SU_Info_P35_01", "")

   End Sub
   ''' <summary>
   ''' Maps the chosen situation to _C1 and recalculates _Ne. The -1 guard skips the moment the
   ''' combo has no selection, for example while it is being refilled.
   ''' </summary>
   Private Sub Ccf_P35_01_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ccf_P35_01.SelectedIndexChanged
      If Ccf_P35_01.SelectedIndex > -1 Then
         _situacion_do_edificio = Ccf_P35_01.SelectedIndex

         ' Index 2, for example, gives _C1 = 1.0. An index outside 0 to 3 would match no case and
         ' leave _C1 unchanged.
         Select Case _situacion_do_edificio
            Case 0
               _C1 = 0.5
            Case 1
               _C1 = 0.75
            Case 2
               _C1 = 1.0
            Case 3
               _C1 = 2.0
         End Select

         ' The recalculation runs before the text box is updated, so the result panels already
         ' reflect the new factor when the value is shown.
         Calcular_Ne()

         ' The Double is converted to text implicitly, so the value shows in the current culture's
         ' number format, for example 0,75 or 0.75.
         Txt_P35_C1.Text = _C1

      End If
   End Sub
   ''' <summary>
   ''' Validates the typed value. A valid, non-negative number is stored in _Ae. Invalid input is
   ''' replaced by the last good value, and _Ne is recalculated in every case.
   ''' </summary>
   Private Sub Txt_P35_Ae_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_P35_Ae.TextChanged

      Dim valor As Double

      Try
         ' A dot is turned into a comma before parsing, so "12.5" becomes "12,5". Under a culture
         ' that uses a comma as its decimal separator this parses as 12.5.
         valor = Double.Parse(Txt_P35_Ae.Text.Replace(".", ","))

         ' Negative values get the same -1 marker as text that cannot be parsed, so both are
         ' handled as invalid below.
         If valor < 0 Then
            valor = -1
         End If

      Catch ex As Exception
         ' An empty or non-numeric entry ends up here; for example, clearing the box gives -1.
         valor = -1
      End Try

      ' With _Ae = 120 and the text "abc", valor is -1 and the text is reset to "120". That raises
      ' TextChanged again, this time parsing 120, which equals _Ae, so the second pass only
      ' recalculates.
      If _Ae <> valor Then
         If valor = -1 Then
            Txt_P35_Ae.Text = _Ae
         Else
            _Ae = valor
         End If
      End If

      ' Runs even when the input was rejected, so the displayed result always matches the stored
      ' _Ae.
      Calcular_Ne()

   End Sub
   ''' <summary>
   ''' Computes _Ne as _Ng times _Ae times _C1, divided by one million. It shows the result twice
   ''' and then re-evaluates which result panels apply.
   ''' </summary>
   Private Sub Calcular_Ne()

      Try
         ' Example: _Ng = 2, _Ae = 5000 and _C1 = 0.5 give 2 × 5000 × 0.5 / 1000000 = 0.005.
         _Ne = (_Ng * _Ae * _C1) / 1000000.0
      Catch ex As Exception

      End Try
      ' The format keeps four decimals, so 0.005 is shown as 0.0050; the second box wraps the same
      ' figure as "Ne (0.0050)".
      Txt_P35_Ne.Text = Format(_Ne, "#0.0000")
      Txt_P35_Ne_02.Text = "Ne (" & Format(_Ne, "#0.0000") & ")"

      ' Called last so the comparison always uses the _Ne just computed.
      Comparar_Ne_con_Na()

   End Sub
   ''' <summary>
   ''' Chooses between two result layouts. When _Ne reaches or exceeds _Na, the E value, level and
   ''' note are shown with the P35_01 panels; otherwise only the P35_02 panels are shown.
   ''' </summary>
   Private Sub Comparar_Ne_con_Na()
      ' Equality counts as reaching the threshold: with _Ne = _Na, E is 1 - 1 = 0 and the first
      ' layout is still used.
      If _Ne >= _Na Then

         TPanel_P37_00.mostrar_des()
         TPanel_P37_00.Visible = True

         Dim E As Double
         Dim Ne_02 As Integer = 1

         ' E is only computed on this branch, where _Ne >= _Na, so the ratio _Na / _Ne is at most
         ' 1.
         E = Calcular_E()
         Txt_P35_E.Text = Format(E, "#0.0000")
         ' The level returned for E is shown in the text box through implicit Integer-to-text
         ' conversion and selects the note below.
         Ne_02 = Obtener_nivel_de_proteccion(E)
         Txt_P35_Nivel_de_proteccion.Text = Ne_02

         Select Case Ne_02

            ' Level 4 shows the Gbx_P35_01 group and note 02 instead of the help control; every
            ' other level shows note 01 and the help control with the group hidden.
            Case 4

               Lbl_texto_Nota.Text = mostrar_mensaje("DB_SU_S8_nota_02", False, MsgBoxStyle.Information, "")
               CInformacion_P35_01.Visible = False
               Gbx_P35_01.Visible = True

            Case Else

               Gbx_P35_01.Visible = False
               Lbl_texto_Nota.Text = mostrar_mensaje("DB_SU_S8_nota_01", False, MsgBoxStyle.Information, "")
               CInformacion_P35_01.Visible = True

         End Select


         ' The other layout's panels are hidden before this layout's panels are shown, so only one
         ' layout is visible after each recalculation.
         TPanel_P35_02.ocultar_des()
         TPanel_P35_02.Visible = False

         TPanel_P35_02_01.ocultar_des()
         TPanel_P35_02_01.Visible = False

         TPanel_P35_01.mostrar_des()
         TPanel_P35_01.Visible = True
         TPanel_P35_01_01.mostrar_des()
         TPanel_P35_01_01.Visible = True

      Else
         ' Below the threshold, panel P37_00 and both P35_01 panels are hidden, and the P35_02
         ' pair is shown in their place.
         TPanel_P37_00.ocultar_des()
         TPanel_P37_00.Visible = False

         TPanel_P35_01.ocultar_des()
         TPanel_P35_01.Visible = False

         TPanel_P35_01_01.ocultar_des()
         TPanel_P35_01_01.Visible = False

         TPanel_P35_02.mostrar_des()
         TPanel_P35_02.Visible = True

         TPanel_P35_02_01.mostrar_des()
         TPanel_P35_02_01.Visible = True

      End If

   End Sub
   ''' <summary>
   ''' Returns 1 minus _Na / _Ne, or 0 if the division throws.
   ''' </summary>
   Private Function Calcular_E() As Double
      Dim E As Double = 0

      Try
         ' Example: _Na = 0.0025 and _Ne = 0.005 give E = 1 - 0.5 = 0.5; as _Ne grows far above
         ' _Na, E approaches 1.
         E = 1 - (_Na / _Ne)
      Catch ex As Exception
         E = 0
      End Try

      Return E
   End Function
   ''' <summary>
   ''' Same reload-and-restore pattern as Cargar_situacions, for the three roof options of panel 36;
   ''' a prior selection of -1 falls back to item 0.
   ''' </summary>
   Private Sub Cargar_tipos_de_cubertas()
      Dim indice_anterior As Integer

      indice_anterior = Ccf_P36_01_cuberta.SelectedIndex

      Dim idiomas_combo_0() As String = {"Cuberta_do_edificio_01", _
                                         "Cuberta_do_edificio_02", _
                                         "Cuberta_do_edificio_03"}

      cargar_combo_box(Ccf_P36_01_cuberta, idiomas_combo_0)

      If indice_anterior > -1 Then
         Ccf_P36_01_cuberta.SelectedIndex = indice_anterior
      Else
         Ccf_P36_01_cuberta.SelectedIndex = 0
      End If

   End Sub
   ''' <summary>
   ''' Same reload-and-restore pattern, for the three structure options of panel 36.
   ''' </summary>
   Private Sub Cargar_tipos_de_estructuras()
      Dim indice_anterior As Integer

      indice_anterior = Ccf_P36_02_estructura.SelectedIndex

      Dim idiomas_combo_0() As String = {"Estructura_do_edificio_01", _
                                         "Estructura_do_edificio_02", _
                                         "Estructura_do_edificio_03"}

      cargar_combo_box(Ccf_P36_02_estructura, idiomas_combo_0)

      If indice_anterior > -1 Then
         Ccf_P36_02_estructura.SelectedIndex = indice_anterior
      Else
         Ccf_P36_02_estructura.SelectedIndex = 0
      End If

   End Sub
   ''' <summary>
   ''' Same reload-and-restore pattern, for the two building contents options of panel 36.
   ''' </summary>
   Private Sub Cargar_contidos_do_edificio()
      Dim indice_anterior As Integer

      indice_anterior = Ccf_P36_03_contido_edificio.SelectedIndex

      Dim idiomas_combo_0() As String = {"Contido_do_edificio_01", _
                                         "Contido_do_edificio_02"}

      cargar_combo_box(Ccf_P36_03_contido_edificio, idiomas_combo_0)

      If indice_anterior > -1 Then
         Ccf_P36_03_contido_edificio.SelectedIndex = indice_anterior
      Else
         Ccf_P36_03_contido_edificio.SelectedIndex = 0
      End If

   End Sub
   ''' <summary>
   ''' Same reload-and-restore pattern, for the three building use options of panel 36.
   ''' </summary>
   Private Sub Cargar_usos_do_edificio()
      Dim indice_anterior As Integer

      indice_anterior = Ccf_P36_04_uso_edificio.SelectedIndex

      Dim idiomas_combo_0() As String = {"Uso_do_edificio_01", _
                                         "Uso_do_edificio_02", _
                                         "Uso_do_edificio_03"}

      cargar_combo_box(Ccf_P36_04_uso_edificio, idiomas_combo_0)

      If indice_anterior > -1 Then
         Ccf_P36_04_uso_edificio.SelectedIndex = indice_anterior
      Else
         Ccf_P36_04_uso_edificio.SelectedIndex = 0
      End If

   End Sub
   ''' <summary>
   ''' Same reload-and-restore pattern, for the two building activity options of panel 36.
   ''' </summary>
   Private Sub Cargar_actividades_no_edificio()
      Dim indice_anterior As Integer

      indice_anterior = Ccf_P36_05_actividades_no_edificio.SelectedIndex

      Dim idiomas_combo_0() As String = {"Actividades_no_edificio_01", _
                                         "Actividades_no_edificio_02"}

      cargar_combo_box(Ccf_P36_05_actividades_no_edificio, idiomas_combo_0)

      If indice_anterior > -1 Then
         Ccf_P36_05_actividades_no_edificio.SelectedIndex = indice_anterior
      Else
         Ccf_P36_05_actividades_no_edificio.SelectedIndex = 0
      End If

   End Sub


#End Region

#End Region

End Class
