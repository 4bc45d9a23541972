''' <summary>
''' Edits the telecommunications-installation section of a project report and turns it into an XML
''' file that is rendered to RTF. On load it reads static control values and seven table-backed
''' dynamic panels from the project database, and it wires every edit control to a single change
''' flag. It also shows a step bar whose steps are the entries of paneles. Choosing the free-text
''' option removes Panel1 to Panel3 from the steps and keeps only a rich-text box; choosing the
''' assisted option inserts them back after Panel0. Saving, by button or on closing with pending
''' changes, writes the rich text, the control values and the panels, regenerates the RTF, records a
''' form state and raises evento_estado.
''' </summary>
Public Class frm_instal_teleco
    Inherits formulario_resx.form_resx

    Public Event evento_imagen(ByVal memoria As String, ByVal valor As Integer)
    Public Event evento_estado(ByVal menu As String)

    'Variables para el tratamiento y recogida de datos de la bd:
    Dim modificado As Boolean = False
    ''' <summary>
    ''' Defaults to 1. The document figures from the box itself, an empty box as one dwelling, so the
    ''' viviendas tags are produced even if the box is never edited.
    ''' </summary>
    Dim num_viviendas As Integer = 1
    ''' <summary>
    ''' Holds the panels that are steps of the progress bar, in step order. It starts with one slot,
    ''' filled with Panel0 in Load, and changes size only through Poner_Panel and Quitar_Panel,
    ''' which keep PasosTotales equal to its length.
    ''' </summary>
    Dim paneles(0) As Panel
    ''' <summary>
    ''' Zero-based index into paneles of the panel being shown; the bar's PosicionActual is
    ''' one-based, so it is always set to panel_actual + 1.
    ''' </summary>
    Dim panel_actual As Integer
    ''' <summary>
    ''' Receives the error text from ejecuta_consulta in xml_tabla and the conversion message in
    ''' Tb_num_viviendas_LostFocus.
    ''' </summary>
    Dim error_txt As String

    'Variables utilizadas para generar la memoria
    Public id_proyecto As Integer
    ''' <summary>
    ''' Root folder of the project; the rich-text file and the generated XML and RTF paths are all
    ''' built under it.
    ''' </summary>
    Public ruta_proyecto As String
    ''' <summary>
    ''' Read in Load to decide whether the free-text/assisted choice is offered; the default is the
    ''' enum's zero value.
    ''' </summary>
    Public Tipo_de_obra As Tipos_de_datos.Enumerados.Tipo_de_obras = 0
    ''' <summary>
    ''' Template name used instead of the catalog template when the free-text option is selected in
    ''' generar_rtf.
    ''' </summary>
    Public Plantilla As String = ""

    Dim tex_box_no_generados(3) As Text_box_no_gen
    Structure Text_box_no_gen
        Dim textbox As TextBox
        Dim nombre As String
        Dim tabla As String
    End Structure
    ''' <summary>
    ''' Seven entries, each pairing a panel with the table-name prefix its dynamic controls are
    ''' loaded from and saved to; filled by cargar_controles_paneles.
    ''' </summary>
    Dim paneles_control(6) As funciones.clase_paneles_dinamicos.Controles_paneles
    Dim contador_panel As Integer = 0
    Public promotor As String
    ''' <summary>
    ''' Written escaped into ubicacion_proyecto in the assisted XML, so the caller sets it before a
    ''' report is generated.
    ''' </summary>
    Public ubicacion As String


    'acceso a datos
    Dim acceso_bd As New Acceso_datos.Acceso_datos
    ''' <summary>
    ''' Project connection used for control values, panels, promoters and form state; it and
    ''' oConn_Cat must be set before Load runs.
    ''' </summary>
    Public oConn_P As OleDb.OleDbConnection
    Public oConn_G As OleDb.OleDbConnection
    ''' <summary>
    ''' Catalog connection used to look up the report's template file and output directory.
    ''' </summary>
    Public oConn_Cat As OleDb.OleDbConnection

    'Funciones de la clase "funciones"
    Dim f As New funciones.funciones

    'Declaramos formularios:

    '1)Formularios en los que mostramos los textos para seleccionar y/o visualizar el documento rtf
    Dim form_visualizadorRTF As visualizadorRTF.visualizadorRTF

    'declaramos clase
    Dim panel_din As funciones.clase_paneles_dinamicos


