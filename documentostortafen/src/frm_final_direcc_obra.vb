' Edits an end-of-works certificate made of four agent lists (author architect, architect, client,
' constructor), two dates and a delegation. On load it loads the agent lists and the saved
' certificate row, then hooks change handlers that set modificado. Saving happens from the save or
' finalise buttons, or on closing when modificado is True. A save stores the agent lists, rewrites
' the certificate row, writes an XML file and turns it into an RTF through an XSLT, then records
' state 1 or 2. Preview builds the same XML and RTF without touching the database and opens the
' result in a viewer.
Imports Idiomas
Imports OleDb


''' <summary>
''' Form for the end-of-works certificate. Its own data sits in a single row of
''' tortafen_final_obra_menor, which grabar_datos deletes and rewrites each time.
''' </summary>
Public Class frm_final_direcc_obra
    Inherits formulario_resx.form_resx
    ''' <summary>
    ''' Shared by cargar_otros and grabar_datos; each of them points its conexion at oConn_P first
    ''' and closes it when done.
    ''' </summary>
    Private acceso_bd As New Acceso_datos.Acceso_datos
    ''' <summary>
    ''' Project data read once at load; montar_xml only reads row 0 of its first table.
    ''' </summary>
    Private oData_set_general As DataSet
    ''' <summary>
    ''' Holds the certificate row read at load; cargar_otros fills the controls from it.
    ''' </summary>
    Private oData_set_particular As DataSet
    ''' <summary>
    ''' Indexed by Month - 1, so month 3 gives "Marzo". montar_xml puts the Galician names in
    ''' their place when the form language is Galician.
    ''' </summary>
    Private meses() As String = {"Enero", "Febrero", "Marzo", "Abril", "Mayo", "Junio", "Julio", "Agosto", "Septiembre", "Octubre", "Noviembre", "Diciembre"}

    ''' <summary>
    ''' Must be assigned by the caller before Load. oConn_P serves the agent lists, the queries and
    ''' the state writes; oConn_Cat is only used to look up the report file and folder.
    ''' </summary>
    Public oConn_P As OleDb.OleDbConnection
    Public oConn_G As OleDb.OleDbConnection
    Public oConn_Cat As OleDb.OleDbConnection
    ''' <summary>
    ''' Concatenated directly with directorio, a separator and fichero, so it has to end where
    ''' directorio can be appended.
    ''' </summary>
    Public ruta_proyecto As String
    Friend error_txt As String
    ''' <summary>
    ''' Any change handler sets this to True. grabar_datos clears it only after a write with no
    ''' error, and Closing saves while it is True.
    ''' </summary>
    Friend modificado As Boolean = False
    Friend bool_cambio As Boolean = False
    ''' <summary>
    ''' Set from the catalogue lookups before montar_xml and genera_rtf, which both read them to
    ''' build their paths.
    ''' </summary>
    Friend fichero As String
    Friend directorio As String

    'Control listas
    Private ds1_cliente, ds2_cliente As DataSet
    Private ds1_arquitecto, ds2_arquitecto As DataSet
    Private ds1_arq_autor, ds2_arq_autor As DataSet
    Private ds1_constructor, ds2_constructor As DataSet

    'Seguimento de altas intelixente
    Public id_proyecto As Integer
    ' Control de campos de honorarios e outros custos
    Private array_texbox() As controles.Control_fact_honor
    Private inicio As Boolean = True
    ''' <summary>
    ''' Raised with "doc" after every state write, so the owner can refresh its menu.
    ''' </summary>
    Public Event evento_estado(ByVal menu As String)
    'Informe
    Private form_visualizador As VisualizadorRTF.visualizadorRTF


#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' The Closing handler is attached here rather than through Handles, and it runs on every
    ''' close.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitializeComponent()
        AddHandler MyBase.Closing, AddressOf frm_final_direcc_obra_Closing
    End Sub

#End Region

