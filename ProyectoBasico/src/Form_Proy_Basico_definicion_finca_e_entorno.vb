' Edits the plot and surroundings data of a project in a six-step panel wizard. It stores that
' data in the project database and in text files, and builds an XML report that is turned into
' RTF. On load, the boundary checkboxes, the stored plot row and the rich text controls are filled
' in that order, and then the dirty flag is cleared; each control change sets it again. A save
' (the save button, the finish button, or closing while dirty) writes the generic control table,
' the four boundary rows, the plot row and the text files, regenerates the report, and records a
' form state announced through evento_estado. The preview button rebuilds the report from the
' current controls without saving and opens it in a viewer.
Imports System.IO
Imports functions = funciones.funciones
Imports classes_xml = funciones.clase_xml
Imports funciones.funciones
Imports Idiomas.IdiomasUtilidades

Public Class Form_Proy_Basico_definicion_finca_e_entorno
    Inherits formulario_resx.form_resx

    Public oConn_P As OleDb.OleDbConnection
    Public oConn_G As OleDb.OleDbConnection
    Public oConn_Cat As OleDb.OleDbConnection
    Public id_proyecto As Integer
    Public error_txt As String = ""
    ''' <summary>
    ''' Dirty flag: it is set by the change handlers and cleared at the end of Load and of each
    ''' save, and the Closing handler saves only while it is True.
    ''' </summary>
    Private modificado As Boolean = False
    ''' <summary>
    ''' Holds the six wizard steps at indices 0 to 5; panel_actual indexes it and the progress bar
    ''' shows panel_actual + 1, so step 1 is panel 0.
    ''' </summary>
    Private paneles(5) As System.Windows.Forms.Panel
    Private panel_actual As Integer

    Public ruta_proyecto As String

    '----------------------------------------necesrio para poder grabar un objeto------------------------------------------------
    Friend fichero As String
    ''' <summary>
    ''' fichero and directorio hold the report file name and folder looked up for this form and
    ''' language; montar_xml builds every path from them, so both must be set before it runs.
    ''' </summary>
    Friend directorio As String

    '-----------------------------------para la grabación del informe en Access-----------------------------------------------
    Private func As New functions

    ''' <summary>
    ''' Shared by carga_lindes and grabar_lindes; the other queries use a local instance.
    ''' </summary>
    Private acceso_bd As New Acceso_datos.Acceso_datos
    ''' <summary>
    ''' Viewer opened by the preview button; montar_xml closes it before rewriting the report.
    ''' </summary>
    Private form_visualizador As VisualizadorRTF.visualizadorRTF

    'bloque de código para grabar el estado del formulario 

    Public Event evento_estado(ByVal menu As String)

    ''' <summary>
    ''' Closing is wired by hand here so that unsaved changes are written when the window closes.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitializeComponent()
        AddHandler MyBase.Closing, AddressOf Form_Estudio_Previo_datos_finca_Closing
    End Sub

    ''' <summary>
    ''' Steps back one panel by hiding all of them and showing the new one; on the first panel
    ''' nothing changes, but the progress position is still set again.
    ''' </summary>
    Private Sub LinkLabel_anterior_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel_anterior.LinkClicked
        If panel_actual > 0 Then
            panel_actual = panel_actual - 1
            For i = 0 To paneles.Length - 1
                paneles(i).Visible = False
            Next
            paneles(panel_actual).Visible = True
            paneles(panel_actual).BringToFront()
        End If
        Me.progressCaracteristicas.PosicionActual = panel_actual + 1
    End Sub
    ''' <summary>
    ''' Steps forward one panel the same way; on the last panel (index 5) nothing changes.
    ''' </summary>
    Private Sub LinkLabel_siguiente_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel_siguiente.LinkClicked
        If panel_actual < paneles.Length - 1 Then
            panel_actual = panel_actual + 1
            For i = 0 To paneles.Length - 1
                paneles(i).Visible = False
            Next
            paneles(panel_actual).Visible = True
            paneles(panel_actual).BringToFront()
        End If
        Me.progressCaracteristicas.PosicionActual = panel_actual + 1
    End Sub

    ''' <summary>
    ''' Jumps to the panel whose step was clicked, working out the step from the click's x offset
    ''' inside the bar.
    ''' </summary>
    Private Sub progressCaracteristicas_MouseDown(ByVal sender As Object, _
            ByVal e As MouseEventArgs) Handles progressCaracteristicas.MouseDown

        Dim x As Integer = sender.location.x
        Dim width As Integer = sender.size.width

        Dim num_pasos As Integer = progressCaracteristicas.PasosTotales
        ' The step width is measured across the bar's whole width, as e.X is. With the designer
        ' values, 809 / 6 = 134.8, which rounds to 135. A click at e.X = 700 gives 700 \ 135 = 5,
        ' the last step, and so does a click at e.X = 805.
        Dim tamaño_paso_individual As Double = (width / num_pasos)

        Dim opcion_selecionada As Double
        Dim tamaño_paso_in_entero = Math.Round(tamaño_paso_individual)
        ' Integer division gives a zero-based step index that maps straight onto paneles.
        opcion_selecionada = e.X \ tamaño_paso_in_entero
        ' Rejects clicks beyond the last step, which a step width rounded down can produce.
        If opcion_selecionada < progressCaracteristicas.PasosTotales And opcion_selecionada >= 0 Then
            ' The range check uses PasosTotales, not paneles.Length, so the bar must have no more
            ' steps than the six panels or this index would run past the array.
            panel_actual = opcion_selecionada
            For i = 0 To paneles.Length - 1
                paneles(i).Visible = False
            Next
            paneles(panel_actual).Visible = True
            paneles(panel_actual).BringToFront()
        End If
        Me.progressCaracteristicas.PosicionActual = panel_actual + 1

    End Sub
    ''' <summary>
    ''' Saves everything, then records state 1.
    ''' </summary>
    Private Sub btn_grabar_datos_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_grabar_datos.Click
        grabar_datos()
        grabar_estado()
    End Sub
    ''' <summary>
    ''' Saves the generic controls, the boundaries, the plot row and the rich text files in that
    ''' order, then regenerates the report and clears the dirty flag.
    ''' </summary>
    Private Sub grabar_datos()
        Dim acceso_bd2 As New Acceso_datos.Acceso_datos
        acceso_bd2.conexion = oConn_P

        ' Stores the generic controls in the table named after the form plus _controis, the same
        ' table Cargar_datos reads back.
        funciones.Clase_paneis_estaticos.Gardar_valores_na_taboa_dun_formulario(Me, oConn_P, Me.Name & "_controis")
        ' Needs carga_lindes to have filled the lindes array first, which Load does.
        grabar_lindes()

        Dim consulta As String
        Dim dt_pro_nec_dat_fin As DataSet

        consulta = "SELECT * FROM Pro_Nec_Dat_Fin"
        ' error_txt receives the query error; an empty text counts as success, and if the read
        ' fails neither the UPDATE nor the INSERT is run.
        dt_pro_nec_dat_fin = acceso_bd2.ejecuta_consulta(consulta, error_txt)
        Dim superficie_parcela As String
        ' An empty area is saved as Null, so it comes back empty. The comma is swapped for a dot
        ' because the SQL needs a dot decimal, so 1250,5 becomes 1250.5.
        If Me.tb_superficie_parcela.Text = "" Then
            superficie_parcela = "Null"
        Else
            superficie_parcela = funciones.funciones.obten_doble(Me.tb_superficie_parcela.Text)
        End If

        If error_txt = "" Then
            Dim num_filas As Integer = dt_pro_nec_dat_fin.Tables(0).Rows.Count
            ' The table is treated as holding one row: with any row present it is updated,
            ' otherwise one is inserted. Text goes in double quotes with embedded quotes doubled,
            ' and the radio state goes in as True or False.
            If num_filas > 0 Then
                consulta = "UPDATE Pro_Nec_Dat_Fin SET " & _
                        "Superficie_parcela = " & Replace(superficie_parcela.ToString(), ",", ".") & ", " & _
                        "Linde_norte = """ & Replace(Me.tb_linde_N.Text, """", """""") & """, " & _
                        "Linde_Sur = """ & Replace(Me.tb_linde_S.Text, """", """""") & """," & _
                        "Linde_Este = """ & Replace(Me.tb_linde_E.Text, """", """""") & """," & _
                        "Linde_Oeste = """ & Replace(Me.tb_linde_O.Text, """", """""") & """, " & _
                        "Informe_geo = " & Me.Radio_01_Si.Checked

                error_txt = acceso_bd2.ejecuta_actualizacion(consulta)
            Else
                ' A new row gets empty Desc_Top and Desc_Orientacion; the UPDATE leaves those two
                ' columns unchanged.
                consulta = "INSERT INTO Pro_Nec_Dat_Fin (Superficie_parcela,Linde_norte,Linde_Sur,Linde_Este,Linde_Oeste,Desc_Top,Informe_geo,Desc_Orientacion) VALUES "
                consulta = consulta & "(" & _
                        Replace(superficie_parcela.ToString(), ",", ".") & "," & _
                        """" & Replace(Me.tb_linde_N.Text, """", """""") & """,""" & _
                        Replace(Me.tb_linde_S.Text, """", """""") & """,""" & _
                        Replace(Me.tb_linde_E.Text, """", """""") & """,""" & _
                        Replace(Me.tb_linde_O.Text, """", """""") & """,'', " & _
                        Radio_01_Si.Checked & _
                        ",'')"

                error_txt = acceso_bd2.ejecuta_actualizacion(consulta)

            End If

        End If
        acceso_bd2 = Nothing

        ' Looked up here because montar_xml, called below, builds the report paths from these
        ' fields.
        fichero = funciones.funciones.get_fichero_rtf(Me.Id_Form, Me.idiomaToInt, Me.oConn_Cat, "documentos")
        directorio = funciones.funciones.get_directorio_rtf(Me.Id_Form, Me.idiomaToInt, Me.oConn_Cat, "documentos")

        ' The six rich text controls are saved as files in a folder named after the form, under
        ' the project's 07 BD and Textos folders; Load reads the same path.
        Dim textControles As controles.TextControl_01() = New controles.TextControl_01(5) {TextControl_01, TextControl_02, TextControl_03, TextControl_04, TextControl_05, TextControl_07}
        funciones.funciones.Gardar_TextControis(textControles, ruta_proyecto & System.IO.Path.DirectorySeparatorChar & "07 BD" & System.IO.Path.DirectorySeparatorChar & "Textos" & System.IO.Path.DirectorySeparatorChar & Me.Name)

        ' Regenerates the report from the saved controls; clearing modificado afterwards keeps the
        ' Closing handler from saving again.
        montar_xml()
        modificado = False
    End Sub
    ''' <summary>
    ''' Ordinary saves record state 1 and the finish button records state 2; both raise
    ''' evento_estado with memoria.
    ''' </summary>
    Private Sub grabar_estado()

        funciones.funciones.grabar_estado(Me.Id_Form, Me.idiomaToInt, 1, oConn_P)
        RaiseEvent evento_estado("memoria")
    End Sub
    Private Sub grabar_estado_finalizar()

        funciones.funciones.grabar_estado(Me.Id_Form, Me.idiomaToInt, 2, oConn_P)
        RaiseEvent evento_estado("memoria")
    End Sub

    ''' <summary>
    ''' Builds the panel list, shows the first step, fills every control from the database and
    ''' files, then marks the form as unchanged.
    ''' </summary>
    Private Sub Form_Proy_Basico_definicion_finca_e_entorno_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The panel order differs from the names: Pnl_07 is the third step.
        paneles(0) = Me.Pnl_01
        paneles(1) = Me.Pnl_02
        paneles(2) = Me.Pnl_07
        paneles(3) = Me.Pnl_03
        paneles(4) = Me.Pnl_04
        paneles(5) = Me.Pnl_05

        For i = 0 To paneles.Length - 1
            paneles(i).Visible = False
        Next
        paneles(0).Visible = True
        paneles(0).BringToFront()

        ' carga_lindes runs before Cargar_datos creates datos_finca_lindes, so on a project
        ' without that table its query fails and the boundary controls keep their designer state.
        carga_lindes()
        Cargar_datos()

        ' Runs after Cargar_datos, so for any control the files restore, that text replaces the
        ' value read from the tables.
        Dim textControles As controles.TextControl_01() = New controles.TextControl_01(5) {TextControl_01, TextControl_02, TextControl_03, TextControl_04, TextControl_05, TextControl_07}
        funciones.funciones.Cargar_TextControis(textControles, ruta_proyecto & System.IO.Path.DirectorySeparatorChar & "07 BD" & System.IO.Path.DirectorySeparatorChar & "Textos" & System.IO.Path.DirectorySeparatorChar & Me.Name)

        ' Filling the controls fires their change handlers, so the flag is cleared only after all
        ' loading is done.
        modificado = False

    End Sub
    ''' <summary>
    ''' Creates missing tables and columns and restores the generic controls. It then fills the rich
    ''' text and plot fields from the first row of Proy_Basico_datos_da_finca and of
    ''' Pro_Nec_Dat_Fin.
    ''' </summary>
    Private Sub Cargar_datos()
        Dim consulta As String
        Dim numfilas As Integer
        consulta = "SELECT * FROM Proy_Basico_datos_da_finca"

        Dim errores As String
        Dim acceso_bd2 As Acceso_datos.Acceso_datos
        acceso_bd2 = New Acceso_datos.Acceso_datos
        ' Comproba que existe a taboa
        funciones.funciones.compruebaExisteTabla("Proy_Basico_datos_da_finca", oConn_P, " (id COUNTER, Texto_situacion TEXT, Texto_forma TEXT, Texto_orientacion TEXT, Texto_superficie TEXT, Texto_topografia TEXT, Texto_servidumbres TEXT, Texto_lindes TEXT)")
        funciones.funciones.compruebaExisteTabla("datos_finca_lindes", oConn_P, " (id int,ck1 bit,ck2 bit,ck3 bit,otros text(255) NULL)")
        funciones.funciones.modifica_campo_tabla("Pro_Nec_Dat_Fin", " Desc_Top ", " TEXT NULL ", oConn_P, "")
        funciones.funciones.modifica_campo_tabla("Pro_Nec_Dat_Fin", " Desc_Orientacion ", " TEXT NULL ", oConn_P, "")
        funciones.Clase_paneis_estaticos.Cargar_valores_da_taboa_dun_formulario(Me, oConn_P, (Me.Name & "_controis"))

        acceso_bd2.conexion = oConn_P
        Dim dt_pro_nec_dat_finca = acceso_bd2.ejecuta_consulta(consulta, errores)
        ' Only the first row is read; with no row or a query error, these four controls keep their
        ' current text.
        If errores = "" Then
            numfilas = dt_pro_nec_dat_finca.Tables(0).Rows.Count
            If numfilas > 0 Then

                Me.TextControl_01.TextControl.Text = FixNull(dt_pro_nec_dat_finca.Tables(0).Rows(0).Item("Texto_situacion"))
                Me.TextControl_02.TextControl.Text = FixNull(dt_pro_nec_dat_finca.Tables(0).Rows(0).Item("Texto_forma"))
                Me.TextControl_04.TextControl.Text = FixNull(dt_pro_nec_dat_finca.Tables(0).Rows(0).Item("Texto_superficie"))
                Me.TextControl_07.TextControl.Text = FixNull(dt_pro_nec_dat_finca.Tables(0).Rows(0).Item("Texto_lindes"))

            End If

        End If

        consulta = "SELECT * FROM Pro_Nec_Dat_Fin "
        dt_pro_nec_dat_finca = acceso_bd2.ejecuta_consulta(consulta, errores)
        ' A failed read leaves every plot field as it was.
        If errores <> "" Then
            Exit Sub
        End If
        numfilas = dt_pro_nec_dat_finca.Tables(0).Rows.Count
        If numfilas > 0 Then
            Me.tb_superficie_parcela.Text = FixNull(dt_pro_nec_dat_finca.Tables(0).Rows(0).Item("Superficie_parcela"))
            Me.tb_linde_N.Text = FixNull(dt_pro_nec_dat_finca.Tables(0).Rows(0).Item("Linde_Norte"))
            Me.tb_linde_S.Text = FixNull(dt_pro_nec_dat_finca.Tables(0).Rows(0).Item("Linde_Sur"))
            Me.tb_linde_E.Text = FixNull(dt_pro_nec_dat_finca.Tables(0).Rows(0).Item("Linde_Este"))
            Me.tb_linde_O.Text = FixNull(dt_pro_nec_dat_finca.Tables(0).Rows(0).Item("Linde_Oeste"))
            Me.TextControl_05.TextControl.Text = FixNull(dt_pro_nec_dat_finca.Tables(0).Rows(0).Item("Desc_Top"))
            ' The antecedents window writes its row without the plot columns, which stay null.
            If Not IsDBNull(dt_pro_nec_dat_finca.Tables(0).Rows(0).Item("Informe_geo")) Then Radio_01_Si.Checked = (dt_pro_nec_dat_finca.Tables(0).Rows(0).Item("Informe_geo"))
            Me.TextControl_03.TextControl.Text = FixNull(dt_pro_nec_dat_finca.Tables(0).Rows(0).Item("Desc_Orientacion"))
        End If

        acceso_bd2 = Nothing

    End Sub

    ''' <summary>
    ''' Finish button: saves exactly as the save button does, but records state 2.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_rematar.Click

        Me.grabar_datos()

        grabar_estado_finalizar()
    End Sub

    ''' <summary>
    ''' Preview rebuilds the report from what is on screen without writing the tables or text files,
    ''' then opens the generated _gen.rtf from the same folder as the XML.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_visualizar.Click

        fichero = funciones.funciones.get_fichero_rtf(Me.Id_Form, Me.idiomaToInt, Me.oConn_Cat, "documentos")
        directorio = funciones.funciones.get_directorio_rtf(Me.Id_Form, Me.idiomaToInt, Me.oConn_Cat, "documentos")

        generar_rtf(fichero, directorio)
        form_visualizador = funciones.clase_xml.visualizar_rtf(Me, ruta_proyecto & directorio & IO.Path.DirectorySeparatorChar & fichero & "_gen.rtf")
    End Sub

    ''' <summary>
    ''' Writes the report XML from the current controls and has gen_rtf render it. It then merges
    ''' the six rich text controls into the generated _gen.rtf through
    ''' Insertar_textos_TXTextControl.
    ''' </summary>
    Private Sub montar_xml()
        Dim nombre_informe As String
        Dim xml_clase As classes_xml
        Dim texto_xml As String = ""
        Dim texto_RTF As String = ""

        Dim datos_memoria() As String
        Dim textControles_informe() As controles.TextControl_01

        ' The path joins ruta_proyecto and directorio with no separator between them, so one of
        ' the two must supply it; any existing file is overwritten, in UTF-8.
        Dim writer As New StreamWriter(ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & ".xml", False, System.Text.Encoding.UTF8)

        xml_clase = New classes_xml(Me.oConn_P, Me.oConn_Cat, ruta_proyecto, Me.idioma, Nothing)
        nombre_informe = Me.ruta_proyecto & Me.directorio & System.IO.Path.DirectorySeparatorChar & Me.fichero

        ReDim datos_memoria(5)
        ReDim textControles_informe(5)

        ' A viewer left open from an earlier preview is closed before the report files are
        ' regenerated, and the reference is cleared so the next preview opens a new one.
        If Not form_visualizador Is Nothing Then
            form_visualizador.Close()
            form_visualizador = Nothing
        End If

        texto_xml = "<?xml version=""1.0"" encoding=""UTF-8"" ?>"
        texto_xml = texto_xml & "<?xml-stylesheet href=""24-NBE_CT-79KG.xslt"" type=""text/xsl""?><informe>"
        texto_xml = texto_xml & "<titulo_rtf>" & Label1.Text & "</titulo_rtf>"

        ' Each section holds a fixed localized text from the Textos_xml resources when its control
        ' has text, and a single space when it is empty.
        If Me.TextControl_01.TextControl.Text <> "" Then
            texto_xml = texto_xml & "<situacion_terreo>" & leer_arquivo_resx("Proy_basico_Datos_finca_situacion", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "Textos_xml", False) & "</situacion_terreo>"

        Else
            texto_xml = texto_xml & "<situacion_terreo> </situacion_terreo>"
        End If

        If Me.TextControl_02.TextControl.Text <> "" Then
            texto_xml = texto_xml & "<forma_terreo>" & leer_arquivo_resx("Proy_basico_Datos_finca_forma", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "Textos_xml", False) & "</forma_terreo>"
        Else
            texto_xml = texto_xml & "<forma_terreo> </forma_terreo>"
        End If

        If Me.TextControl_03.TextControl.Text <> "" Then
            texto_xml = texto_xml & "<orientacion_terreo>" & leer_arquivo_resx("Proy_basico_Datos_finca_orientacion", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "Textos_xml", False) & "</orientacion_terreo>"
        Else
            texto_xml = texto_xml & "<orientacion_terreo> </orientacion_terreo>"
        End If

        If Me.TextControl_04.TextControl.Text <> "" Then
            texto_xml = texto_xml & "<superficie_terreo>" & leer_arquivo_resx("Proy_basico_Datos_finca_superficie", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "Textos_xml", False) & "</superficie_terreo>"

        Else
            texto_xml = texto_xml & "<superficie_terreo> </superficie_terreo>"
        End If

        ' Topography also picks the geotechnical paragraph: message 02 when Radio_01_Si is
        ' checked, 01 otherwise. It is kept in texto_RTF and appended after the lindes block, and
        ' left out entirely when TextControl_05 is empty.
        If Me.TextControl_05.TextControl.Text <> "" Then
            texto_xml = texto_xml & "<topografia_terreo>" & leer_arquivo_resx("Proy_basico_Datos_finca_topografia", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "Textos_xml", False) & "</topografia_terreo>"
            If Me.Radio_01_Si.Checked Then
                texto_RTF = texto_RTF & "<texto_informe_xeotecnico>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(mostrar_mensaje("proy_basico_finca_e_entorno_02", False, MsgBoxStyle.Information, "")) & "</texto_informe_xeotecnico>"
            Else
                texto_RTF = texto_RTF & "<texto_informe_xeotecnico>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(mostrar_mensaje("proy_basico_finca_e_entorno_01", False, MsgBoxStyle.Information, "")) & "</texto_informe_xeotecnico>"

            End If

        Else
            texto_xml = texto_xml & "<topografia_terreo> </topografia_terreo>"
        End If

        texto_xml = texto_xml & "<lindes> "

        ' A non-empty area adds message 15, then message 14 followed by the typed value and two
        ' RTF paragraph breaks; the value is inserted exactly as typed.
        If Me.tb_superficie_parcela.Text <> "" Then texto_xml = texto_xml & mostrar_mensaje("texto_lindes_15", False, MsgBoxStyle.Information, "")

        If Me.tb_superficie_parcela.Text <> "" Then texto_xml = texto_xml & mostrar_mensaje("texto_lindes_14", False, MsgBoxStyle.Information, "") & Me.tb_superficie_parcela.Text & " \par \par "

        ' Each boundary with text adds its heading message, the escaped boundary text, the phrase
        ' textos_lindes builds from its three checkboxes, and a paragraph break; an empty boundary
        ' adds nothing, whatever its checkboxes show.
        If Me.tb_linde_N.Text <> "" Then texto_xml = texto_xml & mostrar_mensaje("texto_lindes_02", False, MsgBoxStyle.Information, "") & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Me.tb_linde_N.Text) _
        & textos_lindes(ck_norte_1.Checked, ck_norte_2.Checked, ck_norte_3.Checked, Global.funciones.clase_xml.pasar_texto_a_texto_xml(tb_norte_otros.Text)) & " \par"
        If Me.tb_linde_S.Text <> "" Then texto_xml = texto_xml & mostrar_mensaje("texto_lindes_03", False, MsgBoxStyle.Information, "") & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Me.tb_linde_S.Text) & textos_lindes(ck_sur_1.Checked, ck_sur_2.Checked, ck_sur_3.Checked, Global.funciones.clase_xml.pasar_texto_a_texto_xml(tb_sur_otros.Text)) & " \par"
        If Me.tb_linde_E.Text <> "" Then texto_xml = texto_xml & mostrar_mensaje("texto_lindes_04", False, MsgBoxStyle.Information, "") & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Me.tb_linde_E.Text) & textos_lindes(ck_este_1.Checked, ck_este_2.Checked, ck_este_3.Checked, Global.funciones.clase_xml.pasar_texto_a_texto_xml(tb_este_otros.Text)) & " \par"
        If Me.tb_linde_O.Text <> "" Then texto_xml = texto_xml & mostrar_mensaje("texto_lindes_05", False, MsgBoxStyle.Information, "") & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Me.tb_linde_O.Text) & textos_lindes(ck_oeste_1.Checked, ck_oeste_2.Checked, ck_oeste_3.Checked, Global.funciones.clase_xml.pasar_texto_a_texto_xml(tb_oeste_otros.Text)) & " \par"

        texto_xml = texto_xml & " </lindes>"

        texto_xml = texto_xml & texto_RTF
        ' The accent conversion runs once over the whole assembled text, after all parts are
        ' joined.
        texto_xml = funciones.funciones.pasar_texto_a_texto_xml_rtf_acentos(texto_xml)

        writer.WriteLine(texto_xml)
        ' The closing tag follows the converted text, and the writer is closed so the file is
        ' fully written before gen_rtf runs.
        writer.WriteLine("</informe>")
        writer.Close()

        xml_clase.gen_rtf(Me.fichero, Me.directorio, True, True, False, False, False, False, "", True)

        ' Pairs each of the six names with the control whose text is merged for it into the
        ' _gen.rtf file; both arrays must keep the same length and order.
        datos_memoria(0) = "mem_texto_situacion_mem"
        textControles_informe(0) = TextControl_01
        datos_memoria(1) = "mem_texto_forma_mem"
        textControles_informe(1) = TextControl_02
        datos_memoria(2) = "mem_texto_orientacion_mem"
        textControles_informe(2) = TextControl_03
        datos_memoria(3) = "mem_texto_superficie_mem"
        textControles_informe(3) = TextControl_04
        datos_memoria(4) = "mem_texto_topografia_mem"
        textControles_informe(4) = TextControl_05
        datos_memoria(5) = "mem_texto_lindes_mem"
        textControles_informe(5) = TextControl_07

        funciones.funciones.Insertar_textos_TXTextControl(datos_memoria, textControles_informe, nombre_informe, TextControl_08_invisible.TextControl, "_gen.rtf")

    End Sub

    ''' <summary>
    ''' Builds the phrase for one boundary from its three options by counting the active ones. For
    ''' example, boolProp False, boolEsc True, boolOtro True and sOtros of only spaces count as one
    ''' item, giving message 06 followed by 11.
    ''' </summary>
    Private Function textos_lindes(ByVal boolProp As Boolean, ByVal boolEsc As Boolean, ByVal boolOtro As Boolean, Optional ByVal sOtros As String = "")

        Dim texto As String = ""
        Dim num_elem As Integer = 0
        Dim index As Integer
        Dim log_array(2) As Boolean
        index = idiomaToInt()

        log_array(0) = boolProp
        log_array(1) = boolEsc
        ' The third option counts only when its text is not blank.
        log_array(2) = boolOtro AndAlso sOtros.Trim() <> ""
        For i As Integer = 0 To 2
            If log_array(i) = True Then
                num_elem = num_elem + 1
            End If
        Next

        ' With nothing counted, the phrase is empty.
        If num_elem = 0 Then
            Return texto
        End If

        texto = mostrar_mensaje("texto_lindes_06", False, MsgBoxStyle.Information, "")

        ' With the first option set, a count of 1 adds nothing after message 07. A count of 2
        ' picks 08 if the second option is the partner, else 09 plus the other text, and a count
        ' of 3 uses 10 plus the other text.
        If log_array(0) Then
            texto = texto & mostrar_mensaje("texto_lindes_07", False, MsgBoxStyle.Information, "")

            Select Case num_elem
                Case 2
                    If log_array(1) Then

                        texto = texto & mostrar_mensaje("texto_lindes_08", False, MsgBoxStyle.Information, "")
                    Else
                        texto = texto & mostrar_mensaje("texto_lindes_09", False, MsgBoxStyle.Information, "") & sOtros
                    End If
                Case 3

                    texto = texto & mostrar_mensaje("texto_lindes_10", False, MsgBoxStyle.Information, "") & sOtros

            End Select
        Else

            ' Without the first option, one item gives 11, or 12 plus the other text. Two items
            ' can only be the second option and the other text, which gives 13 plus the other
            ' text.
            Select Case num_elem
                Case 1
                    If log_array(1) Then
                        texto = texto & mostrar_mensaje("texto_lindes_11", False, MsgBoxStyle.Information, "")
                    Else
                        texto = texto & mostrar_mensaje("texto_lindes_12", False, MsgBoxStyle.Information, "") & sOtros
                    End If
                Case 2

                    texto = texto & mostrar_mensaje("texto_lindes_13", False, MsgBoxStyle.Information, "") & sOtros
            End Select
        End If

        Return texto

    End Function

    Private Sub lb_cierra_form_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb_cierra_form.Click
        Me.Close()
    End Sub

    Private Sub Txt_05_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        modificado = True
    End Sub

    Private Sub Txt_06_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        modificado = True
    End Sub

    Private Sub Txt_04_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        modificado = True
    End Sub

    Private Sub Txt_01_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        modificado = True
    End Sub

    Private Sub Txt_03_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        modificado = True
    End Sub

    Private Sub Txt_02_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        modificado = True
    End Sub

    Private Sub tb_superficie_parcela_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_superficie_parcela.TextChanged
        modificado = True
    End Sub

    ''' <summary>
    ''' One handler for the four boundary texts and the four other texts.
    ''' </summary>
    Private Sub tb_linde_N_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_linde_N.TextChanged, tb_linde_S.TextChanged, tb_linde_E.TextChanged, tb_linde_O.TextChanged, tb_norte_otros.TextChanged, tb_sur_otros.TextChanged, tb_este_otros.TextChanged, tb_oeste_otros.TextChanged
        modificado = True
    End Sub

    Private Sub TextBox6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox6.TextChanged
        modificado = True
    End Sub

    Private Sub TextBox5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox5.TextChanged
        modificado = True
    End Sub

    Private Sub TextBox7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox7.TextChanged
        modificado = True
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        modificado = True
    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
        modificado = True
    End Sub

    Private Sub TextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox3.TextChanged
        modificado = True
    End Sub

    Private Sub TextBox4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox4.TextChanged
        modificado = True
    End Sub

    Private Sub Txt_07_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        modificado = True
    End Sub

    Private Sub ck_norte_1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ck_norte_1.CheckedChanged
        modificado = True
    End Sub

    Private Sub ck_norte_2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ck_norte_2.CheckedChanged
        modificado = True
    End Sub

    ''' <summary>
    ''' Checking the third box shows the matching other text box and unchecking hides it. The text
    ''' is kept and still saved, but textos_lindes ignores it while the box is unchecked.
    ''' </summary>
    Private Sub ck_norte_3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ck_norte_3.CheckedChanged
        If ck_norte_3.Checked Then
            tb_norte_otros.Visible = True
        Else
            tb_norte_otros.Visible = False
        End If

        modificado = True
    End Sub

    Private Sub ck_este_1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ck_este_1.CheckedChanged
        modificado = True
    End Sub

    Private Sub ck_este_2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ck_este_2.CheckedChanged
        modificado = True
    End Sub

    Private Sub ck_este_3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ck_este_3.CheckedChanged
        If ck_este_3.Checked Then
            tb_este_otros.Visible = True
        Else
            tb_este_otros.Visible = False
        End If
        modificado = True
    End Sub

    Private Sub ck_oeste_1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ck_oeste_1.CheckedChanged
        modificado = True
    End Sub

    Private Sub ck_oeste_2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ck_oeste_2.CheckedChanged
        modificado = True
    End Sub

    Private Sub ck_oeste_3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ck_oeste_3.CheckedChanged
        If ck_oeste_3.Checked Then
            tb_oeste_otros.Visible = True
        Else
            tb_oeste_otros.Visible = False
        End If
        modificado = True
    End Sub

    Private Sub ck_sur_1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ck_sur_1.CheckedChanged
        modificado = True
    End Sub

    Private Sub ck_sur_2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ck_sur_2.CheckedChanged
        modificado = True
    End Sub

    Private Sub ck_sur_3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ck_sur_3.CheckedChanged
        If ck_sur_3.Checked Then
            tb_sur_otros.Visible = True
        Else
            tb_sur_otros.Visible = False
        End If
        modificado = True
    End Sub

    Private Sub Radio_01_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_01_Si.CheckedChanged
        modificado = True

    End Sub

    Private Sub Radio_02_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_02_No.CheckedChanged
        modificado = True
    End Sub

    ''' <summary>
    ''' One handler for the six rich text controls that are saved to files.
    ''' </summary>
    Private Sub TextControl_06_TextoModificado(ByVal sender As controles.TextControl_01) Handles _
                                                                TextControl_01.TextoModificado, _
                                                                TextControl_02.TextoModificado, _
                                                                TextControl_03.TextoModificado, _
                                                                TextControl_04.TextoModificado, _
                                                                TextControl_05.TextoModificado, _
                                                                TextControl_07.TextoModificado
        modificado = True
    End Sub

#Region "lindes en estructura"
    ''' <summary>
    ''' Groups one boundary's three checkboxes and its other text box so that the four boundaries
    ''' can be loaded and saved in a loop.
    ''' </summary>
    Private Structure estLindes
        Public ck1 As CheckBox
        Public ck2 As CheckBox
        Public ck3 As CheckBox
        Public tbOtros As TextBox
    End Structure
    ''' <summary>
    ''' Indices 0 to 3 are north, south, east and west; the same numbers are the id values stored in
    ''' datos_finca_lindes.
    ''' </summary>
    Private lindes(3) As estLindes

    ''' <summary>
    ''' Binds the four boundaries to their controls, then sets the controls from each stored row by
    ''' its id.
    ''' </summary>
    Private Sub carga_lindes()

        lindes(0).ck1 = ck_norte_1
        lindes(0).ck2 = ck_norte_2
        lindes(0).ck3 = ck_norte_3
        lindes(0).tbOtros = tb_norte_otros

        lindes(1).ck1 = ck_sur_1
        lindes(1).ck2 = ck_sur_2
        lindes(1).ck3 = ck_sur_3
        lindes(1).tbOtros = tb_sur_otros

        lindes(2).ck1 = ck_este_1
        lindes(2).ck2 = ck_este_2
        lindes(2).ck3 = ck_este_3
        lindes(2).tbOtros = tb_este_otros

        lindes(3).ck1 = ck_oeste_1
        lindes(3).ck2 = ck_oeste_2
        lindes(3).ck3 = ck_oeste_3
        lindes(3).tbOtros = tb_oeste_otros

        acceso_bd.conexion = Me.oConn_P
        Dim consulta As String
        Dim dt_lindes As DataSet
        Dim indice As Integer

        consulta = "SELECT * FROM datos_finca_lindes"
        dt_lindes = acceso_bd.ejecuta_consulta(consulta, error_txt)

        If error_txt = "" Then
            For i As Integer = 0 To dt_lindes.Tables(0).Rows.Count - 1
                indice = dt_lindes.Tables(0).Rows(i).Item("id")
                ' Rows whose id is outside 0 to 3 are skipped; with duplicate ids, the last row
                ' read wins.
                If indice >= 0 And indice < 4 Then

                    lindes(indice).ck1.Checked = dt_lindes.Tables(0).Rows(i).Item("ck1")
                    lindes(indice).ck2.Checked = dt_lindes.Tables(0).Rows(i).Item("ck2")
                    lindes(indice).ck3.Checked = dt_lindes.Tables(0).Rows(i).Item("ck3")
                    lindes(indice).tbOtros.Text = FixNull(dt_lindes.Tables(0).Rows(i).Item("otros"))

                End If
            Next
        End If

    End Sub

    Private Sub grabar_lindes()
        Dim consulta As String
        Dim array_consulta(3) As String
        acceso_bd.conexion = Me.oConn_P
        ' Saving replaces every row: all are deleted and four are inserted, one per boundary with
        ' id 0 to 3. If the delete fails, no insert is tried.
        consulta = "DELETE FROM datos_finca_lindes"
        error_txt = acceso_bd.ejecuta_actualizacion(consulta)

        If error_txt = "" Then
            For i As Integer = 0 To lindes.Length - 1

                array_consulta(i) = "INSERT INTO datos_finca_lindes (id,ck1,ck2,ck3,otros) VALUES (" & _
                i.ToString & "," & lindes(i).ck1.Checked.ToString & "," & _
                lindes(i).ck2.Checked.ToString & "," & lindes(i).ck3.Checked.ToString & _
                ",""" & Replace(lindes(i).tbOtros.Text, """", """""") & """)"
            Next

            ' The four inserts go in one call, and its error text replaces error_txt.
            error_txt = acceso_bd.ejecuta_multiples_actualizaciones(array_consulta)
        End If

    End Sub

#End Region


    ''' <summary>
    ''' Sets the report name and folder, then rebuilds the report, so montar_xml uses the values the
    ''' caller looked up.
    ''' </summary>
    Private Sub generar_rtf(ByVal fich As String, ByVal dir As String)
        fichero = fich
        directorio = dir
        montar_xml()
    End Sub

    ''' <summary>
    ''' Attached in the constructor, it saves and records state 1 only when something changed since
    ''' the last load or save, and it never cancels the close.
    ''' </summary>
    Private Sub Form_Estudio_Previo_datos_finca_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
        If modificado Then
            grabar_datos()
            grabar_estado()
        End If
    End Sub
End Class