#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Stores the project id; Closing and the preview button are wired here with AddHandler instead
    ''' of Handles clauses.
    ''' </summary>
    Public Sub New(ByVal id As Integer)
        MyBase.New()

        'El Diseñador de Windows Forms requiere esta llamada.
        InitializeComponent()

        'Agregar cualquier inicialización después de la llamada a InitializeComponent()
        id_proyecto = id

        AddHandler MyBase.Closing, AddressOf frm_instal_teleco_Closing
        AddHandler WinButton2.Click, AddressOf WinButton2_Click
    End Sub

#End Region

#Region "Carga formulario"
    Private Sub frm_instal_teleco_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Edits in the rich-text box also raise the change flag, so closing the form saves them.
        AddHandler TextControl_011.TextControl.TextChanged, AddressOf cambia_algo

        'Declaramos variables para el control del progress:
        paneles(0) = Panel0

        'Ocultamos todos los paneles, y cargamos el primero:
        Dim i As Integer
        For i = 0 To paneles.Length - 1
            paneles(i).Visible() = False
        Next
        paneles(0).Visible() = True
        paneles(0).BringToFront()
        panel_actual = 0

        'Cargar valores no privados:
        funciones.Clase_paneis_estaticos.Cargar_valores_da_taboa_dun_formulario(Me, Me.oConn_P, Me.Name & "_controis")

        'cargar controles paneles
        cargar_controles_paneles()

        ' declaro clase
        panel_din = New funciones.clase_paneles_dinamicos(Me.oConn_P, Me.oConn_Cat, Me.id_proyecto, Me.paneles_control, Me.idioma, Nothing)

        Dim j As Integer
        For j = 0 To paneles_control.Length - 1
            If Not paneles_control(j).panel Is Nothing Then
                ' For each entry, the panel's controls are built from its table prefix first, then
                ' the stored values for this project are filled in.
                panel_din.carga_panel_form(paneles_control(j).panel, paneles_control(j).tabla)
                panel_din.carga_valores(paneles_control(j).panel, paneles_control(j).tabla)
            End If
        Next

        'cargo eventos.
        eventos_paneles(Me.Panel0)
        eventos_paneles(Me.Panel1)
        eventos_paneles(Me.Panel2)
        eventos_paneles(Me.Panel3)

        'comprobamos si tenemos que deshabilitar la barra de progreso:
        Select Case Tipo_de_obra
            ' For the three dwelling types the label is hidden and the radios stay as designed;
            ' any other type forces the free-text option and hides its chooser group, so no
            ' assisted steps exist.
            Case Tipos_de_datos.Enumerados.Tipo_de_obras.ampliacion_de_vivienda, Tipos_de_datos.Enumerados.Tipo_de_obras.reforma_de_vivienda, Tipos_de_datos.Enumerados.Tipo_de_obras.vivienda_de_nueva_construccion
                Me.Lbl_P06_01.Visible = False
            Case Else
                Me.Lbl_P06_01.Visible = True
                Me.progressCaracteristicas.Visible = False
                ' Checking this fires Radio_01_texto_CheckedChanged, which shows TPanel and sets
                ' modificado.
                Me.Radio_01_texto.Checked = True
                Me.Gbx_tipo_justificacion.Visible = False
        End Select

        comprobar_lb_siguiente_y_anterior()

        Dim tex As controles.TextControl_01()
        ReDim tex(0)
        tex(0) = TextControl_011
        ' Loads the rich text from <project>/07 BD/Textos/<form name>, the same file grabar_datos
        ' writes.
        funciones.funciones.Cargar_TextControis(tex, ruta_proyecto & IO.Path.DirectorySeparatorChar & "07 BD" & IO.Path.DirectorySeparatorChar & "Textos" & IO.Path.DirectorySeparatorChar & Me.Name)

        ' Loading values, wiring handlers and checking Radio_01_texto can all set the flag, so it
        ' is cleared last; without this, closing an unedited form would save and regenerate the
        ' report.
        modificado = False
    End Sub
