' Builds the fire-sector and room (locais) sections of the DB-SI report as text that pairs a
' numbered template block with matching numbered value elements. Each builder loads a
' language-specific embedded template once. It then walks the array held by the form's sector or
' room control and, for each entry with a name, appends a copy of the template whose placeholders
' carry that entry's index. Next to each copy it writes elements whose tag names match those
' placeholders, for example placeholder @nomb_sector0! and element <nomb_sector0>. Templates, resx
' texts and messages all follow idiomaToInt and the control data as they stand when the function
' is called.
Imports System.IO
Imports System.IO.StringWriter
Imports System.Xml
Imports System.Xml.XPath

Imports Idiomas.IdiomasUtilidades
Imports funciones.Funciones_cadeas
Imports funciones.clase_xml
Imports Tipos_de_datos.Enumerados
Imports Tipos_de_datos.Estructuras
Imports VisualizadorRTF.control_visualizador
Imports CTE.Funciones_de_CTE

Partial Public Class Form_Codigo_Tecnico_DB_SI
    Inherits formulario_resx.form_resx



#Region "XML a partir do arquivo"

#Region "XML sectores de incendios (DB-SI-1)"
    ''' <summary>
    ''' Returns "&lt;taboa_sectores&gt;", one template copy per named sector,
    ''' "&lt;/taboa_sectores&gt;", then all value elements. Numbering follows the array index, not
    ''' the count of written sectors: with sectors 0 and 2 named and sector 1 unnamed, the output
    ''' uses indexes 0 and 2 only.
    ''' </summary>
    Private Function XML_sectores() As String
        Dim sArquivo_RTF As String = ""
        Dim tabla_xml_sectores As String = ""
        ' The template is read fully and the reader disposed before the loop, so every sector
        ' appends the same text.
        Dim sr = New StreamReader(Get_Stream_Recurso_Incrustado("DB_SI_taboa_sectores" & get_extension_del_idioma(idiomaToInt)))
        Dim sTexto_sectores_DB_SI As String = sr.ReadToEnd()
        sr.Dispose()

        'Tabela local
        sArquivo_RTF &= "<taboa_sectores>"
        ' A Nothing array yields just the empty table tags and no value elements.
        If Not Me.Ctrl_sectores.Elementos.sectores Is Nothing Then 'Hai sectores
            For contador = 0 To Me.Ctrl_sectores.Elementos.sectores.Length - 1
                ' A sector with an empty name adds neither a template copy nor values, which
                ' leaves a gap in the numbering.
                If Me.Ctrl_sectores.Elementos.sectores(contador).Nome <> "" Then 'Si o sector está definido
                    sArquivo_RTF &= sTexto_sectores_DB_SI
                    ' Replace runs over the whole accumulated string, but only the copy just
                    ' appended still holds unnumbered placeholders, because earlier copies already
                    ' read e.g. @nomb_sector0!, which does not contain @nomb_sector!. This relies
                    ' on every template placeholder having the form @name!.
                    sArquivo_RTF = sArquivo_RTF.Replace("@nomb_sector!", "@nomb_sector" & contador & "!")
                    sArquivo_RTF = sArquivo_RTF.Replace("@usop_sector!", "@usop_sector" & contador & "!")
                    sArquivo_RTF = sArquivo_RTF.Replace("@situ_sector!", "@situ_sector" & contador & "!")
                    sArquivo_RTF = sArquivo_RTF.Replace("@supe_sector!", "@supe_sector" & contador & "!")
                    sArquivo_RTF = sArquivo_RTF.Replace("@cond_sector!", "@cond_sector" & contador & "!")
                    ' Each tag name must match a placeholder numbered above; user-entered text
                    ' goes through pasar_texto_a_texto_xml before it is placed between the tags.
                    tabla_xml_sectores &= "<nomb_sector" & contador & ">" & pasar_texto_a_texto_xml(Me.Ctrl_sectores.Elementos.sectores(contador).Nome) & "</nomb_sector" & contador & ">"
                    tabla_xml_sectores &= "<usop_sector" & contador & ">" & pasar_texto_a_texto_xml(Me.Ctrl_sectores.Elementos.sectores(contador).sUso_previsto) & "</usop_sector" & contador & ">"

                    'Situación:
                    tabla_xml_sectores &= "<situ_sector" & contador & ">"
                    ' Each ticked situation flag adds one RTF line, where \par starts a paragraph
                    ' and \tab indents it. The line is the situation text, the shared resx piece
                    ' db_si_sectores_01, then that situation's resistance. With none ticked the
                    ' element stays empty; with all five ticked it holds five lines in the order
                    ' 01 to 05.
                    If Me.Ctrl_sectores.Elementos.sectores(contador).bSit_01_Sotano_h_maior_ca_28 Then
                        tabla_xml_sectores &= "\par \tab - " & pasar_texto_a_texto_xml(Me.Ctrl_sectores.Elementos.sectores(contador).sSit_01_Sotano_h_maior_ca_28) & leer_arquivo_resx("db_si_sectores_01", idiomaToInt, "textos_xml", True) & pasar_texto_a_texto_xml(Me.Ctrl_sectores.Elementos.sectores(contador).sResistencia_01)
                    End If
                    If Me.Ctrl_sectores.Elementos.sectores(contador).bSit_02_Sotano_h_menor_que_28 Then
                        tabla_xml_sectores &= "\par \tab - " & pasar_texto_a_texto_xml(Me.Ctrl_sectores.Elementos.sectores(contador).sSit_02_Sotano_h_menor_que_28) & leer_arquivo_resx("db_si_sectores_01", idiomaToInt, "textos_xml", True) & pasar_texto_a_texto_xml(Me.Ctrl_sectores.Elementos.sectores(contador).sResistencia_02)
                    End If
                    If Me.Ctrl_sectores.Elementos.sectores(contador).bSit_03_Sobre_rasante_h_menor_ou_igual_15 Then
                        tabla_xml_sectores &= "\par \tab - " & pasar_texto_a_texto_xml(Me.Ctrl_sectores.Elementos.sectores(contador).sSit_03_Sobre_rasante_h_menor_ou_igual_15) & leer_arquivo_resx("db_si_sectores_01", idiomaToInt, "textos_xml", True) & pasar_texto_a_texto_xml(Me.Ctrl_sectores.Elementos.sectores(contador).sResistencia_03)
                    End If
                    If Me.Ctrl_sectores.Elementos.sectores(contador).bSit_04_Sobre_rasante_h_entre_15_e_28 Then
                        tabla_xml_sectores &= "\par \tab - " & pasar_texto_a_texto_xml(Me.Ctrl_sectores.Elementos.sectores(contador).sSit_04_Sobre_rasante_h_entre_15_e_28) & leer_arquivo_resx("db_si_sectores_01", idiomaToInt, "textos_xml", True) & pasar_texto_a_texto_xml(Me.Ctrl_sectores.Elementos.sectores(contador).sResistencia_04)
                    End If
                    If Me.Ctrl_sectores.Elementos.sectores(contador).bSit_05_Sobre_rasante_h_maior_ca_28 Then
                        tabla_xml_sectores &= "\par \tab - " & pasar_texto_a_texto_xml(Me.Ctrl_sectores.Elementos.sectores(contador).sSit_05_Sobre_rasante_h_maior_ca_28) & leer_arquivo_resx("db_si_sectores_01", idiomaToInt, "textos_xml", True) & pasar_texto_a_texto_xml(Me.Ctrl_sectores.Elementos.sectores(contador).sResistencia_05)
                    End If
                    tabla_xml_sectores &= "</situ_sector" & contador & ">"

                    tabla_xml_sectores &= "<supe_sector" & contador & ">" & pasar_texto_a_texto_xml(Me.Ctrl_sectores.Elementos.sectores(contador).Superficie) & "</supe_sector" & contador & ">"
                    ' Values 0 to 7 insert a resx conditions text and 8 writes an empty element.
                    ' Any other value writes no cond_sector element, so that copy's @cond_sector
                    ' placeholder has no matching element. The resx texts are inserted as read,
                    ' without pasar_texto_a_texto_xml.
                    Select Case Me.Ctrl_sectores.Elementos.sectores(contador).eUso_previsto
                        Case 0 : tabla_xml_sectores &= "<cond_sector" & contador & ">" & leer_arquivo_resx("info_condicions_administrativo", idiomaToInt, "textos_xml", True) & "</cond_sector" & contador & ">" 'Administrativo
                        Case 1 : tabla_xml_sectores &= "<cond_sector" & contador & ">" & leer_arquivo_resx("info_condicions_aparcamento", idiomaToInt, "textos_xml", True) & "</cond_sector" & contador & ">" 'Aparcamento
                        Case 2 : tabla_xml_sectores &= "<cond_sector" & contador & ">" & leer_arquivo_resx("info_condicions_comercial_xeral", idiomaToInt, "textos_xml", True) & "</cond_sector" & contador & ">" 'Comercial. Uso xeral.
                        Case 3 : tabla_xml_sectores &= "<cond_sector" & contador & ">" & leer_arquivo_resx("info_condicions_comercial_establecemento", idiomaToInt, "textos_xml", True) & "</cond_sector" & contador & ">" 'Comercial. Uso de establecemento.
                        Case 4 : tabla_xml_sectores &= "<cond_sector" & contador & ">" & leer_arquivo_resx("info_condicions_docente", idiomaToInt, "textos_xml", True) & "</cond_sector" & contador & ">" 'Docente
                        Case 5 : tabla_xml_sectores &= "<cond_sector" & contador & ">" & leer_arquivo_resx("info_condicions_publica_concurrencia", idiomaToInt, "textos_xml", True) & "</cond_sector" & contador & ">" 'Pública concurrencia 
                        Case 6 : tabla_xml_sectores &= "<cond_sector" & contador & ">" & leer_arquivo_resx("info_condicions_residencial_publico", idiomaToInt, "textos_xml", True) & "</cond_sector" & contador & ">"  'Residencial Público
                        Case 7 : tabla_xml_sectores &= "<cond_sector" & contador & ">" & leer_arquivo_resx("info_condicions_residencial_vivenda", idiomaToInt, "textos_xml", True) & "</cond_sector" & contador & ">"  'Residencial vivenda
                        Case 8 : tabla_xml_sectores &= "<cond_sector" & contador & "></cond_sector" & contador & ">"   'Sen uso. Sen condições
                    End Select
                End If
            Next
        End If
        ' The table closes after all template copies; the value elements follow it as siblings
        ' rather than inside it.
        sArquivo_RTF &= "</taboa_sectores>"

        'Final do arquivo
        sArquivo_RTF &= tabla_xml_sectores

        ' The caller receives template and values as one string, with no single enclosing element
        ' around both.
        Return sArquivo_RTF
    End Function

