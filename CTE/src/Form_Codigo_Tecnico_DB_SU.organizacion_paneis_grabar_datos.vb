' Runs a paged data-entry form that shows one panel at a time and turns the answers into an RTF
' report. The array paneles holds the page order. panel_actual is the 0-based index of the visible
' page, and progressCaracteristicas mirrors it as a 1-based step. The previous and next links and
' clicks on the progress bar all follow the same path: hide every panel, show the chosen one,
' update the step, then refresh which links are visible. On load the form sets up the page order,
' may insert extra pages, reads stored control values and hooks change events that set modificado.
' Saving makes sure the data table exists before writing. Finishing writes an XML file and has it
' turned into an RTF document.
Imports Idiomas.IdiomasUtilidades
Imports System.IO
Imports funciones.funciones


Partial Public Class Form_Codigo_Tecnico_DB_SU
    Inherits formulario_resx.form_resx
#Region "Métodos da organización de paneles"

#Region "Panel_anterior/siguiente"

    ''' <summary>
    ''' Steps back one page. At index 0 nothing moves, but the step and the link visibility are
    ''' still refreshed. Hiding every panel before showing the target leaves exactly one visible,
    ''' whatever was shown before.
    ''' </summary>
    Private Sub LinkLabel_anterior_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_anterior.LinkClicked
        Dim i As Integer
        If panel_actual > 0 Then
            panel_actual = panel_actual - 1
            For i = 0 To paneles.Length - 1
                paneles(i).Visible = False
            Next
            paneles(panel_actual).Visible = True
        End If
        ' PosicionActual is 1-based while panel_actual is 0-based, so panel index 0 is shown as
        ' step 1.
        progressCaracteristicas.PosicionActual = panel_actual + 1
        comprobar_lb_siguiente_y_anterior()

    End Sub


    ''' <summary>
    ''' Advances one page unless panel_actual is already the last index, paneles.Length - 1.
    ''' </summary>
    Private Sub LinkLabel_siguiente_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_seguinte.LinkClicked
        Dim i As Integer
        If panel_actual < paneles.Length - 1 Then
            panel_actual = panel_actual + 1

            For i = 0 To paneles.Length - 1
                paneles(i).Visible = False
            Next
            paneles(panel_actual).Visible = True
        End If

        progressCaracteristicas.PosicionActual = panel_actual + 1
        comprobar_lb_siguiente_y_anterior()

    End Sub

    ''' <summary>
    ''' Maps the click position to a page index. Step width is the control width divided by
    ''' PasosTotales. For example, a width of 340 with 34 steps gives 10 px per step, so a click at
    ''' X = 57 gives Floor(5.7) = 5, which is page index 5 (step 6).
    ''' </summary>
    Private Sub progressCaracteristicas_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles progressCaracteristicas.MouseDown
        Dim i, aux, nuevamaxima As Integer

        ' sender is typed as Object, so size.width is resolved late, at run time. It is the
        ' progress control's own width.
        nuevamaxima = sender.size.width
        aux = progressCaracteristicas.PasosTotales

        i = Math.Floor(e.X / (nuevamaxima / aux))

        ' Clicks beyond the last step and clicks on the current page change nothing. The bound is
        ' PasosTotales, not paneles.Length, so when PasosTotales is 2 only the first two pages can
        ' be reached this way.
        If i < progressCaracteristicas.PasosTotales And i >= 0 And (i <> panel_actual) Then

            panel_actual = i
            Dim index As Integer
            For index = 0 To paneles.Length - 1
                paneles(index).Visible = False
            Next index
            paneles(panel_actual).Visible = True

        End If
        progressCaracteristicas.PosicionActual = panel_actual + 1
        comprobar_lb_siguiente_y_anterior()

    End Sub
    ''' <summary>
    ''' Link visibility follows the progress control, not the length of paneles. With PasosTotales
    ''' set to 2, the next link hides at step 2 even though paneles holds more pages.
    ''' </summary>
    Private Sub comprobar_lb_siguiente_y_anterior()

        If progressCaracteristicas.PosicionActual = progressCaracteristicas.PasosTotales Then
            Lkl_seguinte.Visible = False
        Else
            Lkl_seguinte.Visible = True
        End If

        If progressCaracteristicas.PosicionActual = 1 Then
            Lkl_anterior.Visible = False
        Else
            Lkl_anterior.Visible = True
        End If
    End Sub
#End Region
#End Region

#Region "Controles de comportamentos"

    ''' <summary>
    ''' Reapplies the current language: it reloads the notice RTF, the panel texts and the list
    ''' contents. Unlike the Load handler, it does not call Cargar_situacions.
    ''' </summary>
    Public Overrides Sub recargar_formulario()
        Dim _idioma As Idiomas.IdiomasUtilidades.Idiomas
        Dim sNomeArquivo As String
        _idioma = idiomaToInt()
        ' The resource name is a fixed base plus the RTF extension that
        ' get_extenxion_rtf_del_idioma returns for the language.
        sNomeArquivo = "Aviso_DB_SI_y_SU" & get_extenxion_rtf_del_idioma(_idioma)
        Rtb_P00_01.LoadFile(Get_Stream_Recurso_Incrustado(sNomeArquivo), RichTextBoxStreamType.RichText)
        Cargar_idiomas_nos_paneis()
        Cargar_tipos_de_cubertas()
        Cargar_tipos_de_estructuras()
        Cargar_usos_do_edificio()
        Cargar_actividades_no_edificio()
        Cargar_contidos_do_edificio()

    End Sub
    ''' <summary>
    ''' Shows help in a modal dialog. When e_Imaxe is true, sArquivo names an embedded image
    ''' resource used as is. Otherwise it is a base name that gets the language RTF extension added.
    ''' The title is looked up only when id_titulo is non-empty, and is blank otherwise.
    ''' </summary>
    Private Sub mostrar_info_DB_SU(ByVal sArquivo As String, ByVal id_titulo As String, Optional ByVal e_Imaxe As Boolean = False, Optional ByVal sTexto_imaxe As String = "")
        Dim stitulo_informacion As String = ""
        If e_Imaxe Then
            Dim f As New controles.Form_mostrar_imaxe
            Dim bmp As Bitmap
            Dim st_imaxe As Stream = Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(sArquivo)
            bmp = New Bitmap(st_imaxe)
            f.Imaxe = bmp
            f.TituloFormulario = ""
            f.TituloImaxe = sTexto_imaxe
            ' ShowDialog blocks until the dialog closes, so the disposals below run only after the
            ' image is no longer shown. A GDI+ Bitmap made from a stream needs that stream open
            ' while it lives, which is why the stream is disposed last.
            f.ShowDialog()
            f.Dispose()
            bmp.Dispose()
            st_imaxe.Dispose()
        Else
            Dim f As New controles.Form_Informacion_Rtf(controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
            Dim st_rtf As Stream = Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(sArquivo & get_extenxion_rtf_del_idioma(CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas)))
            f.Cargar_rtf(st_rtf, RichTextBoxStreamType.RichText)

            f.StartPosition = FormStartPosition.CenterScreen
            If id_titulo <> "" Then
                stitulo_informacion = Idiomas.IdiomasUtilidades.cargar_mensaxe(id_titulo, CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas))
            End If
            f.pe_de_paxina = ""
            f.Titulo = stitulo_informacion
            f.titulo_formulario = stitulo_informacion
            f.ShowDialog()
            f.Dispose()
            st_rtf.Dispose()
        End If
    End Sub

    Private Sub Lbl_pecha_DB_SU_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lbl_pecha_DB_SU.Click


        Me.Close()
    End Sub
    ''' <summary>
    ''' Walks the control tree and matches each control on its lowercased full type name. A subclass
    ''' of CheckBox, TextBox and so on is only hooked if its own name is listed. Only the container
    ''' types named in the list are searched further, so controls inside any other container get no
    ''' handler.
    ''' </summary>
    Private Sub asigna_eventos(ByVal coleccion_controles As System.Windows.Forms.Control.ControlCollection)
        Dim c As System.Windows.Forms.Control
        For Each c In coleccion_controles

            Select Case LCase(c.GetType.ToString)
                Case "system.windows.forms.checkbox"
                    Dim e_modificado As CheckBox
                    e_modificado = CType(c, CheckBox)
                    AddHandler e_modificado.CheckedChanged, AddressOf evento_modificado
                Case "controles.control_radio_flat"
                    Dim e_modificado As controles.control_radio_flat
                    e_modificado = CType(c, controles.control_radio_flat)
                    AddHandler e_modificado.CheckedChanged, AddressOf evento_modificado
                Case "system.windows.forms.textbox"
                    Dim e_modificado As TextBox
                    e_modificado = CType(c, TextBox)
                    AddHandler e_modificado.TextChanged, AddressOf evento_modificado
                Case "controles.textbox_num"
                    Dim e_modificado As controles.Textbox_num
                    e_modificado = CType(c, controles.Textbox_num)
                    AddHandler e_modificado.TextChanged, AddressOf evento_modificado
                Case "system.windows.forms.panel", "system.windows.forms.groupbox", _
                     "controles.panelredondeado", _
                     "documentos_tortafen.checks", _
                     "controles.groupb", "controles.transpanel"
                    asigna_eventos(c.Controls)
                Case "system.windows.forms.radiobutton"
                    Dim e_modificado As RadioButton
                    e_modificado = CType(c, RadioButton)
                    AddHandler e_modificado.CheckedChanged, AddressOf evento_modificado
                Case "system.windows.forms.checkedlistbox"
                    Dim e_modificado As CheckedListBox
                    e_modificado = CType(c, CheckedListBox)
                    AddHandler e_modificado.SelectedValueChanged, AddressOf evento_modificado
                    ' ItemCheck fires before the check state changes, but that timing does not
                    ' matter here because the handler only raises a flag.
                    AddHandler e_modificado.ItemCheck, AddressOf evento_modificado
                Case "system.windows.forms.datetimepicker"
                    Dim e_modificado As DateTimePicker
                    e_modificado = CType(c, DateTimePicker)
                    AddHandler e_modificado.ValueChanged, AddressOf evento_modificado
            End Select

        Next

    End Sub
    ''' <summary>
    ''' One handler serves every hooked event. Its EventArgs parameter also accepts derived
    ''' arguments such as ItemCheckEventArgs, through relaxed delegate conversion.
    ''' </summary>
    Private Sub evento_modificado(ByVal sender As Object, ByVal e As System.EventArgs)
        modificado = True
    End Sub

    ''' <summary>
    ''' Order matters here. The page array must be filled before Poner_Panel inserts into it, stored
    ''' values are loaded before events are hooked, and modificado is cleared last so the form opens
    ''' as unmodified.
    ''' </summary>
    Private Sub frm_DB_SU_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim sNomeArquivo As String
        sNomeArquivo = "Aviso_DB_SI_y_SU" & get_extenxion_rtf_del_idioma(CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas))

        Rtb_P00_01.LoadFile(Get_Stream_Recurso_Incrustado(sNomeArquivo), RichTextBoxStreamType.RichText)
        Cargar_situacions()
        Cargar_tipos_de_cubertas()
        Cargar_tipos_de_estructuras()
        Cargar_usos_do_edificio()
        Cargar_actividades_no_edificio()
        Cargar_contidos_do_edificio()

        ' These panels start hidden and are not part of the initial page order. Poner_Panel can
        ' insert some of them further down.
        Panel_DB_SU_08.Visible = False
        Panel_DB_SU_09.Visible = False
        Panel_DB_SU_11.Visible = False
        Panel_DB_SU_12.Visible = False
        Panel_DB_SU_13.Visible = False
        Panel_DB_SU_14.Visible = False
        Panel_DB_SU_26.Visible = False
        Panel_DB_SU_27.Visible = False
        Panel_DB_SU_29.Visible = False
        Panel_DB_SU_30.Visible = False
        Panel_DB_SU_31.Visible = False
        Panel_DB_SU_34.Visible = False


        ' The array is written at indexes 0 to 33 without a ReDim, so it must already have at
        ' least 34 slots at this point.
        paneles(0) = Panel_DB_SU_00
        paneles(1) = Panel_01
        paneles(2) = Panel_Titulo_seccion_01

        paneles(3) = Panel_DB_SU_01
        paneles(4) = Panel_DB_SU_02
        paneles(5) = Panel_DB_SU_03
        paneles(6) = Panel_DB_SU_04
        paneles(7) = Panel_DB_SU_05
        paneles(8) = Panel_DB_SU_06
        paneles(9) = Panel_DB_SU_07
        paneles(10) = Panel_DB_SU_10
        paneles(11) = Panel_DB_SU_15
        paneles(12) = Panel_DB_SU_16
        paneles(13) = Panel_DB_SU_17
        paneles(14) = Panel_Titulo_seccion_02

        paneles(15) = Panel_DB_SU_18
        paneles(16) = Panel_DB_SU_19
        paneles(17) = Panel_DB_SU_20
        paneles(18) = Panel_DB_SU_21
        paneles(19) = Panel_DB_SU_22
        paneles(20) = Panel_Titulo_seccion_03

        paneles(21) = Panel_DB_SU_23
        paneles(22) = Panel_Titulo_seccion_04

        paneles(23) = Panel_DB_SU_24
        paneles(24) = Panel_DB_SU_25
        paneles(25) = Panel_Titulo_seccion_06

        paneles(26) = Panel_DB_SU_28

        paneles(27) = Panel_DB_SU_32
        paneles(28) = Panel_Titulo_seccion_07

        paneles(29) = Panel_DB_SU_33
        paneles(30) = Panel_Titulo_seccion_08
        paneles(31) = Panel_Db_SU_36
        paneles(32) = Panel_DB_SU_35
        paneles(33) = Panel_DB_SU_37

        ' Panel texts are loaded only after the page order is set.
        Cargar_idiomas_nos_paneis()
        paneles(0).Visible = True
        paneles(0).BringToFront()
        panel_actual = 0
        'Comprobación do tipo de obra proxectada, e configuración do formulario para ocultar certos paneles
        If Radio_P28_01_Si.Checked Then
            Select Case _tipo_de_obra
                Case Tipos_de_datos.Enumerados.Tipo_de_obras.Obra_Nova, Tipos_de_datos.Enumerados.Tipo_de_obras.Rehabilitacion
                    TPanel_P28_01.ocultar_des()
                    TPanel_P28_01.Visible = False
                    TPanel_P28_02.ocultar_des()
                    TPanel_P28_02.Visible = False
                Case Else
                    TPanel_P28_01.mostrar_des()
                    TPanel_P28_01.Visible = True
                    TPanel_P28_02.mostrar_des()
                    TPanel_P28_02.Visible = True
                    Poner_Panel(Panel_DB_SU_29, Panel_DB_SU_28)
                    Poner_Panel(Panel_DB_SU_30, Panel_DB_SU_29)
                    Poner_Panel(Panel_DB_SU_31, Panel_DB_SU_30)
            End Select
        End If

        ' The P24_03 group is shown only for the one work type that extends an existing
        ' installation.
        If _tipo_de_obra = Tipos_de_datos.Enumerados.Tipo_de_obras.Obra_Nova_de_ampliacion_de_instalacion_existente Then
            GBox_P24_03.Visible = True
        Else
            GBox_P24_03.Visible = False
        End If
        ' Fills the controls from the table named after the form plus "_controis", the same table
        ' grabar_datos writes to.
        funciones.Clase_paneis_estaticos.Cargar_valores_da_taboa_dun_formulario(Me, _conexionP, Me.Name & "_controis")

        Cargar_taboa_datos_DB_SU()
        asigna_eventos(Me.Controls)
        ' Overrides the step count that Poner_Panel may have set: all pages for yes, only two for
        ' no, and left unchanged when neither radio is checked.
        If Radio_P01_Si.Checked Then
            progressCaracteristicas.PasosTotales = paneles.Length
        ElseIf Radio_P01_No.Checked Then
            progressCaracteristicas.PasosTotales = 2
        End If
        modificado = False

    End Sub
    ''' <summary>
    ''' Returns Raios_por_Km2 from the first row of Datos_localizacion. It returns 0 when the query
    ''' reports an error, when there are no rows, or when the value does not parse. Double.Parse
    ''' uses the current culture's number format.
    ''' </summary>
    Private Function Cargar_raios_por_Km2() As Double
        Dim conf_conexion As New Acceso_datos.Acceso_datos
        Dim ds As DataSet
        Dim serror, sconsulta, sradios_por_km2 As String
        Dim dradios_por_km2 As Double

        sconsulta = "SELECT * FROM Datos_localizacion"
        conf_conexion.conexion = _conexionP
        ds = conf_conexion.ejecuta_consulta(sconsulta, serror)

        If serror = "" Then
            If (ds.Tables(0).Rows.Count > 0) Then
                Try
                    dradios_por_km2 = Double.Parse(ds.Tables(0).Rows(0).Item("Raios_por_Km2"))
                Catch ex As Exception
                    dradios_por_km2 = 0
                End Try
            End If
        End If
        Return dradios_por_km2

    End Function

