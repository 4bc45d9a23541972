' Builds the XML fragments for the structural-element section and the annex of a report. It also
' handles panel navigation, tooltips and keeping the room-related controls in step. XML_6_3 reads
' localized templates with Idiomas.IdiomasUtilidades.leer_arquivo_resx and repeats one template
' per named sector or local, numbering its placeholders. It writes matching numbered value
' elements into a separate string that follows the template blocks. The short XML_6_x and
' XML_Anexo functions each wrap resource text chosen by Si/No radio buttons in a fixed tag.
' Ir_ao_panel shows a panel by name and moves the progress control. The Ctrl_recintos event
' handlers pass each room change on to the exits, evacuation-length, occupancy and door controls,
' and set the form's modified flag.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports CTE.Tipos_de_datos
Imports CTE.forms_comunes
Imports CTE.Constantes_Globales
Imports CTE.Funciones_globais
Imports funciones
Imports funciones.utilidades
Imports Tipos_de_datos.Estructuras
Imports CTE.Constantes_Globais_DB_SI
Imports CTE.Funciones_DB_SI_Calculos
Imports CTE.Funciones_DB_SI_Graficos
Imports TXTextControl
Imports VisualizadorRTF.Funciones_VisualizadorRTF
Imports CTE.Funciones_Accesos_BD