#End Region

    ''' <summary>
    ''' Recreates panel_din with the current idioma and passes each dynamic panel to
    ''' cargar_idioma_en_paneles; unlike Load it neither rebuilds the panels nor reloads their
    ''' values.
    ''' </summary>
    Public Overrides Sub recargar_formulario()

        ' declaro clase
        panel_din = New funciones.clase_paneles_dinamicos(Me.oConn_P, Me.oConn_Cat, Me.id_proyecto, Me.paneles_control, Me.idioma, Nothing)

        Dim j As Integer
        For j = 0 To paneles_control.Length - 1
            If Not paneles_control(j).panel Is Nothing Then
                panel_din.cargar_idioma_en_paneles(paneles_control(j).panel, paneles_control(j).tabla, True)
            End If
        Next

    End Sub

#Region "LinkLabel para anterior y siguiente"

    Private Sub LinkLabel_anterior_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_Anterior.LinkClicked

        ' On the first step nothing moves, but the position and links are still refreshed.
        If panel_actual > 0 Then
            panel_actual -= 1
            Dim i As Integer
            For i = 0 To paneles.Length - 1
                paneles(i).Visible() = False
            Next
            paneles(panel_actual).Visible() = True
            paneles(panel_actual).BringToFront()
        End If

        progressCaracteristicas.PosicionActual = panel_actual + 1
        comprobar_lb_siguiente_y_anterior()

    End Sub

    Private Sub LinkLabel_siguiente_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_Seguinte.LinkClicked
        ' Bounded by PasosTotales, which equals paneles.Length after every insert or removal, so
        ' panel_actual stays a valid index.
        If panel_actual < progressCaracteristicas.PasosTotales - 1 Then
            panel_actual += 1
            Dim i As Integer
            For i = 0 To paneles.Length - 1
                paneles(i).Visible() = False
            Next
            paneles(panel_actual).Visible() = True
            paneles(panel_actual).BringToFront()

        End If

        progressCaracteristicas.PosicionActual = panel_actual + 1
        comprobar_lb_siguiente_y_anterior()

    End Sub
#End Region

    Private Sub progressCaracteristicas_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles progressCaracteristicas.MouseDown

        'Comprobamos si hemos "clicado" en uno de los pasos o en la flecha:
        Dim x_control As Integer 'Posicion respecto del formulario del objeto que llama al click.
        Dim w_control As Integer 'Ancho del objeto que llama al click.
        Dim pasos As Integer 'Numero de pasos del progressbar.
        Dim numero As Double 'Variable en el que guardaremos el resultado de la opercación
        Dim size_item As Double

        'Obtenemos los datos necesarios para realizar la opercación.
        x_control = sender.location.x
        w_control = sender.size.width
        pasos = progressCaracteristicas.PasosTotales

        'comprobamos a que paso corresponde el punto donde se ha hecho el click:
        size_item = Math.Round(w_control / pasos)
        numero = e.X \ size_item
        'evaluamos cual de los pasos es el resultado.

        If numero < progressCaracteristicas.PasosTotales And numero >= 0 Then
            panel_actual = numero
            Dim i As Integer
            For i = 0 To paneles.Length - 1
                paneles(i).Visible() = False
            Next
            paneles(panel_actual).Visible() = True
            paneles(panel_actual).BringToFront()
        End If

        progressCaracteristicas.PosicionActual = panel_actual + 1
        comprobar_lb_siguiente_y_anterior()
    End Sub

#Region "Funciones y subs reutilizables"

    ''' <summary>
    ''' Hides Next on the last step and Previous on the first, and hides the bar itself when there
    ''' is at most one step, as in free-text mode.
    ''' </summary>
    Private Sub comprobar_lb_siguiente_y_anterior()
        ' comprobamos si hay que quitar en anterior.
        If progressCaracteristicas.PosicionActual = progressCaracteristicas.PasosTotales Then
            Lkl_Seguinte.Visible = False
        Else
            Lkl_Seguinte.Visible = True
        End If

        If progressCaracteristicas.PosicionActual = 1 Then
            Lkl_Anterior.Visible = False
        Else
            Lkl_Anterior.Visible = True
        End If

        If progressCaracteristicas.PasosTotales <= 1 Then
            progressCaracteristicas.Visible = False
        Else
            progressCaracteristicas.Visible = True
        End If

    End Sub
    ''' <summary>
    ''' Inserts p into paneles right after p_anterior and adds a step; nothing happens if p is
    ''' already a step or p_anterior is not, so repeated calls change nothing.
    ''' </summary>
    Private Sub Poner_Panel(ByVal p As Panel, ByVal p_anterior As Panel)
        'Comprobamos cual es la posicion en la que vamos a insertar el panel:
        Dim posicion As Integer
        Dim posicion_anterior As Integer
        Dim i As Integer
        posicion = Array.IndexOf(paneles, p)
        posicion_anterior = Array.IndexOf(paneles, p_anterior)
        If posicion = -1 And posicion_anterior > -1 Then
            'declaramos tamaño
            Dim tam As Integer
            tam = paneles.Length
            ReDim Preserve paneles(tam)
            'desde donde hay que ir desplazando los paneles hacia abajo:

            For i = tam To posicion_anterior + 2 Step -1
                paneles(i) = paneles(i - 1)
            Next
            ' The panel becomes visible but goes behind the current one, so the step on screen
            ' does not change.
            p.SendToBack()
            p.Visible() = True
            paneles(posicion_anterior + 1) = p
            progressCaracteristicas.PasosTotales = paneles.Length
            comprobar_lb_siguiente_y_anterior()
        End If

    End Sub

    ''' <summary>
    ''' Removes p from paneles by shifting later entries left and shortening the array by one; a
    ''' panel that is not a step is ignored. Worked: {P0, P1, P2} minus P1 gives {P0, P2}.
    ''' </summary>
    Private Sub Quitar_Panel(ByVal p As Panel)
        'Comprobamos cual es la posicion del panel que vamos a quitar:
        Dim posicion As Integer
        Dim tam As Integer
        Dim i As Integer
        posicion = Array.IndexOf(paneles, p)
        If posicion > -1 Then
            'hay que ocultar el Panel
            paneles(posicion).Visible() = False
            'reordenar los paneles:
            'declaramos tamaño
            tam = paneles.Length
            For i = posicion To tam - 2
                paneles(i) = paneles(i + 1)
            Next
            ReDim Preserve paneles(tam - 2)
            progressCaracteristicas.PasosTotales = paneles.Length
            comprobar_lb_siguiente_y_anterior()
        End If
    End Sub

    ''' <summary>
    ''' The prefixes tie each panel to its data in panel_din; grabar_datos and generar_rtf walk all
    ''' seven entries, so each needs a panel.
    ''' </summary>
    Private Sub cargar_controles_paneles()

        Me.paneles_control(0).panel = Panel_objeto
        Me.paneles_control(0).tabla = "Ins_Tel_Obj_"
        Me.paneles_control(1).panel = Panel_normativa
        Me.paneles_control(1).tabla = "Ins_Tel_Nor_"
        Me.paneles_control(2).panel = Panel_servicios_previstos
        Me.paneles_control(2).tabla = "Ins_Tel_Ser_Pre_"
        Me.paneles_control(3).panel = Panel_desc_infraestruct
        Me.paneles_control(3).tabla = "Ins_Tel_Des_Inf_"
        Me.paneles_control(4).panel = Panel_infraest_rtv
        Me.paneles_control(4).tabla = "Ins_Tel_Inf_Rtv_"
        Me.paneles_control(5).panel = Panel_inf_rdsi
        Me.paneles_control(5).tabla = "Ins_Tel_Inf_Rds_"
        Me.paneles_control(6).panel = Panel_inf_banda_ancha
        Me.paneles_control(6).tabla = "Ins_Tel_Inf_Ban_"


    End Sub
#End Region

#Region "Función que nos genera  una cadena con los datos pasados en  una tabla de la bb.dd pasada como arguemento en xml"
    ''' <summary>
    ''' Reads every row of tabla through oConn_P and returns the DataSet's XML with the NewDataSet
    ''' wrapper removed, leaving bare row elements that can be concatenated into a larger document;
    ''' the third replace handles the self-closing form of the wrapper.
    ''' </summary>
    Private Function xml_tabla(ByVal tabla As String, ByVal nombre As String) As String
        Dim ds As DataSet
        Dim sql As String
        Dim i As Integer
        Dim xml As String
        acceso_bd.conexion = Me.oConn_P
        sql = " Select * from " & tabla
        ds = acceso_bd.ejecuta_consulta(sql, Me.error_txt)

        xml = ds.GetXml()

        xml = xml.Replace("<NewDataSet>", "")
        xml = xml.Replace("</NewDataSet>", "")
        xml = xml.Replace("<NewDataSet/>", "")

        xml_tabla = xml

    End Function