#End Region

#Region "Botón Rematar"

    ''' <summary>
    ''' The whole finishing sequence is delegated to Rematando_datos.
    ''' </summary>
    Private Sub btn_Rematar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Rematar.Click
        Rematando_datos()
    End Sub

    ''' <summary>
    ''' Writes the report body to plantilla_DB_SI.xml with a stylesheet reference to the matching
    ''' .xslt, and asks gen_rtf to produce the RTF. The generated plantilla_DB_SI_gen.rtf is then
    ''' renamed to the document name read from the catalogue connection plus "_gen.rtf".
    ''' </summary>
    Private Sub xerar_rtf()
        'Crea o texto xml e chama ó xslt que xera o documento rtf

        Dim ruta_documento, ruta_documento_gen, ruta_documento_con_gen, nome_documento, nome_documento_base, aux As String

        Dim objDocumento As New funciones.funciones
        Dim obx As funciones.clase_xml
        Dim t_rtf As String

        Dim copia, error2 As String
        nome_documento = get_fichero_rtf(Id_Form, idiomaToInt, _conexionCat, "documentos")
        ruta_documento = get_directorio_rtf(Id_Form, idiomaToInt, _conexionCat, "documentos")

        obx = New funciones.clase_xml(_conexionP, _conexionCat, _ruta_proxecto, idioma, Nothing)
        nome_documento_base = nome_documento

        ' From here on the XML and XSLT use the shared template name. nome_documento_base keeps
        ' the catalogue name for the final output file.
        nome_documento = "plantilla_DB_SI"

        ' Yes gives a title, a text and an introduction from resources, followed by the eight
        ' section fragments. No gives only a title and a text from messages. If neither is
        ' checked, the report element is written empty. t_rtf starts as Nothing, which VB
        ' concatenation treats as an empty string.
        If Radio_P01_Si.Checked Then
            t_rtf = t_rtf & "<titulo_rtf>" & pasar_texto_a_texto_xml_rtf(mostrar_mensaje("titulo_DB_SU", False, MsgBoxStyle.Information, "")) & "</titulo_rtf>"
            t_rtf = t_rtf & "<texto_rtf>" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("DB_SU", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "Textos_xml_DB_SU", False) & "</texto_rtf>"

            t_rtf = t_rtf & "<DB_SU_introduccion>" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("DB_SU_introduccion", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "Textos_xml_DB_SU", False) & "</DB_SU_introduccion>"

            t_rtf = t_rtf & XML_DB_SU_Seccion_1()
            t_rtf = t_rtf & XML_DB_SU_Seccion_2()
            t_rtf = t_rtf & XML_DB_SU_Seccion_3()
            t_rtf = t_rtf & XML_DB_SU_Seccion_4()
            t_rtf = t_rtf & XML_DB_SU_Seccion_5()
            t_rtf = t_rtf & XML_DB_SU_Seccion_6()
            t_rtf = t_rtf & XML_DB_SU_Seccion_7()
            t_rtf = t_rtf & XML_DB_SU_Seccion_8()

        ElseIf Radio_P01_No.Checked Then
            ruta_documento = get_directorio_rtf(Id_Form, idiomaToInt, _conexionCat, "documentos")

            t_rtf = t_rtf & "<titulo_rtf>" & pasar_texto_a_texto_xml_rtf(mostrar_mensaje("titulo_DB_SU", False, MsgBoxStyle.Information, "")) & "</titulo_rtf>"
            t_rtf = t_rtf & "<texto_rtf>" & pasar_texto_a_texto_xml_rtf(mostrar_mensaje("texto_DB_SU", False, MsgBoxStyle.Information, "")) & "</texto_rtf>"


        End If


        ' The False argument overwrites any earlier XML file instead of appending to it, and the
        ' file is written as UTF-8.
        Dim objEscritor As New StreamWriter(_ruta_proxecto & ruta_documento & System.IO.Path.DirectorySeparatorChar & nome_documento & ".xml", False, System.Text.Encoding.UTF8)

        objEscritor.WriteLine("<?xml version=""1.0"" encoding=""UTF-8"" ?>")

        objEscritor.WriteLine("      <?xml-stylesheet href=""" & nome_documento & ".xslt"" type=""text/xsl""?>")
        objEscritor.WriteLine(" <informe> ")
        ' Accent conversion runs once over the assembled body, after every fragment is in place
        ' and before it is written.
        t_rtf = pasar_texto_a_texto_xml_rtf_acentos(t_rtf)
        objEscritor.WriteLine(t_rtf)
        objEscritor.WriteLine(" </informe> ")
        objEscritor.Close()

        obx.gen_rtf(nome_documento, ruta_documento, True, True, False, False, False, False, "", True)

        ruta_documento_gen = _ruta_proxecto & ruta_documento & System.IO.Path.DirectorySeparatorChar & nome_documento_base & "_gen.rtf"
        ruta_documento_con_gen = _ruta_proxecto & ruta_documento & System.IO.Path.DirectorySeparatorChar & nome_documento & "_gen.rtf"

        ' File.Move throws if the target exists, so the old output is deleted first. An error of
        ' either step is passed on, so the caller shows it and skips the steps after this one.
        If File.Exists(ruta_documento_gen) Then
            Try
                File.Delete(ruta_documento_gen)
            Catch ex As Exception
                Throw
            End Try
        End If

        Try
            File.Move(ruta_documento_con_gen, ruta_documento_gen)
        Catch ex As Exception
            Throw
        End Try

        nome_documento = nome_documento_base

    End Sub

    ''' <summary>
    ''' Stores state 2 for this form, where grabar_estado stores 1. Both then raise evento_estado
    ''' with "memoria".
    ''' </summary>
    Private Sub grabar_estado_finalizar()

        funciones.funciones.grabar_estado(Id_Form, idiomaToInt, 2, _conexionP)
        RaiseEvent evento_estado("memoria")

    End Sub

