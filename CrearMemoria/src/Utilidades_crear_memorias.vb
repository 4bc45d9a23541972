''' <summary>
''' Steps the composing windows share: the cover window, the notice of where a composed document was saved (opened when
''' the user asks), and the legend of the documents' state colours.
''' </summary>
Public Module Utilidades_crear_memorias

    ''' <summary>Opens the cover window for cover id_portada of tabla_portada; True when the user finished the cover.</summary>
    Public Function abrir_portada(ByVal formulario As formulario_resx.form_resx, ByVal id_portada As Integer, ByVal ruta_proxecto As String, _
                                  ByVal oConn_cat As OleDb.OleDbConnection, ByVal oConn_P As OleDb.OleDbConnection, ByVal oConn_G As OleDb.OleDbConnection) As Boolean
        Using portada As New form_portada
            portada.Id_Form = id_portada
            portada.ruta_proyecto = ruta_proxecto
            portada.oconn_CAT = oConn_cat
            portada.oconn_P = oConn_P
            portada.oconn_G = oConn_G
            portada.add_dir_idiomas(formulario.dir_idiomas)
            portada.cargar_idioma(formulario.idioma)
            Return portada.ShowDialog() = DialogResult.OK
        End Using
    End Function

    ''' <summary>Tells where the document of caso was saved, and opens it when the user asks.</summary>
    Public Sub avisar_documento_creado(ByVal formulario As formulario_resx.form_resx, ByVal caso As String, ByVal ruta As String)
        If Not System.IO.File.Exists(ruta) Then Exit Sub
        Using aviso As New form_aviso
            aviso.caso = caso
            aviso.ruta = ruta
            aviso.add_dir_idiomas(formulario.dir_idiomas)
            aviso.cargar_idioma(formulario.idioma)
            If aviso.ShowDialog() = DialogResult.OK Then
                Try
                    Process.Start(ruta)
                Catch ex As Exception
                    Idiomas.IdiomasUtilidades.mostrar_mensaxe("editor_doc", formulario.idiomaToInt, MsgBoxStyle.Exclamation, ruta, False)
                End Try
            End If
        End Using
    End Sub

    ''' <summary>The legend of the colours that mark each document's state.</summary>
    Public Sub amosar_lenda(ByVal formulario As formulario_resx.form_resx)
        Using lenda As New Form_lenda
            lenda.add_dir_idiomas(formulario.dir_idiomas)
            lenda.cargar_idioma(formulario.idioma)
            lenda.ShowDialog()
        End Using
    End Sub
End Module
