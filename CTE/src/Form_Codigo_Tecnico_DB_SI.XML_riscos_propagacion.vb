' Builds three XML text fragments for the form's horizontal and vertical propagation-risk
' sections, and each function returns its fragment as a String. Each function first adds an
' introduction text in the current language. It then checks a fixed set of risk controls on the
' form, and for every control whose ExisteSituacion is True it adds a block holding that control's
' label texts, a graphic text read from an embedded resource, and a pass or fail message. A
' Boolean flag tracks the results across all blocks and decides which summary element closes the
' fragment. The functions share no state with each other apart from the form's controls and the
' language returned by idiomaToInt.
Imports funciones
Imports Idiomas.IdiomasUtilidades
Imports formulario_resx

Partial Class Form_Codigo_Tecnico_DB_SI
    Inherits formulario_resx.form_resx


    ''' <summary>
    ''' Produces the first horizontal fragment. It writes the introduction, then up to six
    ''' risk_horizontal blocks, one for each of Control_riscos_propagacion_horizontal1 to 6 in that
    ''' fixed order. It ends with one cumpre_fach_horizontal element, which always appears, even
    ''' when no control has a situation.
    ''' </summary>
    Private Function XML_riscos_propagacion_horizontal_01() As String

        ' The result is built by plain string concatenation. Element order in the output follows
        ' the order of the statements below, so moving a block changes the XML order.
        Dim AuxTexto As String = ""
        ' Starts as True and can only change to False. If no control has ExisteSituacion set, it
        ' stays True and the compliant summary text is still added.
        Dim Cumpre_horizontal As Boolean = True
        Dim cumpre, nocumpre As String
        Dim numero_riscos_horizontais As Integer = 0

        '- - - - - - - - 
        ' FIGURA 1.1 -BUC- 
        '- - - - - - - - 
        Dim arquivo_reader As IO.StreamReader
        Dim Cadena_texto As String

        ' The pass (22) and fail (23) messages are loaded once per call in the current language
        ' and reused by every block below.
        cumpre = Idiomas.IdiomasUtilidades.cargar_mensaxe(22, idiomaToInt())
        nocumpre = Idiomas.IdiomasUtilidades.cargar_mensaxe(23, idiomaToInt())

        ' The resource name is the base name followed by the extension for the current language.
        ' For example, the base name DB_SI_riscos_propagacion_horizontal plus that extension gives
        ' the embedded resource that is read here.
        arquivo_reader = New IO.StreamReader(Get_Stream_Recurso_Incrustado("DB_SI_riscos_propagacion_horizontal" & Idiomas.IdiomasUtilidades.get_extension_del_idioma(idiomaToInt())))
        Cadena_texto = arquivo_reader.ReadToEnd()
        ' The whole text is read into Cadena_texto and the reader is closed before that text is
        ' used. arquivo_reader is then reused for each figure below.
        arquivo_reader.Close()

        ' The introduction is converted with clase_xml.pasar_texto_a_texto_xml and is added before
        ' any figure block, whatever the state of the controls.
        AuxTexto &= "<risco_propagacion_horizontal_01>" & funciones.clase_xml.pasar_texto_a_texto_xml(Cadena_texto) & "</risco_propagacion_horizontal_01>"

        ' A control with ExisteSituacion False adds nothing at all, neither an empty block nor a
        ' fail message, and it does not affect Cumpre_horizontal.
        If Control_riscos_propagacion_horizontal1.ExisteSituacion Then
            ' The reader is opened before the opening tag, but the graphic is read only at the
            ' grafico_horizontal element. The four child elements therefore appear in this order:
            ' situation, graphic, angle, distance.
            arquivo_reader = New IO.StreamReader(Get_Stream_Recurso_Incrustado("DB_SI_RPH_figura_1_1" & Idiomas.IdiomasUtilidades.get_extension_del_idioma(idiomaToInt())))
            AuxTexto &= "<risco_horizontal>"
            ' The text taken from the labels goes through funciones.pasar_texto_a_texto_xml_rtf.
            ' The resource text goes through clase_xml.pasar_texto_a_texto_xml. Keep each kind of
            ' text with the converter it uses now.
            AuxTexto &= "<situacion_horizontal>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Control_riscos_propagacion_horizontal1.Lbl_Titulo.Text) & "</situacion_horizontal>"
            AuxTexto &= "<grafico_horizontal>" & funciones.clase_xml.pasar_texto_a_texto_xml(arquivo_reader.ReadToEnd()) & "</grafico_horizontal>"
            arquivo_reader.Close()
            AuxTexto &= "<angulo_horizontal>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Control_riscos_propagacion_horizontal1.lbl_angulo.Text) & "</angulo_horizontal>"
            AuxTexto &= "<distancia_horizontal>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Control_riscos_propagacion_horizontal1.lbl_Distancia_Minima.Text) & "</distancia_horizontal>"
            ' The element holds one of the two loaded messages. For example, if control 1 passes
            ' and control 3 fails, block 1 gets message 22 and block 3 gets message 23.
            If (Control_riscos_propagacion_horizontal1.CumpleRequisistos) Then
                AuxTexto &= "<cumpre_horizontal>" & cumpre & "</cumpre_horizontal>"
            Else
                AuxTexto &= "<cumpre_horizontal>" & nocumpre & "</cumpre_horizontal>"
                ' One failing block is enough to stop the compliant summary, even if every other
                ' block passes.
                Cumpre_horizontal = False
            End If

            AuxTexto &= "</risco_horizontal>"

        End If

        '- - - - - - - - 
        ' FIGURA 1.2 -BUC- 
        '- - - - - - - - 
        If Control_riscos_propagacion_horizontal2.ExisteSituacion Then
            ' The same block structure as figure 1.1, using control 2 and the figure 1_2 resource.
            arquivo_reader = New IO.StreamReader(Get_Stream_Recurso_Incrustado("DB_SI_RPH_figura_1_2" & Idiomas.IdiomasUtilidades.get_extension_del_idioma(idiomaToInt())))
            AuxTexto &= "<risco_horizontal>"
            AuxTexto &= "<situacion_horizontal>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Control_riscos_propagacion_horizontal2.Lbl_Titulo.Text) & "</situacion_horizontal>"
            AuxTexto &= "<grafico_horizontal>" & funciones.clase_xml.pasar_texto_a_texto_xml(arquivo_reader.ReadToEnd()) & "</grafico_horizontal>"
            arquivo_reader.Close()
            AuxTexto &= "<angulo_horizontal>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Control_riscos_propagacion_horizontal2.lbl_angulo.Text) & "</angulo_horizontal>"
            AuxTexto &= "<distancia_horizontal>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Control_riscos_propagacion_horizontal2.lbl_Distancia_Minima.Text) & "</distancia_horizontal>"
            If (Control_riscos_propagacion_horizontal2.CumpleRequisistos) Then
                AuxTexto &= "<cumpre_horizontal>" & cumpre & "</cumpre_horizontal>"
            Else
                AuxTexto &= "<cumpre_horizontal>" & nocumpre & "</cumpre_horizontal>"
                Cumpre_horizontal = False
            End If

            AuxTexto &= "</risco_horizontal>"

        End If


        '- - - - - - - - 
        ' FIGURA 1.3 -BUC- 
        '- - - - - - - - 
        If Control_riscos_propagacion_horizontal3.ExisteSituacion Then
            ' The same structure again for control 3 and the figure 1_3 resource.
            arquivo_reader = New IO.StreamReader(Get_Stream_Recurso_Incrustado("DB_SI_RPH_figura_1_3" & Idiomas.IdiomasUtilidades.get_extension_del_idioma(idiomaToInt())))
            AuxTexto &= "<risco_horizontal>"
            AuxTexto &= "<situacion_horizontal>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Control_riscos_propagacion_horizontal3.Lbl_Titulo.Text) & "</situacion_horizontal>"
            AuxTexto &= "<grafico_horizontal>" & funciones.clase_xml.pasar_texto_a_texto_xml(arquivo_reader.ReadToEnd()) & "</grafico_horizontal>"
            arquivo_reader.Close()
            AuxTexto &= "<angulo_horizontal>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Control_riscos_propagacion_horizontal3.lbl_angulo.Text) & "</angulo_horizontal>"
            AuxTexto &= "<distancia_horizontal>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Control_riscos_propagacion_horizontal3.lbl_Distancia_Minima.Text) & "</distancia_horizontal>"
            If (Control_riscos_propagacion_horizontal3.CumpleRequisistos) Then
                AuxTexto &= "<cumpre_horizontal>" & cumpre & "</cumpre_horizontal>"
            Else
                AuxTexto &= "<cumpre_horizontal>" & nocumpre & "</cumpre_horizontal>"
                Cumpre_horizontal = False
            End If

            AuxTexto &= "</risco_horizontal>"

        End If


        '- - - - - - - - 
        ' FIGURA 1.4 -BUC- 
        '- - - - - - - - 
        If Control_riscos_propagacion_horizontal4.ExisteSituacion Then
            ' The same structure for control 4 and the figure 1_4 resource.
            arquivo_reader = New IO.StreamReader(Get_Stream_Recurso_Incrustado("DB_SI_RPH_figura_1_4" & Idiomas.IdiomasUtilidades.get_extension_del_idioma(idiomaToInt())))
            AuxTexto &= "<risco_horizontal>"
            AuxTexto &= "<situacion_horizontal>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Control_riscos_propagacion_horizontal4.Lbl_Titulo.Text) & "</situacion_horizontal>"
            AuxTexto &= "<grafico_horizontal>" & funciones.clase_xml.pasar_texto_a_texto_xml(arquivo_reader.ReadToEnd()) & "</grafico_horizontal>"
            arquivo_reader.Close()
            AuxTexto &= "<angulo_horizontal>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Control_riscos_propagacion_horizontal4.lbl_angulo.Text) & "</angulo_horizontal>"
            AuxTexto &= "<distancia_horizontal>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Control_riscos_propagacion_horizontal4.lbl_Distancia_Minima.Text) & "</distancia_horizontal>"
            If (Control_riscos_propagacion_horizontal4.CumpleRequisistos) Then
                AuxTexto &= "<cumpre_horizontal>" & cumpre & "</cumpre_horizontal>"
            Else
                AuxTexto &= "<cumpre_horizontal>" & nocumpre & "</cumpre_horizontal>"
                Cumpre_horizontal = False
            End If

            AuxTexto &= "</risco_horizontal>"

        End If

        '- - - - - - - - 
        ' FIGURA 1.5 -BUC- 
        '- - - - - - - - 
        If Control_riscos_propagacion_horizontal5.ExisteSituacion Then
            ' The same structure for control 5 and the figure 1_5 resource.
            arquivo_reader = New IO.StreamReader(Get_Stream_Recurso_Incrustado("DB_SI_RPH_figura_1_5" & Idiomas.IdiomasUtilidades.get_extension_del_idioma(idiomaToInt())))
            AuxTexto &= "<risco_horizontal>"
            AuxTexto &= "<situacion_horizontal>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Control_riscos_propagacion_horizontal5.Lbl_Titulo.Text) & "</situacion_horizontal>"
            AuxTexto &= "<grafico_horizontal>" & funciones.clase_xml.pasar_texto_a_texto_xml(arquivo_reader.ReadToEnd()) & "</grafico_horizontal>"
            arquivo_reader.Close()
            AuxTexto &= "<angulo_horizontal>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Control_riscos_propagacion_horizontal5.lbl_angulo.Text) & "</angulo_horizontal>"
            AuxTexto &= "<distancia_horizontal>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Control_riscos_propagacion_horizontal5.lbl_Distancia_Minima.Text) & "</distancia_horizontal>"
            If (Control_riscos_propagacion_horizontal5.CumpleRequisistos) Then
                AuxTexto &= "<cumpre_horizontal>" & cumpre & "</cumpre_horizontal>"
            Else
                AuxTexto &= "<cumpre_horizontal>" & nocumpre & "</cumpre_horizontal>"
                Cumpre_horizontal = False
            End If

            AuxTexto &= "</risco_horizontal>"

        End If

        '- - - - - - - - 
        ' FIGURA 1.6 -BUC- 
        '- - - - - - - - 
        If Control_riscos_propagacion_horizontal6.ExisteSituacion Then
            ' The same structure for control 6, the last horizontal figure in this fragment, using
            ' the figure 1_6 resource.
            arquivo_reader = New IO.StreamReader(Get_Stream_Recurso_Incrustado("DB_SI_RPH_figura_1_6" & Idiomas.IdiomasUtilidades.get_extension_del_idioma(idiomaToInt())))
            AuxTexto &= "<risco_horizontal>"
            AuxTexto &= "<situacion_horizontal>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Control_riscos_propagacion_horizontal6.Lbl_Titulo.Text) & "</situacion_horizontal>"
            AuxTexto &= "<grafico_horizontal>" & funciones.clase_xml.pasar_texto_a_texto_xml(arquivo_reader.ReadToEnd()) & "</grafico_horizontal>"
            arquivo_reader.Close()
            AuxTexto &= "<angulo_horizontal>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Control_riscos_propagacion_horizontal6.lbl_angulo.Text) & "</angulo_horizontal>"
            AuxTexto &= "<distancia_horizontal>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Control_riscos_propagacion_horizontal6.lbl_Distancia_Minima.Text) & "</distancia_horizontal>"
            If (Control_riscos_propagacion_horizontal6.CumpleRequisistos) Then
                AuxTexto &= "<cumpre_horizontal>" & cumpre & "</cumpre_horizontal>"
            Else
                AuxTexto &= "<cumpre_horizontal>" & nocumpre & "</cumpre_horizontal>"
                Cumpre_horizontal = False
            End If

            AuxTexto &= "</risco_horizontal>"

        End If

        ' The summary depends only on the flag. For example, with three blocks where one fails,
        ' the flag is False and the else branch runs. With zero blocks, the
        ' cumpre_riscos_propagacion_horizontal text is added.
        If Cumpre_horizontal Then
            ' The summary text comes from leer_arquivo_resx, not from an embedded stream, and no
            ' converter is applied to it here.
            AuxTexto &= "<cumpre_fach_horizontal>" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("cumpre_riscos_propagacion_horizontal", idiomaToInt()) & "</cumpre_fach_horizontal>"
        Else
            ' On failure the element is still added, but its content is a single space.
            AuxTexto &= "<cumpre_fach_horizontal> </cumpre_fach_horizontal>"
        End If


        '******** FIN ********
        Return AuxTexto

    End Function


    '-- 20131205 22880

    Private Function XML_riscos_propagacion_horizontal_02() As String

        ' Produces the second horizontal fragment. It has the same shape as the first, but every
        ' tag ends in _02, the five controls are Ctrl_riscos_propagacion_horizontal_P06C_01 to 03,
        ' P06D_02 and P06D_03, and the graphic resources carry a _02 suffix. Its Cumpre_horizontal
        ' flag is local to this function, so failures in the first fragment do not affect this
        ' summary.
        Dim AuxTexto As String = ""
        Dim Cumpre_horizontal As Boolean = True
        Dim cumpre, nocumpre As String
        Dim numero_riscos_horizontais As Integer = 0

        ' Reloads the same two messages, 22 and 23, because the values loaded in the first
        ' function are local to it.
        cumpre = Idiomas.IdiomasUtilidades.cargar_mensaxe(22, idiomaToInt())
        nocumpre = Idiomas.IdiomasUtilidades.cargar_mensaxe(23, idiomaToInt())

        ' Unlike the first fragment, the introduction is read with leer_arquivo_resx from the
        ' textos_xml set with the extra True argument, and it is inserted without
        ' pasar_texto_a_texto_xml.
        AuxTexto &= "<risco_propagacion_horizontal_02>" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("DB_SI_riscos_propagacion_horizontal_02", idiomaToInt(), "textos_xml", True) & "</risco_propagacion_horizontal_02>"

        '- - - - - -   
        'P06C Forxado Fachada  figura_1_2
        '- - - - - - -
        Dim arquivo_reader As IO.StreamReader
        ' Each present control adds one risco_horizontal_02 block with the same four child
        ' elements and a compliance element as in the first function.
        If Ctrl_riscos_propagacion_horizontal_P06C_01.ExisteSituacion Then
            arquivo_reader = New IO.StreamReader(Get_Stream_Recurso_Incrustado("DB_SI_RPH_figura_1_2_02" & Idiomas.IdiomasUtilidades.get_extension_del_idioma(idiomaToInt())))
            AuxTexto &= "<risco_horizontal_02>"
            AuxTexto &= "<situacion_horizontal_02>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Ctrl_riscos_propagacion_horizontal_P06C_01.Lbl_Titulo.Text) & "</situacion_horizontal_02>"
            AuxTexto &= "<grafico_horizontal_02>" & funciones.clase_xml.pasar_texto_a_texto_xml(arquivo_reader.ReadToEnd()) & "</grafico_horizontal_02>"
            arquivo_reader.Close()
            AuxTexto &= "<angulo_horizontal_02>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Ctrl_riscos_propagacion_horizontal_P06C_01.lbl_angulo.Text) & "</angulo_horizontal_02>"
            AuxTexto &= "<distancia_horizontal_02>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Ctrl_riscos_propagacion_horizontal_P06C_01.lbl_Distancia_Minima.Text) & "</distancia_horizontal_02>"
            If (Ctrl_riscos_propagacion_horizontal_P06C_01.CumpleRequisistos) Then
                AuxTexto &= "<cumpre_horizontal_02>" & cumpre & "</cumpre_horizontal_02>"
            Else
                AuxTexto &= "<cumpre_horizontal_02>" & nocumpre & "</cumpre_horizontal_02>"
                ' A failure here clears only this fragment's flag, so only
                ' cumpre_fach_horizontal_02 is affected.
                Cumpre_horizontal = False
            End If
            AuxTexto &= "</risco_horizontal_02>"
        End If

        '- - - - - -   
        'P06C com màis 3 plantas   figura_1_3 
        '- - - - - - -
        If Ctrl_riscos_propagacion_horizontal_P06C_02.ExisteSituacion Then
            ' The same block structure for P06C_02 and the figure_1_3_02 resource.
            arquivo_reader = New IO.StreamReader(Get_Stream_Recurso_Incrustado("DB_SI_RPH_figura_1_3_02" & Idiomas.IdiomasUtilidades.get_extension_del_idioma(idiomaToInt())))
            AuxTexto &= "<risco_horizontal_02>"
            AuxTexto &= "<situacion_horizontal_02>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Ctrl_riscos_propagacion_horizontal_P06C_02.Lbl_Titulo.Text) & "</situacion_horizontal_02>"
            AuxTexto &= "<grafico_horizontal_02>" & funciones.clase_xml.pasar_texto_a_texto_xml(arquivo_reader.ReadToEnd()) & "</grafico_horizontal_02>"
            arquivo_reader.Close()
            AuxTexto &= "<angulo_horizontal_02>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Ctrl_riscos_propagacion_horizontal_P06C_02.lbl_angulo.Text) & "</angulo_horizontal_02>"
            AuxTexto &= "<distancia_horizontal_02>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Ctrl_riscos_propagacion_horizontal_P06C_02.lbl_Distancia_Minima.Text) & "</distancia_horizontal_02>"
            If (Ctrl_riscos_propagacion_horizontal_P06C_02.CumpleRequisistos) Then
                AuxTexto &= "<cumpre_horizontal_02>" & cumpre & "</cumpre_horizontal_02>"
            Else
                AuxTexto &= "<cumpre_horizontal_02>" & nocumpre & "</cumpre_horizontal_02>"
                Cumpre_horizontal = False
            End If
            AuxTexto &= "</risco_horizontal_02>"
        End If


        '- - - - - -   
        'P06C Entre Fachada e Forxa   figura_1_4  '[P06C_04]--> Canto risco Horizontal
        '- - - - - - -
        If Ctrl_riscos_propagacion_horizontal_P06C_03.ExisteSituacion Then
            ' The same block structure for P06C_03 and the figure_1_4_02 resource.
            arquivo_reader = New IO.StreamReader(Get_Stream_Recurso_Incrustado("DB_SI_RPH_figura_1_4_02" & Idiomas.IdiomasUtilidades.get_extension_del_idioma(idiomaToInt())))
            AuxTexto &= "<risco_horizontal_02>"
            AuxTexto &= "<situacion_horizontal_02>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Ctrl_riscos_propagacion_horizontal_P06C_03.Lbl_Titulo.Text) & "</situacion_horizontal_02>"
            AuxTexto &= "<grafico_horizontal_02>" & funciones.clase_xml.pasar_texto_a_texto_xml(arquivo_reader.ReadToEnd()) & "</grafico_horizontal_02>"
            arquivo_reader.Close()
            AuxTexto &= "<angulo_horizontal_02>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Ctrl_riscos_propagacion_horizontal_P06C_03.lbl_angulo.Text) & "</angulo_horizontal_02>"
            AuxTexto &= "<distancia_horizontal_02>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Ctrl_riscos_propagacion_horizontal_P06C_03.lbl_Distancia_Minima.Text) & "</distancia_horizontal_02>"
            If (Ctrl_riscos_propagacion_horizontal_P06C_03.CumpleRequisistos) Then
                AuxTexto &= "<cumpre_horizontal_02>" & cumpre & "</cumpre_horizontal_02>"
            Else
                AuxTexto &= "<cumpre_horizontal_02>" & nocumpre & "</cumpre_horizontal_02>"
                Cumpre_horizontal = False
            End If
            AuxTexto &= "</risco_horizontal_02>"
        End If

        '- - - - - -   
        'P06D Forxado Fachada  figura_1_5  '[P06D_02]--> Canto risco Horizontal
        '- - - - - - -
        If Ctrl_riscos_propagacion_horizontal_P06D_02.ExisteSituacion Then
            ' The same block structure for P06D_02 and the figure_1_5_02 resource. The block order
            ' follows the statements, not the control names.
            arquivo_reader = New IO.StreamReader(Get_Stream_Recurso_Incrustado("DB_SI_RPH_figura_1_5_02" & Idiomas.IdiomasUtilidades.get_extension_del_idioma(idiomaToInt())))
            AuxTexto &= "<risco_horizontal_02>"
            AuxTexto &= "<situacion_horizontal_02>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Ctrl_riscos_propagacion_horizontal_P06D_02.Lbl_Titulo.Text) & "</situacion_horizontal_02>"
            AuxTexto &= "<grafico_horizontal_02>" & funciones.clase_xml.pasar_texto_a_texto_xml(arquivo_reader.ReadToEnd()) & "</grafico_horizontal_02>"
            arquivo_reader.Close()
            AuxTexto &= "<angulo_horizontal_02>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Ctrl_riscos_propagacion_horizontal_P06D_02.lbl_angulo.Text) & "</angulo_horizontal_02>"
            AuxTexto &= "<distancia_horizontal_02>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Ctrl_riscos_propagacion_horizontal_P06D_02.lbl_Distancia_Minima.Text) & "</distancia_horizontal_02>"
            If (Ctrl_riscos_propagacion_horizontal_P06D_02.CumpleRequisistos) Then
                AuxTexto &= "<cumpre_horizontal_02>" & cumpre & "</cumpre_horizontal_02>"
            Else
                AuxTexto &= "<cumpre_horizontal_02>" & nocumpre & "</cumpre_horizontal_02>"
                Cumpre_horizontal = False
            End If
            AuxTexto &= "</risco_horizontal_02>"
        End If

        '- - - - - -   
        'P06D Entre Fachada e Forxa   figura_1_6
        '- - - - - - -
        If Ctrl_riscos_propagacion_horizontal_P06D_03.ExisteSituacion Then
            ' The same block structure for P06D_03 and the figure_1_6_02 resource, the last block
            ' in this fragment.
            arquivo_reader = New IO.StreamReader(Get_Stream_Recurso_Incrustado("DB_SI_RPH_figura_1_6_02" & Idiomas.IdiomasUtilidades.get_extension_del_idioma(idiomaToInt())))
            AuxTexto &= "<risco_horizontal_02>"
            AuxTexto &= "<situacion_horizontal_02>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Ctrl_riscos_propagacion_horizontal_P06D_03.Lbl_Titulo.Text) & "</situacion_horizontal_02>"
            AuxTexto &= "<grafico_horizontal_02>" & funciones.clase_xml.pasar_texto_a_texto_xml(arquivo_reader.ReadToEnd()) & "</grafico_horizontal_02>"
            arquivo_reader.Close()
            AuxTexto &= "<angulo_horizontal_02>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Ctrl_riscos_propagacion_horizontal_P06D_03.lbl_angulo.Text) & "</angulo_horizontal_02>"
            AuxTexto &= "<distancia_horizontal_02>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Ctrl_riscos_propagacion_horizontal_P06D_03.lbl_Distancia_Minima.Text) & "</distancia_horizontal_02>"
            If (Ctrl_riscos_propagacion_horizontal_P06D_03.CumpleRequisistos) Then
                AuxTexto &= "<cumpre_horizontal_02>" & cumpre & "</cumpre_horizontal_02>"
            Else
                AuxTexto &= "<cumpre_horizontal_02>" & nocumpre & "</cumpre_horizontal_02>"
                Cumpre_horizontal = False
            End If
            AuxTexto &= "</risco_horizontal_02>"
        End If

        ' Same rule as the first summary: if every present block passes, or no block is present,
        ' the resx text is added. Any failure gives an element containing a single space.
        If Cumpre_horizontal Then
            AuxTexto &= "<cumpre_fach_horizontal_02>" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("cumpre_riscos_propagacion_horizontal_02", idiomaToInt()) & "</cumpre_fach_horizontal_02>"
        Else
            AuxTexto &= "<cumpre_fach_horizontal_02> </cumpre_fach_horizontal_02>"
        End If


        '******** FIN ********
        Return AuxTexto

    End Function

    ''' <summary>
    ''' Produces the vertical fragment from two controls. Here each flag starts False and becomes
    ''' True only when its own control exists and passes. The closing summary element is chosen from
    ''' three resx texts, and it is left out entirely when neither flag is True.
    ''' </summary>
    Private Function XML_riscos_propagacion_vertical() As String
        Dim AuxTexto As String = ""
        ' Cumpre_fach receives message 23, the same message the horizontal functions store in
        ' nocumpre, and it is used in the failing branch of each block.
        Dim Cumpre_fach, cumpre As String
        ' There is one flag per vertical control. They are tracked separately so the summary can
        ' tell which of the two passed.
        Dim Cumpre_forxado_fachada, Cumpre_forxado_fachada_saint As Boolean
        Cumpre_forxado_fachada = False
        Cumpre_forxado_fachada_saint = False

        cumpre = Idiomas.IdiomasUtilidades.cargar_mensaxe(22, idiomaToInt())
        Cumpre_fach = Idiomas.IdiomasUtilidades.cargar_mensaxe(23, idiomaToInt())

        '- - - - - - - - - - - - - - - - - - 
        ' DESCRIPCION DA SITUACION DE RISCOS DE PROPAGACION VERTICAL 
        '- - - - - - - - - - - - - - - - - -
        Dim arquivo_reader As IO.StreamReader
        Dim Cadena_texto As String
        ' The introduction comes from an embedded resource named with the current language
        ' extension and is converted with clase_xml.pasar_texto_a_texto_xml, as in the first
        ' horizontal fragment.
        arquivo_reader = New IO.StreamReader(Get_Stream_Recurso_Incrustado("DB_SI_riscos_propagacion_vertical" & Idiomas.IdiomasUtilidades.get_extension_del_idioma(idiomaToInt())))
        Cadena_texto = arquivo_reader.ReadToEnd()
        arquivo_reader.Close()

        AuxTexto &= "<risco_propagacion_vertical>" & funciones.clase_xml.pasar_texto_a_texto_xml(Cadena_texto) & "</risco_propagacion_vertical>"


        '- - - - - - - - - - - - - - - - - - - - -
        ' FIGURA 1.7 P06C_06
        '- - - - - - - - - - - - - - - - - - - - -
        If Control_riscos_propagacion_vertical1.ExisteSituacion Then
            ' Vertical blocks hold a condicions_vertical element instead of the angle and distance
            ' elements, and the graphic comes from the figure_1_7 resource.
            arquivo_reader = New IO.StreamReader(Get_Stream_Recurso_Incrustado("DB_SI_RPV_figura_1_7" & Idiomas.IdiomasUtilidades.get_extension_del_idioma(idiomaToInt())))
            AuxTexto &= "<risco_vertical>"
            AuxTexto &= "<situacion_vertical>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Control_riscos_propagacion_vertical1.Lbl_Titulo.Text) & "</situacion_vertical>"
            AuxTexto &= "<grafico_vertical>" & funciones.clase_xml.pasar_texto_a_texto_xml(arquivo_reader.ReadToEnd()) & "</grafico_vertical>"
            arquivo_reader.Close()
            AuxTexto &= "<condicions_vertical>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Control_riscos_propagacion_vertical1.lbl_Condicions.Text) & "</condicions_vertical>"
            ' Only a passing control 1 sets Cumpre_forxado_fachada. An absent or failing control
            ' leaves it False.
            If (Control_riscos_propagacion_vertical1.CumpleRequisistos = True) Then
                AuxTexto &= "<cumpre_forxado_fachada>" & cumpre & "</cumpre_forxado_fachada>"
                Cumpre_forxado_fachada = True
            Else
                AuxTexto &= "<cumpre_forxado_fachada>" & Cumpre_fach & "</cumpre_forxado_fachada>"
            End If
            AuxTexto &= "</risco_vertical>"
        End If

        '- - - - - - - - - - - - - - - - - - - - - 
        ' FIGURA 1.8 (Forxado Fachada) -P06C_07-
        '- - - - - - - - - - - - - - - - - - - - -
        If Control_riscos_propagacion_vertical2.ExisteSituacion Then
            ' The same block structure for Control_riscos_propagacion_vertical2 and the figure_1_8
            ' resource. Its result sets the second flag only.
            arquivo_reader = New IO.StreamReader(Get_Stream_Recurso_Incrustado("DB_SI_RPV_figura_1_8" & Idiomas.IdiomasUtilidades.get_extension_del_idioma(idiomaToInt())))
            AuxTexto &= "<risco_vertical>"
            AuxTexto &= "<situacion_vertical>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Control_riscos_propagacion_vertical2.Lbl_Titulo.Text) & "</situacion_vertical>"
            AuxTexto &= "<grafico_vertical>" & funciones.clase_xml.pasar_texto_a_texto_xml(arquivo_reader.ReadToEnd()) & "</grafico_vertical>"
            arquivo_reader.Close()
            AuxTexto &= "<condicions_vertical>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Control_riscos_propagacion_vertical2.lbl_Condicions.Text) & "</condicions_vertical>"
            If (Control_riscos_propagacion_vertical2.CumpleRequisistos = True) Then
                AuxTexto &= "<cumpre_forxado_fachada>" & cumpre & "</cumpre_forxado_fachada>"
                ' Only a passing control 2 sets Cumpre_forxado_fachada_saint.
                Cumpre_forxado_fachada_saint = True
            Else
                AuxTexto &= "<cumpre_forxado_fachada>" & Cumpre_fach & "</cumpre_forxado_fachada>"
            End If
            AuxTexto &= "</risco_vertical>"
        End If

        ' The order of the branches matters: the case where both pass must be tested first. For
        ' example, if both controls pass, the first key is used. If only control 1 passes, the
        ' second key is used. If only control 2 passes, the third key is used.
        If Cumpre_forxado_fachada And Cumpre_forxado_fachada_saint Then
            AuxTexto &= "<cumpre_riscos_propagacion_vertical>" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("cumpre_os_dous_riscos_propagacion_vertical", idiomaToInt()) & "</cumpre_riscos_propagacion_vertical>"
        ElseIf Cumpre_forxado_fachada Then
            AuxTexto &= "<cumpre_riscos_propagacion_vertical>" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("cumpre_forxado_fachada_riscos_propagacion_vertical", idiomaToInt()) & "</cumpre_riscos_propagacion_vertical>"
        ElseIf Cumpre_forxado_fachada_saint Then
            ' If neither flag is True, because both controls are absent, both fail, or one is
            ' absent and the other fails, no cumpre_riscos_propagacion_vertical element is added.
            AuxTexto &= "<cumpre_riscos_propagacion_vertical>" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("cumpre_forxado_fachada_sainte_riscos_propagacion_vertical", idiomaToInt()) & "</cumpre_riscos_propagacion_vertical>"
        End If


        '******** FIN ********

        Return AuxTexto
    End Function

End Class