#End Region

#Region "Gardando Datos"
    ''' <summary>
    ''' Saving is delegated to Grabando_datos.
    ''' </summary>
    Private Sub btn_Grabar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Grabar.Click
        Grabando_datos()
    End Sub


    Private Sub grabar_estado()
        funciones.funciones.grabar_estado(Id_Form, idiomaToInt, 1, _conexionP)
        RaiseEvent evento_estado("memoria")
    End Sub
#End Region

#Region "Poñer e quitar paneis"
    ''' <summary>
    ''' Inserts p right after p_anterior, but only when p is not yet in the array and p_anterior is.
    ''' Otherwise nothing happens. For example, with length 34 and p_anterior at index 26, the array
    ''' grows to 35, the loop copies indexes 33 down to 27 one place up, and p goes into index 27.
    ''' </summary>
    Private Sub Poner_Panel(ByVal p As Panel, ByVal p_anterior As Panel)
        Dim indice As Integer
        Dim indice_anterior As Integer

        indice = Array.IndexOf(paneles, p)
        indice_anterior = Array.IndexOf(paneles, p_anterior)
        If indice = -1 And indice_anterior > -1 Then  'Se o panel non existe en paneles, añadese inmediatamente despois do panel_anterior que lle pasamos
            Dim n_paneles As Integer
            Dim i As Integer
            n_paneles = paneles.Length()
            ' ReDim Preserve takes an upper bound, so paneles(n_paneles) leaves the array one
            ' element longer.
            ReDim Preserve paneles(n_paneles) ' Amplíase en 1 o size de paneles
            'desprazamento dos paneis en 1 para ceibar o sitio no que se vai meter o panel
            For i = n_paneles To indice_anterior + 2 Step -1
                paneles(i) = paneles(i - 1)
            Next
            paneles(indice_anterior + 1) = p
            progressCaracteristicas.PasosTotales = paneles.Length
        End If
    End Sub
    ''' <summary>
    ''' Removes p by shifting later entries left and then shrinking the array by one. Nothing
    ''' happens if p is absent. For example, with length 35 and p at index 27, indexes 28 to 34 move
    ''' down one place and the upper bound becomes 33. Removing the last entry skips the loop and
    ''' only shrinks the array.
    ''' </summary>
    Private Sub Quitar_Panel(ByVal p As Panel)
        Dim indice As Integer
        Dim n_paneles As Integer
        Dim i As Integer

        indice = Array.IndexOf(paneles, p)
        If indice > -1 Then  'Se o panel existe en paneles, quítamolo

            n_paneles = paneles.Length()
            'desprazamento dos paneis en 1 para eliminar o sitio no que está o panel
            For i = indice To n_paneles - 2 Step +1
                paneles(i) = paneles(i + 1)
            Next
            ReDim Preserve paneles(n_paneles - 2) ' reducción en 1 do size de paneles
            progressCaracteristicas.PasosTotales = paneles.Length
        End If
    End Sub