#End Region

#Region "Grabar datos, funciones utilizadas para grabar los datos y activar o desactivar el estado del formulario"

    ''' <summary>
    ''' Saves in a fixed order: rich text to its file, static controls to &lt;form
    ''' name&gt;_controis, then each dynamic panel. It then clears the flag and regenerates the
    ''' report so the RTF matches what was saved. Relies on panel_din created in Load.
    ''' </summary>
    Private Sub grabar_datos()

        Dim tex As controles.TextControl_01()
        ReDim tex(0)
        tex(0) = TextControl_011
        funciones.funciones.Gardar_TextControis(tex, ruta_proyecto & IO.Path.DirectorySeparatorChar & "07 BD" & IO.Path.DirectorySeparatorChar & "Textos" & IO.Path.DirectorySeparatorChar & Me.Name)
        'guardar valores no privados.
        funciones.Clase_paneis_estaticos.Gardar_valores_na_taboa_dun_formulario(Me, Me.oConn_P, Me.Name & "_controis")

        Dim i As Integer
        For i = 0 To paneles_control.Length - 1
            panel_din.salva_paneles(paneles_control(i).panel, paneles_control(i).tabla)
        Next
        modificado = False
        generar_rtf()


    End Sub

    ''' <summary>
    ''' Saves and records form state 1; WinButton3 does the same with state 2.
    ''' </summary>
    Private Sub WinButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WinButton1.Click
        grabar_datos()
        grabar_estado()
    End Sub

