' Builds the thermal-installation report from the form's scanned-image lists and can show it in a
' viewer. CreaRTF looks up the output file name and directory, and Xerar_rtf stores them in the
' shared fichero and directorio fields before calling montar_xml. montar_xml writes an XML file
' holding the title and six escaneados sections, has clase_xml generate the "_gen.rtf" document,
' and then inserts the collected images into it. xmlListaImaxen fills the shared image array and
' returns the tag text for one section. When visualiza is true, the generated RTF opens in a new
' viewer that is an MDI child.
Imports formulario_resx

Partial Public Class frm_LE_InstalacionTermica
    Inherits form_resx

#Region "XML"

    Private Sub montar_xml()
        Dim stringTemporal As String = ""
        Dim clase_apartado As funciones.clase_xml
        ' False means any existing XML file is overwritten, not appended to, so fichero and
        ' directorio must already be set, as Xerar_rtf does.
        Dim Escritura As IO.StreamWriter = New IO.StreamWriter(ruta_proyecto & directorio & "\" & fichero & ".xml", False, System.Text.Encoding.UTF8)
        clase_apartado = New funciones.clase_xml(_conexionP, _conexionCat, ruta_proyecto, idioma, Nothing)

        Dim ImaxesEscaneados() As Tipos_de_datos.Estructuras.imaxes_peches

        stringTemporal = "<?xml version=""1.0"" encoding=""UTF-8"" ?>"
        stringTemporal = stringTemporal & "<?xml-stylesheet href=""24-NBE_CT-79KG.xslt"" type=""text/xsl""?><informe>"

        stringTemporal += "<titulo_rtf>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(mostrar_mensaje("titulo_LE_instalacion_termica", False, MsgBoxStyle.Information, "")) & "</titulo_rtf>"

        ' ReDim to -1 gives an empty array whose Length is 0, so xmlListaImaxen can grow it by one
        ' slot at a time using Length as the new upper bound.
        ReDim ImaxesEscaneados(-1)

        'Damos de alta las imaxes dos controles de escaneado
        stringTemporal += "<escaneados1>"
        ' Empty lists still write their empty escaneadosN element, so all six sections are always
        ' present; a list is written only when its section is handed in scanned, not as a separata.
        If Radio_P00_01_escaneado.Checked And Me.Ctrl_ListaImaxen_P00_01.Lista.Items.Count > 0 Then
            stringTemporal += xmlListaImaxen(Ctrl_ListaImaxen_P00_01, ImaxesEscaneados)
        End If
        stringTemporal += "</escaneados1>"
        stringTemporal += "<escaneados2>"
        If Radio_P00_02_escaneado.Checked And Me.Ctrl_ListaImaxen_P00_02.Lista.Items.Count > 0 Then
            stringTemporal += xmlListaImaxen(Ctrl_ListaImaxen_P00_02, ImaxesEscaneados)
        End If
        stringTemporal += "</escaneados2>"
        stringTemporal += "<escaneados3>"
        If Radio_P00_03_escaneado.Checked And Me.Ctrl_ListaImaxen_P00_03.Lista.Items.Count > 0 Then
            stringTemporal += xmlListaImaxen(Ctrl_ListaImaxen_P00_03, ImaxesEscaneados)
        End If
        stringTemporal += "</escaneados3>"
        stringTemporal += "<escaneados4>"
        If Radio_P03_01_escaneado.Checked And Me.Ctrl_ListaImaxen_P03_01.Lista.Items.Count > 0 Then
            stringTemporal += xmlListaImaxen(Ctrl_ListaImaxen_P03_01, ImaxesEscaneados)
        End If
        stringTemporal += "</escaneados4>"
        stringTemporal += "<escaneados5>"
        If Radio_P04_01_escaneado.Checked And Me.Ctrl_ListaImaxen_P04_01.Lista.Items.Count > 0 Then
            stringTemporal += xmlListaImaxen(Ctrl_ListaImaxen_P04_01, ImaxesEscaneados)
        End If
        stringTemporal += "</escaneados5>"
        stringTemporal += "<escaneados6>"
        If Radio_P05_01_escaneado.Checked And Me.Ctrl_ListaImaxen_P05_01.Lista.Items.Count > 0 Then
            stringTemporal += xmlListaImaxen(Ctrl_ListaImaxen_P05_01, ImaxesEscaneados)
        End If
        stringTemporal += "</escaneados6>"

        ' Accent conversion runs once over the whole assembled string, after all six sections and
        ' before anything is written.
        stringTemporal = funciones.funciones.pasar_texto_a_texto_xml_rtf_acentos(stringTemporal)
        Escritura.WriteLine(stringTemporal)
        Escritura.WriteLine("</informe>")
        ' Closing flushes and releases the XML file before the RTF generation step runs.
        Escritura.Close()

        '       Los comentarios de cada apartado no se traspasa a esta plantilla, por eso el valor de comentatios a False
        clase_apartado.gen_rtf(fichero, directorio, True, True, False, False, False, False, "", True)

        'Para poder añadir imaxes ao word temos que xerar ditas imaxes e inserilas noutro word distinto ao que queremos devolver, 
        'o cal non ten ningún sentido polo que xa permite poñer imaxes dende o subprograma, asi que temos que abrir o word xerado
        'por ese programa 
        funciones.funciones.insertar_imagenes_en_etiquetas(ruta_proyecto & directorio & "\" & fichero & "_gen.rtf", ImaxesEscaneados)


    End Sub

    ''' <summary>
    ''' Appends one entry per listed image: the tag is the control's Name followed by the item text,
    ''' and the path is RutaDocumentos followed by the item text. The array is ByRef so its growth
    ''' reaches montar_xml, and the result is the escaped tags, each followed by an RTF "\par "
    ''' paragraph break.
    ''' </summary>
    Private Function xmlListaImaxen(ByVal ListaImg As ctrl_ListaImaxen, ByRef ImaxesEscaneados() As Tipos_de_datos.Estructuras.imaxes_peches) As String
        Dim stringTemporal As String = ""
        For I As Integer = 0 To ListaImg.Lista.Items.Count - 1
            ' With Length 2, ReDim Preserve to upper bound 2 makes Length 3, so the new entry is
            ' at index 2 (Length - 1).
            ReDim Preserve ImaxesEscaneados(ImaxesEscaneados.Length)
            ImaxesEscaneados(ImaxesEscaneados.Length - 1).tag = ListaImg.Name & ListaImg.Lista.Items(I)
            ImaxesEscaneados(ImaxesEscaneados.Length - 1).ruta = ListaImg.RutaDocumentos & ListaImg.Lista.Items(I)
            ' The same tag text stored in the array entry is written into the XML, and that array
            ' is later passed to insertar_imagenes_en_etiquetas.
            stringTemporal += Global.funciones.clase_xml.pasar_texto_a_texto_xml(ImaxesEscaneados(ImaxesEscaneados.Length - 1).tag) & "\par "
        Next
        Return stringTemporal
    End Function

#End Region

#Region "RTF"


    Private Sub btn_visualizar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_visualizar.Click
        CreaRTF(True)
    End Sub

    Private Sub CreaRTF(ByVal visualiza As Boolean)
        ' The file name and directory come from the catalogue connection, keyed by this form's
        ' Id_Form and the current language.
        fichero = funciones.funciones.get_fichero_rtf(Id_Form, idiomaToInt, _conexionCat, "documentos")
        directorio = funciones.funciones.get_directorio_rtf(Id_Form, idiomaToInt, _conexionCat, "documentos")
        Xerar_rtf(fichero, directorio, visualiza)
    End Sub
#End Region

    Public Delegate Sub evento_estadoEventHandler(ByVal menu As String)

     ''' <summary>
     ''' Sets the shared fields first, because montar_xml and the viewer path below both read
     ''' fichero and directorio.
     ''' </summary>
     Private Sub Xerar_rtf(ByVal fich As String, ByVal dir As String, ByVal visualiza As Boolean)
        fichero = fich
        directorio = dir
        montar_xml()
        If visualiza Then
            ' Any earlier viewer is closed before a new one is created, so repeated clicks do not
            ' leave old viewers open.
            If Not Form_visualizadorRTF Is Nothing Then
                Form_visualizadorRTF.Close()
            End If
            Form_visualizadorRTF = New VisualizadorRTF.visualizadorRTF
            ' This points to the "_gen.rtf" file named after the same fichero and directorio that
            ' montar_xml used.
            Form_visualizadorRTF.fichero = ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & "_gen.rtf"
            Form_visualizadorRTF.MdiParent = Me.MdiParent
            Form_visualizadorRTF.Show()
        End If
    End Sub
End Class