#End Region

#Region "Métodos de carga de datos do formulario"

    ''' <summary>
    ''' Loads each panel's text in the current language, then the tooltips. idiomaToInt is evaluated
    ''' again for every call.
    ''' </summary>
    Private Sub Cargar_idiomas_nos_paneis()
        Cargar_idioma_Panel_01(CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas))
        Cargar_idioma_Panel01(CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas))
        Cargar_idioma_Panel02(CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas))
        Cargar_idioma_Panel03(CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas))
        Cargar_idioma_Panel04(CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas))
        Cargar_idioma_Panel05(CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas))
        Cargar_idioma_Panel06(CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas))
        Cargar_idioma_Panel07(CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas))
        Cargar_idioma_Panel08(CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas))
        Cargar_idioma_Panel09(CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas))
        Cargar_idioma_Panel10(CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas))
        Cargar_idioma_Panel11(CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas))
        Cargar_idioma_Panel12(CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas))
        Cargar_idioma_Panel13(CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas))
        Cargar_idioma_Panel14(CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas))
        Cargar_idioma_Panel15(CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas))
        Cargar_idioma_Panel16(CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas))
        Cargar_idioma_Panel17(CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas))
        Cargar_idioma_Panel18(CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas))
        Cargar_idioma_Panel19(CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas))
        Cargar_idioma_Panel20(CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas))
        Cargar_idioma_Panel21(CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas))
        Cargar_idioma_Panel22(CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas))
        Cargar_idioma_Panel23(CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas))
        Cargar_idioma_Panel24(CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas))
        Cargar_idioma_Panel25(CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas))
        Cargar_idioma_Panel26(CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas))
        Cargar_idioma_Panel27(CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas))
        Cargar_idioma_Panel28(CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas))
        Cargar_idioma_Panel29(CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas))
        Cargar_idioma_Panel30(CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas))
        Cargar_idioma_Panel31(CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas))
        Cargar_idioma_Panel32(CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas))
        Cargar_idioma_Panel33(CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas))
        Cargar_idioma_Panel34(CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas))
        Cargar_idioma_Panel35(CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas))


        Cargar_mensages_tooltip()
    End Sub