#End Region


#Region "Función que genera el rtf para la memoria"
    ''' <summary>
    ''' Writes &lt;template&gt;.xml under the project's report directory, linked to
    ''' &lt;template&gt;.xslt and wrapped in informe, and has gen_rtf render it. The free-text
    ''' option switches the template to Plantilla and sends only a title; the assisted option sends
    ''' dwelling tags, every panel's XML, the location and the promoters.
    ''' </summary>
    Private Sub generar_rtf()
        Dim ruta_plantilla As String
        Dim ruta_documento_rtf_destino As String
        Dim rtf_antiguo As String

        Dim viv As String
        Dim nombre_documento_xml As String
        ruta_plantilla = funciones.funciones.get_fichero_rtf(Me.Id_Form, Me.idiomaToInt(), Me.oConn_Cat, "documentos")
        ruta_documento_rtf_destino = funciones.funciones.get_directorio_rtf(Me.Id_Form, Me.idiomaToInt(), Me.oConn_Cat, "documentos")

        Dim f_xml As New funciones.clase_xml(Me.oConn_P, Me.oConn_Cat, Me.ruta_proyecto, Me.idioma, Nothing)
        ' declaramos el xml


        Dim str_datos As String
        Dim datos_xml As String
        Dim texto_aux As String
        Dim archivo As IO.StreamWriter
        If Radio_01_texto.Checked Then
            ' Keeps the catalog template name, whose _gen.rtf is the file the preview opens; the
            ' result built from Plantilla is moved onto it further down.
            rtf_antiguo = ruta_plantilla
            ruta_plantilla = Plantilla
            'generamos el archivo xml:

            'metemos un titulo personalizado

            texto_aux = mostrar_mensaje("titulo_teleco", False, MsgBoxStyle.Information, "")
            str_datos = str_datos & "<titulo_rtf>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(texto_aux) & "</titulo_rtf>"
        ElseIf Radio_01_asistencia.Checked Then
            ' An empty box counts as one dwelling; otherwise Val takes the leading number, so "12
            ' viv" gives 12, while text with no number gives 0 and produces no dwelling tags.
            str_datos = str_datos & tablas_numero_viviendas(If(Tb_num_viviendas.Text = "", 1, CInt(Val(Tb_num_viviendas.Text))))
            Dim i As Integer
            For i = 0 To paneles_control.Length - 1
                str_datos = str_datos & f_xml.xml_panel(paneles_control(i).panel, paneles_control(i).tabla)
            Next

            ' Location and promoter names are escaped one by one, before the whole body gets the
            ' accent conversion below.
            str_datos = str_datos & "<ubicacion_proyecto>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(ubicacion) & "</ubicacion_proyecto>" & _
                                    "<promotor_proyecto>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(cargar_promotores()) & "</promotor_proyecto>"

        End If


        ' False overwrites any earlier XML; the writer's UTF-8 matches the encoding declared on
        ' the first line.
        archivo = New IO.StreamWriter(ruta_proyecto & ruta_documento_rtf_destino & IO.Path.DirectorySeparatorChar & ruta_plantilla & ".xml", False, System.Text.Encoding.UTF8)
        archivo.WriteLine("<?xml version=""1.0"" encoding=""UTF-8"" ?>")
        archivo.WriteLine("      <?xml-stylesheet href=""" & ruta_plantilla & ".xslt"" type=""text/xsl""?>")
        archivo.WriteLine(" <informe> ")

        ' Applied once to the whole body, after every piece has been concatenated.
        str_datos = funciones.funciones.pasar_texto_a_texto_xml_rtf_acentos(str_datos)

        archivo.WriteLine(str_datos)
        archivo.WriteLine(" </informe> ")

        archivo.Close()
        ' Renders the XML just written; the writer is closed first so all of its content is
        ' flushed to disk.
        f_xml.gen_rtf(ruta_plantilla, ruta_documento_rtf_destino, False, False, False, False, False, False, "", True)


        'Cambiar los textos que tiene el usuario en el formulario.
        'Traemos esos textos en un archivo rtf temporal.
        'Abrimos el rtf temporal y traemos el texto, abrimos el que vamos a cambiar y excuchamos el texto..
        If Radio_01_texto.Checked Then
            Dim ruta_rtf As String
            Dim ruta_rtf_temp As String
            Dim ruta_txt As String
            ruta_rtf = ruta_proyecto & ruta_documento_rtf_destino & IO.Path.DirectorySeparatorChar & rtf_antiguo & "_gen.rtf"
            ruta_rtf_temp = ruta_proyecto & ruta_documento_rtf_destino & IO.Path.DirectorySeparatorChar & Plantilla & "_gen.rtf"
            ruta_txt = ruta_proyecto & ruta_documento_rtf_destino & IO.Path.DirectorySeparatorChar & Plantilla

            Dim nom_secc(0) As String
            Dim txts(0) As controles.TextControl_01
            nom_secc(0) = "mem_texto_rtf_mem"
            txts(0) = TextControl_011

            ' Puts the user's rich text into section mem_texto_rtf_mem of the document generated
            ' from Plantilla, working through the hidden text control.
            funciones.funciones.Insertar_textos_TXTextControl(nom_secc, txts, ruta_txt, Me.TextControl_08_invisible.TextControl, "_gen.rtf")


            If IO.File.Exists(ruta_rtf) Then

                Try
                    ' IO.File.Move fails when the destination exists, so the old output is deleted
                    ' first. A failure of either leaves the previous file or the temporary one in
                    ' place; the failed move, which a failed delete also causes, is shown.
                    IO.File.Delete(ruta_rtf)
                Catch ex As Exception
                End Try

            End If

            Try
                ' Moves the Plantilla result onto the catalog template's _gen.rtf, so the preview
                ' finds the free text under the usual name.
                IO.File.Move(ruta_rtf_temp, ruta_rtf)
            Catch ex As Exception
                mostrar_mensaje(ex.Message, MsgBoxStyle.Exclamation)
            End Try

            ruta_plantilla = rtf_antiguo
        End If
    End Sub
    ''' <summary>
    ''' Returns the agents with id_tipo 4 as one string, each written as nombre and apellido. They
    ''' are joined with ", ", and message 171 goes between the last two. Worked with rows A, B and
    ''' C: "A, B &lt;171&gt; C". One row gives just its name; a query error or no rows gives "".
    ''' </summary>
    Private Function cargar_promotores() As String
        Dim acceso_datos As New Acceso_datos.Acceso_datos
        Dim dataset_nombres As DataSet
        Dim error_txt As String
        Dim sql As String
        Dim promotores As String
        sql = "SELECT * FROM Datos_Agentes WHERE id_tipo = 4"
        promotores = ""
        acceso_datos.conexion = Me.oConn_P
        dataset_nombres = acceso_datos.ejecuta_consulta(sql, error_txt)

        Dim i As Integer
        Dim num As Integer
        If error_txt = "" Then
            num = dataset_nombres.Tables(0).Rows.Count
            If num > 0 Then
                Dim separador As String = " "

                For i = 0 To num - 1

                    If i < num - 2 Then
                        separador = ", "
                    ElseIf i < num - 1 Then
                        separador = " " & mostrar_mensaje(171, False, MsgBoxStyle.Information, "") & " "
                    Else
                        separador = ""
                    End If
                    promotores = promotores & dataset_nombres.Tables(0).Rows(i).Item("nombre") & " " & dataset_nombres.Tables(0).Rows(i).Item("apellido") & separador
                Next
            End If
        End If

        cargar_promotores = promotores

    End Function


#End Region

#Region "Comprobar las viviendas"
    ''' <summary>
    ''' Assigning the text to an Integer converts it implicitly, so a failed conversion keeps the
    ''' previous num_viviendas. An empty box fails silently; any other unconvertible text shows
    ''' message 43 and clears the box.
    ''' </summary>
    Private Sub Tb_num_viviendas_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tb_num_viviendas.LostFocus
        Try
            num_viviendas = Tb_num_viviendas.Text
        Catch ex As Exception
            error_txt = ex.Message
            If Tb_num_viviendas.Text <> "" Then
                mostrar_mensaje(43, True, MsgBoxStyle.Exclamation, "")
            End If
            Tb_num_viviendas.Text = ""
        End Try

    End Sub
