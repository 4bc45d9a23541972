' Edits the plot data of a project: surface area, the four boundaries with who supplied each one,
' the Informe_geo check box and two rich-text descriptions (topography and orientation), spread
' over two panels. On load it makes sure the boundary table and the description columns exist,
' fills the controls from the project database, and only then wires the change handlers, so
' loading does not mark the form as changed. Saving writes the boundary rows, the Pro_Nec_Dat_Fin
' row and the rich-text files, then builds an XML report from catalogue texts and transforms it
' into an RTF file. The preview button uses the same XML-then-RTF path, and closing with pending
' changes runs the full save.
Imports System.IO
Public Class Form_Proyecto_Basico_datos_finca
    Inherits formulario_resx.form_resx
    ''' <summary>
    ''' oConn_P is used for Pro_Nec_Dat_Fin, datos_finca_lindes, Datos_Proyecto and the form state;
    ''' oConn_Cat is used for datos_finca_textos and for looking up the RTF file name and folder.
    ''' </summary>
    Public oConn_P As OleDb.OleDbConnection
    Public oConn_G As OleDb.OleDbConnection
    Public oConn_Cat As OleDb.OleDbConnection
    Public id_proyecto As Integer
    ''' <summary>
    ''' Shared result slot for every database call in the form, so each query or update overwrites
    ''' what the previous one left; a check must read it right after the call it belongs to.
    ''' </summary>
    Public error_txt As String = ""
    ''' <summary>
    ''' Set by every change handler and cleared after a load or a successful save; the Closing
    ''' handler saves only while it is True.
    ''' </summary>
    Private modificado As Boolean = False
    ''' <summary>
    ''' Two slots, Panel2 and Panel3, filled on load; panel_actual is the zero-based index of the
    ''' visible one.
    ''' </summary>
    Private paneles(1) As Panel
    Private panel_actual As Integer
    Public ruta_proyecto As String
    ''' <summary>
    ''' Base name and folder of the generated files: the report XML, the temporary XSLT and the
    ''' final "_gen.rtf" are all built from ruta_proyecto + directorio + separator + fichero.
    ''' </summary>
    Friend fichero, directorio As String
    Private func As funciones.funciones = New funciones.funciones()
    Private acceso_bd As Acceso_datos.Acceso_datos = New Acceso_datos.Acceso_datos()
    ''' <summary>
    ''' Kept so that a second preview closes the first window before opening a new one.
    ''' </summary>
    Private form_visualizador As VisualizadorRTF.visualizadorRTF
    Private meses() As String = {"Enero", "Febrero", "Marzo", "Abril", "Mayo", "Junio", "Julio", _
                      "Agosto", "Septiembre", "Octubre", "Noviembre", "Diciembre"}
    ''' <summary>
    ''' Raised with "memoria" after each state write, so listeners can refresh.
    ''' </summary>
    Public Event evento_estado(ByVal menu As String)
    ''' <summary>
    ''' Groups the controls of one boundary: the owner, deed and "other" check boxes plus the text
    ''' box for the "other" source.
    ''' </summary>
    Private Structure estLindes
        Dim ck1 As CheckBox
        Dim ck2 As CheckBox
        Dim ck3 As CheckBox
        Dim tbOtros As TextBox
    End Structure
    ''' <summary>
    ''' Four entries in the order north, south, east, west; the index is also the id column of
    ''' datos_finca_lindes.
    ''' </summary>
    Private lindes(3) As estLindes

    Public Sub New()
        MyBase.New()
        InitializeComponent()
        ' Attached here instead of with Handles, so the save-on-close check runs for every close,
        ' including one started by lb_cierra_form.
        AddHandler Me.Closing, AddressOf Form_Estudio_Previo_datos_finca_Closing
    End Sub

    'Intercambia los paneles activos emulando un chekpoint

    Private Sub LinkLabel_anterior_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel_anterior.LinkClicked
        Dim i As Integer
        ' At the first panel nothing changes, but the progress bar is still set below, which keeps
        ' it in step with panel_actual.
        If (panel_actual > 0) Then
            panel_actual = panel_actual - 1
            For i = 0 To paneles.Length - 1
                paneles(i).Visible = False
            Next
            paneles(panel_actual).Visible = True
        End If
        ' The progress control counts from 1, so panel index 0 shows as step 1.
        progressCaracteristicas.PosicionActual = panel_actual + 1
    End Sub

    Private Sub LinkLabel_siguiente_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel_siguiente.LinkClicked
        Dim i As Integer
        ' At the last panel (index 1) the click does nothing except refresh the progress bar.
        If (panel_actual < (paneles.Length - 1)) Then
            panel_actual = panel_actual + 1
            For i = 0 To paneles.Length - 1
                paneles(i).Visible = False
            Next
            paneles(panel_actual).Visible = True
        End If
        progressCaracteristicas.PosicionActual = panel_actual + 1
    End Sub

    Private Sub progressCaracteristicas_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles progressCaracteristicas.MouseDown
        Dim widthVentana, widthContrtol As Integer
        Dim AnchoOperativo As Integer
        Dim AnchoPaso As Double
        Dim pasoActual As Double


        widthContrtol = sender.location.x
        widthVentana = sender.size.width
        AnchoOperativo = widthVentana
        ' Each step gets an equal share of the control width; with two steps and a width of 600
        ' each step is 300 pixels wide.
        AnchoPaso = Math.Round(AnchoOperativo / progressCaracteristicas.PasosTotales)
        ' Integer division picks the step under the click. With width 809, 809 / 2 = 404.5
        ' rounds to 404, so a click at X 500 gives step 1, the second panel.
        pasoActual = e.X \ AnchoPaso
        ' A click past the last step, which rounding can produce near the right edge, leaves the
        ' current panel unchanged.
        If (pasoActual < (progressCaracteristicas.PasosTotales) And pasoActual >= 0) Then
            panel_actual = pasoActual
            Dim i As Integer
            For i = 0 To paneles.Length - 1
                paneles(i).Visible = False
            Next
            paneles(panel_actual).Visible = True
        End If
        progressCaracteristicas.PosicionActual = panel_actual + 1
    End Sub
    Private Sub btn_grabar_datos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_grabar_datos.Click
        grabar_datos()
        grabar_estado()
    End Sub
    ''' <summary>
    ''' Save order: boundary rows first, then the single plot row, then the rich-text files, then
    ''' the XML and RTF report; the modified flag is cleared at the end.
    ''' </summary>
    Private Sub grabar_datos()
        Dim acceso As Acceso_datos.Acceso_datos
        Dim consulta As String
        Dim oDatSet As System.Data.DataSet
        Dim superficie_parcela As String

        acceso = New Acceso_datos.Acceso_datos
        acceso.conexion = oConn_P
        ' Runs before the plot row is written; its result in error_txt is replaced by the SELECT
        ' that follows.
        grabar_lindes()

        consulta = "SELECT * FROM Pro_Nec_Dat_Fin"
        oDatSet = acceso.ejecuta_consulta(consulta, error_txt)
        ' An empty box is stored as Null, so it comes back empty.
        If tb_superficie_parcela.Text = "" Then
            superficie_parcela = "Null"
        Else
            superficie_parcela = funciones.funciones.obten_doble(tb_superficie_parcela.Text)
        End If
        If error_txt = "" Then
            Dim reg As Integer
            ' The table is treated as holding one row: if any row exists it is updated, otherwise
            ' one is inserted.
            reg = oDatSet.Tables(0).Rows.Count
            If (reg > 0) Then
                ' The UPDATE has no WHERE clause, so it applies to every row of the table. Text
                ' values are wrapped in double quotes with inner quotes doubled, and a decimal
                ' comma becomes a dot, so "12,5" is written as 12.5. The check box is written as
                ' its text True or False. Desc_Top and Desc_Orientacion are blanked because their
                ' content is kept in the rich-text files.
                consulta = "UPDATE Pro_Nec_Dat_Fin SET Superficie_parcela = " + Replace(superficie_parcela.ToString, ",", ".") + ", Linde_norte = """ + Replace(tb_linde_N.Text, """", """""") + """, Linde_Sur = """ + Replace(tb_linde_S.Text, """", """""") + """,Linde_Este = """ + Replace(tb_linde_E.Text, """", """""") + """,Linde_Oeste = """ + Replace(tb_linde_O.Text, """", """""") + """, Desc_Top = '', Desc_Orientacion = '', Informe_geo = " + ck_informe_geo.Checked.ToString
                error_txt = acceso.ejecuta_actualizacion(consulta)
            Else
                ' Same values and quoting as the UPDATE, for the first save of a project where the
                ' table has no row yet.
                consulta = "INSERT INTO Pro_Nec_Dat_Fin (Superficie_parcela,Linde_norte,Linde_Sur,Linde_Este,Linde_Oeste,Desc_Top,Informe_geo,Desc_Orientacion) VALUES " +
                "(" + Replace(superficie_parcela.ToString, ",", ".") + ",""" + Replace(tb_linde_N.Text, """", """""") + """,""" + Replace(tb_linde_S.Text, """", """""") + """," +
                """" + Replace(tb_linde_E.Text, """", """""") + """,""" + Replace(tb_linde_O.Text, """", """""") + """,'', " + ck_informe_geo.Checked.ToString + ",'')"
                error_txt = acceso.ejecuta_actualizacion(consulta)


            End If
        End If
        ' Copied now because montar_xml later passes error_txt to its own queries, which would
        ' replace this save's result.
        Dim error_guardado As String = error_txt
        If error_guardado <> "" Then mostrar_mensaje(error_guardado, MsgBoxStyle.Exclamation)
        acceso = Nothing

        'gerenadmos los ficheros de texto para los textos enriquecidos
        Dim coleTextControl(2) As controles.TextControl_01
        coleTextControl(0) = TextControl_desc_topografica
        coleTextControl(1) = TextControl_desc_orientacion

        ' The folder 07 BD/Textos plus the form name must match the path used by
        ' Cargar_TextControis on load, or the saved descriptions will not come back.
        funciones.funciones.Gardar_TextControis(coleTextControl, ruta_proyecto + Path.DirectorySeparatorChar + "07 BD" + Path.DirectorySeparatorChar + "Textos" + Path.DirectorySeparatorChar + Me.Name)



        ' The file name and folder come from the catalogue for this form and language; montar_xml
        ' and genera_rtf build their paths from them, so these lookups must run first.
        fichero = funciones.funciones.get_fichero_rtf(Me.Id_Form, Me.idiomaToInt, Me.oConn_Cat, "documentos")
        directorio = funciones.funciones.get_directorio_rtf(Me.Id_Form, Me.idiomaToInt, Me.oConn_Cat, "documentos")
        'grabamos el documento xml
        montar_xml()
        'Leemos el xslt y el xml y generamos un rtf temporal
        genera_rtf()

        ' Cleared only after every step above has run and the parcel data was saved.
        If error_guardado = "" Then modificado = False
    End Sub
    Private Sub grabar_estado()
        ' Writes state 1 for this form and language; grabar_estado_finalizar writes 2. Both notify
        ' listeners afterwards.
        funciones.funciones.grabar_estado(Me.Id_Form, idiomaToInt, 1, oConn_P)
        RaiseEvent evento_estado("memoria")
    End Sub
    Private Sub grabar_estado_finalizar()
        funciones.funciones.grabar_estado(Me.Id_Form, idiomaToInt, 2, oConn_P)
        RaiseEvent evento_estado("memoria")
    End Sub
    Private Sub carga_meses()

        ' Language 0 loads Spanish month names and 1 loads Galician ones; any other value keeps
        ' the array as it was.
        Select Case idiomaToInt()
            Case 0
                meses = {"Enero", "Febrero", "Marzo", "Abril", "Mayo", "Junio", "Julio", _
                                      "Agosto", "Septiembre", "Octubre", "Noviembre", "Diciembre"}
            Case 1
                meses = {"Xaneiro", "Febreiro", "Marzo", "Abril", "Maio", "Xuño", "Xullo", _
                                      "Agosto", "Setembro", "Outubro", "Novembro", "Decembro"}

        End Select

    End Sub

    Private Sub Form_Estudio_Previo_datos_finca_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim acceso As Acceso_datos.Acceso_datos
        Dim oDataex As System.Data.DataSet
        acceso = New Acceso_datos.Acceso_datos
        'Comprobamos si el campo existe y si no  no lo creamos, es por cambios posteriores de la estructura de la base de datos.

        funciones.funciones.compruebaExisteTabla("datos_finca_lindes", oConn_P, " (id int,ck1 bit,ck2 bit,ck3 bit,otros text(255) NULL)")
        ' Passes the column definition TEXT NULL for both description columns on every load,
        ' before any row is read.
        funciones.funciones.modifica_campo_tabla("Pro_Nec_Dat_Fin", " Desc_Top ", " TEXT NULL ", Me.oConn_P)
        funciones.funciones.modifica_campo_tabla("Pro_Nec_Dat_Fin", " Desc_Orientacion ", " TEXT NULL ", Me.oConn_P)
        ' Binds the boundary slots and loads their saved values before any change handler is
        ' attached, so filling them does not set modificado.
        carga_lindes()

        carga_meses()
        ' The panels are hidden and only the first is shown, so the form always opens on step one.
        paneles(0) = Me.Panel2
        paneles(1) = Me.Panel3
        Dim i As Integer
        For i = 0 To paneles.Length - 1
            paneles(i).Visible = False
        Next

        paneles(0).Visible = True
        acceso.conexion = oConn_P
        oDataex = acceso.ejecuta_consulta("SELECT * FROM Pro_Nec_Dat_Fin ", error_txt)
        acceso = Nothing
        If error_txt = "" Then
            ' With no saved row the controls keep their designer values; change tracking is still
            ' wired below.
            If oDataex.Tables(0).Rows.Count > 0 Then
                ' FixNull is applied to each nullable text column, so a Null reaches the text box
                ' through it rather than as a DBNull.
                tb_superficie_parcela.Text = funciones.funciones.FixNull(oDataex.Tables(0).Rows(0).Item("Superficie_parcela"))
                tb_linde_N.Text = funciones.funciones.FixNull(oDataex.Tables(0).Rows(0).Item("Linde_Norte"))
                tb_linde_S.Text = funciones.funciones.FixNull(oDataex.Tables(0).Rows(0).Item("Linde_Sur"))
                tb_linde_E.Text = funciones.funciones.FixNull(oDataex.Tables(0).Rows(0).Item("Linde_Este"))
                tb_linde_O.Text = funciones.funciones.FixNull(oDataex.Tables(0).Rows(0).Item("Linde_Oeste"))

                TextControl_desc_topografica.Text = funciones.funciones.FixNull(oDataex.Tables(0).Rows(0).Item("Desc_Top"))
                ' The antecedents window writes its row without the plot columns, which stay null.
                If Not IsDBNull(oDataex.Tables(0).Rows(0).Item("Informe_geo")) Then ck_informe_geo.Checked = oDataex.Tables(0).Rows(0).Item("Informe_geo")
                TextControl_desc_orientacion.Text = funciones.funciones.FixNull(oDataex.Tables(0).Rows(0).Item("Desc_Orientacion"))
            End If
            ' These handlers are added only after the controls have been filled; adding them first
            ' would mark the form as changed on every open.
            AddHandler tb_linde_E.TextChanged, AddressOf tb_Textchanged
            AddHandler tb_linde_N.TextChanged, AddressOf tb_Textchanged
            AddHandler tb_linde_O.TextChanged, AddressOf tb_Textchanged
            AddHandler tb_linde_S.TextChanged, AddressOf tb_Textchanged

            ' Handlers are wired only when the read succeeded, so after a failed read text edits
            ' are not tracked.
            AddHandler tb_superficie_parcela.TextChanged, AddressOf tb_Textchanged
            ' Who gave each boundary's data counts as a change too, so closing the window saves it.
            For i = 0 To lindes.Length - 1
                AddHandler lindes(i).ck1.CheckedChanged, AddressOf tb_Textchanged
                AddHandler lindes(i).ck2.CheckedChanged, AddressOf tb_Textchanged
                AddHandler lindes(i).ck3.CheckedChanged, AddressOf tb_Textchanged
                AddHandler lindes(i).tbOtros.TextChanged, AddressOf tb_Textchanged
            Next
            Dim coleGroupBox(1) As controles.TextControl_01

            coleGroupBox(0) = TextControl_desc_topografica
            coleGroupBox(1) = TextControl_desc_orientacion

            ' Runs after the description columns have been copied in, so whatever it loads into
            ' the two controls is applied last.
            funciones.funciones.Cargar_TextControis(coleGroupBox, ruta_proyecto + Path.DirectorySeparatorChar + "07 BD" + Path.DirectorySeparatorChar + "Textos" + Path.DirectorySeparatorChar + Me.Name)


            ' Needed because ck_informe_geo and the two rich-text controls use Handles clauses
            ' that already fired while the values were loaded.
            modificado = False
        End If


    End Sub


    ''' <summary>
    ''' Allows digits, comma, dot, Backspace and Enter in the surface box and swallows every other
    ''' key. Enter is also swallowed and moves focus to the next control in tab order.
    ''' </summary>
    Private Sub TextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tb_superficie_parcela.KeyPress
        If Char.IsDigit(e.KeyChar) = False Then
            If e.KeyChar <> Convert.ToChar(Keys.Back) And e.KeyChar <> "," And e.KeyChar <> "." And e.KeyChar <> Convert.ToChar(Keys.Enter) Then
                e.Handled = True
                Exit Sub
            End If

            If (e.KeyChar = Convert.ToChar(Keys.Enter)) Then
                e.Handled = True

                Me.SelectNextControl(sender, True, False, True, True)

            End If

        End If

    End Sub

    Private Sub ck_informe_geo_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ck_informe_geo.CheckedChanged
        modificado = True
    End Sub


    Private Sub tb_Textchanged(ByVal sender As Object, ByVal e As System.EventArgs)
        modificado = True
    End Sub


    Private Sub Date_aprobacion_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        modificado = True
    End Sub

    Private Sub Date_licencia_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        modificado = True
    End Sub


    ''' <summary>
    ''' Same save as btn_grabar_datos, but it records state 2 instead of 1.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        grabar_datos()
        grabar_estado_finalizar()

    End Sub
    ''' <summary>
    ''' Refreshes the file name and folder, regenerates the report, and opens the "_gen.rtf" that
    ''' genera_rtf writes at the same path.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        fichero = funciones.funciones.get_fichero_rtf(Me.Id_Form, Me.idiomaToInt, Me.oConn_Cat, "documentos")
        directorio = funciones.funciones.get_directorio_rtf(Me.Id_Form, Me.idiomaToInt, Me.oConn_Cat, "documentos")

        generar_rtf(fichero, directorio)
        ' Closes the previous preview so that only one viewer window stays open for this form.
        If Not form_visualizador Is Nothing Then form_visualizador.Close()
        form_visualizador = Global.funciones.clase_xml.visualizar_rtf(Me, ruta_proyecto & directorio & IO.Path.DirectorySeparatorChar & fichero & "_gen.rtf")
    End Sub


    Private Sub montar_xml()
        Dim oDataSetTextos As System.Data.DataSet
        Dim oDataSetDatos As System.Data.DataSet
        Dim consulta As String
        Dim sw As StreamWriter
        Dim linea As String
        Dim ruta_parcela, numero_parcela, municipio_parcela, provincia_parcela As String
        sw = New StreamWriter(Me.ruta_proyecto + directorio + Path.DirectorySeparatorChar + fichero + ".xml", False, System.Text.Encoding.UTF8)
        ' The Finally block closes the writer even when a query or lookup below throws, so the XML
        ' file is not left open for genera_rtf.
        Try

        acceso_bd.conexion = Me.oConn_P
        oDataSetDatos = acceso_bd.ejecuta_consulta("SELECT * FROM Datos_Proyecto where ruta_proyecto = """ & Me.ruta_proyecto & """", error_txt)

        'montamos el xml   
        linea = "<?xml version=""1.0"" encoding=""UTF-8"" ?>"
        linea = linea + "<?xml-stylesheet href=""24-NBE_CT-79KG.xslt"" type=""text/xsl""?>" + "<informe>"
        linea = linea + "<titulo_rtf>" + Label1.Text + "</titulo_rtf>"

        'Leemos la tabla de textos para saber como están
        acceso_bd.conexion = Me.oConn_Cat
        ' The row for the current language supplies the templates for the situation, surface and
        ' boundaries sections.
        consulta = "SELECT * FROM datos_finca_textos where idioma=" & Me.idiomaToInt()
        oDataSetTextos = acceso_bd.ejecuta_consulta(consulta, error_txt)

        'Ahora montamos las distintas partes del informe
        'Peimero la introduccion y luego las partes


        'generar la introduccion
        If error_txt = "" Then
            If oDataSetTextos.Tables(0).Rows.Count > 0 Then

                If oDataSetDatos.Tables(0).Rows.Count > 0 Then
                    ruta_parcela = funciones.funciones.FixNull(oDataSetDatos.Tables(0).Rows(0).Item("direccion"))
                    numero_parcela = funciones.funciones.FixNull(oDataSetDatos.Tables(0).Rows(0).Item("numero_direccion"))
                    municipio_parcela = funciones.funciones.FixNull(oDataSetDatos.Tables(0).Rows(0).Item("municipio"))
                    provincia_parcela = funciones.funciones.FixNull(oDataSetDatos.Tables(0).Rows(0).Item("provincia"))

                    Dim linea_situacion_parcela As String = funciones.funciones.FixNull(oDataSetTextos.Tables(0).Rows(0).Item("situacion_parcela"))
                    ' Each address value is escaped for XML before it replaces its placeholder, so
                    ' characters such as < in an address do not break the document.
                    linea_situacion_parcela = Replace(linea_situacion_parcela, "@direccion_parcela!", Global.funciones.clase_xml.pasar_texto_a_texto_xml(ruta_parcela))
                    linea_situacion_parcela = Replace(linea_situacion_parcela, "@numero_parcela!", Global.funciones.clase_xml.pasar_texto_a_texto_xml(numero_parcela))
                    linea_situacion_parcela = Replace(linea_situacion_parcela, "@municipio_parcela!", Global.funciones.clase_xml.pasar_texto_a_texto_xml(municipio_parcela))
                    linea_situacion_parcela = Replace(linea_situacion_parcela, "@provincia_parcela!", Global.funciones.clase_xml.pasar_texto_a_texto_xml(provincia_parcela))

                    linea = linea + "<situacion_parcela>" + linea_situacion_parcela + "</situacion_parcela>"

                End If

                ' The surface section appears only when a value was typed; the number replaces
                ' @superficie_parcela! in the template.
                If tb_superficie_parcela.Text <> "" Then linea = linea + "<superficie_parcela>" + Replace(funciones.funciones.FixNull(oDataSetTextos.Tables(0).Rows(0).Item("superficie_parcela")), "@superficie_parcela!", tb_superficie_parcela.Text) + "</superficie_parcela>"
                linea = linea + "<lindes> " + funciones.funciones.FixNull(oDataSetTextos.Tables(0).Rows(0).Item("lindes"))
                ' \tab and \par are RTF control words carried as text, so after the transform each
                ' boundary with a value becomes its own tabbed paragraph. The phrase from
                ' textos_lindes is appended after the boundary text.
                If tb_linde_N.Text <> "" Then linea = linea & "\tab NORTE:" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(tb_linde_N.Text) & textos_lindes(Me.ck_norte_1.Checked, Me.ck_norte_2.Checked, Me.ck_norte_3.Checked, Global.funciones.clase_xml.pasar_texto_a_texto_xml(Me.tb_norte_otros.Text)) & " \par"
                If tb_linde_S.Text <> "" Then linea = linea & "\tab SUR:" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(tb_linde_S.Text) & textos_lindes(Me.ck_sur_1.Checked, Me.ck_sur_2.Checked, Me.ck_sur_3.Checked, Global.funciones.clase_xml.pasar_texto_a_texto_xml(Me.tb_sur_otros.Text)) & " \par"
                ' Unlike the other three, the east label is read from the message resources
                ' through mostrar_mensaje instead of being written literally.
                If tb_linde_E.Text <> "" Then linea = linea & "\tab " & mostrar_mensaje("texto_lindes_16", False, MsgBoxStyle.Information, "") & Global.funciones.clase_xml.pasar_texto_a_texto_xml(tb_linde_E.Text) & textos_lindes(Me.ck_este_1.Checked, Me.ck_este_2.Checked, Me.ck_este_3.Checked, Global.funciones.clase_xml.pasar_texto_a_texto_xml(Me.tb_este_otros.Text)) & " \par"
                If tb_linde_O.Text <> "" Then linea = linea & "\tab OESTE:" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(tb_linde_O.Text) & textos_lindes(Me.ck_oeste_1.Checked, Me.ck_oeste_2.Checked, Me.ck_oeste_3.Checked, Global.funciones.clase_xml.pasar_texto_a_texto_xml(Me.tb_oeste_otros.Text)) & " \par"
                linea = linea + "</lindes>"
            End If
        End If
        ' As in the basic project's plot window, a label goes only with its typed text.
        If TextControl_desc_topografica.TextControl.Text <> "" Then
            ' Only the heading is written here, read from the language resources; the description
            ' text itself is inserted into the RTF later by genera_rtf.
            linea = linea + "<topografia_terreo>" + Idiomas.IdiomasUtilidades.leer_arquivo_resx("Proy_basico_Datos_finca_topografia", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "Textos_xml", False) + "</topografia_terreo>"
        End If
        If TextControl_desc_orientacion.TextControl.Text <> "" Then
            linea = linea + "<orientacion_terreo>" + Idiomas.IdiomasUtilidades.leer_arquivo_resx("Proy_basico_Datos_finca_orientacion", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "Textos_xml", False) + "</orientacion_terreo>"
        End If

        ' Applied to the whole string at once, so accents in fixed labels and templates are
        ' converted as well as those in typed text.
        linea = funciones.funciones.pasar_texto_a_texto_xml_rtf_acentos(linea)
        sw.WriteLine(linea)
        ' Closes the <informe> element that was opened at the start of the string.
        sw.WriteLine("</informe>")

        Finally
            sw.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Builds a temporary XSLT, transforms the report XML into "_gen.rtf" with the system default
    ''' encoding, strips markers from the result, then inserts the two rich-text descriptions. Any
    ''' load or transform failure shows the message and stops before the insertion.
    ''' </summary>
    Private Sub genera_rtf()
        Dim directorio_actual, ruta_salida As String
        Dim vectorElementos(1) As String
        Dim colecTextControl(1) As controles.TextControl_01
        directorio_actual = System.IO.Directory.GetCurrentDirectory.ToString

        ruta_salida = ruta_proyecto + directorio + Path.DirectorySeparatorChar + fichero

        'Generamos el xslt temporal
        func.gen_xslt(fichero + ".rtf", directorio, fichero, ruta_proyecto, directorio_actual)

        Dim xmlDoc As New System.Xml.XmlDocument
        directorio_actual = System.IO.Directory.GetCurrentDirectory.ToString

        Try
            xmlDoc.Load(ruta_proyecto + directorio + Path.DirectorySeparatorChar + fichero + ".xml")
        Catch ex As Exception
            mostrar_mensaje(ex.Message, MsgBoxStyle.Exclamation)
            Exit Sub
        End Try

        Dim ObjTransformador As New System.Xml.Xsl.XslTransform
        Dim direc As System.Xml.XmlTextWriter = Nothing
        Try
            direc = New System.Xml.XmlTextWriter(ruta_proyecto + directorio + Path.DirectorySeparatorChar + fichero + "_gen.rtf", System.Text.Encoding.Default)
            ObjTransformador.Load(ruta_proyecto + directorio + Path.DirectorySeparatorChar + fichero + ".xslt")
            ObjTransformador.Transform(xmlDoc, Nothing, direc, Nothing)
            direc.Close()
            funciones.funciones.Quitar_marcas_en_RTF(ruta_salida + "_gen.rtf")
        Catch ex As Exception
            ' The writer is closed on failure as well, so the partly written RTF file is not left
            ' locked.
            If direc IsNot Nothing Then direc.Close()
            mostrar_mensaje(ex.Message, MsgBoxStyle.Exclamation)

            Exit Sub
        End Try

        ' Element names and controls are matched by position: index 0 is the topography text and
        ' index 1 the orientation text.
        vectorElementos(0) = "des_topografica"
        colecTextControl(0) = TextControl_desc_topografica

        vectorElementos(1) = "des_orientacion"
        colecTextControl(1) = TextControl_desc_orientacion

        funciones.funciones.Insertar_textos_TXTextControl(vectorElementos, colecTextControl, ruta_salida, TextControl_invisible.TextControl, "_gen.rtf")
    End Sub

    Private Sub lb_cierra_form_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lb_cierra_form.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The "other" text box is shown only while its check box is ticked; this also runs when
    ''' carga_lindes sets the saved value, so visibility matches the loaded state.
    ''' </summary>
    Private Sub ck_norte_3_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ck_norte_3.CheckedChanged
        If sender.checked Then
            tb_norte_otros.Visible = True
        Else
            tb_norte_otros.Visible = False
        End If
    End Sub

    Private Sub ck_sur_3_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ck_sur_3.CheckedChanged
        If sender.checked Then
            tb_sur_otros.Visible = True
        Else
            tb_sur_otros.Visible = False
        End If
    End Sub

    Private Sub ck_este_3_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ck_este_3.CheckedChanged
        If sender.checked Then
            tb_este_otros.Visible = True
        Else
            tb_este_otros.Visible = False
        End If
    End Sub

    Private Sub ck_oeste_3_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ck_oeste_3.CheckedChanged
        If sender.checked Then
            tb_oeste_otros.Visible = True
        Else
            tb_oeste_otros.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Builds the phrase after each boundary naming who supplied the data; ck1 is the owner, ck2
    ''' the deed, ck3 "other" with its text in sOtros. With no box checked it returns an empty
    ''' string. With owner and deed checked in language 0 it gives ", datos proporcionados por el
    ''' propietario y la escritura de la propiedad". Language 1 uses Galician connectors; any other
    ''' language value yields an empty string.
    ''' </summary>
    Private Function textos_lindes(ByVal boolProp As Boolean, ByVal boolEsc As Boolean, ByVal boolOtro As Boolean, Optional ByVal sOtros As String = "")
        Dim sRetorno As String = ""
        Dim intCount As Integer = 0
        Dim idioma As Integer
        Dim vectbool(2) As Boolean

        idioma = Me.idiomaToInt()

        vectbool(0) = boolProp
        vectbool(1) = boolEsc
        ' "Other" counts only when its text is not blank, so a ticked box with an empty text adds
        ' nothing to the phrase.
        vectbool(2) = boolOtro AndAlso sOtros.Trim() <> ""

        For i As Integer = 0 To 2
            If vectbool(i) Then
                intCount += 1
            End If

        Next

        ' No source counted means no phrase at all, not even the leading comma.
        If intCount = 0 Then
            Return sRetorno
        End If

        Select Case idioma
            Case 0
                sRetorno = ", datos proporcionados "
            Case 1
                sRetorno = ", datos proporcionados "

        End Select

        Select Case idioma
            Case 0

                If vectbool(0) Then
                    sRetorno += "por el propietario"
                    ' With the owner ticked, a count of 2 means owner plus deed or owner plus
                    ' other, and 3 means all three.
                    Select Case intCount
                        Case 2
                            If vectbool(1) Then
                                sRetorno += " y la escritura de la propiedad"
                            Else
                                sRetorno += " y " + sOtros
                            End If

                        Case 3
                            sRetorno += ", la escritura de la propiedad y " + sOtros
                    End Select
                Else
                    ' Without the owner, a count of 1 is deed or other alone and 2 is deed plus
                    ' other. For example, deed alone gives ", datos proporcionados por la
                    ' escritura de la propiedad " with a trailing space.
                    Select Case intCount
                        Case 1
                            If vectbool(1) Then
                                sRetorno += "por la escritura de la propiedad "
                            Else
                                sRetorno += "por " + sOtros
                            End If

                        Case 2
                            sRetorno += "por la escritura de la propiedad y " + sOtros
                    End Select
                End If

            Case 1
                If vectbool(0) Then
                    sRetorno += "polo propietario"
                    Select Case intCount
                        Case 2
                            If vectbool(1) Then
                                sRetorno += " e a escritura da propiedade"
                            Else
                                sRetorno += " e " + sOtros
                            End If

                        Case 3
                            sRetorno += ", a escritura da propiedade e " + sOtros
                    End Select
                Else
                    Select Case intCount
                        Case 1
                            If vectbool(1) Then
                                sRetorno += "pola escritura da propiedade "
                            Else
                                sRetorno += "por " + sOtros
                            End If

                        Case 2
                            sRetorno += "pola escritura da propiedade e " + sOtros
                    End Select
                End If

        End Select

        Return sRetorno

    End Function

    ''' <summary>
    ''' Links each slot to its controls, then reads the saved rows. The id column picks the slot;
    ''' ids outside 0 to 3 are skipped, and if two rows share an id the later one wins.
    ''' </summary>
    Private Sub carga_lindes()
        Dim consulta As String
        Dim oData As System.Data.DataSet
        Dim fila As Integer
        Dim posicion As Integer

        lindes(0).ck1 = Me.ck_norte_1
        lindes(0).ck2 = Me.ck_norte_2
        lindes(0).ck3 = Me.ck_norte_3
        lindes(0).tbOtros = Me.tb_norte_otros

        lindes(1).ck1 = Me.ck_sur_1
        lindes(1).ck2 = Me.ck_sur_2
        lindes(1).ck3 = Me.ck_sur_3
        lindes(1).tbOtros = Me.tb_sur_otros

        lindes(2).ck1 = Me.ck_este_1
        lindes(2).ck2 = Me.ck_este_2
        lindes(2).ck3 = Me.ck_este_3
        lindes(2).tbOtros = Me.tb_este_otros

        lindes(3).ck1 = Me.ck_oeste_1
        lindes(3).ck2 = Me.ck_oeste_2
        lindes(3).ck3 = Me.ck_oeste_3
        lindes(3).tbOtros = Me.tb_oeste_otros


        acceso_bd.conexion = Me.oConn_P
        consulta = "SELECT * FROM datos_finca_lindes"
        oData = acceso_bd.ejecuta_consulta(consulta, error_txt)

        If error_txt = "" Then
            For fila = 0 To oData.Tables(0).Rows.Count - 1
                posicion = oData.Tables(0).Rows(fila).Item("id")
                If posicion >= 0 And posicion < 4 Then

                    ' Setting ck3 here fires its CheckedChanged handler, which shows or hides the
                    ' matching "other" text box.
                    lindes(posicion).ck1.Checked = oData.Tables(0).Rows(fila).Item("ck1")
                    lindes(posicion).ck2.Checked = oData.Tables(0).Rows(fila).Item("ck2")
                    lindes(posicion).ck3.Checked = oData.Tables(0).Rows(fila).Item("ck3")
                    lindes(posicion).tbOtros.Text = funciones.funciones.FixNull(oData.Tables(0).Rows(fila).Item("otros"))
                End If
            Next
        End If

    End Sub

    ''' <summary>
    ''' Replaces all boundary rows: it deletes every row, then inserts one row per slot with id
    ''' equal to the slot index (0 north to 3 west). The inserts run only if the delete reported no
    ''' error.
    ''' </summary>
    Private Sub grabar_lindes()
        Dim consulta As String
        Dim vector_consultas(3) As String
        Dim i As Integer

        acceso_bd.conexion = Me.oConn_P

        consulta = "DELETE FROM datos_finca_lindes"
        error_txt = acceso_bd.ejecuta_actualizacion(consulta)

        If error_txt = "" Then
            For i = 0 To lindes.Length - 1
                ' The check boxes are written as True or False text, and the "other" text is
                ' double-quoted with inner quotes doubled.
                vector_consultas(i) = "INSERT INTO datos_finca_lindes (id,ck1,ck2,ck3,otros) VALUES (" + i.ToString + "," + lindes(i).ck1.Checked.ToString + "," +
                lindes(i).ck2.Checked.ToString + "," + lindes(i).ck3.Checked.ToString + ",""" + Replace(lindes(i).tbOtros.Text, """", """""") + """)"
            Next
            error_txt = acceso_bd.ejecuta_multiples_actualizaciones(vector_consultas)

        End If

    End Sub

    ''' <summary>
    ''' Edits in either rich-text description count as a change, so closing the form saves them.
    ''' </summary>
    Private Sub TextControl_TextoModificado(ByVal sender As controles.TextControl_01) Handles TextControl_desc_topografica.TextoModificado, TextControl_desc_orientacion.TextoModificado
        modificado = True
    End Sub

    ''' <summary>
    ''' Sets the shared file name and folder before montar_xml and genera_rtf read them.
    ''' </summary>
    Private Sub generar_rtf(ByVal fich As String, ByVal dir As String)
        fichero = fich
        directorio = dir
        montar_xml()
        genera_rtf()
    End Sub

    ''' <summary>
    ''' Saves and records state 1 only when something changed since the last load or save; the close
    ''' itself is never cancelled.
    ''' </summary>
    Private Sub Form_Estudio_Previo_datos_finca_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
        If modificado Then
            grabar_datos()
            grabar_estado()
        End If
    End Sub
End Class