#End Region
#Region "Taboa portas autoprotexidas"
    Private Function XML_portas() As String
        Return ""
    End Function
#End Region
#Region "XML locais 5.1"

    ''' <summary>
    ''' Rooms use the same scheme as XML_sectores: "&lt;taboa_locais&gt;", one numbered template
    ''' copy per named room, the closing tag, then six value elements per room, indexed by array
    ''' position.
    ''' </summary>
    Private Function XML_locais() As String
        Dim sArquivo_RTF As String = ""
        Dim texto_xml_locais As String = ""
        ' Read once before the loop, as for sectors.
        Dim sr = New StreamReader(Get_Stream_Recurso_Incrustado("DB_SI_taboa_locais" & get_extension_del_idioma(idiomaToInt)))
        Dim sTexto_locais_DB_SI As String = sr.ReadToEnd()
        sr.Dispose()
        Dim texto_tamano_local As String = ""

        'Tabela local
        sArquivo_RTF &= "<taboa_locais>"
        ' A Nothing room array gives just the empty table tags.
        If Not Me.Ctrl_locais.Locais.Locais Is Nothing Then 'Hay locaes
            For contador = 0 To Me.Ctrl_locais.Locais.Locais.Length - 1
                ' Unnamed rooms are skipped, keeping their index unused.
                If Me.Ctrl_locais.Locais.Locais(contador).Nome_local <> "" Then 'Si o local está definido
                    sArquivo_RTF &= sTexto_locais_DB_SI
                    ' Numbering works as for sectors. @tamano_local! is not a substring of
                    ' @texto_tamano_local!, since the character before "tamano" is "_" there and
                    ' not "@", so the order of these two replacements does not change the result.
                    sArquivo_RTF = sArquivo_RTF.Replace("@nome_local!", "@nome_local" & contador & "!")
                    sArquivo_RTF = sArquivo_RTF.Replace("@uso_local!", "@uso_local" & contador & "!")
                    sArquivo_RTF = sArquivo_RTF.Replace("@texto_tamano_local!", "@texto_tamano_local" & contador & "!")
                    sArquivo_RTF = sArquivo_RTF.Replace("@tamano_local!", "@tamano_local" & contador & "!")
                    sArquivo_RTF = sArquivo_RTF.Replace("@clasificacion_local!", "@clasificacion_local" & contador & "!")
                    sArquivo_RTF = sArquivo_RTF.Replace("@cumpre_local!", "@cumpre_local" & contador & "!")

                    texto_xml_locais &= "<nome_local" & contador & ">" & pasar_texto_a_texto_xml(Me.Ctrl_locais.Locais.Locais(contador).Nome_local) & "</nome_local" & contador & ">"
                    texto_xml_locais &= "<uso_local" & contador & ">" & pasar_texto_a_texto_xml(Me.Ctrl_locais.Locais.Locais(contador).sUso_local) & "</uso_local" & contador & ">"
                    ' The size's label is the caption the rooms' window shows over the size for this use
                    ' (Control_Locais.Cargar_titulo_tamano_local).
                    Select Case Me.Ctrl_locais.Locais.Locais(contador).eUso_local
                        ' Both enum members and plain integer values select among four size
                        ' captions.
                        Case Tipos_de_datos.Enumerados.Usos_dos_locales._204, Tipos_de_datos.Enumerados.Usos_dos_locales.locais_uso_16, Tipos_de_datos.Enumerados.Usos_dos_locales.locais_uso_22
                            texto_tamano_local = cargar_mensaxe("tamano_local_02", idiomaToInt)
                        Case 1, 2, 4, 6, 7, 9, 10, 11, 14, 15, 17, 23
                            texto_tamano_local = cargar_mensaxe(480, idiomaToInt)
                        Case 3, 5, 8, 12, 13
                            texto_tamano_local = cargar_mensaxe("tamano_local_03", idiomaToInt)
                        Case 18, 19, 20, 21
                            texto_tamano_local = cargar_mensaxe("tamano_local_04", idiomaToInt)
                    End Select
                    ' The chosen caption is written as returned by cargar_mensaxe, without
                    ' pasar_texto_a_texto_xml.
                    texto_xml_locais &= "<texto_tamano_local" & contador & ">" & texto_tamano_local & "</texto_tamano_local" & contador & ">"
                    texto_xml_locais &= "<tamano_local" & contador & ">" & pasar_texto_a_texto_xml(Me.Ctrl_locais.Locais.Locais(contador).sTamano_local) & "</tamano_local" & contador & ">"
                    texto_xml_locais &= "<clasificacion_local" & contador & ">" & pasar_texto_a_texto_xml(Me.Ctrl_locais.Locais.Locais(contador).sClasificacion_local) & "</clasificacion_local" & contador & ">"
                    ' Every written room gets a cumpre element: message 22 when
                    ' Cumpre_condicions_local is True, message 23 otherwise.
                    If Me.Ctrl_locais.Locais.Locais(contador).Cumpre_condicions_local Then
                        texto_xml_locais &= "<cumpre_local" & contador & ">" & cargar_mensaxe(22, idiomaToInt) & "</cumpre_local" & contador & ">"
                    Else
                        texto_xml_locais &= "<cumpre_local" & contador & ">" & cargar_mensaxe(23, idiomaToInt) & "</cumpre_local" & contador & ">"
                    End If
                End If
            Next
        End If
        ' Closes the room table; the value elements for all rooms are appended after it.
        sArquivo_RTF &= "</taboa_locais>"

        'Final do arquivo
        sArquivo_RTF &= texto_xml_locais

        Return sArquivo_RTF
    End Function

#End Region
#End Region
End Class