#End Region

    ''' <summary>
    ''' Maps a dwelling count to dimension and tube-count tags. Worked: 30 gives
    ''' &lt;dimensiones&gt;600x600x800&lt;/dimensiones&gt;&lt;num_tubos&gt;5&lt;/num_tubos&gt;; 3
    ''' gives 400x400x600 and 3; 150 gives 800x700x820 and 6. Zero or a negative count returns "".
    ''' </summary>
    Private Function tablas_numero_viviendas(ByVal numero As Integer) As String
        Dim xml As String = ""
        Dim str_dimensiones As String
        Dim str_num_tubos As String
        If numero > 0 Then

            If numero <= 20 Then
                str_dimensiones = "400x400x600"
            ElseIf numero <= 100 Then
                str_dimensiones = "600x600x800"
            ElseIf numero > 100 Then
                str_dimensiones = "800x700x820"
            End If

            str_dimensiones = "<dimensiones>" & str_dimensiones & "</dimensiones>"
            ' Numero de tubos según el numero de viviendas.

            If numero <= 4 Then
                str_num_tubos = "3"
            ElseIf numero <= 20 Then
                str_num_tubos = "4"
            ElseIf numero <= 40 Then
                str_num_tubos = "5"
            Else
                str_num_tubos = "6"
            End If

            str_num_tubos = "<num_tubos>" & str_num_tubos & "</num_tubos>"

            xml = str_dimensiones & str_num_tubos
        End If
        tablas_numero_viviendas = xml
    End Function

    Private Sub WinButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WinButton3.Click
        grabar_datos()
        grabar_estado_finalizar()
    End Sub

    Private Sub WinImageButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

#Region "Sub que nos activa en el evento cuando se produce un cambio para grabar los datos"

    ''' <summary>
    ''' Walks a container recursively and attaches cambia_algo to text boxes, radio buttons and
    ''' check boxes, so any edit sets modificado.
    ''' </summary>
    Private Sub eventos_paneles(ByVal panel As Control)
        For Each c As Control In panel.Controls
            Dim tipo As String
            ' Matching is by exact type name. Derived controls get no handler unless their own
            ' name is listed, as controles.TextBox_Int (the dwellings box) is.
            tipo = (LCase(c.GetType.ToString))
            Select Case tipo
                Case "system.windows.forms.groupbox"
                    eventos_groupbox(c)
                Case "system.windows.forms.panel", "controles.transpanel"
                    eventos_paneles(c)
                Case "controles.groupb"
                    eventos_paneles(c)

                Case "system.windows.forms.textbox", "controles.textbox_int"
                    AddHandler c.TextChanged, AddressOf cambia_algo
                Case "system.windows.forms.radiobutton", "controles.control_radio_flat"
                    Dim c2 As RadioButton
                    c2 = c
                    AddHandler c2.CheckedChanged, AddressOf cambia_algo
                Case "system.windows.forms.checkbox"
                    Dim c2 As CheckBox
                    c2 = c
                    AddHandler c2.CheckedChanged, AddressOf cambia_algo
            End Select
        Next
    End Sub

    ''' <summary>
    ''' Same walk for group boxes, but it matches only the standard Windows Forms types, so custom
    ''' controls inside a group box get no handler.
    ''' </summary>
    Private Sub eventos_groupbox(ByVal groupbox As Control)
        Dim c As Control
        For Each c In groupbox.Controls
            Dim tipo As String
            tipo = (LCase(c.GetType.ToString))
            Select Case tipo
                Case "system.windows.forms.groupbox"
                    eventos_groupbox(c)
                Case "system.windows.forms.panel"
                    eventos_paneles(c)
                Case "system.windows.forms.textbox"
                    AddHandler c.TextChanged, AddressOf cambia_algo
                Case "system.windows.forms.radiobutton"
                    Dim c2 As RadioButton
                    c2 = c
                    AddHandler c2.CheckedChanged, AddressOf cambia_algo
                Case "system.windows.forms.checkbox"
                    Dim c2 As CheckBox
                    c2 = c
                    AddHandler c2.CheckedChanged, AddressOf cambia_algo
            End Select
        Next
    End Sub

    Private Sub cambia_algo(ByVal sender As Object, ByVal e As System.EventArgs)
        modificado = True
    End Sub

#End Region

#Region "Grabar el estado del formulario"
    ''' <summary>
    ''' Records state 1 for this form and language, then raises evento_estado with "memoria".
    ''' </summary>
    Private Sub grabar_estado()
        funciones.funciones.grabar_estado(Me.Id_Form, Me.idiomaToInt(), 1, Me.oConn_P)
        RaiseEvent evento_estado("memoria")
    End Sub
    Private Sub grabar_estado_finalizar()
        funciones.funciones.grabar_estado(Me.Id_Form, Me.idiomaToInt(), 2, Me.oConn_P)
        RaiseEvent evento_estado("memoria")
    End Sub
