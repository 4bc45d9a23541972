' Windows Forms wizard that lets the user tick national, regional and building-code regulation
' blocks for a project, then turns the selection into an XML report and an RTF document. On load
' it looks up the project's province code. That code decides whether a regional list exists and
' which regional XML file feeds it. The form then builds one checkbox per chapter of the national
' and regional XML files and restores saved control values. The three top ticks add or remove
' wizard pages in the paneles array, which the previous/next links and the progress control page
' through. Saving writes control values and a state code to the project database, regenerates the
' XML and RTF, and raises evento_estado; closing saves only when a tracked control has changed.
Imports Acceso_datos.Acceso_datos
Imports funciones.funciones
Imports funciones.clase_xml
Imports Idiomas.IdiomasUtilidades
Imports System.Xml
Imports System.IO
Imports funciones.Clase_paneis_estaticos

Public Class Form_normativa_oblig_cump

    'constructor
    Public Sub New()
        MyBase.New()

        'El Diseñador de Windows Forms requiere esta llamada.
        InitializeComponent()

        ' The Closing handler is attached here by hand, so the save-on-close check runs however
        ' the form is closed, including through lb_cierra_form.
        AddHandler Me.Closing, AddressOf Form_normativa_oblig_cump_Closing
    End Sub

    'Eventos
    Public Event evento_estado(ByVal menu As String)

#Region "Declaraciones"
    ''' <summary>
    ''' Error text filled by acceso_bd.ejecuta_consulta in ObtenColexiodoProxecto; an empty string
    ''' means the query succeeded. ObtenIdProvinciaProxecto uses its own local variable of the same
    ''' name instead.
    ''' </summary>
    Private error_txt As String
    Public id_proyecto As Int32
    Public ruta_proyecto As String
    ''' <summary>
    ''' Set by any tracked control change through evento_modificado and cleared by grabar_datos; the
    ''' Closing handler saves only while it is True.
    ''' </summary>
    Private modificado As Boolean = False
    ''' <summary>
    ''' Keeps the viewer opened most recently by WinButton2_Click.
    ''' </summary>
    Private form_visualizador As VisualizadorRTF.visualizadorRTF

    ''' <summary>
    ''' Project database: source of Datos_Proyecto and target of the saved control values and the
    ''' form state.
    ''' </summary>
    Public _conexionP As OleDb.OleDbConnection
    Public _conexionG As OleDb.OleDbConnection
    ''' <summary>
    ''' Catalogue connection, used for the Provincias lookup and for resolving the RTF file and
    ''' directory names.
    ''' </summary>
    Public _conexionCAT As OleDb.OleDbConnection

    'objeto de acceso a datos
    Private acceso_bd As New Acceso_datos.Acceso_datos()

    'Array de secciones del formulario
    Dim paneles(0) As Panel
    'panel mostrado actual
    Dim panel_actual As Integer = 0
    ''' <summary>
    ''' Checkboxes built at load time, one per chapter of the national XML, in file order; the array
    ''' starts empty and grows by one slot per chapter. Each Tag holds the raw chapter title, which
    ''' later selects the chapters written to the report.
    ''' </summary>
    Private ArrayCheck_NOCNacional(-1) As CheckBox
    ''' <summary>
    ''' Regional counterpart of ArrayCheck_NOCNacional, filled from the regional XML file when the
    ''' province has one.
    ''' </summary>
    Private ArrayCheck_NOCAutonomica(-1) As CheckBox

    ''' <summary>
    ''' Receives the province code from ObtenIdProvinciaProxecto; 0 when the code cannot be found,
    ''' which leaves no regional list.
    ''' </summary>
    Private iColexio As String = 0 'colexio onde se mecanizará o proxecto
    ''' <summary>
    ''' Regional caption read from NOC_textos in the current language; empty means the province has
    ''' no regional list, and that hides Ckb_P01_02.
    ''' </summary>
    Private sTextoColexio As String = ""       'texto identificativo da normativa autonómica
    ''' <summary>
    ''' File name of the regional XML, relative to rutaDirXML; empty when there is none, and checked
    ''' before any regional XML is read.
    ''' </summary>
    Private sRutaXMLColexio As String = "" ' ruta do xml da normativa autonómica

    ''' <summary>
    ''' Resource key of the regional title, chosen by ComprobaNOCAutonomica and reused by
    ''' generar_rtf for the &lt;titulo_normativa&gt; element.
    ''' </summary>
    Dim sRESXTituloNormativaAutonomica As String = ""

    ''' <summary>
    ''' Built from the working directory when the form is created, so the XML files are looked up
    ''' relative to where the process runs at that moment, not under ruta_proyecto.
    ''' </summary>
    Dim rutaDirXML As String = Directory.GetCurrentDirectory & Path.DirectorySeparatorChar & "07 BD\xml\NOC\"
    Dim sRutaXMLNacional As String = "NOC.xml"

#End Region


    Private Sub Form_normativa_oblig_cump_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        ' The page list starts with only the first page; the other pages stay hidden until a tick
        ' adds them to the list and the user navigates to them.
        paneles(0) = Panel_Normativa_de_obrigado_cumprimento_01
        Me.Panel_Normativa_de_obrigado_cumprimento_02.Visible = False
        Me.Panel_Normativa_de_obrigado_cumprimento_03.Visible = False
        Me.Panel_Normativa_de_obrigado_cumprimento_04.Visible = False

        ' Order matters: the province code must be known before ComprobaNOCAutonomica picks the
        ' regional file, and sRutaXMLColexio must be set before ObtenerMateriasNOCAutonomica reads
        ' it.
        iColexio = Me.ObtenIdProvinciaProxecto()

        Me.ComprobaNOCAutonomica(iColexio)
        Me.ObtenerMateriasNOCNacional()
        Me.ObtenerMateriasNOCAutonomica()
        Cargar_valores_da_taboa_dun_formulario(Me, _conexionP, Me.Name & "_controis")

        ' Change handlers are attached only after the stored values are restored, so loading them
        ' does not mark the form as modified.
        asigna_eventos(Controls)
    End Sub

    ''' <summary>
    ''' A language change relabels the window from its captions file: the regional tick takes its region's name again.
    ''' </summary>
    Public Overrides Sub recargar_formulario()
        ' Re-reads the regional caption in the current language and shows or hides the regional
        ' tick; the stored province code is reused, so the database is not queried again.
        Me.ComprobaNOCAutonomica(iColexio)
    End Sub