#Region " Eventos asociados ao form "

    Private Sub frm_final_direcc_obra_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The agent lists need the connection before Cargar_datos_lista_axentes reads through it.
        Control_lista_axentes_arquitecto_autor.ConexionPrincipal = oConn_P
        Control_lista_axentes_arquitecto.ConexionPrincipal = oConn_P
        Control_lista_axentes_cliente.ConexionPrincipal = oConn_P
        Control_lista_axentes_constructor.ConexionPrincipal = oConn_P

        ' Each list holds at most one agent, so the loops in montar_xml end with that single
        ' agent's values.
        Control_lista_axentes_arquitecto_autor.Numero_maximo_de_elementos = 1
        Control_lista_axentes_arquitecto.Numero_maximo_de_elementos = 1
        Control_lista_axentes_cliente.Numero_maximo_de_elementos = 1
        Control_lista_axentes_constructor.Numero_maximo_de_elementos = 1


        ' All four lists load from the same "Agentes_documentos_LOE" source for this form name.
        ' grabar_datos writes them back keyed by each control's Name.
        Agentes.Clase_estructuras_axente.Cargar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_arquitecto_autor, Me.Name, oConn_P)
        Agentes.Clase_estructuras_axente.Cargar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_arquitecto, Me.Name, oConn_P)
        Agentes.Clase_estructuras_axente.Cargar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_cliente, Me.Name, oConn_P)
        Agentes.Clase_estructuras_axente.Cargar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_constructor, Me.Name, oConn_P)

        'Form particular
        cargar_otros()
        ' Handlers are hooked after cargar_otros, so filling the pickers and the combo during load
        ' does not set modificado. The combo box matches no case in asigna_eventos, so its handler
        ' is added separately.
        asigna_eventos(Controls)
        AddHandler cb_delegacion.SelectedIndexChanged, AddressOf cb_delegacion_SelectedIndexChanged

    End Sub
