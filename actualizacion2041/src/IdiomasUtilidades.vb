' Looks up localized texts stored as embedded ResX resources. cargar_mensaxe turns the language
' into a file suffix with get_extension_do_idioma, gets the matching embedded stream from
' Get_Stream_Recurso_Incrustado, and scans its entries for the requested key. Keys are compared
' trimmed and case-insensitively, and the first match wins.
Imports System.IO
Imports System.Reflection
Imports System.Resources
Imports System.Windows.Forms

Public Class IdiomasUtilidades

    Public Enum idiomas
        espanol
        galego
        windows_default
    End Enum

    Public Shared Function cargar_mensaxe(ByVal cod_msx As String, _
                                          Optional ByVal idioma As idiomas = idiomas.windows_default) As String
        Dim mensaxe As String = ""
        Dim flujo As Stream
        ' For example, galego gives "mensaxes.glg" and espanol gives "mensaxes.esp".
        Dim Nome_arquivo_properties_local As String = "mensaxes." & get_extension_do_idioma(idioma)

        flujo = Get_Stream_Recurso_Incrustado(Nome_arquivo_properties_local)
        If Not flujo Is Nothing Then
            Dim lector As ResXResourceReader = New ResXResourceReader(flujo)
            Dim de As IDictionaryEnumerator
            ' Stays empty when no key matches, so an unknown code returns an empty string rather
            ' than an error text.
            Dim mensaxe_result As String = ""
            Dim iterator_actual As String = ""
            Dim iterador_incorrecto As Boolean
            iterador_incorrecto = False

            de = lector.GetEnumerator()
            While de.MoveNext = True
                If de.Key.ToString.Trim.ToLower = cod_msx.Trim.ToLower Then
                    mensaxe_result = de.Value.ToString
                    iterador_incorrecto = True
                End If

                'Solto cando várea o iterator igual ao iterator correcto ou
                'acaba o iterator
                If iterador_incorrecto Then
                    Exit While
                End If

            End While
            lector.Close()
            flujo.Close()
            Return mensaxe_result
        Else
            ' When no embedded resource was found, this fixed text is returned in place of the
            ' message, whatever key was asked for.
            mensaxe = "O arquivo non existe"
            Return mensaxe
        End If


    End Function

    Public Shared Function Get_Stream_Recurso_Incrustado(ByVal nome_recurso As String) As System.IO.Stream
        Dim ensam As Assembly
        Dim s As System.IO.Stream
        Dim recursos() As String
        Dim i As Integer
        Dim nome_recurso_correcto As String
        ensam = Assembly.GetExecutingAssembly()
        recursos = ensam.GetManifestResourceNames
        nome_recurso_correcto = ""
        If Not recursos Is Nothing Then
            For i = 0 To recursos.Length - 1
                ' Matching by suffix lets the name work whatever namespace prefix the manifest
                ' adds; the first resource in manifest order whose lowercased name ends with it is
                ' used.
                If recursos(i).ToLower.EndsWith(nome_recurso.ToLower) Then
                    nome_recurso_correcto = recursos(i)
                    Exit For
                End If
            Next
        End If
        ' Any exception from the lookup yields Nothing, which cargar_mensaxe treats as a missing
        ' file.
        Try
            s = ensam.GetManifestResourceStream(nome_recurso_correcto)
        Catch ex As Exception
            s = Nothing
        End Try
        Return s
    End Function


    Public Shared Function get_extension_do_idioma(Optional ByVal idioma As idiomas = idiomas.windows_default) As String
        Dim extension_do_arquivo_de_idioma As String = "esp"
        Select Case idioma
            Case idiomas.espanol
                extension_do_arquivo_de_idioma = "esp"
            Case idiomas.galego
                extension_do_arquivo_de_idioma = "glg"
            Case idiomas.windows_default
                ' Only a culture whose three-letter name is "glg" changes the result; for any
                ' other name, such as "eng" for English, no case matches and the starting value
                ' "esp" is returned.
                Select Case Application.CurrentCulture.ThreeLetterISOLanguageName.ToLower
                    Case "esp"
                        extension_do_arquivo_de_idioma = "esp"
                    Case "glg"
                        extension_do_arquivo_de_idioma = "glg"
                End Select
        End Select
        Return extension_do_arquivo_de_idioma
    End Function
End Class
