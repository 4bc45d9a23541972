' Edits one record (subdivision number, approval date, a yes/no reform choice, architect and
' licence date), saves it to two project tables and turns it into an XML file and a generated RTF
' document. Load reads the first row of Proy_Basico_Antecedentes, then lets Pro_Nec_Dat_Fin
' override it, then restores panel values and a text control from storage. Saving deletes and
' re-inserts the first table, updates or inserts the second, looks up the output file and folder
' from the catalog connection, and only then calls montar_xml followed by genera_rtf. The
' modificado flag, set by every change handler and cleared after loading or saving, decides
' whether closing the form saves automatically.
Imports Acceso_datos.Acceso_datos
Imports VisualizadorRTF.visualizadorRTF
Imports funciones.clase_xml
Imports funciones.funciones
Imports System.IO
Imports controles
Imports Idiomas
Public Class Form_Proyecto_Basico_antecendentes
    Inherits formulario_resx.form_resx

    ''' <summary>
    ''' Raised with "memoria" after a state value has been written, by both grabar_estado and
    ''' grabar_estado_finalizar.
    ''' </summary>
    Public Event evento_estado(ByVal menu As String)
    ''' <summary>
    ''' Month names indexed 0 to 11; carga_meses overwrites them for languages 0 and 1, and any
    ''' other language keeps whatever names the array already holds.
    ''' </summary>
    Dim meses() As String = {"Enero", "Febrero", "Marzo", "Abril", "Mayo", "Junio", "Julio", "Agosto", "Septiembre", "Octubre", "Noviembre", "Diciembre"}
    Dim func As New funciones.funciones
    ''' <summary>
    ''' Form-level helper used by montar_xml, which switches its connection between oConn_P and
    ''' oConn_Cat; grabar_datos and Load declare their own local instances instead.
    ''' </summary>
    Dim acceso_bd As New Acceso_datos.Acceso_datos

    ''' <summary>
    ''' Connection for the project tables (both data tables, the control-value table, the state and
    ''' Datos_Proyecto).
    ''' </summary>
    Public oConn_P As OleDb.OleDbConnection
    Public oConn_G As OleDb.OleDbConnection
    ''' <summary>
    ''' Connection for catalog lookups: the RTF file and folder names and the language-specific
    ''' texts in datos_finca_textos.
    ''' </summary>
    Public oConn_Cat As OleDb.OleDbConnection

    Public id_proyecto As Integer

    ''' <summary>
    ''' Receives the error text of each data call in turn, so it only ever reflects the latest call;
    ''' an empty string is treated as success.
    ''' </summary>
    Public error_txt As String = ""
    ''' <summary>
    ''' Dirty flag set by every input's change handler; the closing handler saves only while it is
    ''' True.
    ''' </summary>
    Private modificado As Boolean = False
    ''' <summary>
    ''' Base folder of the project, used both as a query value in Datos_Proyecto and as the prefix
    ''' of every file path this form writes.
    ''' </summary>
    Public ruta_proyecto As String
    ''' <summary>
    ''' fichero and directorio must be set before montar_xml or genera_rtf run, because both build
    ''' their paths from them.
    ''' </summary>
    Friend fichero As String
    Friend directorio As String

    ''' <summary>
    ''' Viewer opened by the visualise button; genera_rtf closes it before regenerating the
    ''' document.
    ''' </summary>
    Private form_visualizador As visualizadorRTF.visualizadorRTF

    Public Sub New()
        InitializeComponent()
        ' Closing is wired by hand here rather than with Handles, so the auto-save in
        ' Form_Estudio_Previo_datos_finca_Closing runs on every close.
        AddHandler Me.Closing, AddressOf Form_Estudio_Previo_datos_finca_Closing
    End Sub

    ''' <summary>
    ''' Language refresh only: reloads the help texts and month names without re-reading any stored
    ''' data.
    ''' </summary>
    Public Overrides Sub recargar_formulario()
        recargar_idioma()
        carga_meses()
    End Sub
    ''' <summary>
    ''' Builds the help controls for the current language: an embedded RTF resource whose name gets
    ''' a language-dependent extension, plus a plain-text message, both titled with the
    ''' titulo_antecedentes text.
    ''' </summary>
    Private Sub recargar_idioma()
        Dim titulo_mensaje_box As String = Me.mostrar_mensaje("titulo_antecedentes", False, MsgBoxStyle.Information, "")
        Me.Control_informacion_02.Cargar_RTF(IdiomasUtilidades.Get_Stream_Recurso_Incrustado("Info_antecedentes" & IdiomasUtilidades.get_extenxion_rtf_del_idioma(Me.idiomaToInt)), RichTextBoxStreamType.RichText, titulo_mensaje_box, "", titulo_mensaje_box, controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)

        Me.Control_informacion.Cargar_Texto(Me.mostrar_mensaje("info_antecedentes", False, MsgBoxStyle.Information, ""), titulo_mensaje_box, "", titulo_mensaje_box, controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)

    End Sub
    ''' <summary>
    ''' Saves and then records state 1; Button2 does the same but records state 2.
    ''' </summary>
    Private Sub btn_grabar_datos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_grabar_datos.Click
        Me.grabar_datos()
        Me.grabar_estado()
    End Sub
    ''' <summary>
    ''' Order matters here: data tables first, then the stored text control, then the file lookup,
    ''' then XML, then RTF, and only at the end is modificado cleared.
    ''' </summary>
    Private Sub grabar_datos()
        Dim acceso_bd As New Acceso_datos.Acceso_datos

        ' Stores the form's control values under the key Me.Name & "_controis"; Load restores with
        ' the same key, so both must stay in step.
        funciones.Clase_paneis_estaticos.Gardar_valores_na_taboa_dun_formulario(Me, Me.oConn_P, Me.Name & "_controis")
        acceso_bd.conexion = oConn_P
        Dim sql_txt As String

        Dim ds_info_rtf As DataSet
        ' Deleting every row before the insert keeps the table at a single row, which is the only
        ' row Load reads back.
        sql_txt = "DELETE * FROM Proy_Basico_antecedentes"
        Me.error_txt = acceso_bd.ejecuta_actualizacion(sql_txt)

        ' Text is wrapped in double quotes with inner quotes doubled, so a"b is sent as "a""b";
        ' dates go in as ToShortDateString text, and texto_antecedentes is always stored empty.
        sql_txt = "INSERT INTO Proy_Basico_antecedentes (num_parcelacion, data_plan_parcial,Arquitecto, data_licenza, texto_antecedentes) VALUES (" & """" & Replace(Me.tb_parcelacion.Text, """", """""") & """" & ", " & """" & Me.Date_aprobacion.Value.ToShortDateString & """" & ", " & """" & Replace(Me.tb_arq_reforma.Text, """", """""") & """" & ", " & """" & Me.Date_licencia.Value.ToShortDateString & """" & ", '')"

        Me.error_txt = acceso_bd.ejecuta_actualizacion(sql_txt)

        ' Decides between update and insert by row count; if this query reports an error, neither
        ' runs but the rest of the save still proceeds.
        sql_txt = "SELECT * FROM Pro_Nec_Dat_Fin"
        ds_info_rtf = acceso_bd.ejecuta_consulta(sql_txt, Me.error_txt)
        If Me.error_txt = "" Then
            ' caso de existir o un rexistro, hay que facer un update
            Dim nu As Integer
            nu = ds_info_rtf.Tables(0).Rows.Count
            If nu > 0 Then
                ' There is no WHERE clause, so every row of Pro_Nec_Dat_Fin is overwritten.
                ' Reforma is taken from Radio_02_Si as the literal True or False.
                sql_txt = "UPDATE Pro_Nec_Dat_Fin SET" _
                    & " Parcelacion = """ & Replace(Me.tb_parcelacion.Text, """", """""") & _
                    """, Fecha_aprobacion = """ & Me.Date_aprobacion.Value.ToShortDateString & _
                    """, Reforma = " & Radio_02_Si.Checked.ToString & ", Arquitecto = """ & _
                    Replace(Me.tb_arq_reforma.Text, """", """""") & """, Fecha_licencia = """ & Me.Date_licencia.Value.ToShortDateString & """"

                Me.error_txt = acceso_bd.ejecuta_actualizacion(sql_txt)
            Else
                ' Same values and quoting as the update, with Reforma again written as the literal
                ' True or False.
                sql_txt = "INSERT INTO Pro_Nec_Dat_Fin" _
                    & " (Parcelacion,Fecha_aprobacion,Reforma,Arquitecto,Fecha_licencia)" _
                    & " VALUES " & " (""" & Replace(Me.tb_parcelacion.Text, """", """""") _
                    & """,""" & Me.Date_aprobacion.Value.ToShortDateString & """ , " _
                    & Radio_02_Si.Checked.ToString & ", """ & Replace(Me.tb_arq_reforma.Text, """", """""") _
                    & """, """ & Me.Date_licencia.Value.ToShortDateString & """)"
                Me.error_txt = acceso_bd.ejecuta_actualizacion(sql_txt)
            End If
        End If
        acceso_bd = Nothing
        Dim t(0) As TextControl_01
        t(0) = Me.TextControl_011
        ' Writes the text control under ruta_proyecto\07 BD\Textos\<form name>, the same folder
        ' Load reads from.
        funciones.funciones.Gardar_TextControis(t, ruta_proyecto & IO.Path.DirectorySeparatorChar & "07 BD" & IO.Path.DirectorySeparatorChar & "Textos" & IO.Path.DirectorySeparatorChar & Me.Name)
        ' Output name and folder are looked up again from the catalog on each save, by form id,
        ' language and the "documentos" group.
        Me.fichero = funciones.funciones.get_fichero_rtf(Me.Id_Form, Me.idiomaToInt, Me.oConn_Cat, "documentos")
        Me.directorio = funciones.funciones.get_directorio_rtf(Me.Id_Form, Me.idiomaToInt, Me.oConn_Cat, "documentos")
        Me.montar_xml()
        Me.genera_rtf()
        ' Cleared last so that changes raised while saving do not leave the form marked as
        ' modified.
        Me.modificado = False
    End Sub
    ''' <summary>
    ''' Records state 1 for this form and language, then tells listeners through evento_estado.
    ''' </summary>
    Private Sub grabar_estado()
        funciones.funciones.grabar_estado(Me.Id_Form, Me.idiomaToInt, 1, Me.oConn_P)
        RaiseEvent evento_estado("memoria")
    End Sub
    Private Sub grabar_estado_finalizar()
        funciones.funciones.grabar_estado(Me.Id_Form, Me.idiomaToInt, 2, Me.oConn_P)
        RaiseEvent evento_estado("memoria")
    End Sub
    ''' <summary>
    ''' Fills meses for the current language; montar_xml reads it to spell out dates.
    ''' </summary>
    Private Sub carga_meses()


        Select Case Me.idiomaToInt
            Case 0
                meses(0) = "Enero"
                meses(1) = "Febrero"
                meses(2) = "Marzo"
                meses(3) = "Abril"
                meses(4) = "Mayo"
                meses(5) = "Junio"
                meses(6) = "Julio"
                meses(7) = "Agosto"
                meses(8) = "Septiembre"
                meses(9) = "Octubre"
                meses(10) = "Noviembre"
                meses(11) = "Diciembre"
            Case 1
                meses(0) = "Xaneiro"
                meses(1) = "Febreiro"
                meses(2) = "Marzo"
                meses(3) = "Abril"
                meses(4) = "Maio"
                meses(5) = "Xuño"
                meses(6) = "Xullo"
                meses(7) = "Agosto"
                meses(8) = "Setembro"
                meses(9) = "Outubro"
                meses(10) = "Novembro"
                meses(11) = "Decembro"
        End Select

    End Sub

    ''' <summary>
    ''' Setting the controls below fires their change handlers, which is why modificado is reset at
    ''' the very end.
    ''' </summary>
    Private Sub Form_Proyecto_Basico_antecendentes_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim acceso_bd As New Acceso_datos.Acceso_datos
        Dim ds_info_rtf As DataSet
        Dim sql_txt As String
        Dim format As Integer = 0

        ' Checks the table before it is queried, passing the column list (counter id, two text,
        ' two date and one text column) that describes it.
        funciones.funciones.compruebaExisteTabla("Proy_Basico_Antecedentes", oConn_P, " (id COUNTER,num_parcelacion TEXT, data_plan_parcial DATE, arquitecto TEXT, data_licenza DATE, texto_antecedentes TEXT)")
        recargar_idioma()
        Me.carga_meses()

        acceso_bd.conexion = oConn_P
        sql_txt = "SELECT * FROM Proy_Basico_Antecedentes "
        ds_info_rtf = acceso_bd.ejecuta_consulta(sql_txt, Me.error_txt)
        ' On a failed read the method returns at once, so neither the second table nor the stored
        ' control values and text are loaded.
        If Me.error_txt <> "" Then
            Exit Sub
        End If
        If ds_info_rtf.Tables(0).Rows.Count > 0 Then

            Me.tb_parcelacion.Text = funciones.funciones.FixNull(ds_info_rtf.Tables(0).Rows(0)("num_parcelacion"))
            Me.Date_aprobacion.Value = funciones.funciones.FixNull(ds_info_rtf.Tables(0).Rows(0)("data_plan_parcial"))
            Me.tb_arq_reforma.Text = funciones.funciones.FixNull(ds_info_rtf.Tables(0).Rows(0)("Arquitecto"))
            Me.Date_licencia.Value = funciones.funciones.FixNull(ds_info_rtf.Tables(0).Rows(0)("data_licenza"))

        End If
        ' When this table has a row, its values replace the ones just read from
        ' Proy_Basico_Antecedentes. Radio_02_Si is restored only from here.
        sql_txt = "SELECT * FROM Pro_Nec_Dat_Fin "
        ds_info_rtf = acceso_bd.ejecuta_consulta(sql_txt, Me.error_txt)
        ' Any exception in this block is swallowed, so if one assignment fails the fields after it
        ' keep the values from the first table.
        Try

            If Me.error_txt <> "" Then
                Exit Sub
            End If
            If ds_info_rtf.Tables(0).Rows.Count > 0 Then
                ' Assigning Checked here also fires Radio_02_Si_CheckedChanged, which shows or
                ' hides TPanel_02 to match.
                Me.Radio_02_Si.Checked = ds_info_rtf.Tables(0).Rows(0)("Reforma")
                Me.tb_parcelacion.Text = funciones.funciones.FixNull(ds_info_rtf.Tables(0).Rows(0)("Parcelacion"))
                Me.Date_aprobacion.Value = ds_info_rtf.Tables(0).Rows(0)("Fecha_aprobacion")
                Me.tb_arq_reforma.Text = ds_info_rtf.Tables(0).Rows(0)("Arquitecto")
                Me.Date_licencia.Value = ds_info_rtf.Tables(0).Rows(0)("Fecha_licencia")
            End If
        Catch ex As Exception

        End Try
        acceso_bd = Nothing
        Dim t(0) As TextControl_01
        t(0) = Me.TextControl_011
        ' Runs after both table reads, so any control it restores ends with the stored panel value
        ' rather than the table value.
        funciones.Clase_paneis_estaticos.Cargar_valores_da_taboa_dun_formulario(Me, Me.oConn_P, Me.Name & "_controis")

        funciones.funciones.Cargar_TextControis(t, ruta_proyecto & IO.Path.DirectorySeparatorChar & "07 BD" & IO.Path.DirectorySeparatorChar & "Textos" & IO.Path.DirectorySeparatorChar & Me.Name)

        ' Cleared last because all the assignments above set modificado through their change
        ' handlers.
        Me.modificado = False
    End Sub

    ''' <summary>
    ''' The date pickers, text boxes, radio buttons and text control all only mark the form as
    ''' modified.
    ''' </summary>
    Private Sub Date_aprobacion_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Date_aprobacion.ValueChanged
        Me.modificado = True
    End Sub
    Private Sub Date_licencia_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Date_licencia.ValueChanged
        Me.modificado = True
    End Sub

    ''' <summary>
    ''' Same save as btn_grabar_datos, but records state 2 instead of 1.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.grabar_datos()
        Me.grabar_estado_finalizar()
    End Sub


    ''' <summary>
    ''' This regenerates from the stored file names without saving first, and shows the document in the viewer.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_visualizar.Click
        Me.fichero = funciones.funciones.get_fichero_rtf(Me.Id_Form, Me.idiomaToInt, Me.oConn_Cat, "documentos")
        Me.directorio = funciones.funciones.get_directorio_rtf(Me.Id_Form, Me.idiomaToInt, Me.oConn_Cat, "documentos")
        Me.generar_rtf(Me.fichero, Me.directorio)
        Me.form_visualizador = funciones.clase_xml.visualizar_rtf(Me, Me.ruta_proyecto & Me.directorio & IO.Path.DirectorySeparatorChar & Me.fichero & "_gen.rtf")
    End Sub

    ''' <summary>
    ''' Writes &lt;fichero&gt;.xml in the output folder, overwriting any earlier file, from the
    ''' current control values and the catalog texts for the current language.
    ''' </summary>
    Private Sub montar_xml()

        Dim ds_datos_finca As DataSet
        Dim ds_datos_texto As DataSet

        Dim cadena_informe As String
        Dim fichero_xml As IO.StreamWriter

        ' The path is ruta_proyecto, directorio and fichero joined by plain concatenation, with a
        ' separator only before fichero.
        fichero_xml = New StreamWriter(ruta_proyecto & Me.directorio & IO.Path.DirectorySeparatorChar & Me.fichero & ".xml", False, System.Text.Encoding.UTF8)


        acceso_bd.conexion = oConn_P
        ds_datos_finca = acceso_bd.ejecuta_consulta("SELECT * FROM Datos_Proyecto where ruta_proyecto = """ & Replace(Me.ruta_proyecto, """", """""") & """", error_txt)

        cadena_informe = "<?xml version=""1.0"" encoding=""UTF-8"" ?>"
        cadena_informe = cadena_informe & "<?xml-stylesheet href=""24-NBE_CT-79KG.xslt"" type=""text/xsl""?>" & "<informe>"
        cadena_informe = cadena_informe & "<titulo_rtf>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(mostrar_mensaje("titulo_antecedentes", False, MsgBoxStyle.Information, "")) & "</titulo_rtf>"

        ' With neither subdivision radio checked, no parcelacion_previa element is written at all;
        ' num_parcelacion and fecha_plan appear only for the "si" choice.
        If Me.Radio_01_No.Checked = True Then
            cadena_informe = cadena_informe & "<parcelacion_previa>" & IdiomasUtilidades.leer_arquivo_resx("Proy_basico_antecedentes_parcelacion_no", idiomaToInt, "textos_xml", False) & "</parcelacion_previa>"
        ElseIf Me.Radio_01_Si.Checked = True Then
            cadena_informe = cadena_informe & "<parcelacion_previa>" & IdiomasUtilidades.leer_arquivo_resx("Proy_basico_antecedentes_parcelacion_si", idiomaToInt, "textos_xml", False) & "</parcelacion_previa>"
            cadena_informe = cadena_informe & "<num_parcelacion>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Me.tb_parcelacion.Text) & "</num_parcelacion>"
            ' Month - 1 turns the 1-based month into the array index: month 3 gives index 2, so
            ' language 1 yields "<day> de Marzo de <year>".
            cadena_informe = cadena_informe & "<fecha_plan>" & Me.Date_aprobacion.Value.Day.ToString _
                    & " de " & meses(Date_aprobacion.Value.Month - 1) _
                    & " de " & Me.Date_aprobacion.Value.Year.ToString() & "</fecha_plan>"
        End If

        Dim consulta As String
        ' Leaves the shared helper on the catalog connection once this method finishes.
        acceso_bd.conexion = oConn_Cat
        consulta = "SELECT * FROM datos_finca_textos" & " WHERE idioma = " & idiomaToInt()
        ds_datos_texto = acceso_bd.ejecuta_consulta(consulta, Me.error_txt)
        If Me.error_txt = "" Then
            If ds_datos_texto.Tables(0).Rows.Count > 0 Then
                Dim texto_rtf_obras_amp As String


                ' The obra_ampliacion element is written only when Radio_02_Si is checked and the
                ' catalog has a row for this language.
                If Me.Radio_02_Si.Checked = True Then
                    If Me.tb_arq_reforma.Text <> "" Then
                        texto_rtf_obras_amp = ""
                        texto_rtf_obras_amp = funciones.funciones.FixNull(ds_datos_texto.Tables(0).Rows(0)("obra_ampliacion_arq"))

                        ' The architect name is XML-escaped before it replaces the
                        ' @arquitecto_reforma! placeholder in the catalog template.
                        texto_rtf_obras_amp = Replace(texto_rtf_obras_amp, "@arquitecto_reforma!", Global.funciones.clase_xml.pasar_texto_a_texto_xml(Me.tb_arq_reforma.Text))
                        ' The @data_reforma! placeholder is blanked because the licence date is
                        ' appended after the template text instead.
                        texto_rtf_obras_amp = Replace(texto_rtf_obras_amp, "@data_reforma!", "")



                        ' For example, day 7 of month 10 in language 0 ends the element with "7 de
                        ' Octubre de <year>".
                        cadena_informe = cadena_informe & "<obra_ampliacion> " & texto_rtf_obras_amp _
                            & Me.Date_licencia.Value.Day.ToString _
                            & " de " & meses(Date_licencia.Value.Month - 1) _
                            & " de " & Me.Date_licencia.Value.Year.ToString()
                        cadena_informe = cadena_informe & "</obra_ampliacion>"

                    Else
                        ' Without an architect name, the obra_ampliacion_no_arq catalog text is
                        ' used as it stands and no date is added.
                        cadena_informe = cadena_informe & "<obra_ampliacion> " & funciones.funciones.FixNull(ds_datos_texto.Tables(0).Rows(0)("obra_ampliacion_no_arq"))
                        cadena_informe = cadena_informe & "</obra_ampliacion>"
                    End If


                End If
            End If
        End If

        ' The accent conversion covers everything built so far, but not the closing tag written on
        ' the next line but one.
        cadena_informe = funciones.funciones.pasar_texto_a_texto_xml_rtf_acentos(cadena_informe)
        fichero_xml.WriteLine(cadena_informe)
        fichero_xml.WriteLine("</informe>")


        fichero_xml.Close()

    End Sub
    ''' <summary>
    ''' Closes any open viewer, generates the RTF from the XML, then inserts the stored text control
    ''' into the generated file.
    ''' </summary>
    Private Sub genera_rtf()
        Dim s As String
        Dim clase_xml As funciones.clase_xml
        s = System.IO.Directory.GetCurrentDirectory.ToString
        clase_xml = New funciones.clase_xml(Me.oConn_P, Me.oConn_Cat, Me.ruta_proyecto, Me.idiomaToInt, Nothing)
        If Not Me.form_visualizador Is Nothing Then
            Me.form_visualizador.Close()
            Me.form_visualizador = Nothing
        End If


        ' Uses the fichero and directorio fields set earlier, so montar_xml must already have
        ' written the matching XML.
        clase_xml.gen_rtf(Me.fichero, Me.directorio, True, True, False, False, False, False, "", True)


        ' Base name without extension; Insertar_textos_TXTextControl adds the "_gen.rtf" suffix,
        ' matching the file the viewer opens.
        Dim nom_rtf As String = Me.ruta_proyecto & Me.directorio & IO.Path.DirectorySeparatorChar & Me.fichero
        Dim v_controles(0) As String
        Dim v_datos(0) As TextControl_01

        v_controles(0) = "mem_texto_antecedentes_mem"
        v_datos(0) = Me.TextControl_011

        ' Places the contents of TextControl_011 at the mem_texto_antecedentes_mem slot, using the
        ' hidden text control to do the work.
        funciones.funciones.Insertar_textos_TXTextControl(v_controles, v_datos, nom_rtf, Me.TextControl_invisible.TextControl, "_gen.rtf")
    End Sub

    Private Sub lb_cierra_form_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb_cierra_form.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Both radios of a pair fire on a switch; only the newly checked one changes TPanel_01, but
    ''' both set modificado.
    ''' </summary>
    Private Sub Radio_01_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_01_Si.CheckedChanged
        If Me.Radio_01_Si.Checked = True Then
            Me.TPanel_01.mostrar_des()
            Me.TPanel_01.Visible = True
        End If
        Me.modificado = True
    End Sub

    Private Sub Radio_01_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_01_No.CheckedChanged
        If Me.Radio_01_No.Checked = True Then
            Me.TPanel_01.ocultar_des()
            Me.TPanel_01.Visible = False
        End If
        Me.modificado = True
    End Sub

    Private Sub tb_parcelacion_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_parcelacion.TextChanged
        Me.modificado = True
    End Sub
    Private Sub tb_arq_reforma_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_arq_reforma.TextChanged
        Me.modificado = True
    End Sub

    ''' <summary>
    ''' Same pattern as the first pair, showing or hiding TPanel_02 for the reform details.
    ''' </summary>
    Private Sub Radio_02_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_02_Si.CheckedChanged
        If Me.Radio_02_Si.Checked = True Then
            Me.TPanel_02.mostrar_des()
            Me.TPanel_02.Visible = True
        End If
        Me.modificado = True
    End Sub

    Private Sub Radio_02_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_02_No.CheckedChanged
        If Me.Radio_02_No.Checked = True Then
            Me.TPanel_02.ocultar_des()
            Me.TPanel_02.Visible = False
        End If
        Me.modificado = True
    End Sub

    Private Sub TextControl_011_TextoModificado(ByVal sender As controles.TextControl_01) Handles TextControl_011.TextoModificado
        Me.modificado = True
    End Sub

    ''' <summary>
    ''' Runs only the XML and RTF steps of grabar_datos, with no database or text writes.
    ''' </summary>
    Private Sub generar_rtf(ByVal fich As String, ByVal dir As String)
        fichero = fich
        directorio = dir
        montar_xml()
        genera_rtf()
    End Sub

    ''' <summary>
    ''' Auto-saves on close with state 1 when anything changed; closing is never cancelled here.
    ''' </summary>
    Private Sub Form_Estudio_Previo_datos_finca_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
        If modificado Then
            grabar_datos()
            grabar_estado()
        End If
    End Sub
End Class