#Region "Control de modificado"
    ''' <summary>
    ''' Procedimento de asociación de eventos para controlar os datos modificados
    ''' </summary>
    ''' <param name="coleccion_controles">Colección de controles do formulario</param>
    ''' <remarks></remarks>
    Private Sub asigna_eventos(ByVal coleccion_controles As System.Windows.Forms.Control.ControlCollection)
        For Each ctl As System.Windows.Forms.Control In coleccion_controles
            ' Matches on the lowercase full type name, so only these exact types are tracked; a
            ' control of any other type, even a subclass, is neither tracked nor searched for
            ' children.
            Select Case LCase(ctl.GetType().ToString())
                Case "system.windows.forms.checkbox"
                    Dim oCtl1 As CheckBox
                    oCtl1 = CType(ctl, CheckBox)
                    AddHandler oCtl1.CheckedChanged, AddressOf evento_modificado
                Case "controles.control_radio_flat"
                    Dim oCtl2 As controles.control_radio_flat
                    oCtl2 = CType(ctl, controles.control_radio_flat)
                    AddHandler oCtl2.CheckedChanged, AddressOf evento_modificado
                Case "system.windows.forms.textbox"
                    Dim oCtl3 As TextBox
                    oCtl3 = CType(ctl, TextBox)
                    AddHandler oCtl3.TextChanged, AddressOf evento_modificado
                Case "controles.textbox_num"
                    Dim oCtl4 As controles.Textbox_num
                    oCtl4 = CType(ctl, controles.Textbox_num)
                    AddHandler oCtl4.TextChanged, AddressOf evento_modificado
                ' Containers are walked recursively, so controls nested in panels and group boxes
                ' are tracked at any depth.
                Case "system.windows.forms.panel", "system.windows.forms.groupbox", "controles.panelredondeado", "documentos_tortafen.checks", "controles.groupb", "controles.transpanel"
                    Me.asigna_eventos(ctl.Controls)
                Case "system.windows.forms.radiobutton"
                    Dim oCtl5 As RadioButton
                    oCtl5 = CType(ctl, RadioButton)
                    AddHandler oCtl5.CheckedChanged, AddressOf evento_modificado
                Case "system.windows.forms.checkedlistbox"
                    Dim oCtl6 As CheckedListBox
                    oCtl6 = CType(ctl, CheckedListBox)
                    ' CheckedListBox changes are detected through SelectedValueChanged rather than
                    ' through its check events.
                    AddHandler oCtl6.SelectedValueChanged, AddressOf evento_modificado
                Case "system.windows.forms.datetimepicker"
                    Dim oCtl7 As DateTimePicker
                    oCtl7 = CType(ctl, DateTimePicker)
                    AddHandler oCtl7.ValueChanged, AddressOf evento_modificado
            End Select
        Next
    End Sub

    ''' <summary>
    ''' evento de caer, iniciado por la asociacion de controles en "Asigna_eventos"
    ''' </summary>
    Private Sub evento_modificado(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Only raises the flag; nothing is stored until a button is pressed or the form closes.
        modificado = True
    End Sub
#End Region


    ''' <summary>
    ''' Procedimento que graba o estado do formulario e os datos na BD
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub WinButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WinButton1.Click

        ' The save button records state 1 before saving; WinButton3_Click records state 2 instead.
        Me.grabar_estado()
        Me.grabar_datos() 'Grabamos os datos.
    End Sub


    ''' <summary>
    ''' Stores every control value in the table named after the form plus _controis. It then clears
    ''' modificado, so closing does not save again, and rebuilds the XML and RTF from the current
    ''' ticks.
    ''' </summary>
    Private Sub grabar_datos()
        funciones.Clase_paneis_estaticos.Gardar_valores_na_taboa_dun_formulario(Me, _conexionP, Name & "_controis")
        modificado = False
        generar_rtf()
    End Sub
    ''' <summary>
    ''' Procedimento que visualiza o documento RTF
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub WinButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WinButton2.Click

        ' File and directory names come from the catalogue for this form and language, the same
        ' lookup generar_rtf makes, so both point at the same files.
        Dim nome_arquivo As String = funciones.funciones.get_fichero_rtf(Me.Id_Form, Me.idiomaToInt(), Me._conexionCAT, "documentos")
        Dim nome_directorio As String = funciones.funciones.get_directorio_rtf(Me.Id_Form, Me.idiomaToInt(), Me._conexionCAT, "documentos")
        Dim form_visualizador As New VisualizadorRTF.visualizadorRTF()


        ' Regenerates before showing, so the viewer reflects the current ticks even when they are
        ' unsaved; the control values themselves are not stored here.
        Me.generar_rtf()

        Dim extension_idioma As String = Idiomas.IdiomasUtilidades.get_extension_del_idioma(Me.idiomaToInt()).Replace(".", "")

        With form_visualizador
            ' The viewer opens the _gen.rtf file under the project path, in the same directory and
            ' with the same base name as the generated XML.
            .fichero = Me.ruta_proyecto & nome_directorio & Path.DirectorySeparatorChar & nome_arquivo & "_gen.rtf"

            .MdiParent = Me.ParentForm
            .Left = Me.Left
            .Top = Me.Top
            .Show()
        End With

        ' Replaces the previous reference; a viewer opened earlier is not closed here.
        Me.form_visualizador = form_visualizador

    End Sub

    '*************************************************************************************
    '       Parte IV: ESTADO DO FORMULARIO
    '*************************************************************************************
    Private Sub grabar_estado()
        ' State code 1 is written by the save button and on closing, and grabar_estado_finalizar
        ' writes 2. Listeners of evento_estado receive "memoria" after each write.
        funciones.funciones.grabar_estado(Me.Id_Form, Me.idiomaToInt(), 1, Me._conexionP)
        RaiseEvent evento_estado("memoria")

    End Sub
    Private Sub grabar_estado_finalizar()
        funciones.funciones.grabar_estado(Me.Id_Form, Me.idiomaToInt(), 2, Me._conexionP)
        RaiseEvent evento_estado("memoria")
    End Sub

    '*************************************************************************************
    '       ARQUIVOS XML
    '*************************************************************************************
    Private Sub generar_rtf()
        ' Builds the report body as XML fragments in this order: national heading and chapters,
        ' then regional heading, chapters and title, then the building-code text. Each fragment is
        ' added only when its tick is set.
        Dim nome_arquivo As String = funciones.funciones.get_fichero_rtf(Me.Id_Form, Me.idiomaToInt(), Me._conexionCAT, "documentos")
        Dim nome_directorio As String = funciones.funciones.get_directorio_rtf(Me.Id_Form, Me.idiomaToInt(), Me._conexionCAT, "documentos")
        Dim xml As New funciones.clase_xml(Me._conexionP, Me._conexionCAT, Me.ruta_proyecto, Me.idioma, Nothing)
        Dim extension_idioma As String = Idiomas.IdiomasUtilidades.get_extension_del_idioma(Me.idiomaToInt()).Replace(".", "")

        Dim streamWriter As System.IO.StreamWriter

        Dim cabeceraXml, contenidoXml, tituloXml As String
        Dim textos_estaticos_formulario As String

        If Me.Ckb_P01_01.Checked Then
            cabeceraXml = funciones.clase_xml.pasar_texto_a_texto_xml(Idiomas.IdiomasUtilidades.leer_arquivo_resx("normativa_cuerpo", Me.idiomaToInt(), "NOC_textos", False))
            ' The template's @contenido! placeholder is renamed to @normativa_contenido1!, the
            ' name of the element that XML_NOC_Nacional appends right after it.
            cabeceraXml = Replace(cabeceraXml, "@contenido!", "@normativa_contenido1!")
            textos_estaticos_formulario = "<normativa1>" & cabeceraXml & "</normativa1>"
            textos_estaticos_formulario &= Me.XML_NOC_Nacional()
        End If

        ' Regional output needs both a regional file for the province and the tick; without a
        ' file, the Checked state of Ckb_P01_02 is ignored.
        If Me.sRutaXMLColexio <> "" Then
            If Me.Ckb_P01_02.Checked Then
                cabeceraXml = funciones.clase_xml.pasar_texto_a_texto_xml(Idiomas.IdiomasUtilidades.leer_arquivo_resx("normativa_cuerpo_autonomica", Me.idiomaToInt(), "NOC_textos", False))
                ' Same renaming as in the national heading, here pointing at the
                ' <normativa_contenido2> element that follows.
                cabeceraXml = Replace(cabeceraXml, "@contenido!", "@normativa_contenido2!")
                textos_estaticos_formulario &= "<normativa2>" & cabeceraXml & "</normativa2>"
                textos_estaticos_formulario &= Me.XML_NOC_Autonomica()

                textos_estaticos_formulario &= "<titulo_normativa>"
                ' The title uses the resource key chosen by ComprobaNOCAutonomica, converted by
                ' pasar_texto_a_texto_xml and then upper-cased.
                textos_estaticos_formulario &= UCase(funciones.clase_xml.pasar_texto_a_texto_xml(Idiomas.IdiomasUtilidades.leer_arquivo_resx(sRESXTituloNormativaAutonomica, Me.idiomaToInt(), "NOC_textos", False)))
                textos_estaticos_formulario &= "</titulo_normativa>"

            End If
        End If


        If Me.Ckb_P01_03.Checked Then
            ' The building-code text has no placeholder and no chapter list; it is appended as
            ' read.
            cabeceraXml = funciones.clase_xml.pasar_texto_a_texto_xml(Idiomas.IdiomasUtilidades.leer_arquivo_resx("normativa_cuerpo_CTE", Me.idiomaToInt(), "NOC_textos", False))
            textos_estaticos_formulario &= "<normativa3>" & cabeceraXml & "</normativa3>"
        End If

        ' Overwrites the XML file (append is False) in UTF-8, under the project path and the
        ' catalogue directory.
        streamWriter = New System.IO.StreamWriter(Me.ruta_proyecto & nome_directorio & "\" & nome_arquivo & ".xml", False, System.Text.Encoding.UTF8)

        streamWriter.WriteLine("<?xml version=""1.0"" encoding=""UTF-8"" ?>")
        ' The stylesheet instruction names an .xslt file with the same base name as the XML.
        streamWriter.WriteLine("      <?xml-stylesheet href=""" & nome_arquivo & ".xslt"" type=""text/xsl""?>")
        streamWriter.WriteLine(" <informe> ")
        ' Accent conversion runs once over the whole body, after all fragments are joined.
        textos_estaticos_formulario = funciones.funciones.pasar_texto_a_texto_xml_rtf_acentos(textos_estaticos_formulario)
        streamWriter.WriteLine(textos_estaticos_formulario)
        streamWriter.WriteLine(" </informe> ")

        ' Closing flushes the file before gen_rtf is given the same name and directory.
        streamWriter.Close()

        xml.gen_rtf(nome_arquivo, nome_directorio, False, False, False, False, False, False, "", True)

    End Sub


    Private Sub WinButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WinButton3.Click

        ' Finishing writes state 2 and then saves, mirroring WinButton1_Click with state 1.
        Me.grabar_estado_finalizar()
        Me.grabar_datos()

    End Sub

    'Botón cerrado. Eventos
    Private Sub lb_cierra_form_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb_cierra_form.Click
        Me.Close()
    End Sub


#Region "Obten Colexio/Provincia"

    ''' <summary>
    ''' Reads the colexio column of the first Datos_Proyecto row through obten_entero, and returns 0
    ''' when the query fails or the table is empty. The connection is closed right after the query,
    ''' before the DataSet is read.
    ''' </summary>
    Private Function ObtenColexiodoProxecto() As Int32

        Dim fun As New funciones.funciones()
        Dim iColexio As Int32 = 0

        acceso_bd.conexion = _conexionP
        Dim ds As System.Data.DataSet = acceso_bd.ejecuta_consulta("SELECT * FROM Datos_Proyecto ", error_txt)
        acceso_bd.cerrar_conexion()

        If error_txt = "" Then
            If ds.Tables(0).Rows.Count > 0 Then
                iColexio = fun.obten_entero(ds.Tables(0).Rows(0).Item("colexio"))
            End If
        End If

        Return iColexio
    End Function

    ''' <summary>
    ''' Two-step lookup: first the province name in the project's first Datos_Proyecto row, then its
    ''' CodigoProvincia in the catalogue's Provincias table. A failed query, an empty table or an
    ''' unknown name yields 0.
    ''' </summary>
    Private Function ObtenIdProvinciaProxecto() As Integer
        Dim ds As System.Data.DataSet
        Dim strConsulta As String = ""
        Dim str_provincia As String = ""
        Dim idProvincia As Int32 = 0
        Dim error_txt As String = ""

        acceso_bd.conexion = _conexionP

        '// Obtendo Código de Provincia
        strConsulta = "SELECT * FROM Datos_Proyecto"
        ds = acceso_bd.ejecuta_consulta(strConsulta, error_txt)
        If error_txt = "" Then
            If ds.Tables(0).Rows.Count > 0 Then
                str_provincia = ds.Tables(0).Rows(0).Item("provincia").ToString()
                ' acceso_bd stays pointed at the catalogue connection after this method returns,
                ' so later callers must set conexion first, as ObtenColexiodoProxecto does.
                acceso_bd.conexion = _conexionCAT
                ' Single quotes are doubled so the name stays inside the SQL literal: a stored
                ' name A'B is queried as 'A''B'.
                strConsulta = "SELECT * FROM Provincias WHERE Provincia = '" & Replace(str_provincia, "'", "''") & "'"
                ds = acceso_bd.ejecuta_consulta(strConsulta, error_txt)
                If error_txt = "" Then
                    If ds.Tables(0).Rows.Count > 0 Then
                        idProvincia = obten_entero(ds.Tables(0).Rows(0).Item("CodigoProvincia"))
                    End If
                End If
            End If
        End If

        Return idProvincia

    End Function
#End Region

#Region "NOC Autonomica"

    ''' <summary>
    ''' Maps the province code to a region: each listed code sets the resource key, the caption in
    ''' the current language and the regional XML file name. Any other code, including 0, clears the
    ''' caption and the file name, which hides the regional tick.
    ''' </summary>
    Private Sub ComprobaNOCAutonomica(ByVal idColexio As Integer)

        Select Case idColexio
            Case 15, 27, 32, 36 'Galicia
                sRESXTituloNormativaAutonomica = "textoCheck_normativa_autonomica_galicia"
                sTextoColexio = Idiomas.IdiomasUtilidades.leer_arquivo_resx(sRESXTituloNormativaAutonomica, Me.idiomaToInt(), "NOC_textos", False)
                sRutaXMLColexio = "NOC_Galicia.xml"

            Case 33 'Asturias
                sRESXTituloNormativaAutonomica = "textoCheck_normativa_autonomica_asturias"
                sTextoColexio = Idiomas.IdiomasUtilidades.leer_arquivo_resx(sRESXTituloNormativaAutonomica, Me.idiomaToInt(), "NOC_textos", False)
                sRutaXMLColexio = "NOC_Asturias.xml"

            Case 35, 38 'Canarias
                sRESXTituloNormativaAutonomica = "textoCheck_normativa_autonomica_canarias"
                sTextoColexio = Idiomas.IdiomasUtilidades.leer_arquivo_resx(sRESXTituloNormativaAutonomica, Me.idiomaToInt(), "NOC_textos", False)
                sRutaXMLColexio = "NOC_Canarias.xml"

            Case 5, 9, 24, 34, 37, 40, 42, 47, 49 'Castilla y León
                sRESXTituloNormativaAutonomica = "textoCheck_normativa_autonomica_castillayleon"
                sTextoColexio = Idiomas.IdiomasUtilidades.leer_arquivo_resx(sRESXTituloNormativaAutonomica, Me.idiomaToInt(), "NOC_textos", False)
                sRutaXMLColexio = "NOC_CastillayLeon.xml"


            Case 26 'La Rioja
                sRESXTituloNormativaAutonomica = "textoCheck_normativa_autonomica_larioja"
                sTextoColexio = Idiomas.IdiomasUtilidades.leer_arquivo_resx(sRESXTituloNormativaAutonomica, Me.idiomaToInt(), "NOC_textos", False)
                sRutaXMLColexio = "NOC_LaRioja.xml"

            Case 4, 11, 14, 18, 21, 23, 29, 41 'Andalucía
                sRESXTituloNormativaAutonomica = "textoCheck_normativa_autonomica_cordoba"
                sTextoColexio = Idiomas.IdiomasUtilidades.leer_arquivo_resx(sRESXTituloNormativaAutonomica, Me.idiomaToInt(), "NOC_textos", False)
                sRutaXMLColexio = "NOC_Cordoba.xml"

            Case Else 'Vacio
                sTextoColexio = ""
                sRutaXMLColexio = ""
        End Select


        Dim oCheck As CheckBox
        ' With no region the regional tick is hidden, and Ckb_P01_03 moves up to its position so
        ' no gap is left.
        If sTextoColexio = "" Then
            oCheck = Ckb_P01_02
            oCheck.Text = ""
            oCheck.Visible = False

            Me.GB_NOC_Autonomica.Text = sTextoColexio

            Me.Ckb_P01_03.Top = oCheck.Top
            oCheck = Nothing
        Else

            oCheck = Ckb_P01_02
            oCheck.Text = sTextoColexio
            oCheck.Visible = True

            ' The group box takes the same caption as the tick.
            Me.GB_NOC_Autonomica.Text = sTextoColexio

            oCheck = Nothing
        End If


    End Sub

    ''' <summary>
    ''' Builds the regional chapter checkboxes exactly as ObtenerMateriasNOCNacional builds the
    ''' national ones, but into the regional panels and array; it does nothing when no regional file
    ''' was chosen.
    ''' </summary>
    Private Sub ObtenerMateriasNOCAutonomica()
        Dim xmlDoc As New Xml.XmlDocument
        Dim i As Integer = 0
        Dim oNodoRaiz As XmlNode
        Dim sTexto As String

        If sRutaXMLColexio <> "" Then
            ' With no resolver, the document loads without fetching external DTDs or entities.
            xmlDoc.XmlResolver = Nothing
            xmlDoc.Load(rutaDirXML & sRutaXMLColexio)
            For Each oNodoRaiz In xmlDoc.DocumentElement.ChildNodes

                'Comprobar que tenga nodos hijo
                If oNodoRaiz.HasChildNodes Then
                    'Comprobar que no sea xml_seguimiento
                    If oNodoRaiz.Name = "Elemento" Or LCase(Trim(oNodoRaiz.Name)).IndexOf("capitulo") = 0 Then

                        ' The chapter title is the text of the node's first child.
                        sTexto = oNodoRaiz.ChildNodes.Item(0).InnerText

                        Dim oCheck As New CheckBox
                        With oCheck
                            ' The label is the 1-based number followed by the title, with its
                            ' first character kept and the rest lowercased: title AGUA at i = 0
                            ' gives "1. Agua". The Tag keeps the untouched title for later
                            ' matching.
                            .Text = (i + 1).ToString & ". " & sTexto(0) & LCase(sTexto.Substring(1))
                            .Name = "Ckb_P3_" & i.ToString
                            .Tag = sTexto
                            .Left = 12
                            .Width = 360
                            .Height = 20
                        End With

                        'El control checkbox se crea dinámicamente, por tanto no se puede vincular con la BD
                        ReDim Preserve ArrayCheck_NOCAutonomica(ArrayCheck_NOCAutonomica.Length)
                        ArrayCheck_NOCAutonomica(ArrayCheck_NOCAutonomica.Length - 1) = oCheck


                        ' The first 19 chapters (i from 0 to 18) go in the first column and the
                        ' rest in the second, spaced 20 pixels apart starting at 12. For example,
                        ' i = 5 gives Top 112, and i = 20 goes to the second panel at Top 32.
                        If i < 19 Then
                            Me.Panel1_NOC_Autonomico.Controls.Add(oCheck)
                            oCheck.Top = oCheck.Height * i + 10 + 2
                        Else
                            Me.Panel2_NOC_Autonomico.Controls.Add(oCheck)
                            oCheck.Top = oCheck.Height * (i - 19) + 10 + 2
                        End If

                        i += 1
                    End If
                End If
            Next
        End If
    End Sub
#End Region

    ''' <summary>
    ''' Reads NOC.xml and creates the national chapter checkboxes, named Ckb_P2_ plus the chapter
    ''' index, using the same chapter filter, labelling and two-column layout as the regional list.
    ''' </summary>
    Private Sub ObtenerMateriasNOCNacional()
        Dim xmlDoc As New Xml.XmlDocument
        Dim i As Integer = 0
        Dim oNodoRaiz As XmlNode
        Dim sTexto As String

        If sRutaXMLNacional <> "" Then
            xmlDoc.XmlResolver = Nothing
            xmlDoc.Load(rutaDirXML & sRutaXMLNacional)

            For Each oNodoRaiz In xmlDoc.DocumentElement.ChildNodes

                'Comprobar que tenga nodos hijo
                If oNodoRaiz.HasChildNodes Then
                    'Comprobar que no sea xml_seguimiento
                    If oNodoRaiz.Name = "Elemento" Or LCase(Trim(oNodoRaiz.Name)).IndexOf("capitulo") = 0 Then

                        sTexto = oNodoRaiz.ChildNodes.Item(0).InnerText

                        Dim oCheck As New CheckBox
                        With oCheck
                            .Text = (i + 1).ToString & ". " & sTexto(0) & LCase(sTexto.Substring(1))
                            .Name = "Ckb_P2_" & i.ToString
                            .Tag = sTexto
                            .Left = 12
                            .Width = 360
                            .Height = 20
                        End With

                        'El control checkbox se crea dinámicamente, por tanto no se puede vincular con la BD
                        ReDim Preserve ArrayCheck_NOCNacional(ArrayCheck_NOCNacional.Length)
                        ArrayCheck_NOCNacional(ArrayCheck_NOCNacional.Length - 1) = oCheck


                        ' Same 19-per-column split as the regional list.
                        If i < 19 Then
                            Me.Panel1_NOC_Nacional.Controls.Add(oCheck)
                            oCheck.Top = oCheck.Height * i + 10 + 2
                        Else
                            Me.Panel2_NOC_Nacional.Controls.Add(oCheck)
                            oCheck.Top = oCheck.Height * (i - 19) + 10 + 2
                        End If

                        i += 1
                    End If
                End If
            Next
        End If
    End Sub

    '*************************************************************************************
    '       Control Menús
    '*************************************************************************************

    Private Sub Ckb_P01_01_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ckb_P01_01.CheckedChanged
        ' Ticking inserts page 2 right after page 1; unticking removes it from the page list.
        If Ckb_P01_01.Checked Then
            Me.Poner_Panel(Me.Panel_Normativa_de_obrigado_cumprimento_02, Panel_Normativa_de_obrigado_cumprimento_01)
        Else
            Me.Quitar_Panel(Me.Panel_Normativa_de_obrigado_cumprimento_02)
        End If

        ' Link visibility is refreshed after every change to the step count.
        Me.comprobar_lb_siguiente_y_anterior()
    End Sub

    Private Sub Ckb_P01_02_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ckb_P01_02.CheckedChanged

        If Ckb_P01_02.Checked Then
            ' Page 3 goes after page 2 when page 2 is listed, otherwise right after page 1, so the
            ' order stays 1, 2, 3 whatever order the ticks are set in.
            If Ckb_P01_01.Checked = True Then
                Me.Poner_Panel(Me.Panel_Normativa_de_obrigado_cumprimento_03, Panel_Normativa_de_obrigado_cumprimento_02)
            Else
                Me.Poner_Panel(Me.Panel_Normativa_de_obrigado_cumprimento_03, Panel_Normativa_de_obrigado_cumprimento_01)
            End If
        Else
            Me.Quitar_Panel(Me.Panel_Normativa_de_obrigado_cumprimento_03)
        End If


        Me.comprobar_lb_siguiente_y_anterior()
    End Sub

    Private Sub Ckb_P01_03_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ckb_P01_03.CheckedChanged
    End Sub
#Region "Selección menús"
    ''' <summary>
    ''' controla o caso no que se pulse sobre o link anterior
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub LinkLabel_anterior_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_anterior.LinkClicked
        ' Going back stops at the first page; all listed pages are hidden and then only the new
        ' current one is shown.
        If Me.panel_actual > 0 Then
            Me.panel_actual -= 1
            Dim ctl As Integer
            For ctl = 0 To Me.paneles.Length - 1
                Me.paneles(ctl).Visible = False
            Next

            Me.paneles(Me.panel_actual).Visible = True
        End If
        ' PosicionActual is 1-based, while panel_actual is a 0-based index into paneles.
        Me.progressCaracteristicas.PosicionActual = Me.panel_actual + 1

        Me.comprobar_lb_siguiente_y_anterior()
    End Sub

    ''' <summary>
    ''' controla o caso no que se pulse sobre o link "siguiente"
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub LinkLabel_siguiente_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_seguinte.LinkClicked
        ' Going forward stops at the last listed page.
        If Me.panel_actual < Me.paneles.Length - 1 Then
            Me.panel_actual += 1
            Dim ctl As Integer
            For ctl = 0 To Me.paneles.Length - 1
                Me.paneles(ctl).Visible = False
            Next

            Me.paneles(Me.panel_actual).Visible = True
        End If

        Me.progressCaracteristicas.PosicionActual = Me.panel_actual + 1

        Me.comprobar_lb_siguiente_y_anterior()
    End Sub
    ''' <summary>
    ''' Este procedimento controla o que ocorre ao facer click sobre o control de progreso
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub progressCaracteristicas_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles progressCaracteristicas.MouseDown
        Dim nAnchoKnob As Integer = sender.size.width
        Dim nPasosTotales As Integer = Me.progressCaracteristicas.PasosTotales
        ' The click's x position divided by the width of one step gives a 0-based step. With width
        ' 300 and 3 steps, each step is 100 wide, so a click at x = 150 gives step 1, the second
        ' page.
        Dim nPaso As Integer = Math.Floor(e.X / (nAnchoKnob / nPasosTotales))

        'Comprobamos se o numero de paso é maior ou igual que 0 o menor que o limite maximo de pasos
        'se non acontece ningunha destas condicions, non realiza ningunha acción
        If nPaso < Me.progressCaracteristicas.PasosTotales And nPaso >= 0 And nPaso <> Me.panel_actual Then
            Me.panel_actual = nPaso
            Dim ctl As Integer
            For ctl = 0 To Me.paneles.Length - 1
                Me.paneles(ctl).Visible = False
            Next
            Me.paneles(Me.panel_actual).Visible = True
        End If


        Me.progressCaracteristicas.PosicionActual = Me.panel_actual + 1

        Me.comprobar_lb_siguiente_y_anterior()
    End Sub
    ''' <summary>
    ''' Este metodo controla as visibilidades dos links "anterior" e "siguiente" dependendo do lugar anterior que estes ocupen.
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub comprobar_lb_siguiente_y_anterior()

        'Comprobar o visible do boton seguinte
        If Me.progressCaracteristicas.PosicionActual = Me.progressCaracteristicas.PasosTotales Then
            Me.Lkl_seguinte.Visible = False
        Else
            Me.Lkl_seguinte.Visible = True
        End If

        'Comprobar o visible do boton anterior
        If Me.progressCaracteristicas.PosicionActual = 1 Then
            Me.Lkl_anterior.Visible = False
        Else
            Me.Lkl_anterior.Visible = True
        End If
    End Sub
#End Region
    ''' <summary>
    ''' Inserts p directly after p_anterior, shifting later pages one slot to the right; it does
    ''' nothing if p is already listed or p_anterior is not. Example: list [1, 3] with page 2 after
    ''' 1 grows to three slots, page 3 moves to slot 2 and page 2 fills slot 1, giving [1, 2, 3].
    ''' The progress control's step count then follows the new length.
    ''' </summary>
    Private Sub Poner_Panel(ByVal p As Panel, ByVal p_anterior As Panel)

        Dim indice As Int32 = Array.IndexOf(Me.paneles, p)
        Dim indice_anterior As Int32 = Array.IndexOf(Me.paneles, p_anterior)
        Dim ult_indice As Integer

        'Solo realizar acción si o panel non está engadido e si o panel anterior esta engadido
        If indice = -1 And indice_anterior > -1 Then
            ult_indice = Me.paneles.Length
            ReDim Preserve Me.paneles(ult_indice)

            ' The loop runs from the new last slot downwards, so no page is overwritten before it
            ' is moved; when inserting at the end it runs zero times.
            For i As Integer = ult_indice To indice_anterior + 2 Step -1
                Me.paneles(i) = Me.paneles(i - 1)
            Next

            Me.paneles(indice_anterior + 1) = p

            'ACTUALIZAR O CONTROL
            Me.progressCaracteristicas.PasosTotales = Me.paneles.Length
        End If

    End Sub

    ''' <summary>
    ''' Removes p by shifting the later pages one slot to the left and dropping the last slot:
    ''' removing 2 from [1, 2, 3] gives [1, 3, 3], then [1, 3]. It does nothing if p is not listed.
    ''' </summary>
    Private Sub Quitar_Panel(ByVal p As Panel)

        Dim indice As Int32 = Array.IndexOf(Me.paneles, p)
        Dim ult_indice As Integer
        If indice > -1 Then

            ult_indice = Me.paneles.Length

            For i As Integer = indice To ult_indice - 2
                Me.paneles(i) = Me.paneles(i + 1)
            Next

            ' ReDim takes an upper bound, so ult_indice - 2 leaves exactly one slot fewer than
            ' before.
            ReDim Preserve Me.paneles(ult_indice - 2)

            'ACTUALIZAR O CONTROL
            progressCaracteristicas.PasosTotales = Me.paneles.Length
        End If

    End Sub

#Region "XML"
    ''' <summary>
    ''' Xera o XML do informe
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function XML_NOC_Nacional() As String
        Dim textosXml As System.IO.StreamReader
        Dim sDatosXmlNoc As String = ""
        Dim contenidoXml As String = ""
        Dim textoComodin As String = ""

        sDatosXmlNoc = ""

        sDatosXmlNoc &= "<normativa_contenido1>"

        Dim List(-1) As String
        For i As Integer = 0 To Me.ArrayCheck_NOCNacional.Length - 1
            If Not Me.ArrayCheck_NOCNacional(i) Is Nothing Then
                If Me.ArrayCheck_NOCNacional(i).Checked Then
                    ReDim Preserve List(List.Length)
                    ' Lowercased to match the lowercased chapter titles that leer_xml_datos
                    ' compares against.
                    List(List.Length - 1) = LCase(Me.ArrayCheck_NOCNacional(i).Tag)
                End If
            End If
        Next

        sDatosXmlNoc &= leer_xml_datos(List)

        sDatosXmlNoc &= "</normativa_contenido1>"

        sDatosXmlNoc &= textoComodin

        Return sDatosXmlNoc

    End Function

    ''' <summary>
    ''' Regional counterpart of XML_NOC_Nacional: ticked regional tags, matched against the regional
    ''' file and wrapped in &lt;normativa_contenido2&gt;.
    ''' </summary>
    Private Function XML_NOC_Autonomica() As String
        Dim textosXml As System.IO.StreamReader
        Dim sDatosXmlNoc As String = ""
        Dim contenidoXml As String = ""
        Dim textoComodin As String = ""

        sDatosXmlNoc = ""

        sDatosXmlNoc &= "<normativa_contenido2>"

        Dim List(-1) As String
        For i As Integer = 0 To Me.ArrayCheck_NOCAutonomica.Length - 1
            If Not Me.ArrayCheck_NOCAutonomica(i) Is Nothing Then
                If Me.ArrayCheck_NOCAutonomica(i).Checked Then
                    ReDim Preserve List(List.Length)
                    List(List.Length - 1) = LCase(Me.ArrayCheck_NOCAutonomica(i).Tag)
                End If
            End If
        Next

        sDatosXmlNoc &= leer_xml_datos(List, True)

        sDatosXmlNoc &= "</normativa_contenido2>"

        sDatosXmlNoc &= textoComodin

        Return sDatosXmlNoc

    End Function

    ''' <summary>
    ''' Lee los datos del XML de cada fuente
    ''' </summary>
    ''' <param name="oNodo"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function leerNodoXml(ByVal oNodo As XmlNode) As String
        Dim oNodoHijo As XmlNode
        Dim sTextoXml As String = ""
        Dim sTexto As String = ""
        For Each oNodoHijo In oNodo.ChildNodes
            If oNodoHijo.HasChildNodes Then
                If oNodoHijo.Name = "Elemento" Or LCase(Trim(oNodoHijo.Name)).IndexOf("capitulo") = 0 Then
                    sTexto = funciones.clase_xml.pasar_texto_a_texto_xml(Idiomas.IdiomasUtilidades.leer_arquivo_resx("normativa_titulo_capitulo", Me.idiomaToInt(), "NOC_textos", False))
                    sTexto = Replace(sTexto, "@titulo_capitulo!", oNodoHijo.ChildNodes.Item(0).InnerText)
                End If

                If oNodoHijo.Name = "subcapitulo" Then
                    sTexto = funciones.clase_xml.pasar_texto_a_texto_xml(Idiomas.IdiomasUtilidades.leer_arquivo_resx("normativa_titulo_subcapitulo", Me.idiomaToInt(), "NOC_textos", False))
                    sTexto = Replace(sTexto, "@titulo_subcapitulo!", oNodoHijo.ChildNodes.Item(0).InnerText)
                End If

                If oNodoHijo.Name = "linea" Then
                    sTexto = funciones.clase_xml.pasar_texto_a_texto_xml(Idiomas.IdiomasUtilidades.leer_arquivo_resx("normativa_contenido_subcapitulo", Me.idiomaToInt(), "NOC_textos", False))
                    ' Placeholders are filled by child position: the third child is the date, the
                    ' second the bulletin and the first the description.
                    sTexto = Replace(sTexto, "@fecha_boletin!", oNodoHijo.ChildNodes.Item(2).InnerText)
                    sTexto = Replace(sTexto, "@boletin!", oNodoHijo.ChildNodes.Item(1).InnerText)
                    sTexto = Replace(sTexto, "@descripcion!", oNodoHijo.ChildNodes.Item(0).InnerText)
                End If

                sTextoXml &= sTexto

                ' Recursion appends each element's descendants right after its own text, so the
                ' output follows document order.
                sTextoXml &= leerNodoXml(oNodoHijo)
            End If
        Next
        Return sTextoXml
    End Function

    ''' <summary>
    ''' Reloads the national or regional XML and emits its top-level content in document order.
    ''' Chapters are kept only when their lowercased title is in arrayCapitulos: a ticked box tagged
    ''' AGUA passes agua. Top-level subcapitulo and linea elements are emitted regardless of the
    ''' ticks.
    ''' </summary>
    Private Function leer_xml_datos(ByVal arrayCapitulos() As String, Optional ByVal autonomica As Boolean = False) As String
        Dim xmlDoc As New XmlDocument
        Dim oNodoRaiz As XmlNode
        Dim sTextoXml As String = ""
        Dim sTexto As String = ""

        xmlDoc.XmlResolver = Nothing
        If autonomica Then
            xmlDoc.Load(rutaDirXML & Me.sRutaXMLColexio)
        Else
            xmlDoc.Load(rutaDirXML & Me.sRutaXMLNacional)
        End If
        For Each oNodoRaiz In xmlDoc.DocumentElement.ChildNodes
            If oNodoRaiz.HasChildNodes Then
                If oNodoRaiz.Name = "Elemento" Or LCase(Trim(oNodoRaiz.Name)).IndexOf("capitulo") = 0 Then

                    ' Array.IndexOf compares exactly and is case-sensitive, which is why both
                    ' sides are lowercased.
                    If Array.IndexOf(arrayCapitulos, LCase(oNodoRaiz.ChildNodes.Item(0).InnerText)) > -1 Then

                        'Establecemos o titulo do capitulo
                        sTexto = funciones.clase_xml.pasar_texto_a_texto_xml(Idiomas.IdiomasUtilidades.leer_arquivo_resx("normativa_titulo_capitulo", Me.idiomaToInt(), "NOC_textos", False))
                        sTexto = Replace(sTexto, "@titulo_capitulo!", oNodoRaiz.ChildNodes.Item(0).InnerText)
                        'Engadimolo ao texto do XML ó principio
                        sTextoXml &= sTexto
                        'recorremos a súa estructura interior buscando nos seus fillos (Os títulos dos subcapitulos e as descripcións das fontes normativas)
                        sTextoXml &= leerNodoXml(oNodoRaiz)
                    Else
                        sTextoXml &= ""
                    End If
                End If

                If oNodoRaiz.Name = "subcapitulo" Then
                    'Establecemos o titulo do subcapitulo
                    sTexto = funciones.clase_xml.pasar_texto_a_texto_xml(Idiomas.IdiomasUtilidades.leer_arquivo_resx("normativa_titulo_subcapitulo", Me.idiomaToInt(), "NOC_textos", False))
                    sTexto = Replace(sTexto, "@titulo_subcapitulo!", oNodoRaiz.ChildNodes.Item(0).InnerText)
                    'Engadimolo ao texto do XML ó principio
                    sTextoXml &= sTexto
                    'recorremos a súa estructura interior buscando nos seus fillos (Os títulos dos subcapitulos e as descripcións das fontes normativas)
                    sTextoXml &= leerNodoXml(oNodoRaiz)
                End If

                If oNodoRaiz.Name = "linea" Then
                    'Establecemos a descripcion da fonte normativa
                    sTexto = funciones.clase_xml.pasar_texto_a_texto_xml(Idiomas.IdiomasUtilidades.leer_arquivo_resx("normativa_contenido_subcapitulo", Me.idiomaToInt(), "NOC_textos", False))
                    sTexto = Replace(sTexto, "@fecha_boletin!", oNodoRaiz.ChildNodes.Item(2).InnerText)
                    sTexto = Replace(sTexto, "@boletin!", oNodoRaiz.ChildNodes.Item(1).InnerText)
                    sTexto = Replace(sTexto, "@descripcion!", oNodoRaiz.ChildNodes.Item(0).InnerText)
                    'Engadimolo ao texto do XML ó principio
                    sTextoXml &= sTexto
                    'recorremos a súa estructura interior buscando nos seus fillos (Os títulos dos subcapitulos e as descripcións das fontes normativas)
                    sTextoXml &= leerNodoXml(oNodoRaiz)
                End If
            End If
        Next
        Return sTextoXml
    End Function

#End Region


    ''' <summary>
    ''' Saves on close only when a tracked control changed since loading or since the last save.
    ''' Data is saved before state 1 is written, and the handler never cancels the close.
    ''' </summary>
    Private Sub Form_normativa_oblig_cump_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
        If modificado Then
            grabar_datos()
            grabar_estado()
        End If
    End Sub
End Class