Partial Public Class Form_Codigo_Tecnico_DB_SI
    Inherits formulario_resx.form_resx

    Private Function XML_6_3() As String
        Dim texto_xml As String = ""
        Dim texto_xml_tabla_3_1 As String = ""
        Dim texto_xml_auxiliar As String = ""

        Dim texto_xml_tabla_3_2 As String = ""

        Dim sResistencia_ao_lume_dos_elementos_estructurais As String = ""

        Dim texto_xml_resistencia_ao_lume As String = ""

        Dim esta_baleira As Boolean = True

        Dim num_I_resistencia As Integer = 0

        ' The opening tag is written before any check, so the element is always present, even when
        ' Panel28 is not in use and it stays empty.
        texto_xml += "<xustificacion_resistencia_ao_lume>"

        ' The special-risk-zone block is built in its own string and appended only after the main
        ' block is closed, so the two never nest.
        texto_xml_tabla_3_2 = "<zonas_de_risco_especial>"

        ' The whole sector/local part runs only when Panel28 is among the active panels. Otherwise
        ' both blocks are emitted empty, but the P30 elements at the end are still written.
        If Array.IndexOf(Me.paneles, Me.Panel28) > -1 Then

            Dim resistencia_ao_lume_elementos_estructurais As String = ""

            With Me

                Dim s As Sector

                ' There are two exclusive modes. Table mode writes sector templates plus
                ' special-risk locals, and equivalent-time mode writes sector templates only. If
                ' neither radio is checked, nothing is added here.
                If Me.Radio_P28_01_Taboa_3_1_e_3_2.Checked Then

                    If Me.Ctrl_sectores.Elementos.sectores IsNot Nothing Then

                        ' The template is read once per call and appended once for each named
                        ' sector.
                        resistencia_ao_lume_elementos_estructurais = Idiomas.IdiomasUtilidades.leer_arquivo_resx("Elementos_estructurais_principais_02", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "textos_xml", True)

                        For Each s In Me.Ctrl_sectores.Elementos.sectores

                            ' Sectors with an empty name are skipped and do not consume an index,
                            ' so the numbering of the emitted placeholders stays contiguous from
                            ' 0.
                            If s.Nome <> "" Then


                                esta_baleira = False

                                ' The new copy is appended to the accumulated text and then
                                ' renumbered below. Replace scans the whole string, but earlier
                                ' copies already read "@nomb_r_sector0!" and similar, so only the
                                ' fresh copy still matches. For example, after two named sectors
                                ' the string holds "@nomb_r_sector0!" and then "@nomb_r_sector1!".
                                sResistencia_ao_lume_dos_elementos_estructurais += resistencia_ao_lume_elementos_estructurais

                                sResistencia_ao_lume_dos_elementos_estructurais = sResistencia_ao_lume_dos_elementos_estructurais.Replace("@nomb_r_sector!", "@nomb_r_sector" & num_I_resistencia & "!")

                                sResistencia_ao_lume_dos_elementos_estructurais = sResistencia_ao_lume_dos_elementos_estructurais.Replace("@usop_r_sector!", "@usop_r_sector" & num_I_resistencia & "!")

                                sResistencia_ao_lume_dos_elementos_estructurais = sResistencia_ao_lume_dos_elementos_estructurais.Replace("@situ_r_sector!", "@situ_r_sector" & num_I_resistencia & "!")

                                ' Values go into texto_xml_resistencia_ao_lume, which ends up
                                ' after both blocks. Every user-entered text passes through
                                ' clase_xml.pasar_texto_a_texto_xml before being placed in the
                                ' markup.
                                texto_xml_resistencia_ao_lume += "<nomb_r_sector" & num_I_resistencia & ">" & clase_xml.pasar_texto_a_texto_xml(s.Nome) & "</nomb_r_sector" & num_I_resistencia & ">"

                                texto_xml_resistencia_ao_lume += "<usop_r_sector" & num_I_resistencia & ">" & clase_xml.pasar_texto_a_texto_xml(s.sUso_previsto) & "</usop_r_sector" & num_I_resistencia & ">"

                                ' One line is added for each checked situation flag, prefixed with
                                ' the RTF-style "\par \tab - ". Each line joins the situation
                                ' text, the db_si_sectores_02 connector and that situation's
                                ' resistance value. Several flags can produce several lines, and
                                ' none leaves the element empty.
                                texto_xml_resistencia_ao_lume += "<situ_r_sector" & num_I_resistencia & ">"
                                If s.bSit_01_Sotano_h_maior_ca_28 Then
                                    texto_xml_resistencia_ao_lume += "\par \tab - " & clase_xml.pasar_texto_a_texto_xml(s.sSit_01_Sotano_h_maior_ca_28) & Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_si_sectores_02", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "textos_xml", True) & clase_xml.pasar_texto_a_texto_xml(s.sResistencia_ao_lume_dos_elementos_estructurais_01)
                                End If
                                If s.bSit_02_Sotano_h_menor_que_28 Then
                                    texto_xml_resistencia_ao_lume += "\par \tab - " & clase_xml.pasar_texto_a_texto_xml(s.sSit_02_Sotano_h_menor_que_28) & Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_si_sectores_02", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "textos_xml", True) & clase_xml.pasar_texto_a_texto_xml(s.sResistencia_ao_lume_dos_elementos_estructurais_02)
                                End If
                                If s.bSit_03_Sobre_rasante_h_menor_ou_igual_15 Then
                                    texto_xml_resistencia_ao_lume += "\par \tab - " & clase_xml.pasar_texto_a_texto_xml(s.sSit_03_Sobre_rasante_h_menor_ou_igual_15) & Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_si_sectores_02", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "textos_xml", True) & clase_xml.pasar_texto_a_texto_xml(s.sResistencia_ao_lume_dos_elementos_estructurais_03)
                                End If
                                If s.bSit_04_Sobre_rasante_h_entre_15_e_28 Then
                                    texto_xml_resistencia_ao_lume += "\par \tab - " & clase_xml.pasar_texto_a_texto_xml(s.sSit_04_Sobre_rasante_h_entre_15_e_28) & Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_si_sectores_02", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "textos_xml", True) & clase_xml.pasar_texto_a_texto_xml(s.sResistencia_ao_lume_dos_elementos_estructurais_04)
                                End If
                                If s.bSit_05_Sobre_rasante_h_maior_ca_28 Then
                                    texto_xml_resistencia_ao_lume += "\par \tab - " & clase_xml.pasar_texto_a_texto_xml(s.sSit_05_Sobre_rasante_h_maior_ca_28) & Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_si_sectores_02", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "textos_xml", True) & clase_xml.pasar_texto_a_texto_xml(s.sResistencia_ao_lume_dos_elementos_estructurais_05)
                                End If
                                texto_xml_resistencia_ao_lume += "</situ_r_sector" & num_I_resistencia & ">"
                                ' The counter advances only for named sectors, which keeps the
                                ' template placeholders and the value tags aligned.
                                num_I_resistencia += 1

                            End If
                        Next

                        'este texto xml debería de ser duplicado polo número de sectores
                        If esta_baleira = False Then
                            ' The header template is written once, and only when at least one
                            ' sector had a name. With no named sector, the main block stays empty.
                            texto_xml += Idiomas.IdiomasUtilidades.leer_arquivo_resx("Elementos_estructurais_principais_01", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "textos_xml", True)
                            texto_xml += sResistencia_ao_lume_dos_elementos_estructurais
                        End If

                    End If

                    ' These resets let the locals reuse the accumulator and restart numbering at
                    ' 0. Their placeholder and tag names differ from the sector ones, so the
                    ' indexes cannot collide.
                    esta_baleira = True
                    num_I_resistencia = 0
                    sResistencia_ao_lume_dos_elementos_estructurais = ""

                    With Me.Ctrl_locais.Locais

                        If .Locais IsNot Nothing Then

                            ' Despite the variable's name, this holds the per-local template, read
                            ' once and appended once for each named local.
                            texto_xml_tabla_3_1 = Idiomas.IdiomasUtilidades.leer_arquivo_resx("Elementos_estructurais_principais_04", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "textos_xml", True)

                            Dim l As Tipo_local

                            With Me.Ctrl_locais.Locais

                                For Each l In .Locais

                                    ' Locals with an empty name are skipped and take no index.
                                    If l.Nome_local <> "" Then

                                        esta_baleira = False

                                        sResistencia_ao_lume_dos_elementos_estructurais += texto_xml_tabla_3_1

                                        sResistencia_ao_lume_dos_elementos_estructurais = sResistencia_ao_lume_dos_elementos_estructurais.Replace("@nome_zona_de_risco_especial!", "@nome_zona_de_risco_especial" & num_I_resistencia & "!")

                                        sResistencia_ao_lume_dos_elementos_estructurais = sResistencia_ao_lume_dos_elementos_estructurais.Replace("@risco_zona_de_risco_especial!", "@risco_zona_de_risco_especial" & num_I_resistencia & "!")

                                        sResistencia_ao_lume_dos_elementos_estructurais = sResistencia_ao_lume_dos_elementos_estructurais.Replace("@tempo_zona_de_risco_especial!", "@tempo_zona_de_risco_especial" & num_I_resistencia & "!")

                                        texto_xml_resistencia_ao_lume += "<nome_zona_de_risco_especial" & num_I_resistencia & ">" & clase_xml.pasar_texto_a_texto_xml(l.Nome_local) & "</nome_zona_de_risco_especial" & num_I_resistencia & ">"

                                        texto_xml_resistencia_ao_lume += "<risco_zona_de_risco_especial" & num_I_resistencia & ">" & clase_xml.pasar_texto_a_texto_xml(l.sClasificacion_local) & "</risco_zona_de_risco_especial" & num_I_resistencia & ">"

                                        texto_xml_resistencia_ao_lume += "<tempo_zona_de_risco_especial" & num_I_resistencia & ">" & clase_xml.pasar_texto_a_texto_xml(l.sResistencia_local) & "</tempo_zona_de_risco_especial" & num_I_resistencia & ">"

                                        num_I_resistencia += 1

                                    End If
                                Next

                            End With

                            If esta_baleira = False Then
                                ' The locals' header (_15) and copies go into the
                                ' special-risk-zone block, not the main block.
                                texto_xml_tabla_3_2 += Idiomas.IdiomasUtilidades.leer_arquivo_resx("Elementos_estructurais_principais_15", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "textos_xml", True)
                                texto_xml_tabla_3_2 += sResistencia_ao_lume_dos_elementos_estructurais
                            End If

                        End If

                    End With

                ElseIf Me.Radio_P28_02_tempo_equivalente.Checked Then

                    ' The counters are reset before the equivalent-time loop so that its sector
                    ' numbering starts at 0.
                    esta_baleira = True
                    num_I_resistencia = 0

                    If Me.Ctrl_sectores.Elementos.sectores IsNot Nothing Then

                        ' The equivalent-time mode uses its own per-sector template (_03), with
                        ' three placeholders for sector, calculated time and project time.
                        texto_xml_auxiliar = Idiomas.IdiomasUtilidades.leer_arquivo_resx("Elementos_estructurais_principais_03", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "textos_xml", True)

                        For Each s In Me.Ctrl_sectores.Elementos.sectores

                            If s.Nome <> "" Then

                                esta_baleira = False

                                sResistencia_ao_lume_dos_elementos_estructurais += texto_xml_auxiliar

                                sResistencia_ao_lume_dos_elementos_estructurais = sResistencia_ao_lume_dos_elementos_estructurais.Replace("@sector_xustificacion_resistencia_ao_lume!", "@sector_xustificacion_resistencia_ao_lume" & num_I_resistencia & "!")

                                sResistencia_ao_lume_dos_elementos_estructurais = sResistencia_ao_lume_dos_elementos_estructurais.Replace("@tempo_calculado_xustificacion_resistencia_ao_lume!", "@tempo_calculado_xustificacion_resistencia_ao_lume" & num_I_resistencia & "!")

                                sResistencia_ao_lume_dos_elementos_estructurais = sResistencia_ao_lume_dos_elementos_estructurais.Replace("@tempo_proxecto_xustificacion_resistencia_ao_lume!", "@tempo_proxecto_xustificacion_resistencia_ao_lume" & num_I_resistencia & "!")

                                texto_xml_resistencia_ao_lume += "<sector_xustificacion_resistencia_ao_lume" & num_I_resistencia & ">" & clase_xml.pasar_texto_a_texto_xml(s.Nome) & "</sector_xustificacion_resistencia_ao_lume" & num_I_resistencia & ">"

                                ' The calculated time comes from
                                ' Calcular_tempo_equivalente_de_exposicion_DB_SI(s), while the
                                ' project time is the value stored on the sector. CStr formats
                                ' both with the current culture.
                                texto_xml_resistencia_ao_lume += "<tempo_calculado_xustificacion_resistencia_ao_lume" & num_I_resistencia & ">" & clase_xml.pasar_texto_a_texto_xml(CStr(Calcular_tempo_equivalente_de_exposicion_DB_SI(s))) & "</tempo_calculado_xustificacion_resistencia_ao_lume" & num_I_resistencia & ">"

                                texto_xml_resistencia_ao_lume += "<tempo_proxecto_xustificacion_resistencia_ao_lume" & num_I_resistencia & ">" & clase_xml.pasar_texto_a_texto_xml(CStr(s.Tempo_equivalente_de_exposicion_ao_lume)) & "</tempo_proxecto_xustificacion_resistencia_ao_lume" & num_I_resistencia & ">"

                                num_I_resistencia += 1

                            End If
                        Next

                        'este texto xml debería de ser duplicado polo número de sectores
                        If esta_baleira = False Then
                            ' The same header (_01) as in table mode is written once, only if a
                            ' named sector exists.
                            texto_xml += Idiomas.IdiomasUtilidades.leer_arquivo_resx("Elementos_estructurais_principais_01", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "textos_xml", True)
                            texto_xml += sResistencia_ao_lume_dos_elementos_estructurais
                        End If

                    End If

                End If

            End With

        End If

        ' The main block is closed first, then the zone block is appended, then the numbered value
        ' elements, so all values follow every template that refers to them.
        texto_xml += "</xustificacion_resistencia_ao_lume>"

        texto_xml_tabla_3_2 += "</zonas_de_risco_especial>"

        texto_xml += texto_xml_tabla_3_2
        texto_xml += texto_xml_resistencia_ao_lume

        texto_xml += "<existen_estructuras_lixeiras>"
        ' Only the Si radio adds text (_05). Any other state leaves <existen_estructuras_lixeiras>
        ' empty.
        If Me.Radio_P30_01_Si.Checked Then
            texto_xml += Idiomas.IdiomasUtilidades.leer_arquivo_resx("Elementos_estructurais_principais_05", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "textos_xml", True)
        End If
        texto_xml += "</existen_estructuras_lixeiras>"

        texto_xml += "<corredor_ou_escaleira_protexidas_r_30>"
        ' Si writes _06 and No writes _07. If neither is checked, the element is emitted empty.
        If Me.Radio_P30_02_Si.Checked Then
            texto_xml += Idiomas.IdiomasUtilidades.leer_arquivo_resx("Elementos_estructurais_principais_06", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "textos_xml", True)
        ElseIf Me.Radio_P30_02_No.Checked Then
            texto_xml += Idiomas.IdiomasUtilidades.leer_arquivo_resx("Elementos_estructurais_principais_07", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "textos_xml", True)
        End If
        texto_xml += "</corredor_ou_escaleira_protexidas_r_30>"

        Return texto_xml
    End Function

    ''' <summary>
    ''' Both answers begin with the same resource (_09) and then differ: Si adds _10 and No adds
    ''' _08. With neither checked, &lt;SI_6_4&gt; is empty.
    ''' </summary>
    Private Function XML_6_4() As String
        Dim texto_xml_auxiliar As String

        texto_xml_auxiliar = "<SI_6_4>"

        If Me.Radio_P30_03_Si.Checked Then


            texto_xml_auxiliar += Idiomas.IdiomasUtilidades.leer_arquivo_resx("Elementos_estructurais_principais_09", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "textos_xml", True)

            texto_xml_auxiliar += Idiomas.IdiomasUtilidades.leer_arquivo_resx("Elementos_estructurais_principais_10", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "textos_xml", True)

        ElseIf Me.Radio_P30_03_No.Checked Then

            texto_xml_auxiliar += Idiomas.IdiomasUtilidades.leer_arquivo_resx("Elementos_estructurais_principais_09", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "textos_xml", True)

            texto_xml_auxiliar += Idiomas.IdiomasUtilidades.leer_arquivo_resx("Elementos_estructurais_principais_08", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "textos_xml", True)
        End If

        texto_xml_auxiliar += "</SI_6_4>"

        Return texto_xml_auxiliar
    End Function

    ''' <summary>
    ''' Only a Si answer fills &lt;SI_6_5&gt;, with resources _11 and _12 in that order.
    ''' </summary>
    Private Function XML_6_5() As String
        Dim texto_xml_auxiliar As String

        texto_xml_auxiliar = "<SI_6_5>"

        If Me.Radio_P31_01_Si.Checked Then

            texto_xml_auxiliar += Idiomas.IdiomasUtilidades.leer_arquivo_resx("Elementos_estructurais_principais_11", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "textos_xml", True)

            texto_xml_auxiliar += Idiomas.IdiomasUtilidades.leer_arquivo_resx("Elementos_estructurais_principais_12", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "textos_xml", True)

        End If

        texto_xml_auxiliar += "</SI_6_5>"

        Return texto_xml_auxiliar
    End Function

    ''' <summary>
    ''' This has the same shape as XML_6_5. Only Si fills &lt;SI_6_6&gt;, with _13 and _14.
    ''' </summary>
    Private Function XML_6_6() As String
        Dim texto_xml_auxiliar As String

        texto_xml_auxiliar = "<SI_6_6>"

        Dim texto_xml_Chequeo_da_coordinacion_dos_medios_activos_no_apartado As String = ""

        If Me.Radio_P31_02_Si.Checked Then

            texto_xml_auxiliar += Idiomas.IdiomasUtilidades.leer_arquivo_resx("Elementos_estructurais_principais_13", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "textos_xml", True)

            texto_xml_auxiliar += Idiomas.IdiomasUtilidades.leer_arquivo_resx("Elementos_estructurais_principais_14", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "textos_xml", True)

        End If

        texto_xml_auxiliar += "</SI_6_6>"

        Return texto_xml_auxiliar

    End Function

    ''' <summary>
    ''' When Si is checked, the annex comes from an embedded resource named "Anexo" plus the current
    ''' language's extension. Its full text is escaped and placed inside &lt;anexo&gt;; otherwise
    ''' the element is empty.
    ''' </summary>
    Private Function XML_Anexo() As String
        Dim texto_xml_auxiliar As String
        Dim sReader As System.IO.StreamReader

        texto_xml_auxiliar = "<anexo>"

        If Me.Radio_P31_03_Si.Checked Then

            sReader = New System.IO.StreamReader(Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado("Anexo" & Idiomas.IdiomasUtilidades.get_extension_del_idioma(CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas))))

            texto_xml_auxiliar += clase_xml.pasar_texto_a_texto_xml(sReader.ReadToEnd)
            ' The reader is closed once its content has been read, which releases the resource
            ' stream.
            sReader.Close()

        End If

        texto_xml_auxiliar += "</anexo>"

        Return texto_xml_auxiliar
    End Function


    ''' <summary>
    ''' Searches only the first PasosTotales entries of paneles. If PasosTotales is larger than the
    ''' array, the call does nothing. When several panels share the name, the last match wins, and
    ''' an unknown name changes nothing.
    ''' </summary>
    Public Sub Ir_ao_panel(ByVal nome_panel As String)
        Dim total_pasos As Integer = Me.progressCaracteristicas.PasosTotales
        If Me.paneles IsNot Nothing Then
            Dim i_p As Integer = -1
            If total_pasos <= Me.paneles.Length Then
                For i As Integer = 0 To total_pasos - 1
                    If Me.paneles(i) IsNot Nothing Then
                        If Me.paneles(i).Name = nome_panel Then
                            i_p = i
                        End If
                    End If
                Next
                If i_p > -1 Then
                    panel_actual = i_p
                    ' The target panel is made visible and brought to the front. Other panels are
                    ' not hidden here, so showing the target relies on z-order.
                    Me.paneles(panel_actual).Visible = True
                    Me.paneles(panel_actual).BringToFront()
                    ' The progress control counts from 1, so it is set to the panel index plus 1.
                    Me.progressCaracteristicas.PosicionActual = panel_actual + 1
                    ' This refreshes the next/previous controls for the new panel_actual.
                    Me.comprobar_lb_siguiente_y_anterior()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Each title page lists the six sections; each label jumps to its section's title panel by name.
    ''' </summary>
    Private Sub Ir_a_seccion_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label246.Click, Label93.Click, Label106.Click, Label117.Click, Label128.Click, Label139.Click
        Me.Ir_ao_panel(Me.Panel_Titulo_seccion_01.Name)
    End Sub

    Private Sub Ir_a_seccion_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label244.Click, Label92.Click, Label105.Click, Label116.Click, Label127.Click, Label138.Click
        Me.Ir_ao_panel(Me.Panel_Titulo_seccion_02.Name)
    End Sub

    Private Sub Ir_a_seccion_3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label236.Click, Label91.Click, Label104.Click, Label115.Click, Label126.Click, Label137.Click
        Me.Ir_ao_panel(Me.Panel_Titulo_seccion_03.Name)
    End Sub

    Private Sub Ir_a_seccion_4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label224.Click, Label89.Click, Label103.Click, Label114.Click, Label125.Click, Label136.Click
        Me.Ir_ao_panel(Me.Panel_Titulo_seccion_04.Name)
    End Sub

    Private Sub Ir_a_seccion_5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label46.Click, Label88.Click, Label102.Click, Label113.Click, Label124.Click, Label135.Click
        Me.Ir_ao_panel(Me.Panel_Titulo_seccion_05.Name)
    End Sub

    Private Sub Ir_a_seccion_6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label69.Click, Label83.Click, Label101.Click, Label112.Click, Label123.Click, Label134.Click
        Me.Ir_ao_panel(Me.Panel_Titulo_seccion_06.Name)
    End Sub

    ''' <summary>
    ''' Loads two localized messages for the current language. The information text is then assigned
    ''' to eight information controls on panels P25 to P31.
    ''' </summary>
    Private Sub Cargar_mensages_tooltip()
        Dim texto_Tooltip_informacion As String
        Dim texto_Tooltip_Ir_a As String
        texto_Tooltip_informacion = Idiomas.IdiomasUtilidades.cargar_mensaxe("texto_tooltip_control_informacion", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas))
        texto_Tooltip_Ir_a = Idiomas.IdiomasUtilidades.cargar_mensaxe("texto_tooltip_control_ir_a", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas))
        Me.Control_informacion_P25_01._txt_tooltip = texto_Tooltip_informacion
        Me.Control_informacion_P26_01._txt_tooltip = texto_Tooltip_informacion
        Me.Control_informacion_P27_01._txt_tooltip = texto_Tooltip_informacion
        Me.Control_informacion_p28_02._txt_tooltip = texto_Tooltip_informacion
        Me.Control_informacion_P30_01._txt_tooltip = texto_Tooltip_informacion
        Me.Control_informacion_P30_02._txt_tooltip = texto_Tooltip_informacion
        Me.Control_informacion_P31_01._txt_tooltip = texto_Tooltip_informacion
        Me.Control_informacion_P31_02._txt_tooltip = texto_Tooltip_informacion
    End Sub

    ''' <summary>
    ''' Controls are matched by their lowercased full type name. Only these exact three types get a
    ''' handler, and subclasses of them are not matched. The method then recurses into every child,
    ''' so one call on a container wires everything nested inside it.
    ''' </summary>
    Private Sub Asignar_evento_SetTooltip(ByVal c As Control)


        Select Case LCase(c.GetType.ToString)
            Case "system.windows.forms.textbox"
                Dim t As System.Windows.Forms.TextBox = CType(c, TextBox)
                AddHandler t.MouseEnter, AddressOf Evento_MouseHover
            Case "controles.textbox_num"
                Dim t As controles.Textbox_num = CType(c, controles.Textbox_num)
                AddHandler t.MouseEnter, AddressOf Evento_MouseHover
            Case "controles.control_combo_flat"
                Dim t As controles.control_combo_flat = CType(c, controles.control_combo_flat)
                AddHandler t.MouseEnter, AddressOf Evento_MouseHover
        End Select

        If c.Controls IsNot Nothing Then
            For Each hijo As Control In c.Controls
                Asignar_evento_SetTooltip(hijo)
            Next
        End If
    End Sub

    ''' <summary>
    ''' This runs on MouseEnter and sets the tooltip to the control's current content each time. The
    ''' tooltip therefore always shows what the control holds at that moment: Text for the text
    ''' boxes and SelectedItem for the combo.
    ''' </summary>
    Private Sub Evento_MouseHover(ByVal sender As Object, ByVal e As EventArgs)
        Select Case LCase(sender.GetType.ToString)
            Case "system.windows.forms.textbox"
                Dim t As System.Windows.Forms.TextBox = CType(sender, TextBox)
                Me.ToolTip_01.SetToolTip(CType(sender, Control), t.Text)
            Case "controles.textbox_num"
                Dim t As controles.Textbox_num = CType(sender, controles.Textbox_num)
                Me.ToolTip_01.SetToolTip(CType(sender, Control), t.Text)
            Case "controles.control_combo_flat"
                Dim t As controles.control_combo_flat = CType(sender, controles.control_combo_flat)
                Me.ToolTip_01.SetToolTip(CType(sender, Control), CStr(t.SelectedItem))
        End Select
    End Sub

    ''' <summary>
    ''' A renamed room is updated at the same index in the exits and evacuation-length controls. The
    ''' occupancy control receives the whole collection again, and the doors control is given the
    ''' collection and the index. The form is flagged as modified only when the room control reports
    ''' Modificado.
    ''' </summary>
    Private Sub Ctrl_recintos_Evento_cambiou_o_nome_dun_recinto(ByVal c As Control_crear_recintos, ByVal pos_recinto As Integer) Handles Ctrl_recintos.Evento_cambiou_o_nome_dun_recinto
        Me.Ctrl_saidas_recintos.Modificar_o_nome_dun_recinto(c.Recintos.Recintos(pos_recinto), pos_recinto)
        Me.Ctrl_loxitudes_evacuacion.Modificar_o_nome_dun_recinto(c.Recintos.Recintos(pos_recinto), pos_recinto)

        Me.Ctrl_dotacions.Recintos = c.Recintos

        Me.Ctrl_portas_de_evacuacion.Engadir_recinto(Me.Ctrl_recintos.Recintos, pos_recinto)

        If c.Modificado Then
            Me._modificado = True
        End If
    End Sub

    ''' <summary>
    ''' A new room is pushed to exits, evacuation lengths, occupancy and doors before Actualizar_controis
    ''' redraws the form.
    ''' </summary>
    Private Sub Ctrl_recintos_Evento_pulsou_Engadir_Recinto(ByVal c As Control_crear_recintos, ByVal pos_recinto As Integer) Handles Ctrl_recintos.Evento_pulsou_Engadir_Recinto
        Me.Ctrl_saidas_recintos.Engadir_recinto(c.Recintos.Recintos(pos_recinto))
        Me.Ctrl_loxitudes_evacuacion.Engadir_recinto(c.Recintos.Recintos(pos_recinto))

        Me.Ctrl_dotacions.Recintos = c.Recintos

        Me.Ctrl_portas_de_evacuacion.Engadir_recinto(c.Recintos, pos_recinto)

        If c.Modificado Then
            Me._modificado = True
        End If

        Me.Actualizar_controis()
    End Sub

    ''' <summary>
    ''' The room index is removed from the exits and evacuation-length controls. The occupancy
    ''' control gets the updated collection, and the doors control receives the collection together
    ''' with the removed index. Actualizar_controis then redraws the form.
    ''' </summary>
    Private Sub Ctrl_recintos_Evento_pulsou_Eliminar_Recinto(ByVal c As Control_crear_recintos, ByVal pos_recinto As Integer) Handles Ctrl_recintos.Evento_pulsou_Eliminar_Recinto
        Me.Ctrl_saidas_recintos.Eliminar_recinto(pos_recinto)
        Me.Ctrl_loxitudes_evacuacion.Eliminar_recinto(pos_recinto, True)

        Me.Ctrl_dotacions.Recintos = c.Recintos

        Me.Ctrl_portas_de_evacuacion.Eliminar_recinto(Me.Ctrl_recintos.Recintos, pos_recinto)

        If c.Modificado Then
            Me._modificado = True
        End If
        Me.Actualizar_controis()
    End Sub

    ''' <summary>
    ''' Before a room is deleted, this checks for dependent doors in two places: exits of the room
    ''' with bE_porta set, and evacuation doors whose iID_recinto equals the room index. If either
    ''' is found, deletion waits on the ctrl_recintos_01 message box. If neither is found, the room
    ''' is deleted immediately.
    ''' </summary>
    Private Sub Ctrl_recintos_Evento_antes_de_pulsar_Eliminar_Recinto(ByVal c As Control_crear_recintos, ByVal pos_recinto As Integer) Handles Ctrl_recintos.Evento_antes_de_pulsar_Eliminar_Recinto
        Dim bEncontrada As Boolean = False
        Dim i As Integer

        If Me.Ctrl_recintos.Recintos.Recintos(pos_recinto).Saidas.saidas IsNot Nothing Then
            For i = 0 To Me.Ctrl_recintos.Recintos.Recintos(pos_recinto).Saidas.saidas.Length - 1
                If Me.Ctrl_recintos.Recintos.Recintos(pos_recinto).Saidas.saidas(i).bE_porta Then
                    bEncontrada = True
                    Exit For
                End If
            Next
        End If

        ' The door list is scanned only when no door-type exit was found and the list exists.
        If bEncontrada = False And Me.Ctrl_portas_de_evacuacion.Portas_de_evacuacion.Portas_de_evacuacion IsNot Nothing Then
            For i = 0 To Me.Ctrl_portas_de_evacuacion.Portas_de_evacuacion.Portas_de_evacuacion.Length - 1
                If Me.Ctrl_portas_de_evacuacion.Portas_de_evacuacion.Portas_de_evacuacion(i).iID_recinto = pos_recinto Then
                    bEncontrada = True
                    Exit For
                End If
            Next
        End If

        If bEncontrada Then
            ' Deletion in this branch happens only when the message box returns MsgBoxResult.Ok.
            If Idiomas.IdiomasUtilidades.MsgBox_mensaxe("ctrl_recintos_01", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), MsgBoxStyle.YesNo, "", False) = MsgBoxResult.Ok Then
                Me.Ctrl_recintos.Eliminar_recinto(pos_recinto)
            End If
        Else
            Me.Ctrl_recintos.Eliminar_recinto(pos_recinto)
        End If


    End Sub

    ''' <summary>
    ''' A change of minimum area updates the people count of that room in the exits control and
    ''' hands the whole collection to the occupancy control.
    ''' </summary>
    Private Sub Ctrl_recintos_Evento_cambiou_a_superfie_minima(ByVal c As Control_crear_recintos, ByVal pos_recinto As Integer) Handles Ctrl_recintos.Evento_cambiou_a_superfie_minima
        Me.Ctrl_saidas_recintos.Actualizar_numero_de_persoas_dun_recinto(c.Recintos.Recintos(pos_recinto), pos_recinto)
        Me.Ctrl_dotacions.Recintos = c.Recintos

        If c.Modificado Then
            Me._modificado = True
        End If
    End Sub

    ''' <summary>
    ''' The exits control keeps its own room records. The use type and its text are copied into that
    ''' record field by field before Calcular_mini_uso recomputes from it. The evacuation-length
    ''' control then refreshes that room's data.
    ''' </summary>
    Private Sub Ctrl_recintos_Evento_cambiou_o_tipo_de_uso_dun_recinto(ByVal c As Control_crear_recintos, ByVal pos_recinto As Integer) Handles Ctrl_recintos.Evento_cambiou_o_tipo_de_uso_dun_recinto
        Me.Ctrl_saidas_recintos.Recintos.Recintos(pos_recinto).eRecinto_uso = c.Recintos.Recintos(pos_recinto).eRecinto_uso
        Me.Ctrl_saidas_recintos.Recintos.Recintos(pos_recinto).sRecinto_uso = c.Recintos.Recintos(pos_recinto).sRecinto_uso
        Me.Ctrl_saidas_recintos.Calcular_mini_uso(Me.Ctrl_saidas_recintos.Recintos.Recintos(pos_recinto))
        Me.Ctrl_loxitudes_evacuacion.Actualizar_datos_dun_recinto(c.Recintos.Recintos(pos_recinto))
        If c.Modificado Then
            Me._modificado = True
        End If
    End Sub

    ''' <summary>
    ''' A change in total people updates the exits control for that room and the door occupancy
    ''' derived from the room collection.
    ''' </summary>
    Private Sub Ctrl_recintos_Evento_cambiou_o_total_de_persoas(ByVal c As Control_crear_recintos, ByVal pos_recinto As Integer) Handles Ctrl_recintos.Evento_cambiou_o_total_de_persoas
        Me.Ctrl_saidas_recintos.Actualizar_numero_de_persoas_dun_recinto(c.Recintos.Recintos(pos_recinto), pos_recinto)

        Me.Ctrl_portas_de_evacuacion.Actualizar_ocupacion_por_cambios_nun_recinto(Me.Ctrl_recintos.Recintos, pos_recinto)

        If c.Modificado Then
            Me._modificado = True
        End If
    End Sub

    ''' <summary>
    ''' Changes flow the other way here: a flag edited in the exits control is copied back into the
    ''' Ctrl_recintos record at the same index. The copy is skipped if that collection is Nothing.
    ''' </summary>
    Private Sub Ctrl_saidas_recintos_Evento_Cambiou_bAltura_de_evacuacion_no_recinto(ByVal c As Control_saidas_recinto, ByVal pos_recinto As Integer) Handles Ctrl_saidas_recintos.Evento_Cambiou_bAltura_de_evacuacion_no_recinto
        If Me.Ctrl_recintos.Recintos.Recintos IsNot Nothing Then
            Me.Ctrl_recintos.Recintos.Recintos(pos_recinto).bAltura_de_evacuacion = c.Recintos.Recintos(pos_recinto).bAltura_de_evacuacion
        End If
        If c.Modificado Then
            Me.Modificado = True
        End If
    End Sub

    ''' <summary>
    ''' As with the evacuation-height flag, the 2 m flag is copied back to Ctrl_recintos at the same
    ''' index, and the form is flagged through the Modificado property rather than the _modificado
    ''' field.
    ''' </summary>
    Private Sub Ctrl_saidas_recintos_Evento_Cambiou_bSalvar_altura_de_2_m_no_recinto(ByVal c As Control_saidas_recinto, ByVal pos_recinto As Integer) Handles Ctrl_saidas_recintos.Evento_Cambiou_bSalvar_altura_de_2_m_no_recinto
        If Me.Ctrl_recintos.Recintos.Recintos IsNot Nothing Then
            Me.Ctrl_recintos.Recintos.Recintos(pos_recinto).bSalvar_altura_de_2_m = c.Recintos.Recintos(pos_recinto).bSalvar_altura_de_2_m
        End If
        If c.Modificado Then
            Me.Modificado = True
        End If
    End Sub

End Class