#End Region
    ''' <summary>
    ''' Only row 0 is read; with an empty table the controls keep their designer values.
    ''' </summary>
    Private Sub cargar_otros()
        acceso_bd.conexion = oConn_P
        oData_set_particular = acceso_bd.ejecuta_consulta("select * from tortafen_final_obra_menor", error_txt)
        If oData_set_particular.Tables("tabla").Rows.Count > 0 Then
            DateTimePicker1.Value = CDate(funciones.funciones.FixNull(oData_set_particular.Tables("tabla").Rows(0)("fecha")))
            DateTimePicker2.Value = CDate(funciones.funciones.FixNull(oData_set_particular.Tables("tabla").Rows(0)("fecha_final_obra")))
            cb_delegacion.Text = funciones.funciones.FixNull(oData_set_particular.Tables("tabla").Rows(0)("delegacion"))
        End If
        ' Runs on the same connection before it is closed. A failure to close is swallowed below.
        oData_set_general = acceso_bd.ejecuta_consulta("SELECT * FROM Datos_Proyecto", error_txt)
        Try
            acceso_bd.cerrar_conexion()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Matches the exact lower-cased type name, so controls of derived types are not hooked. It
    ''' only recurses into panels.
    ''' </summary>
    Private Sub asigna_eventos(ByVal coleccion_controles As System.Windows.Forms.Control.ControlCollection)
        'Para asignar o  evento de modificado a True, que por defecto se crea como false
        Dim tip_obje As String
        'En coleccion_controles, colección de controles, agrega o evento de modificado para que nos avise
        For i As Integer = 0 To coleccion_controles.Count - 1
            ' tip_obje é o tipo de obxecto
            tip_obje = LCase(coleccion_controles(i).GetType.ToString)
            'segundo o tipo de obxecto temos que facer dunha maneira ou doutra
            Select Case tip_obje
                ' Check boxes and date pickers share one handler; all handlers just set
                ' modificado.
                Case "system.windows.forms.checkbox"
                    Dim ck As CheckBox = coleccion_controles(i)
                    AddHandler ck.CheckedChanged, AddressOf Me.evento_ckmodificado
                Case "system.windows.forms.textbox"
                    Dim tb As TextBox = coleccion_controles(i)
                    AddHandler tb.TextChanged, AddressOf Me.evento_tbmodificado
                Case "system.windows.forms.panel"
                    ' Recurses so controls nested in panels also mark the form as modified.
                    asigna_eventos(coleccion_controles.Item(i).Controls)
                Case "system.windows.forms.datetimepicker"
                    AddHandler CType(coleccion_controles(i), DateTimePicker).ValueChanged, AddressOf Me.evento_ckmodificado
                Case "system.windows.forms.checkedlistbox"
                    Dim ck As CheckedListBox = coleccion_controles(i)
                    AddHandler ck.SelectedValueChanged, AddressOf Me.ck_ListBox_modificado
            End Select

        Next
    End Sub
    Private Sub evento_ckmodificado(ByVal sender As System.Object, ByVal e As System.EventArgs)
        modificado = True
    End Sub
    Private Sub evento_tbmodificado(ByVal sender As System.Object, ByVal e As System.EventArgs)
        modificado = True
    End Sub
    Private Sub ck_ListBox_modificado(ByVal sender As System.Object, ByVal e As System.EventArgs)
        modificado = True
    End Sub

    Private Sub lb_cierra_form_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb_cierra_form.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The agent check only warns, so saving and the state-1 write go ahead even when agents are
    ''' missing.
    ''' </summary>
    Private Sub btn_grabar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_grabar.Click
        comprobar_as_listas_de_axentes()
        grabar_datos()
        grabar_estado()
    End Sub

    'Grabar
    Private Sub grabar_datos()
        'Gardamos o arquitecto autor
        Agentes.Clase_estructuras_axente.Gardar_datos_lista_axentes("Agentes_documentos_LOE", _
        Control_lista_axentes_arquitecto_autor.Name, Name, Control_lista_axentes_arquitecto_autor.Elementos, oConn_P)

        'Gardamos o arquitecto
        Agentes.Clase_estructuras_axente.Gardar_datos_lista_axentes("Agentes_documentos_LOE", _
        Control_lista_axentes_arquitecto.Name, Name, Control_lista_axentes_arquitecto.Elementos, oConn_P)

        'Gardamos o cliente
        Agentes.Clase_estructuras_axente.Gardar_datos_lista_axentes("Agentes_documentos_LOE", _
        Control_lista_axentes_cliente.Name, Name, Control_lista_axentes_cliente.Elementos, oConn_P)

        'Gardamos constructor
        Agentes.Clase_estructuras_axente.Gardar_datos_lista_axentes("Agentes_documentos_LOE", _
        Control_lista_axentes_constructor.Name, Name, Control_lista_axentes_constructor.Elementos, oConn_P)


        ' Deleting every row before the insert keeps the table at a single certificate row.
        acceso_bd.conexion = oConn_P
        error_txt = acceso_bd.ejecuta_actualizacion("delete from  tortafen_final_obra_menor")
        'Damoslle os novos valores as variables de proyecto.
        Dim sentencia As String = "insert into tortafen_final_obra_menor (fecha,fecha_final_obra,delegacion) " + _
                                  "values (""" + DateTimePicker1.Value.ToShortDateString + _
                                  """,""" + DateTimePicker2.Value.ToShortDateString + _
                                  """,""" + Replace(cb_delegacion.Text, """", """""") + """)"
        ' error_txt now holds the insert's result, and the check below tests it.
        error_txt = acceso_bd.ejecuta_actualizacion(sentencia)
        Dim a As System.Exception
        Try
            acceso_bd.cerrar_conexion()
        Catch ex As Exception
            a = ex
        End Try
        ' On error the report is not built and modificado stays True.
        If error_txt <> "" Then
            MsgBox(error_txt, MsgBoxStyle.Critical, Nothing)
            Exit Sub
        End If


        'Informe , insertamos nese documento
        modificado = False
        ' The report file name and folder depend on the form id and the current language.
        fichero = funciones.funciones.get_fichero_rtf(Id_Form, idiomaToInt, oConn_Cat, "documentos")
        directorio = funciones.funciones.get_directorio_rtf(Id_Form, idiomaToInt, oConn_Cat, "documentos")
        ' genera_rtf loads the XML that montar_xml writes, so the order matters.
        montar_xml()
        genera_rtf()
    End Sub

    'Visualizador
    Private Sub btn_visualizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_visualizar.Click
        comprobar_as_listas_de_axentes()
        fichero = funciones.funciones.get_fichero_rtf(Id_Form, idiomaToInt, oConn_Cat, "documentos")
        directorio = funciones.funciones.get_directorio_rtf(Id_Form, idiomaToInt, oConn_Cat, "documentos")
        generar_rtf(fichero, directorio)
    End Sub
    ''' <summary>
    ''' Builds the whole report as one string, escaping most field values. It then runs the accent
    ''' conversion over the full string and writes it to fichero.xml.
    ''' </summary>
    Private Sub montar_xml()
        Dim datos As String
        'Arquitecto autor do proxecto, é o que asume a autoria da obra.
        Dim arquitecto_autor As String
        'Arquitecto colaborador no proxecto, en caso da existencia de mais
        Dim arquitecto As String
        Dim NIF_AUTOR As String
        Dim aparejador As String
        Dim constructor As String
        Dim proyectista As String
        Dim contratista As String
        Dim topografo As String

        ' Append is False, so each run overwrites the previous XML.
        Dim sw As New System.IO.StreamWriter(ruta_proyecto + directorio + System.IO.Path.DirectorySeparatorChar + fichero + ".xml", False, System.Text.Encoding.UTF8)
        datos = "<?xml version=""1.0"" encoding=""UTF-8"" ?>"
        datos = datos + "<?xml-stylesheet href=""24-NBE_CT-79KG.xslt"" type=""text/xsl""?><informe>"

        'Seleccionamos cliente
        Dim cliente As String = ""
        ' A Nothing list yields an empty name. Otherwise the loop keeps the last agent, which is
        ' the only one given the limit of 1.
        If Not Control_lista_axentes_cliente.Elementos Is Nothing Then
            Dim num_elementos As Integer = Control_lista_axentes_cliente.Elementos.Length
            For i As Integer = 0 To num_elementos - 1
                cliente = Control_lista_axentes_cliente.Elementos(i).axente.nombre + " " + Control_lista_axentes_cliente.Elementos(i).axente.apellidos
            Next
        End If
        datos = datos + "<propietario>" + Global.funciones.clase_xml.pasar_texto_a_texto_xml(cliente) + "</propietario>"

        'Seleccionamos arquitecto autor
        arquitecto_autor = ""
        If Not Control_lista_axentes_arquitecto_autor.Elementos Is Nothing Then
            Dim num_elementos As Integer = Control_lista_axentes_arquitecto_autor.Elementos.Length
            For i As Integer = 0 To num_elementos - 1
                arquitecto_autor = Control_lista_axentes_arquitecto_autor.Elementos(i).axente.nombre + " " + Control_lista_axentes_arquitecto_autor.Elementos(i).axente.apellidos
            Next
        End If
        datos = datos + "<arq_autor>" + Global.funciones.clase_xml.pasar_texto_a_texto_xml(arquitecto_autor) + "</arq_autor>"

        'Seleccionamos arquitecto
        arquitecto = ""
        If Not Control_lista_axentes_arquitecto.Elementos Is Nothing Then
            Dim num_elementos As Integer = Control_lista_axentes_arquitecto.Elementos.Length
            For i As Integer = 0 To num_elementos - 1
                ' The colegiado code comes from the architect list, not from the author list.
                arquitecto = Control_lista_axentes_arquitecto.Elementos(i).axente.nombre + " " + Control_lista_axentes_arquitecto.Elementos(i).axente.apellidos
                NIF_AUTOR = Control_lista_axentes_arquitecto.Elementos(i).axente.cod_colegiado
            Next
        End If
        datos = datos + "<arquitecto>" + Global.funciones.clase_xml.pasar_texto_a_texto_xml(arquitecto) + "</arquitecto>"
        datos = datos + "<colegiado_cod>" + Global.funciones.clase_xml.pasar_texto_a_texto_xml(NIF_AUTOR) + "</colegiado_cod>"


        'Seleccionamos constructor
        constructor = ""
        If Not Control_lista_axentes_constructor.Elementos Is Nothing Then
            Dim num_elementos As Integer = Control_lista_axentes_constructor.Elementos.Length
            For i As Integer = 0 To num_elementos - 1
                constructor = Control_lista_axentes_constructor.Elementos(i).axente.nombre + " " + Control_lista_axentes_constructor.Elementos(i).axente.apellidos
            Next
        End If
        datos = datos + "<contratista>" + Global.funciones.clase_xml.pasar_texto_a_texto_xml(constructor) + "</contratista>"

        'Proxecto coa tabla de datos xerais do proyecto --> nomes temos un
        If oData_set_general.Tables(0).Rows.Count > 0 Then
            Dim situacion As String = funciones.funciones.FixNull(oData_set_general.Tables(0).Rows(0)("direccion"))
            Dim numero_situacion As String = funciones.funciones.FixNull(oData_set_general.Tables(0).Rows(0)("numero_direccion"))
            datos = datos + "<descripcion>" + Global.funciones.clase_xml.pasar_texto_a_texto_xml(funciones.funciones.FixNull(oData_set_general.Tables(0).Rows(0)("descripcion"))) + "</descripcion>"
            datos = datos + "<situacion>" + Global.funciones.clase_xml.pasar_texto_a_texto_xml(situacion + " " + numero_situacion) + "</situacion>"
            datos = datos + "<municipio>" + funciones.funciones.FixNull(oData_set_general.Tables(0).Rows(0)("municipio")) + "</municipio>"
            ' Language 1 swaps in the Galician month names. The field keeps them for later calls
            ' on this form.
            If idiomaToInt() = 1 Then meses = New String() {"Xaneiro", "Febreiro", "Marzo", "Abril", "Maio", "Xuño", "Xullo", "Agosto", "Setembro", "Outubro", "Novembro", "Decembro"}
            ' Day 5 of month 3 in municipio Lugo gives "Lugo, a 5 de Marzo de " followed by the
            ' year. meses is indexed by Month - 1.
            datos &= "<lugar_fecha>" & oData_set_general.Tables(0).Rows(0)("municipio") & ", a " & _
                            DateTimePicker1.Value.Day.ToString & " de " & _
                            meses(DateTimePicker1.Value.Month - 1) & " de " & _
                            DateTimePicker1.Value.Year.ToString & _
                            "</lugar_fecha>"



            ' The end-of-works date uses DateTimePicker2 and has no place name.
            datos = datos + "<fecha>" + DateTimePicker2.Value.Day.ToString + " de " & _
                            meses(DateTimePicker2.Value.Month - 1) + " de " & _
                            DateTimePicker2.Value.Year.ToString + "</fecha>"
        End If
        datos = datos + "<delegacion>" + cb_delegacion.Text + "</delegacion>"
        ' Applied after the concatenation, so it covers every value, including the unescaped
        ' municipio and delegacion.
        datos = funciones.funciones.pasar_texto_a_texto_xml_rtf_acentos(datos)

        sw.WriteLine(datos)
        ' The closing root tag is written on its own line after the body.
        sw.WriteLine("</informe>")
        sw.Close()
    End Sub
    ''' <summary>
    ''' gen_xslt runs first. The transform then loads fichero.xslt from the same folder, using the
    ''' working directory as the program folder.
    ''' </summary>
    Private Sub genera_rtf()
        Dim directorio_programa As String
        directorio_programa = System.IO.Directory.GetCurrentDirectory.ToString


        Dim generador_xslt As funciones.funciones = New funciones.funciones
        generador_xslt.gen_xslt(fichero + ".rtf", directorio, fichero, ruta_proyecto, directorio_programa)


        ' Create a new XmlDocument (I call it xmlDoc)...   
        Dim xmlDoc As New System.Xml.XmlDocument
        ' With no resolver set, external resources are not fetched while loading the XML.
        xmlDoc.XmlResolver = Nothing
        directorio_programa = System.IO.Directory.GetCurrentDirectory.ToString
        ' try loading the xmlfile.xml
        Try
            ' A load failure is only shown, and the transform below still runs.
            xmlDoc.Load(ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & ".xml")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
        ' Add in your XSLT document...
        Dim xslt As System.Xml.Xsl.XslTransform = New System.Xml.Xsl.XslTransform()

        'instanciamos um textwriter con el nombre del xml a generar.
        Dim writer As New System.Xml.XmlTextWriter(ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & "_gen.rtf", System.Text.Encoding.Default)
        'cargamos el xslt en memoria
        Dim xsltDoc As System.Xml.Xsl.XslTransform = New System.Xml.Xsl.XslTransform()
        xsltDoc.Load(ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & ".xslt")
        'realizamos la transformación.
        xsltDoc.Transform(xmlDoc, Nothing, writer, Nothing)
        'cerramos o fich
        writer.Close()
        ' Post-processes the generated RTF in place; the viewer opens this same file.
        Global.funciones.funciones.Quitar_marcas_en_RTF(ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & "_gen.rtf")
    End Sub

    Private Sub cb_delegacion_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        modificado = True
    End Sub
    ''' <summary>
    ''' State 1 marks a save; grabar_estado_finalizar writes 2 through the same call.
    ''' </summary>
    Private Sub grabar_estado()
        funciones.funciones.grabar_estado(Id_Form, idiomaToInt, 1, oConn_P)
        RaiseEvent evento_estado("doc")
    End Sub
    Private Sub grabar_estado_finalizar()
        funciones.funciones.grabar_estado(Id_Form, idiomaToInt, 2, oConn_P)
        RaiseEvent evento_estado("doc")
    End Sub

    ''' <summary>
    ''' Same path as the save button, except that it records state 2.
    ''' </summary>
    Private Sub btn_finalizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_finalizar.Click
        comprobar_as_listas_de_axentes()
        grabar_datos()
        grabar_estado_finalizar()
    End Sub
    ''' <summary>
    ''' Builds one message from codes 100 (no author) and 103 (no client), joined with ", ". A
    ''' Nothing list counts the same as an empty one.
    ''' </summary>
    Private Sub comprobar_as_listas_de_axentes()
        'Comprobación das listas de axentes.
        Dim mensaxe_erro As String = ""
        'Compróbase que se introduciu polo menos un arquitecto coa autoría do proxecto
        If Control_lista_axentes_arquitecto_autor.Elementos Is Nothing Then
            mensaxe_erro += mostrar_mensaje(100, False, MsgBoxStyle.Information, "")
        Else
            If Control_lista_axentes_arquitecto_autor.Elementos.Length <= 0 Then
                mensaxe_erro += mostrar_mensaje(100, False, MsgBoxStyle.Information, "")
            End If
        End If
        'Compróbase que se introduciu polo menos un cliente
        If Control_lista_axentes_cliente.Elementos Is Nothing Then
            If mensaxe_erro = "" Then
                mensaxe_erro += mostrar_mensaje(103, False, MsgBoxStyle.Information, "")
            Else
                mensaxe_erro += ", " + mostrar_mensaje(103, False, MsgBoxStyle.Information, "")
            End If
        Else
            If Control_lista_axentes_cliente.Elementos.Length <= 0 Then
                If mensaxe_erro = "" Then
                    mensaxe_erro += mostrar_mensaje(103, False, MsgBoxStyle.Information, "")
                Else
                    mensaxe_erro += ", " + mostrar_mensaje(103, False, MsgBoxStyle.Information, "")
                End If
            End If
        End If
        If mensaxe_erro <> "" Then
            ' The inner calls with False return text. The outer call shows the assembled warning,
            ' wrapped by codes 137 and 138, but it does not stop the caller.
            mostrar_mensaje(mostrar_mensaje(137, False, MsgBoxStyle.Information, "") + mensaxe_erro + ". " + Chr(10) + mostrar_mensaje(138, False, MsgBoxStyle.Information, ""), MsgBoxStyle.Exclamation)

        End If
    End Sub

    ''' <summary>
    ''' A change in any of the four lists marks the form as modified.
    ''' </summary>
    Private Sub Control_lista_axentes_Evento_modificouse(ByVal c As Agentes.Control_lista_axentes) Handles Control_lista_axentes_arquitecto_autor.Evento_modificouse, Control_lista_axentes_constructor.Evento_modificouse, Control_lista_axentes_cliente.Evento_modificouse, Control_lista_axentes_arquitecto.Evento_modificouse
        modificado = True
    End Sub



    ''' <summary>
    ''' Closes any earlier viewer so only one stays open. It then opens the new one as an MDI child
    ''' at this form's position.
    ''' </summary>
    Private Sub generar_rtf(ByVal fich As String, ByVal dir As String)
        fichero = fich
        directorio = dir
        montar_xml()
        genera_rtf()
        If Not form_visualizador Is Nothing Then
            form_visualizador.Close()
        End If
        form_visualizador = New VisualizadorRTF.visualizadorRTF
        form_visualizador.fichero = ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & "_gen.rtf"
        form_visualizador.MdiParent = Me.ParentForm
        form_visualizador.Left = Me.Left
        form_visualizador.Top = Me.Top
        form_visualizador.Show()
    End Sub

    ''' <summary>
    ''' Saves without the agent check and never cancels the close.
    ''' </summary>
    Private Sub frm_final_direcc_obra_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
        If modificado Then
            grabar_datos()
            grabar_estado()
        End If
    End Sub
End Class
