' Converts a marked-up RTF template into an XSLT stylesheet that rebuilds the RTF from report XML,
' and saves and reloads the study's form data in the project database. gen_xslt reads the template
' and expands repeated table blocks, first in its own pass and then through segundo_nivel. It then
' swaps inline markers for value-of, comma-list and if fragments, and wraps the result between
' cabecera and final. Saving runs grabar_datos, which clears two value tables, writes each control
' through grabar_valor and calls generar_rtf, while xml_valores reads those value tables back as
' XML elements. The phase checkboxes and the two mode radio buttons share the fases and paneles
' arrays, and the modificado flag links the edit handlers to the save done on closing.
Partial Public Class Form_estudio_bas_seguridad_salud
    Inherits formulario_resx.form_resx


    ''' <summary>
    ''' Holds one non-generated control to save. grabar_datos tests checkbox first, then textbox,
    ''' and otherwise uses radiobtn, so radiobtn must be set when the other two are Nothing. nombre
    ''' is matched against Texto_xml, and tabla is the prefix to which "idioma" and "Val" are
    ''' appended to form the table names.
    ''' </summary>
    Structure Text_box_no_gen
        Dim checkbox As CheckBox
        Dim textbox As TextBox
        Dim radiobtn As RadioButton

        Dim nombre As String
        Dim tabla As String

    End Structure

    ''Declaracion de variables
    'declaramos la conexion que ser la misma que la del formulario estudio_previo 


    'rutinas para el generador de xslt para documento word del form
    'habr que pasar el nombre de tablas de los listview a variables
    Private Function xml_valores(ByVal nombre As String, ByVal valor As String, ByVal tabla As String, ByVal opcion As String) As String
        ' Builds one XML element for nombre. The id comes from the catalog table tabla & "idioma",
        ' looked up by Texto_xml and language, and then the first tabla & "Val" row with that
        ' Id_Relacionado supplies the value. With opcion "0", any existing row yields "X", which
        ' matches grabar_datos storing a row only for checked boxes; other options return the
        ' stored valor. opcion must parse as a number.
        Dim resultado As String
        Dim valor_txt As String
        Dim id As Integer


        '''obtenemos el id del elemnto

        acceso_bd.conexion = oConn_CAT
        ' Double quotes in nombre are doubled so it stays inside the double-quoted SQL literal. If
        ' no row matches, id stays 0 and the next query looks up Id_Relacionado=0.
        resultado = " Select id from " & tabla & "idioma where Texto_xml=""" & Replace(nombre, """", """""") & """ and idioma = " & idiomaToInt()
        Dim ds As DataSet = acceso_bd.ejecuta_consulta(resultado, error_txt)
        If ds.Tables(0).Rows.Count > 0 Then
            id = ds.Tables(0).Rows(0).Item("id")
        End If
        'obtenemso el baor
        acceso_bd.conexion = oConn_P
        ' Unlike grabar_valor, this lookup has no id_proyecto condition, so the first row stored
        ' for the id is taken.
        resultado = " Select * from " & tabla & "Val where Id_Relacionado=" & id.ToString
        ds = acceso_bd.ejecuta_consulta(resultado, error_txt)
        If ds.Tables(0).Rows.Count > 0 Then
            If CDbl(opcion) = 0 Then
                valor_txt = "X"
            Else
                valor_txt = ds.Tables(0).Rows(0).Item("valor")
            End If
        End If


        ' With no Val row, valor_txt is still Nothing and Escape returns Nothing, which gives an
        ' empty element such as <obra></obra>. Otherwise <, >, &, and quotes in the value become
        ' XML entities.
        resultado = "<" & nombre & ">" & System.Security.SecurityElement.Escape(valor_txt) & "</" & nombre & ">"


        Return resultado

    End Function


    Private Sub gen_xslt(ByVal rtf As String, ByVal dir As String, ByVal nombre_xslt As String)
        Dim directorio_datos As String
        Dim cadena, campo, cadena_temp As String
        directorio_datos = IO.Directory.GetCurrentDirectory.ToString
        Dim pos_final As Integer

        Dim Fichero_salida As IO.StreamWriter
        Dim fichero_entrada As IO.StreamReader

        Try
            ' Encoding.Default reads the file in the system's ANSI code page, while the output
            ' below is written as UTF-8.
            fichero_entrada = New IO.StreamReader(directorio_datos & "\documentacion\" & dir & "\" & rtf, System.Text.Encoding.Default)

        Catch ex As Exception
            mostrar_mensaje(41, True, MsgBoxStyle.Exclamation, "")
            Exit Sub
        End Try


        Try
            cadena = fichero_entrada.ReadToEnd
        Finally
            fichero_entrada.Close()
        End Try

        Dim inicio, fin, inicio_tabla, fin_tabla, prueba, ultimo_inicio_tabla As Integer
        ' cogemos el codigo del primer nivel
        inicio = cadena.IndexOf("#", 0)

        If inicio > 0 Then

            fin = cadena.IndexOf("!", inicio)
            ' The same name appears again as "#name!" to close the block (inicio_tabla to
            ' fin_tabla). The "\row" scan starts from the first and second "\row" in the text.
            campo = cadena.Substring(inicio + 1, fin - inicio - 1)

            inicio_tabla = cadena.IndexOf("#" & campo, inicio + 1)
            fin_tabla = cadena.IndexOf("!", inicio_tabla + 1)
            ultimo_inicio_tabla = cadena.IndexOf("\row", 0)
            prueba = ultimo_inicio_tabla
            pos_final = cadena.IndexOf("\row", ultimo_inicio_tabla + 1)
            Dim cadena_nueva, campo_nuevo, plantilla_nueva As String

            ' Each pass turns one block into a template. Take "…\row A #linea! B #linea! C \row
            ' …": the span from 6 chars past the "\row" before the opening marker to 6 chars past
            ' the first "\row" after the closing marker becomes an apply-templates for linea. "A B
            ' C", with the markers removed, is appended as the body of a new template matching
            ' linea.
            While inicio > 0 And inicio_tabla > 0

                campo = cadena.Substring(inicio + 1, fin - inicio - 1)

                ' Walks "\row" positions forward until one lies past the closing marker's start.
                ' prueba keeps the last "\row" found before the opening marker, which becomes the
                ' block's start.
                While pos_final <= inicio_tabla

                    If pos_final < inicio And ultimo_inicio_tabla < inicio Then
                        prueba = pos_final ' se conserva el ultimo corte justo antes de la marca del texto dentro de tabla
                    End If
                    ultimo_inicio_tabla = pos_final
                    pos_final = cadena.IndexOf("\row", ultimo_inicio_tabla + 1)
                End While
                ultimo_inicio_tabla = prueba


                ' cadena_temp starts 6 chars past that row end and has length pos_final -
                ' ultimo_inicio_tabla, so it ends 6 chars past pos_final.
                cadena_temp = cadena.Substring(ultimo_inicio_tabla + 6, pos_final - ultimo_inicio_tabla)


                'creamos la cadena para sustituir la tabla

                cadena_nueva = cadena.Substring(ultimo_inicio_tabla + 6, inicio - ultimo_inicio_tabla - 6) ''lo que ee texto antes de la marca
                ' The two cuts run from the opening marker's "!" to the closing marker, and from
                ' the closing "!" to pos_final+6. The copy therefore has the same bounds as
                ' cadena_temp, with both markers dropped.
                cadena_nueva = cadena_nueva & cadena.Substring(fin + 1, inicio_tabla - fin - 1) & cadena.Substring(fin_tabla + 1, pos_final - fin_tabla + 5) '''iniico de la tabla.. texto .. fin de la tabla
                ' The body sits inside the CDATA section opened by cabecera, so every inserted XSL
                ' element first closes it with "]]>" and reopens it afterwards.
                campo_nuevo = "]]><xsl:apply-templates select=""" & campo & """/>"
                campo_nuevo = campo_nuevo & "<![CDATA["

                ' Replace swaps every identical occurrence of cadena_temp in the text, not only
                ' this one.
                cadena = Replace(cadena, cadena_temp, campo_nuevo)
                plantilla_nueva = "]]></xsl:template><xsl:template match=""" & campo & """>"
                plantilla_nueva = plantilla_nueva & "<![CDATA["
                ' Appending closes the current template and opens one matching campo at the end of
                ' the text. Nested markers inside the copied block are therefore found by later
                ' searches, and final closes whichever template is open last.
                cadena = cadena & plantilla_nueva & cadena_nueva
                ' The next search starts just after the block start, where the apply-templates
                ' text now sits.
                inicio = cadena.IndexOf("#", ultimo_inicio_tabla + 1)
                If inicio > 0 Then
                    fin = cadena.IndexOf("!", inicio)
                    campo = Trim(cadena.Substring(inicio + 1, fin - inicio - 1))
                    inicio_tabla = cadena.IndexOf("#" & campo, inicio + 1)
                    fin_tabla = cadena.IndexOf("!", inicio_tabla + 1)
                    ' The "\row" scan for the next block restarts from the previous block's start.
                    ultimo_inicio_tabla = cadena.IndexOf("\row", ultimo_inicio_tabla)
                    pos_final = cadena.IndexOf("\row", ultimo_inicio_tabla + 1)
                End If

            End While

        End If

        ' The second level runs after the first, so blocks already moved into appended templates
        ' are expanded too.
        cadena = segundo_nivel(cadena)

        Dim cadena_aux As String
        Dim inicio_cadena As Integer

        '''colocaar las marcas para el metodo de las comas.. ojo no se ejecuta cuando es al ultimo nivel
        inicio_cadena = cadena.IndexOf("|", 0)

        ' Each "|name!" becomes a for-each list joined by commas and " y ". reemplazar_coma
        ' removes every marker with that name at once, and a -1 from IndexOf ends the loop.
        If inicio_cadena <> -1 Then
            fin = cadena.IndexOf("!", inicio_cadena + 1)
            While inicio_cadena < cadena.Length
                cadena_aux = cadena.Substring(inicio_cadena + 1, fin - inicio_cadena - 1)
                cadena = reemplazar_coma(cadena, cadena_aux)


                inicio_cadena = cadena.IndexOf("|", inicio_cadena + 1)
                fin = cadena.IndexOf("!", inicio_cadena + 1)
                ''evitamos bucle infinito
                If inicio_cadena = -1 Then Exit While
            End While
        End If

        ''tercer nivel
        inicio_cadena = cadena.IndexOf("@", 0)

        If inicio_cadena <> -1 Then
            While inicio_cadena < cadena.Length
                ' Here fin is searched from the "@" itself and the leading "@" is stripped
                ' afterwards, which yields the same bare name that the other passes get.
                fin = cadena.IndexOf("!", inicio_cadena)
                cadena_aux = cadena.Substring(inicio_cadena, fin - inicio_cadena)
                cadena_aux = cadena_aux.Substring(1)

                cadena = reemplazar(cadena, cadena_aux)
                inicio_cadena = cadena.IndexOf("@", inicio_cadena + 1)
                fin = cadena.IndexOf("!", inicio_cadena + 1)
                ''evitamos bucle infinito
                If inicio_cadena = -1 Then Exit While
            End While
        End If

        ''tercer nivel   para if que probamos : cambios $campo!
        inicio_cadena = cadena.IndexOf("$", 0)

        ' Each "$name!" becomes a check that prints X when the node's value attribute is '1'.
        If inicio_cadena <> -1 Then
            fin = cadena.IndexOf("!", inicio_cadena + 1)
            While inicio_cadena < cadena.Length
                cadena_aux = cadena.Substring(inicio_cadena + 1, fin - inicio_cadena - 1)
                System.Diagnostics.Debug.WriteLine(cadena_aux)
                cadena = reemplazar_if(cadena, cadena_aux)

                inicio_cadena = cadena.IndexOf("$", inicio_cadena + 1)
                fin = cadena.IndexOf("!", inicio_cadena + 1)
                ''evitamos bucle infinito
                If inicio_cadena = -1 Then Exit While
            End While
        End If

        ''salto de linea y fin de libro

        cadena = Replace(cadena, "{\rtf1", "")

        ' La anexamos a la cadena anterior
        cadena_temp = cabecera() & cadena & final()


        fichero_entrada.Close()
        ' The template's own "{\rtf1" was removed above because the root template in cabecera
        ' emits it. False overwrites any earlier .xslt of the same name.
        Fichero_salida = New IO.StreamWriter(directorio_datos + "\documentacion\" + dir + "\" + nombre_xslt + ".xslt", False, System.Text.Encoding.UTF8)
        Fichero_salida.WriteLine(cadena_temp)
        Fichero_salida.Close()
    End Sub

    ''' <summary>
    ''' Starts the stylesheet with text output. The root template writes "{\rtf1" unescaped and
    ''' applies the informe template, whose CDATA section the RTF body fills, so final must follow
    ''' the body to close it.
    ''' </summary>
    Function cabecera() As String


        cabecera = "<?xml version=""1.0"" encoding=""UTF-8"" ?>"
        cabecera = cabecera & "<xsl:stylesheet version=""1.0"" xmlns:xsl=""http://www.w3.org/1999/XSL/Transform"">"
        cabecera = cabecera & "<xsl:output method=""text""/>"
        cabecera = cabecera & "<xsl:template match=""/"">"
        cabecera = cabecera & "<xsl:text disable-output-escaping=""yes"">{\rtf1</xsl:text>"
        '''&rtf controladores y datos del informe
        cabecera = cabecera & "<xsl:apply-templates select=""informe""/>"
        cabecera = cabecera & "</xsl:template>"

        cabecera = cabecera & "<xsl:template match=""informe"">"
        cabecera = cabecera & " <![CDATA["


        '''final rtf/libro/sección
        Return cabecera
    End Function
    Function reemplazar(ByVal rtf As String, ByVal valor As String) As String
        Dim campo As String

        campo = "]]><xsl:value-of select=""" & valor & """/>"
        campo = campo & "<![CDATA["
        rtf = Replace(rtf, "@" & valor & "!", campo)

        Return rtf
    End Function

    ''' <summary>
    ''' The separators depend on position() against last(). With nodes A, B and C, position 1 gets
    ''' ", " and position 2 (last()-1) gets " y ", giving "A, B y C". With two nodes only " y "
    ''' appears, and one node gets no separator.
    ''' </summary>
    Function reemplazar_coma(ByVal rtf As String, ByVal valor As String) As String
        Dim campo As String

        campo = "]]><xsl:for-each select=""" & valor & """><xsl:value-of select="".""/>"   'xs-if position() !=last() o last() -1 
        campo = campo & "<xsl:if test=""position()!=last()-1""><xsl:if test=""position()!=last()""><xsl:text>, </xsl:text></xsl:if></xsl:if><xsl:if test=""position()=last()-1""><xsl:text> y </xsl:text></xsl:if>"
        campo = campo & "</xsl:for-each>"
        campo = campo & "<![CDATA["

        rtf = Replace(rtf, "|" & valor & "!", campo)

        Return rtf
    End Function
    ''' <summary>
    ''' Emits X only when the node's value attribute equals '1'; otherwise the place stays empty.
    ''' </summary>
    Function reemplazar_if(ByVal rtf As String, ByVal valor As String) As String
        Dim campo As String

        campo = "]]><xsl:if test=""" & valor & "/@value='1'""><xsl:text>X</xsl:text></xsl:if>"
        campo = campo & "<![CDATA["
        System.Diagnostics.Debug.WriteLine(campo)
        rtf = Replace(rtf, "$" & valor & "!", campo)

        Return rtf
    End Function

    ''' <summary>
    ''' Closes the CDATA section, the last open template (informe or the last appended one) and the
    ''' stylesheet.
    ''' </summary>
    Function final() As String
        Dim cabecera As String


        cabecera = "]]></xsl:template>"

        cabecera = cabecera & "</xsl:stylesheet>"

        '''final rtf/libro/sección
        Return cabecera
    End Function

    ''' <summary>
    ''' Applies the first-level algorithm to "+name~" markers. Both the first "+" and the first "~"
    ''' must lie past index 0, and after each block the next "+" is searched after the closing
    ''' marker's start.
    ''' </summary>
    Function segundo_nivel(ByVal codigo As String) As String
        Dim campo, cadena_temp As String
        Dim pos_final As Integer

        Dim inicio2, fin2, inicio_tabla2, fin_tabla2, prueba2, ultimo_inicio_tabla2 As Integer
        ' cogemos el codigo del segundo nivel
        inicio2 = codigo.IndexOf("+", 0)
        fin2 = codigo.IndexOf("~", 0)

        If inicio2 > 0 And fin2 > 0 Then


            campo = codigo.Substring(inicio2 + 1, fin2 - inicio2 - 1)

            inicio_tabla2 = codigo.IndexOf("+" & campo, inicio2 + 1)
            ' The closing "~" is the next one after the opening marker's "~".
            fin_tabla2 = codigo.IndexOf("~", fin2 + 1)
            ultimo_inicio_tabla2 = codigo.IndexOf("\row", 0)
            prueba2 = ultimo_inicio_tabla2
            pos_final = codigo.IndexOf("\row", ultimo_inicio_tabla2 + 1)


            Dim cadena_nueva, campo_nuevo, plantilla_nueva As String

            While inicio2 > 0 And inicio_tabla2 > 0
                campo = codigo.Substring(inicio2 + 1, fin2 - inicio2 - 1)
                System.Diagnostics.Debug.WriteLine(campo)


                While pos_final <= inicio_tabla2

                    If pos_final < inicio2 And ultimo_inicio_tabla2 < inicio2 Then
                        prueba2 = pos_final ' se conserva el ultimo corte justo antes de la marca del texto dentro de tabla
                    End If
                    ultimo_inicio_tabla2 = pos_final
                    pos_final = codigo.IndexOf("\row", ultimo_inicio_tabla2 + 1)
                End While
                ultimo_inicio_tabla2 = prueba2


                cadena_temp = codigo.Substring(ultimo_inicio_tabla2 + 6, pos_final - ultimo_inicio_tabla2)


                'creamos la cadena para sustituir la tabla

                cadena_nueva = codigo.Substring(ultimo_inicio_tabla2 + 6, inicio2 - ultimo_inicio_tabla2 - 6) ''lo que ee texto antes de la marca
                cadena_nueva = cadena_nueva & codigo.Substring(fin2 + 1, inicio_tabla2 - fin2 - 1) & codigo.Substring(fin_tabla2 + 1, pos_final - fin_tabla2 + 5) '''iniico de la tabla.. texto .. fin de la tabla
                campo_nuevo = "]]><xsl:apply-templates select=""" & campo & """/>"
                campo_nuevo = campo_nuevo & "<![CDATA["

                codigo = Replace(codigo, cadena_temp, campo_nuevo)
                plantilla_nueva = "]]></xsl:template><xsl:template match=""" & campo & """>"
                plantilla_nueva = plantilla_nueva & "<![CDATA["
                codigo = codigo & plantilla_nueva & cadena_nueva

                inicio2 = codigo.IndexOf("+", inicio_tabla2 + 1)
                If inicio2 > 0 Then
                    fin2 = codigo.IndexOf("~", inicio2)  ''01/02 correccion
                    campo = codigo.Substring(inicio2 + 1, fin2 - inicio2 - 1)
                    inicio_tabla2 = codigo.IndexOf("+" & campo, inicio2 + 1)
                    fin_tabla2 = codigo.IndexOf("~", fin2 + 1)
                    ultimo_inicio_tabla2 = codigo.IndexOf("\row", ultimo_inicio_tabla2 + 1)
                    pos_final = codigo.IndexOf("\row", ultimo_inicio_tabla2 + 1)
                End If

            End While

        End If
        Return codigo

    End Function
    ''rutinas para el analizador


    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged, CheckBox2.CheckedChanged, CheckBox3.CheckedChanged, CheckBox4.CheckedChanged, CheckBox5.CheckedChanged, CheckBox6.CheckedChanged, CheckBox7.CheckedChanged
        Dim nombre As String

        ' sender is late-bound, and its Name picks the phase: CheckBoxN sets fases(N-1) and the
        ' tablaN text.
        nombre = sender.name

        Select Case nombre
            Case "CheckBox1"
                fases(0) = sender.checked
                ' Checking loads the phase text stored under ID N, and unchecking empties it.
                If CType(sender.checked, Boolean) Then
                    texto_poner_tabla(tabla1, 1)
                Else
                    tabla1 = ""
                End If
            Case "CheckBox2"
                fases(1) = sender.checked
                If CType(sender.checked, Boolean) Then
                    texto_poner_tabla(tabla2, 2)
                Else
                    tabla2 = ""
                End If
            Case "CheckBox3"
                fases(2) = sender.checked
                If CType(sender.checked, Boolean) Then
                    texto_poner_tabla(tabla3, 3)
                Else
                    tabla3 = ""
                End If
            Case "CheckBox4"
                fases(3) = sender.checked
                If CType(sender.checked, Boolean) Then
                    texto_poner_tabla(tabla4, 4)
                Else
                    tabla4 = ""
                End If
            Case "CheckBox5"
                fases(4) = sender.checked
                If CType(sender.checked, Boolean) Then
                    texto_poner_tabla(tabla5, 5)
                Else
                    tabla5 = ""
                End If
            Case "CheckBox6"
                fases(5) = sender.checked
                If CType(sender.checked, Boolean) Then
                    texto_poner_tabla(tabla6, 6)
                Else
                    tabla6 = ""
                End If
            Case "CheckBox7"
                fases(6) = sender.checked
                If CType(sender.checked, Boolean) Then
                    texto_poner_tabla(tabla7, 7)
                Else
                    tabla7 = ""
                End If
        End Select


        ' In assisted mode the panel sequence is rebuilt at once, adding or dropping this phase's
        ' page.
        If Radio_01_asistencia.Checked Then coloca_paneles()

        modificado = True
    End Sub

    ''' <summary>
    ''' texto is ByRef, so the caller's tablaN field is written. With no row, or a failing query
    ''' whose exception is swallowed, it keeps its previous value.
    ''' </summary>
    Private Sub texto_poner_tabla(ByRef texto As String, ByVal indice As Integer)
        acceso_bd.conexion = oConn_CAT
        Dim query As String = "Select * from Est_Bas_Seg_Sal_fas_tabla where ID=" & indice.ToString
        Dim ds As DataSet
        Try
            ds = acceso_bd.ejecuta_consulta(query, error_txt)
            If ds.Tables(0).Rows.Count > 0 Then
                texto = ds.Tables(0).Rows(0).Item("Texto_Doc")
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub coloca_paneles()


        ' contador_total counts the checked phases; contador is the running slot offset used
        ' below.
        Dim contador_total, contador As Integer
        For f = 0 To fases.Length - 1
            If fases(f) Then contador_total = contador_total + 1
        Next

        ' Slots 0 to 5 are kept, the whole work's page (Panel13) follows them as the assisted mode
        ' chains it, then one slot for each checked phase in checkbox order, and Panel14 goes last.
        ' With phases 1 and 3 checked: paneles(6) = Panel13, paneles(7) = fases_paneles(0),
        ' paneles(8) = fases_paneles(2), paneles(9) = Panel14, and there are 10 progress steps.
        ' ReDim Preserve also shrinks the array when phases are unchecked.
        ReDim Preserve paneles(5 + contador_total + 2)

        ' The number of steps equals the array length, 8 plus the checked phases, one step per
        ' panel.
        progressCaracteristicas.PasosTotales = 6 + contador_total + 2


        For f = 0 To fases.Length - 1
            If fases(f) Then
                ' contador is incremented before use, so the first phase slot is index 7.
                contador = contador + 1
                paneles(6 + contador) = fases_paneles(f)
            End If
        Next


        paneles(6) = Panel13
        paneles(5 + contador_total + 2) = Panel14

    End Sub

    ''' <summary>
    ''' Calls generar_rtf before visualizar_rtf so the shown document comes from a fresh generation.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_visualizar.Click

        Dim cursor_anterior As Cursor
        cursor_anterior = Cursor
        Cursor = Cursors.WaitCursor
        generar_rtf()
        visualizar_rtf()
        Cursor = cursor_anterior
    End Sub


    ''' <summary>
    ''' A plain save records status 1 through grabar_estado; Btn_rematar records status 2.
    ''' </summary>
    Private Sub btn_grabar_datos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_grabar_datos.Click
        Dim cursor_anterior As Cursor
        cursor_anterior = Cursor
        Cursor = Cursors.WaitCursor
        grabar_datos()
        grabar_estado()
        Cursor = cursor_anterior
    End Sub

    ''' <summary>
    ''' Saves the rich text, the static panel values, the dynamic panels and the non-generated
    ''' controls, then regenerates the RTF.
    ''' </summary>
    Private Sub grabar_datos()
        Dim nombre, valor As String

        Dim controles = {TextControl_011}

        ' The text is saved under ruta_proyecto\07 BD\Textos\<form name>, built with the
        ' platform's separator.
        funciones.funciones.Gardar_TextControis(controles, ruta_proyecto & IO.Path.DirectorySeparatorChar & "07 BD" & IO.Path.DirectorySeparatorChar & "Textos" & IO.Path.DirectorySeparatorChar & Me.Name)


        funciones.Clase_paneis_estaticos.Gardar_valores_na_taboa_dun_formulario(Me, oConn_P, Me.Name & "_controis")

        For f = 0 To paneles_control.Length - 1
            panel_din.salva_paneles(paneles_control(f).panel, paneles_control(f).tabla)
        Next

        ' Deleting first lets an unchecked box be stored as no row at all. Only checked boxes and
        ' radio buttons get a row, with an empty value, and textboxes store their text.
        borra_valores_anteriores()

        For f = 0 To tex_box_no_generados.Length - 1
            nombre = tex_box_no_generados(f).nombre
            ' When both checkbox and textbox are Nothing, radiobtn is read, so it must be set.
            If tex_box_no_generados(f).checkbox Is Nothing Then
                If tex_box_no_generados(f).textbox Is Nothing Then
                    If tex_box_no_generados(f).radiobtn.Checked Then
                        valor = ""
                        grabar_valor(nombre, valor, tex_box_no_generados(f).tabla)
                    Else
                        valor = ""
                    End If
                Else
                    valor = tex_box_no_generados(f).textbox.Text
                    grabar_valor(nombre, valor, tex_box_no_generados(f).tabla)
                End If
            Else
                If tex_box_no_generados(f).checkbox.Checked Then
                    valor = ""
                    grabar_valor(nombre, valor, tex_box_no_generados(f).tabla)
                Else
                    valor = ""
                End If
            End If
        Next
        ' modificado is cleared last so the Closing handler doesn't save again.
        generar_rtf()
        modificado = False
    End Sub

    Private Sub borra_valores_anteriores()
        ' Uses a new local Acceso_datos, leaving the shared acceso_bd and its connection
        ' untouched. Both deletes have no WHERE clause, so every row of the two tables is removed
        ' whatever its project.
        Dim acceso_bd As New Acceso_datos.Acceso_datos
        acceso_bd.conexion = oConn_P

        acceso_bd.ejecuta_actualizacion("Delete  from Est_Bas_Seg_Sal_Fas_Val ")
        acceso_bd.ejecuta_actualizacion("Delete  from Est_Bas_Seg_Sal_Jus_Val ")


    End Sub
    ''' <summary>
    ''' Inserts or updates the row keyed by id_proyecto and the catalog id of nombre, and a name not
    ''' found gives id 0. Quotes in valor are doubled for the SQL literal, and error_txt keeps the
    ''' last statement's result.
    ''' </summary>
    Private Sub grabar_valor(ByVal nombre As String, ByVal valor As String, ByVal tabla As String)
        Dim resultado As String
        Dim Id_relacionado As Integer

        acceso_bd.conexion = oConn_CAT
        resultado = " Select id from " & tabla & "idioma where Texto_xml=""" & Replace(nombre, """", """""") & """ and idioma = " & idiomaToInt()
        Dim ds As DataSet = acceso_bd.ejecuta_consulta(resultado, error_txt)
        If ds.Tables(0).Rows.Count > 0 Then
            Id_relacionado = ds.Tables(0).Rows(0).Item("id")
        End If

        acceso_bd.conexion = oConn_P

        resultado = " Select * from " & tabla & "Val where id_proyecto=" & id_proyecto.ToString & " and Id_Relacionado=" & Id_relacionado.ToString
        ds = acceso_bd.ejecuta_consulta(resultado, error_txt)
        If ds.Tables(0).Rows.Count > 0 Then
            '//actualiza
            resultado = "update  " & tabla & "Val  SET  Valor=""" & Replace(valor, """", """""") & """ where Id_proyecto=" & id_proyecto.ToString & " and Id_Relacionado=" & Id_relacionado.ToString
            error_txt = acceso_bd.ejecuta_actualizacion(resultado)

        Else
            '//insert
            resultado = "insert into " & tabla & "Val (Id_Proyecto,Id_Relacionado,Valor) values (" & id_proyecto.ToString & "," & Id_relacionado.ToString & ",""" & Replace(valor, """", """""") & """)"
            error_txt = acceso_bd.ejecuta_actualizacion(resultado)

        End If

    End Sub

    ''' <summary>
    ''' Records status 1 for this form and language, then raises evento_estado with "memoria".
    ''' </summary>
    Private Sub grabar_estado()
        funciones.funciones.grabar_estado(Me.Id_Form, Me.idiomaToInt, 1, oConn_P)
        RaiseEvent evento_estado("memoria")
    End Sub

    ''' <summary>
    ''' Same as grabar_estado but with status 2.
    ''' </summary>
    Private Sub grabar_estado_finalizar()
        funciones.funciones.grabar_estado(Me.Id_Form, Me.idiomaToInt, 2, oConn_P)
        RaiseEvent evento_estado("memoria")
    End Sub

    ''' <summary>
    ''' Finishing saves the data and marks the study as finished instead of in progress.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_rematar.Click

        Dim cursor_anterior As Cursor
        cursor_anterior = Cursor
        Cursor = Cursors.WaitCursor
        grabar_datos()
        grabar_estado_finalizar()
        Cursor = cursor_anterior
    End Sub

    ''' <summary>
    ''' Closing with unsaved changes saves them and marks the study in progress.
    ''' </summary>
    Private Sub Form_estudio_bas_seguridad_salud_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        If modificado Then
            grabar_datos()
            grabar_estado()
        End If
    End Sub

    Private Sub lb_cierra_form_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb_cierra_form.Click
        Me.Close()

    End Sub

    ''' <summary>
    ''' Attached to the budget window's Closed event, so the budget figures are reloaded once it
    ''' closes.
    ''' </summary>
    Private Sub valor_presupuesto(ByVal sender As System.Object, ByVal e As System.EventArgs)
        calculaPecBD()
    End Sub

    ''' <summary>
    ''' The image beside the budget's hint opens the budget window; its values come back here when it closes.
    ''' </summary>
    Private Sub Control_ir_a_01_Evento_click_co_rato() Handles Control_ir_a_01.Evento_click_co_rato
        ' A new window is created on each click, and each one gets its own Closed handler on this
        ' form.
        presupuesto = New Proyecto_Basico.Form_Proyecto_Basico_presupuesto
        presupuesto.conexion_p = oConn_P
        presupuesto.conexion_g = oConn_G
        presupuesto.oConn_Cat = oConn_CAT
        presupuesto.ruta_proyecto = ruta_proyecto
        presupuesto.add_dir_idiomas(get_dir_idiomas())
        presupuesto.cargar_idioma(idioma())
        ' Placed at this form's location and inside the same MDI parent.
        presupuesto.StartPosition = FormStartPosition.Manual
        presupuesto.Location = Me.Location
        presupuesto.MdiParent = Me.MdiParent
        AddHandler presupuesto.Closed, AddressOf valor_presupuesto
        presupuesto.Show()
    End Sub

    ''' <summary>
    ''' Takes the first row of Presupuesto_basico. pem and pec pass through FixNull before
    ''' conversion and the other three don't; each value is rounded to 2 decimals and assigned as
    ''' text.
    ''' </summary>
    Private Sub calculaPecBD()

        '//Cargamos los presupustos
        acceso_bd.conexion = oConn_P

        Dim ds As DataSet = acceso_bd.ejecuta_consulta("SELECT * FROM Presupuesto_basico", error_txt)

        If ds.Tables(0).Rows.Count > 0 Then
            TextBox1.Text = Math.Round(funciones.funciones.obten_doble(funciones.funciones.FixNull(ds.Tables(0).Rows(0).Item("pem"))), 2)
            TextBox9.Text = Math.Round(funciones.funciones.obten_doble(funciones.funciones.FixNull(ds.Tables(0).Rows(0).Item("pec"))), 2)
            TextBox2.Text = Math.Round(funciones.funciones.obten_doble(ds.Tables(0).Rows(0).Item("gastos_gen")), 2)
            TextBox3.Text = Math.Round(funciones.funciones.obten_doble(ds.Tables(0).Rows(0).Item("beneficio_ind")), 2)
            TextBox4.Text = Math.Round(funciones.funciones.obten_doble(ds.Tables(0).Rows(0).Item("iva")), 2)
        End If

    End Sub

    ''' <summary>
    ''' Assisted mode hides the text panel and links Panel0 to Panel5, Panel13 and Panel14 pair by
    ''' pair. coloca_paneles then inserts the checked phases between Panel13 and Panel14.
    ''' </summary>
    Private Sub Radio_01_asistencia_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_01_asistencia.CheckedChanged
        If Radio_01_asistencia.Checked Then
            TPanel.ocultar_des()
            TPanel.Visible = False

            Poner_Panel(Panel1, Panel0)
            Poner_Panel(Panel2, Panel1)
            Poner_Panel(Panel3, Panel2)
            Poner_Panel(Panel4, Panel3)
            Poner_Panel(Panel5, Panel4)
            Poner_Panel(Panel13, Panel5)
            Poner_Panel(Panel14, Panel13)
            coloca_paneles()

            progressCaracteristicas.Visible = True
            modificado = True
        End If
    End Sub

    ''' <summary>
    ''' The panels are removed from last to first, and this is skipped while paneles is still
    ''' Nothing. modificado is set on any change of this radio, including when it becomes unchecked.
    ''' </summary>
    Private Sub Radio_01_texto_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_01_texto.CheckedChanged
        If Radio_01_texto.Checked Then
            If Not paneles Is Nothing Then
                Quitar_Panel(Panel14)
                Quitar_Panel(Panel13)
                Quitar_Panel(Panel12)
                Quitar_Panel(Panel11)
                Quitar_Panel(Panel10)
                Quitar_Panel(Panel9)
                Quitar_Panel(Panel8)
                Quitar_Panel(Panel7)
                Quitar_Panel(Panel6)
                Quitar_Panel(Panel5)
                Quitar_Panel(Panel4)
                Quitar_Panel(Panel3)
                Quitar_Panel(Panel2)
                Quitar_Panel(Panel1)
            End If
            progressCaracteristicas.Visible = False


            TPanel.mostrar_des()
            TPanel.Visible = True

        End If
        modificado = True
    End Sub

    ''' <summary>
    ''' Signature for evento_estado handlers; both status methods pass "memoria".
    ''' </summary>
    Public Delegate Sub evento_estadoEventHandler(ByVal menu As String)


    ''' <summary>
    ''' Any text edit marks the form as modified, so closing will save it.
    ''' </summary>
    Private Sub TextControl_011_TextoModificado(ByVal sender As controles.TextControl_01) Handles TextControl_011.TextoModificado
        modificado = True
    End Sub
End Class