#End Region

#Region "Métodos publicos como almacenamiento e carga de datos"
    ''' <summary>
    ''' Makes sure the data table exists before Gardar_taboa_datos_DB_SU writes to it, then stores
    ''' the control values and clears the modified flag.
    ''' </summary>
    Private Sub grabar_datos()

        Crear_taboa_datos_DB_SU()
        Gardar_taboa_datos_DB_SU()
        funciones.Clase_paneis_estaticos.Gardar_valores_na_taboa_dun_formulario(Me, _conexionP, Me.Name & "_controis")
        modificado = False
    End Sub

#End Region

    ''' <summary>
    ''' Treats any error from selecting the form's "_datos" table as a sign that the table is
    ''' missing, and then tries to create it. The new table's primary key is Posicion_situacion. The
    ''' CREATE result is left in serror, and the method returns the same way whether or not it
    ''' succeeded.
    ''' </summary>
    Private Sub Crear_taboa_datos_DB_SU()
        Dim conf_conexion As New Acceso_datos.Acceso_datos
        Dim ds As DataSet
        Dim serror, sconsulta As String

        conf_conexion.conexion = _conexionP
        sconsulta = "SELECT * FROM " & Me.Name & "_datos"
        ds = conf_conexion.ejecuta_consulta(sconsulta, serror)

        If serror <> "" Then       'Se a consulta falla (non hai taboa), créase a taboa
            sconsulta = "CREATE TABLE " & Me.Name & "_datos (Ne Double, Ae DOUBLE, Posicion_situacion INTEGER, C1 DOUBLE, Ng DOUBLE, Posicion_cuberta INTEGER, Posicion_estructura INTEGER, C2 DOUBLE, Posicion_contido_edificio INTEGER, C3 DOUBLE, Posicion_uso_do_edificio INTEGER, C4 DOUBLE, Posicion_actividades_no_edificio INTEGER, C5 DOUBLE, Na DOUBLE, PRIMARY KEY (posicion_situacion))"
            serror = conf_conexion.ejecuta_actualizacion(sconsulta)
        End If


    End Sub


End Class
