Public Class IdiomasUtilidades
    ''' <summary>
    ''' Selects which resource file extension is used for every lookup.
    ''' </summary>
    Public Enum Idiomas
        espanol
        galego
        windows_default
    End Enum

    ''' <summary>
    ''' Carga unha mensaxe do idioma especifico. El localiza o arquivo mensaxes+ extensión do idioma e devolve en cadea de texto a columna destino do esquema da codigo de mensaxe pasado como parámetro
    ''' </summary>
    ''' <param name="cod_msx">Cadea de texto coa clave da mensaxe</param>
    ''' <param name="idioma">Enumeracion co idioma a empregar</param>
    ''' <returns>Cadea de texto coa mensaxe</returns>
    ''' <remarks>Os arquivos de mensaxes son de tipo Resx e están incrustados con recursos no namespace Mensaxes</remarks>
    Public Shared Function cargar_mensaxe(ByVal cod_msx As String, Optional ByVal idioma As Idiomas = Idiomas.windows_default) As String
        Dim fluxo As System.IO.Stream
        ' For example galego gives "mensaxes.gal".
        Dim arquivo As String = "mensaxes" + get_extension_del_idioma(idioma)
        Dim resposta As String = ""
        fluxo = Get_Stream_Recurso_Incrustado(arquivo)
        If Not fluxo Is Nothing Then
            Dim r As Resources.ResXResourceReader
            r = New Resources.ResXResourceReader(fluxo)
            Dim description As IDictionaryEnumerator = r.GetEnumerator
            Dim key As String = ""
            Dim value As String = ""
            Dim findedNef As Boolean = False
            Dim foundTxa As Boolean = False
            Do While description.MoveNext
                ' Keys are compared after trimming both sides and ignoring case, and the first
                ' matching entry ends the scan. If no key matches, the result stays an empty
                ' string.
                If (description.Key.ToString.Trim.ToLower = cod_msx.Trim.ToLower) Then
                    key = description.Value.ToString
                    foundTxa = True
                End If
                If (foundTxa) Then
                    Exit Do
                End If
            Loop
            r.Close()
            fluxo.Close()
            ' A missing key returns an empty string, while a missing file returns the literal text
            ' below instead of Nothing, so callers cannot tell a missing file from a message with
            ' that text.
            cargar_mensaxe = key

        Else

            resposta = "O arquivo non existe"

            cargar_mensaxe = resposta

        End If
    End Function

    ''' <summary>
    ''' Mostra unha mensaxe do idioma especificado. El localiza o arquivo mensaxes+ extensión do idioma e devolve en cadea de texto a columna destino do esquema da codigo de mensaxe pasado como parámetro
    ''' </summary>
    ''' <param name="cod_mensaxe">Cadea de texto coa clave da mensaxe</param>
    ''' <param name="idioma">Enumeracion co idioma a empregar</param>
    ''' <param name="tipo_msx">Enumeracion da clase MsgBoxStyle detonando si hai dous botons (para aceptar e cancelar) ou só hai un</param>
    '''<param name="add_texto">Cadea de texto opcional para meter frente á mensaxe</param>
    ''' <param name="top_most">Boolean para indicar se a os se debe situar por riba das demais fiestras ou non</param>
    ''' <returns>Cadea de texto coa mensaxe</returns>
    ''' <remarks>Os arquivos de mensaxes son de tipo Resx e están incrustados con recursos no namespace Mensaxes</remarks>
    Public Shared Function mostrar_mensaxe(ByVal cod_mensaxe As String, ByVal idioma As Idiomas, Optional ByVal tipo_msx As MsgBoxStyle = MsgBoxStyle.Exclamation, Optional ByVal add_texto As String = "", Optional ByVal top_most As Boolean = False) As String

        ' The extra text is appended after the looked-up message, not before it. If the key is
        ' missing only add_texto is shown.
        Dim txt As String = cargar_mensaxe(cod_mensaxe, idioma) + add_texto
        Dim aceptar As String
        Dim cancelar As String

        ' Each label is a separate lookup that opens and scans the resx again, so one dialog costs
        ' four scans.
        aceptar = cargar_mensaxe("Aceptar", idioma)

        cancelar = cargar_mensaxe("Cancelar", idioma)

        Dim titulo As String = cargar_mensaxe("Titulo", idioma)

        Dim fr As New Form_mensaxe(txt, aceptar, cancelar, titulo, tipo_msx)
        ' TopMost is only set when requested, so otherwise the form keeps its own default.
        If (top_most) Then
            fr.TopMost = top_most
        End If
        fr.ShowDialog()

        ' Returns the text that was shown, not the button the user pressed; use MsgBox_mensaxe to
        ' get the answer.
        Return txt

    End Function
    ''' <summary>
    ''' Mostra unha mensaxe do idioma especificado. El localiza o arquivo mensaxes+ extensión do idioma e devolve en cadea de texto a columna destino do esquema da codigo de mensaxe pasado como parámetro
    ''' </summary>
    ''' <param name="cod_mensaxe">Cadea de texto coa clave da mensaxe</param>
    ''' <param name="idioma">Enumeracion co idioma a empregar</param>
    ''' <param name="tipo_msx">Enumeracion da clase MsgBoxStyle detonando si hai dous botons (para aceptar e cancelar) ou só hai un</param>
    '''<param name="add_texto">Cadea de texto opcional para meter frente á mensaxe</param>
    ''' <param name="top_most">Boolean para indicar se a os se debe situar por riba das demais fiestras ou non</param>
    ''' <returns> MsgBoxResult</returns>
    ''' <remarks>Os arquivos de mensaxes son de tipo Resx e están incrustados con recursos no namespace Mensaxes</remarks>
    Public Shared Function MsgBox_mensaxe(ByVal cod_mensaxe As String, ByVal idioma As Idiomas, Optional ByVal tipo_msx As MsgBoxStyle = MsgBoxStyle.Exclamation, Optional ByVal add_texto As String = "", Optional ByVal top_most As Boolean = False) As MsgBoxResult

        Dim txt As String = cargar_mensaxe(cod_mensaxe, idioma) + add_texto
        Dim aceptar, cancelar As String


        Select Case tipo_msx
            Case MsgBoxStyle.YesNo
                aceptar = cargar_mensaxe("22", idioma)
                cancelar = cargar_mensaxe("23", idioma)
                ' The style handed to the form is swapped to DefaultButton2, so Form_mensaxe never
                ' receives YesNo from this method. Keys "22" and "23" supply the two button labels
                ' in its place.
                tipo_msx = MsgBoxStyle.DefaultButton2
            Case Else
                aceptar = cargar_mensaxe("Aceptar", idioma)
                cancelar = cargar_mensaxe("Cancelar", idioma)
        End Select

        Dim titulo As String = cargar_mensaxe("Titulo", idioma)

        Dim fr As New Form_mensaxe(txt, aceptar, cancelar, titulo, tipo_msx)
        If (top_most) Then
            fr.TopMost = top_most
        End If
        ' ShowDialog gives a DialogResult that is converted to MsgBoxResult. The numeric values of
        ' the two enumerations coincide, e.g. OK is 1, Cancel 2, Yes 6, No 7.
        Return fr.ShowDialog()


    End Function