#End Region

#Region "Controles lb"

    Private Sub lb_cierra_form_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb_cierra_form.Click
        ' Closing the form runs frm_instal_teleco_Closing, which saves pending changes.
        WinImageButton1_Click(sender, e)
    End Sub
#End Region

    ''' <summary>
    ''' Panel1, Panel2 and Panel3 must be inserted in this order, because each call anchors on the
    ''' panel inserted before it; an anchor not yet in paneles makes Poner_Panel do nothing.
    ''' </summary>
    Private Sub Radio_01_asistencia_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_01_asistencia.CheckedChanged
        'ocultar
        If Radio_01_asistencia.Checked Then
            TPanel.ocultar_des()
            TPanel.Visible = False
            'mostrar el texto para asistente.
            Poner_Panel(Me.Panel1, Me.Panel0)
            Poner_Panel(Me.Panel2, Me.Panel1)
            Poner_Panel(Me.Panel3, Me.Panel2)
            modificado = True
        End If
    End Sub

    ''' <summary>
    ''' Also runs when the option is unchecked, which shows the bar again. Removal goes from the
    ''' last panel back, and panels that are not steps are skipped, so switching twice leaves
    ''' paneles consistent.
    ''' </summary>
    Private Sub Radio_01_texto_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_01_texto.CheckedChanged

        'ocultar asistente.
        If Radio_01_texto.Checked Then
            Quitar_Panel(Me.Panel3)
            Quitar_Panel(Me.Panel2)
            Quitar_Panel(Me.Panel1)
            Me.progressCaracteristicas.Visible = False
            TPanel.mostrar_des()
            TPanel.Visible = True
        Else
            Me.progressCaracteristicas.Visible = True
        End If

        modificado = True
    End Sub


    Private Sub TextControl_011_TextoModificado(ByVal sender As controles.TextControl_01) Handles TextControl_011.TextoModificado
        modificado = True
    End Sub

    Private Sub Tb_num_viviendas_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Tb_num_viviendas.KeyPress


    End Sub


    ''' <summary>
    ''' Saves and records state 1 only when something changed since the last load or save; the close
    ''' itself is never cancelled.
    ''' </summary>
    Private Sub frm_instal_teleco_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
        If modificado Then
            grabar_datos()
            grabar_estado()
        End If
    End Sub

    ''' <summary>
    ''' Regenerates the report before showing it, then replaces any open preview with a new one
    ''' under the same MDI parent and at this form's position.
    ''' </summary>
    Private Sub WinButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        generar_rtf()
        If Not form_visualizadorRTF Is Nothing Then
            form_visualizadorRTF.Close()
        End If
        form_visualizadorRTF = New VisualizadorRTF.visualizadorRTF
        ' Built from the same catalog lookups as generar_rtf, so it points at the _gen.rtf that
        ' the regeneration just produced.
        form_visualizadorRTF.fichero = ruta_proyecto & Global.funciones.funciones.get_directorio_rtf(Me.Id_Form, Me.idiomaToInt, Me.oConn_Cat, "documentos") & System.IO.Path.DirectorySeparatorChar & Global.funciones.funciones.get_fichero_rtf(Me.Id_Form, Me.idiomaToInt, Me.oConn_Cat, "documentos") & "_gen.rtf"
        form_visualizadorRTF.MdiParent = Me.ParentForm
        form_visualizadorRTF.Left = Me.Left
        form_visualizadorRTF.Top = Me.Top
        form_visualizadorRTF.Show()
    End Sub
End Class