#Region "Sobrecargar mensaxe para mostrar en español"
    ''' <summary>
    ''' Mostra unha mensaxe de texto.
    ''' </summary>
    ''' <param name="msx">Cadea de texto coa mensaxe a mostrar</param>
    ''' <param name="tipo_msx">Enumeracion da clase MsgBoxStyle detonando si hai dous botons (para aceptar e cancelar) ou só hai un</param>
    ''' <param name="top_most">Boolean para indicar se a os se debe situar por riba das demais fiestras ou non</param>
    ''' <returns>Cadea de texto coa mensaxe</returns>
    ''' <remarks>Por defecto pónn os botones de aceptar e cancelar en español</remarks>
    Public Shared Function mostrar_mensaxe(ByVal msx As String, Optional ByVal tipo_msx As MsgBoxStyle = MsgBoxStyle.Exclamation, Optional ByVal top_most As Boolean = False) As String
        ' The ampersands mark access-key letters on the buttons. These labels and the title are
        ' fixed and do not depend on any resx file.
        Dim fr As New Form_mensaxe(msx, "&Aceptar", "&Cancelar", "Mensaxe", tipo_msx)
        If (top_most) Then
            fr.TopMost = top_most
        End If
        fr.ShowDialog()

        Return msx


    End Function
    ''' <summary>
    ''' Mostra unha mensaxe de texto  en español.
    ''' </summary>
    ''' <param name="msx">Cadea de texto coa mensaxe a mostrar</param>
    ''' <param name="tipo_msx">Enumeracion da clase MsgBoxStyle detonando si hai dous botons (para aceptar e cancelar) ou só hai un</param>
    ''' <param name="top_most">Boolean para indicar se a os se debe situar por riba das demais fiestras ou non</param>
    ''' <returns> MsgBoxResult</returns>
    Public Shared Function MsgBox_mensaxe(ByVal msx As String, Optional ByVal tipo_msx As MsgBoxStyle = MsgBoxStyle.Exclamation, Optional ByVal top_most As Boolean = False) As MsgBoxResult

        Dim aceptar, cancelar, titulo As String


        Select Case tipo_msx
            Case MsgBoxStyle.YesNo
                ' Spanish labels written inline, without access-key ampersands, and no resx lookup
                ' is made.
                aceptar = "Si"
                cancelar = "No"
                tipo_msx = MsgBoxStyle.DefaultButton2
            Case Else
                aceptar = "Aceptar"
                cancelar = "Cancelar"
        End Select

        Dim fr As New Form_mensaxe(msx, aceptar, cancelar, titulo, tipo_msx)
        If (top_most) Then
            fr.TopMost = top_most
        End If
        Return fr.ShowDialog()


    End Function
#End Region

    ''' <summary>
    ''' Devolve un stream cos datos do recurso incrustado pedido
    ''' </summary>
    ''' <param name="nome_recurso">Cadea de texto co nombre do recurso</param>
    ''' <returns>Stream co recurso incrustado</returns>
    Public Shared Function Get_Stream_Recurso_Incrustado(ByVal nome_recurso As String) As System.IO.Stream
        Dim ensamblado As System.Reflection.Assembly = System.Reflection.Assembly.GetExecutingAssembly
        Dim maniffest() As String = ensamblado.GetManifestResourceNames
        Dim nome_manifest As String = ""
        Dim resultado As System.IO.Stream

        If Not (maniffest Is Nothing) Then
            For i As Integer = 0 To maniffest.Length - 1
                ' Match is by suffix, case-insensitive and trimmed, so "mensaxes.gal" finds a
                ' resource named with any namespace prefix in front of it. The first name in
                ' manifest order that ends with the text wins, so a shorter name can pick a longer
                ' resource that ends the same way.
                If (maniffest(i).ToLower.Trim.EndsWith(nome_recurso.ToLower.Trim)) Then
                    nome_manifest = maniffest(i)
                    Exit For
                End If
            Next
        End If
        ' Any failure to open the resource yields Nothing, which callers treat as a missing file.
        Try
            resultado = ensamblado.GetManifestResourceStream(nome_manifest)
        Catch ex As Exception
            resultado = Nothing
        End Try

        Return resultado
    End Function

    Public Shared Function Get_String_Recurso_Incrustado(ByVal nome_recurso As String) As String
        Dim ensamblado As System.Reflection.Assembly = System.Reflection.Assembly.GetExecutingAssembly
        Dim maniffest() As String = ensamblado.GetManifestResourceNames
        Dim nome_manifest As String = ""
        Dim resultado As String

        If Not (maniffest Is Nothing) Then
            For i As Integer = 0 To maniffest.Length - 1
                If (maniffest(i).ToLower.Trim.EndsWith(nome_recurso.ToLower.Trim)) Then
                    nome_manifest = maniffest(i)
                    Exit For
                End If
            Next
        End If
        Try
            ' Any failure, including a resource that was not found, returns an empty string
            ' instead of throwing. StreamReader decodes as UTF-8 unless a byte order mark says
            ' otherwise.
            Using s As New IO.StreamReader(ensamblado.GetManifestResourceStream(nome_manifest))
                resultado = s.ReadToEnd
            End Using
        Catch ex As Exception
            resultado = ""
        End Try

        Return resultado
    End Function

    ''' <summary>
    '''Devolve a cadea de texto coa extensión do idioma
    ''' </summary>
    ''' <param name="idioma">Enumeracion co idioma a empregar</param>
    ''' <returns>String coa extensión do idioma</returns>
    Public Shared Function get_extension_del_idioma(ByVal idioma As Idiomas) As String
        ' Any enum value not listed below falls back to the Spanish extension.
        Dim extension As String = ".esp"


        Select Case idioma
            Case Idiomas.espanol
                extension = ".esp"
            Case Idiomas.galego
                extension = ".gal"
            Case Idiomas.windows_default
                ' The Windows culture picks the language: Galician gives ".gal", any other ".esp".
                If Application.CurrentCulture.ThreeLetterISOLanguageName.ToLower = "glg" Then
                    extension = ".gal"
                End If
        End Select

        Return extension
    End Function

    ''' <summary>
    '''Devolve a cadea de texto coa extensión do idioma rtf
    ''' </summary>
    ''' <param name="idioma">Enumeracion co idioma a empregar</param>
    ''' <returns>String coa extensión do idioma</returns>
    Public Shared Function get_extenxion_rtf_del_idioma(ByVal idioma As Idiomas) As String
        Dim extension As String

        Select Case idioma
            Case Idiomas.espanol
                ' For example galego gives "_gal.rtf", to be appended to a base file name.
                extension = "_esp.rtf"
            Case Idiomas.galego
                extension = "_gal.rtf"
        End Select

        Return extension
    End Function

    ''' <summary>
    ''' Devolve o texto asociado á clave lida do arquivo de mensaxes
    ''' </summary>
    ''' <param name="cod_msx">Cadea de texto coa clave da mensaxe</param>
    ''' <param name="idioma">Idioma empregado para buscar os mensaxes e pasarlle a extension que corresponda</param>
    Public Shared Function leer_arquivo_resx(ByVal cod_msx As String, ByVal idioma As Idiomas) As String
        Dim fluxo As System.IO.Stream
        Dim arquivo As String = "mensaxes" + get_extension_del_idioma(idioma)
        Dim resposta As String = ""
        fluxo = Get_Stream_Recurso_Incrustado(arquivo)
        If Not fluxo Is Nothing Then
            Dim r As Resources.ResXResourceReader
            r = New Resources.ResXResourceReader(fluxo)
            Dim description As IDictionaryEnumerator = r.GetEnumerator
            Dim key As String = ""
            Dim value As String = ""
            Dim findedNef As Boolean = False
            Dim foundTxa As Boolean = False
            Do While description.MoveNext
                If (description.Key.ToString.Trim = cod_msx.Trim) Then
                    key = description.Value.ToString
                    foundTxa = True
                End If
                If (foundTxa) Then
                    Exit Do
                End If
            Loop
            r.Close()
            fluxo.Close()
            leer_arquivo_resx = key

        Else

            resposta = "O arquivo non existe"

            leer_arquivo_resx = resposta

        End If

    End Function

    ''' <summary>
    ''' Devolve o texto asociado á clave lida do arquivo especificado
    ''' </summary>
    ''' <param name="cod_msx">Cadea de texto coa clave da mensaxe</param>
    ''' <param name="idioma">Idioma empregado para buscar os mensaxes e pasarlle a extension que corresponda</param>
    ''' <param name="arquivo">Nombre do arquivo de idiomas</param>
    Public Shared Function leer_arquivo_resx(ByVal cod_msx As String, ByVal idioma As Idiomas, ByVal arquivo As String, Optional ByVal pasar_a_rtf As Boolean = False) As String
        Dim fluxo As System.IO.Stream
        ' The caller's base name gets the language extension, for example "avisos" with galego
        ' gives "avisos.gal".
        Dim arquivo_completo As String = arquivo + get_extension_del_idioma(idioma)
        Dim resposta As String = ""
        fluxo = Get_Stream_Recurso_Incrustado(arquivo_completo)
        If Not fluxo Is Nothing Then
            Dim r As Resources.ResXResourceReader
            r = New Resources.ResXResourceReader(fluxo)
            Dim description As IDictionaryEnumerator = r.GetEnumerator
            Dim key As String = ""
            Dim value As String = ""
            Dim findedNef As Boolean = False
            Dim foundTxa As Boolean = False
            Dim txt As String = ""
            Do While description.MoveNext
                txt = description.Key.ToString.Trim
                If (txt = cod_msx.Trim) Then
                    key = description.Value.ToString
                    foundTxa = True
                End If
                If (foundTxa) Then
                    Exit Do
                End If
            Loop
            r.Close()
            ' This overload also closes the underlying stream after the reader.
            fluxo.Close()
            ' Conversion runs only on the looked-up value. The missing-file text below is returned
            ' unconverted.
            If pasar_a_rtf Then
                key = pasar_texto_a_texto_rtf(key)
            End If
            leer_arquivo_resx = key

        Else

            resposta = "O arquivo non existe"

            leer_arquivo_resx = resposta

        End If

    End Function

    ''' <summary>
    ''' A document's captions: for each name in valores, an element of that name holding the text prefixo &amp; name of
    ''' arquivo in the language, as RTF. "db_hs_muro_" and "nome" give &lt;nome&gt;(db_hs_muro_nome)&lt;/nome&gt;.
    ''' </summary>
    Public Shared Function etiquetas_xml(ByVal prefixo As String, ByVal idioma As Idiomas, ByVal arquivo As String, ByVal ParamArray valores() As String) As String
        Dim texto As String = ""
        For Each valor As String In valores
            texto &= "<" & valor & ">" & leer_arquivo_resx(prefixo & valor, idioma, arquivo, True) & "</" & valor & ">"
        Next
        Return texto
    End Function
    ''' <summary>
    ''' Devolve o texto pasado aos caracteres de control rtf equivalentes para poder ser usados en mensaxes RTF
    ''' </summary>
    ''' <param name="texto">texto a convertir</param>
    ''' <returns>String co texto convertido</returns>
    Public Shared Function pasar_texto_a_texto_rtf(ByVal texto As String) As String
        Dim txo As String = texto
        If Not (texto Is Nothing) Then
            ' Each character becomes its Latin-1 code as an RTF hex escape, for example "año"
            ' becomes "a\'f1o". Only these lowercase characters and º are replaced; uppercase
            ' accented letters and anything else pass through unchanged.
            txo = txo.Replace("ñ", "\'f1")
            txo = txo.Replace("á", "\'e1")
            txo = txo.Replace("é", "\'e9")
            txo = txo.Replace("í", "\'ed")
            txo = txo.Replace("ó", "\'f3")
            txo = txo.Replace("ú", "\'fa")
            txo = txo.Replace("º", "\'ba")

        Else
            ' Nothing input returns an empty string, so callers always get a String back.
            txo = ""
        End If
        Return txo
    End Function
End Class
