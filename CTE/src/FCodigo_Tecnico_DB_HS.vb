' A two-page wizard form lets the user say whether the DB_HS section applies and, if it does,
' whether it is written through assisted sections or as free text. Those radio choices add or
' remove pages in the paneles array, and each page change updates the progress bar and the
' navigation links. Saving writes the text control and the stored control values, builds an XML
' report from a template name chosen by the radios, turns it into an RTF through clase_xml and, in
' assisted mode, merges the section RTFs into it. The modificado flag is set by handlers that
' asigna_eventos attaches and cleared by Load and grabar_datos, so closing the form saves only
' after real edits. Iniciar_Ficheiro_RTF must fill Fichero and Directorio before xerar_rtf runs,
' because every output path is built from them.
Imports Tipos_de_datos.Enumerados
Imports System.IO
Imports VisualizadorRTF
Imports Acceso_datos
Imports Idiomas.IdiomasUtilidades
Public Class FCodigo_Tecnico_DB_HS
    Inherits formulario_resx.form_resx

#Region "Declaracion de variables y propiedades"

    ''' <summary>
    ''' Base name of the embedded RTF shown in Control_informacion_P01; Cargar_idioma_Panel_DB_HS
    ''' appends the language's RTF extension to it.
    ''' </summary>
    Private Const RTF_P01_01 As String = "DB_HS_RTF_S5_info_01"

    ''' <summary>
    ''' Set by evento_modificado on any edit and cleared at the end of Load and in grabar_datos;
    ''' FCodigo_Tecnico_DB_HS_Closing saves only while it is True.
    ''' </summary>
    Private modificado As Boolean = False
    ''' <summary>
    ''' Iniciar_Ficheiro_RTF runs on Load and again on every language reload, so this flag keeps
    ''' asigna_eventos from attaching a second copy of each change handler.
    ''' </summary>
    Private eventos_asignados As Boolean = False
    Private _tipo_de_obra As Tipo_de_obras = Tipo_de_obras.Nova_construcion

    Public _ruta_proxecto As String
    Public error_txt As String

    ''' <summary>
    ''' Ordered wizard pages; the page at index panel_actual is the one brought to front, and
    ''' Poner_Panel and Quitar_Panel grow and shrink the array as the radio choices change.
    ''' </summary>
    Private paneles(1) As Panel
    ''' <summary>
    ''' Zero-based page index; the progress bar shows it one-based, as panel_actual + 1.
    ''' </summary>
    Private panel_actual As Integer = 0
    Private acceso_bd As New Acceso_datos.Acceso_datos

    Private Form_visualizadorRTF As VisualizadorRTF.visualizadorRTF

    Public _conexionP As OleDb.OleDbConnection
    Public _conexionCat As OleDb.OleDbConnection
    Public _conexionG As OleDb.OleDbConnection

    Public Plantilla As String = ""
    Private funciones_recursos As New Funciones_Instalaciones

    Dim Fio As Threading.Thread
    Private F As controles.Form_Mensaxe_Estado = Nothing
    ''' <summary>
    ''' Fichero and Directorio are filled from the catalogue connection by Iniciar_Ficheiro_RTF;
    ''' xerar_rtf swaps Fichero for a template name while it works and restores it in its Finally
    ''' block.
    ''' </summary>
    Public Fichero As String = ""
    Public Directorio As String = ""


    Public func As New funciones.funciones


    ''' <summary>
    ''' XuntarRTF_DB_HS looks up one generated RTF file name for each of these six ids; they stay 0
    ''' unless the owner of the form sets them.
    ''' </summary>
    Public Id_Form_DB_HS As Integer = 0
    Public Id_Form_DB_HS1 As Integer = 0
    Public Id_Form_DB_HS2 As Integer = 0
    Public Id_Form_DB_HS3 As Integer = 0
    Public Id_Form_DB_HS4 As Integer = 0
    Public Id_Form_DB_HS5 As Integer = 0

    ''' <summary>
    ''' Raised with 1 when Next is pressed on the last page, and with 1 to 5 from the index labels.
    ''' </summary>
    Public Event Evento_ir_a_seccion(ByVal num_seccion As Integer)
    Public Event Evento_acceso_as_seccions(ByVal b As Boolean)
    Public Event evento_estado(ByVal menu As String)

    ''' <summary>
    ''' Exposes the enum as a string: the getter converts the enum value to text, and the setter
    ''' parses an integer, so any string Int32.Parse rejects, such as "abc" or "", leaves the enum
    ''' at 0.
    ''' </summary>
    Public Property Tipo_de_Obra() As String
        Get
            Return _tipo_de_obra
        End Get
        Set(ByVal Value As String)
            Try
                _tipo_de_obra = Int32.Parse(Value)
            Catch ex As Exception
                _tipo_de_obra = CType(0, Tipo_de_obras)
            End Try
        End Set
    End Property

    Private _Visualizar As Boolean = True


#End Region

    ''' <summary>
    ''' The Closing and btn_Visualizar click handlers are attached here by hand rather than through
    ''' Handles clauses.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        InitializeComponent()

        AddHandler MyBase.Closing, AddressOf FCodigo_Tecnico_DB_HS_Closing
        AddHandler btn_Visualizar.Click, AddressOf btn_visualizar_Click
    End Sub

    Private Sub LinkLabel_anterior_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_anterior.LinkClicked
        ' On the first page nothing moves, but the link check below still runs.
        If panel_actual > 0 Then
            panel_actual = panel_actual - 1
            paneles(panel_actual).BringToFront()
            progressCaracteristicas.PosicionActual = panel_actual + 1
        End If
        Comprobar_lbl_siguiente_y_anterior()
    End Sub

    Private Sub LinkLabel_siguiente_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_seguinte.LinkClicked
        ' Inside the page list this advances one page; on the last page it asks the host to go to
        ' section 1 instead.
        If panel_actual < paneles.Length - 1 Then
            panel_actual = panel_actual + 1
            paneles(panel_actual).BringToFront()
            progressCaracteristicas.PosicionActual = panel_actual + 1
        Else
            RaiseEvent Evento_ir_a_seccion(1)
        End If
        Comprobar_lbl_siguiente_y_anterior()
    End Sub

    ''' <summary>
    ''' Maps the click's X position to a page: step = Floor(X / (width / steps)). With a width of
    ''' 200 and 2 steps each step is 100 px wide, so a click at X = 150 gives step 1, the second
    ''' page.
    ''' </summary>
    Private Sub progressCaracteristicas_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles progressCaracteristicas.MouseDown
        Dim dblWidth As Double          ' Acho en coordenadas X del progressBar.
        Dim dblPasos As Double         ' Numero de pasos del progressBar.
        Dim sngPasoDelUsuario As Single

        dblWidth = CInt(sender.size.width)
        dblPasos = Me.progressCaracteristicas.PasosTotales
        sngPasoDelUsuario = CInt(Math.Floor((e.X) / (dblWidth / dblPasos)))

        ' A step outside 0 to steps-1, or the page already shown, changes nothing, but the bar
        ' position is still reset to the current page below.
        If sngPasoDelUsuario < Me.progressCaracteristicas.PasosTotales _
                    And sngPasoDelUsuario >= 0 And sngPasoDelUsuario <> panel_actual Then

            panel_actual = sngPasoDelUsuario
            paneles(panel_actual).BringToFront()

        End If
        Me.progressCaracteristicas.PosicionActual = panel_actual + 1
        Comprobar_lbl_siguiente_y_anterior()
    End Sub

    ''' <summary>
    ''' Hides the Previous link on the first page and shows the hint label, with its text taken from
    ''' message resources, only on the last page.
    ''' </summary>
    Private Sub Comprobar_lbl_siguiente_y_anterior()
        If paneles Is Nothing = False Then
            If (panel_actual = 0) Then
                Lkl_anterior.Visible = False
            Else
                Lkl_anterior.Visible = True
            End If
        End If
        If paneles Is Nothing = False Then
            If paneles.Length - 1 = panel_actual Then
                Lbl_info_sig_ant.Text = mostrar_mensaje("lbl_db_hs_ant_sig_01", False, MsgBoxStyle.Information, "")
                Lbl_info_sig_ant.Visible = True
            Else
                Lbl_info_sig_ant.Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Reloads the language-dependent panel RTF and the warning RTF; through
    ''' Cargar_idioma_Panel_DB_HS it also refreshes Fichero, Directorio and the stored control
    ''' values.
    ''' </summary>
    Public Overrides Sub recargar_formulario()
        Cargar_idioma_Panel_DB_HS(CType(idiomaToInt, Idiomas.IdiomasUtilidades.Idiomas))

        Me.Rtb_P00_01.LoadFile(Get_Stream_Recurso_Incrustado("Aviso_DB_HS" & Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(CType(idiomaToInt, Idiomas.IdiomasUtilidades.Idiomas))), RichTextBoxStreamType.RichText)
    End Sub

    ''' <summary>
    ''' In image mode the resource name is used as given and loaded as a bitmap; in text mode the
    ''' language's RTF extension is appended. The title is looked up only when id_titulo is not
    ''' empty and stays empty otherwise.
    ''' </summary>
    Private Sub mostrar_info_DB_SU(ByVal sArquivo As String, ByVal id_titulo As String, _
                        Optional ByVal e_Imaxe As Boolean = False, Optional ByVal sTexto_imaxe As String = "")
        Dim sTexto As String = ""
        If e_Imaxe Then
            Dim FormInformacion_P03_RES As New controles.Form_mostrar_imaxe
            Dim btmRecurso As New Bitmap(Get_Stream_Recurso_Incrustado(sArquivo))
            FormInformacion_P03_RES.Imaxe = btmRecurso
            FormInformacion_P03_RES.TituloFormulario = ""
            FormInformacion_P03_RES.TituloImaxe = sTexto_imaxe
            FormInformacion_P03_RES.ShowDialog()
            ' The dialog is modal, so the form and the bitmap are disposed only after the user
            ' closes it.
            FormInformacion_P03_RES.Dispose()
            btmRecurso.Dispose()
        Else
            Dim F_info As New controles.Form_Informacion_Rtf(controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
            F_info.Cargar_rtf(Get_Stream_Recurso_Incrustado(sArquivo & Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(CType(idiomaToInt, Idiomas.IdiomasUtilidades.Idiomas))), RichTextBoxStreamType.RichText)
            F_info.StartPosition = FormStartPosition.CenterScreen
            If id_titulo <> "" Then sTexto = cargar_mensaxe(id_titulo, CType(idiomaToInt, Idiomas.IdiomasUtilidades.Idiomas))
            F_info.pe_de_paxina = ""
            F_info.Titulo = sTexto
            F_info.titulo_formulario = sTexto
            F_info.ShowDialog()
        End If
    End Sub

    Private Sub Lbl_pecha_DB_HS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lbl_pecha_DB_SU.Click
        Me.Close()
    End Sub

#Region "Funcionalidades xerais do formulario"
    ''' <summary>
    ''' Walks the control tree and compares each control's full type name in lower case, so only the
    ''' exact types listed get handlers and subclasses with other names are skipped. Container types
    ''' are entered recursively; input types get evento_modificado, and control_radio_flat also gets
    ''' radio_check_panel.
    ''' </summary>
    Private Sub asigna_eventos(ByVal coleccion_controles As System.Windows.Forms.Control.ControlCollection)

        For Each c As System.Windows.Forms.Control In coleccion_controles
            Dim control_string As String = LCase(c.GetType.ToString)
            If control_string = "system.windows.forms.checkbox" Then
                Dim chk As System.Windows.Forms.CheckBox = c
                AddHandler chk.CheckedChanged, AddressOf evento_modificado
            ElseIf control_string = "controles.control_radio_flat" Then
                Dim Rd As controles.control_radio_flat = c
                AddHandler Rd.CheckedChanged, AddressOf evento_modificado
                AddHandler Rd.cambia_check, AddressOf radio_check_panel
            ElseIf control_string = "system.windows.forms.textbox" Then
                Dim txt As System.Windows.Forms.TextBox = c
                AddHandler txt.TextChanged, AddressOf evento_modificado
            ElseIf control_string = "controles.textbox_num" Then
                Dim txt As controles.Textbox_num = c
                AddHandler txt.TextChanged, AddressOf evento_modificado
            ElseIf control_string = "system.windows.forms.panel" OrElse _
                                control_string = "system.windows.forms.groupbox" OrElse _
                                control_string = "controles.panelredondeado" OrElse _
                                control_string = "documentos_tortafen.checks" OrElse _
                                control_string = "controles.groupb" OrElse _
                                control_string = "controles.transpanel" Then
                asigna_eventos(c.Controls)
            ElseIf control_string = "system.windows.forms.radiobutton" Then
                Dim chk As System.Windows.Forms.RadioButton = c
                AddHandler chk.CheckedChanged, AddressOf evento_modificado
            ElseIf control_string = "system.windows.forms.checkedlistbox" Then
                Dim txt As System.Windows.Forms.CheckedListBox = c
                AddHandler txt.SelectedValueChanged, AddressOf evento_modificado
            ElseIf control_string = "system.windows.forms.datetimepicker" Then
                Dim txt As System.Windows.Forms.DateTimePicker = c
                AddHandler txt.ValueChanged, AddressOf evento_modificado
            End If
        Next
    End Sub

    Private Sub evento_modificado(ByVal sender As Object, ByVal e As System.EventArgs)
        modificado = True
    End Sub
    ''' <summary>
    ''' Shows or hides the TransPanel named by rd.sPanel and the warning named by rd.sAdvertencia to
    ''' match the radio's checked state; an empty name or a control that cannot be found is skipped.
    ''' </summary>
    Private Sub radio_check_panel(ByVal rd As controles.control_radio_flat)
        ''comprobar si mostramos algun panel pequeño innecesario
        If rd.sPanel <> "" Then
            If rd.Checked = True Then
                Dim n_pane As controles.TransPanel = obter_panel(rd.sPanel, Me)
                If n_pane Is Nothing = False Then
                    n_pane.mostrar_des()
                    n_pane.Visible = True
                End If
            Else
                Dim n_pane As controles.TransPanel = obter_panel(rd.sPanel, Me)
                If n_pane Is Nothing = False Then
                    n_pane.ocultar_des()
                    n_pane.Visible = False
                End If
            End If
        End If
        If rd.sAdvertencia <> "" Then
            If rd.Checked = True Then
                Dim advert As controles.control_advertencia = obter_advertencia(rd.sAdvertencia, Me)
                If advert Is Nothing = False Then
                    advert.Visible = True
                End If
            Else
                Dim advert As controles.control_advertencia = obter_advertencia(rd.sAdvertencia, Me)
                If advert Is Nothing = False Then
                    advert.Visible = False
                End If
            End If
        End If


    End Sub
    ''' <summary>
    ''' Depth-first search by Name starting from contenedor; it descends only into controls whose
    ''' short type name is Panel, Groupb or TransPanel, and returns Nothing when no match is found.
    ''' </summary>
    Private Function obter_panel(ByVal snome As String, ByVal contenedor As System.Windows.Forms.Control) As controles.TransPanel
        Dim pane_encontrado As controles.TransPanel
        For Each c As System.Windows.Forms.Control In contenedor.Controls
            If c.Name = snome Then
                pane_encontrado = c
                Exit For
            Else
                Dim tip As String = c.GetType.Name.ToString
                Dim pane As controles.TransPanel
                If tip = "Panel" Then
                    pane = obter_panel(snome, c)
                ElseIf tip = "Groupb" Then
                    pane = obter_panel(snome, c)
                ElseIf tip = "TransPanel" Then
                    pane = obter_panel(snome, c)
                End If
                If pane Is Nothing = False Then
                    pane_encontrado = pane
                    Exit For
                End If
            End If

        Next
        Return pane_encontrado
    End Function
    ''' <summary>
    ''' Same search as obter_panel, but the match is returned as a control_advertencia.
    ''' </summary>
    Private Function obter_advertencia(ByVal snome As String, ByVal contenedor As System.Windows.Forms.Control) As controles.control_advertencia
        Dim advert_encontrada As controles.control_advertencia
        For Each c As System.Windows.Forms.Control In contenedor.Controls

            If c.Name = snome Then
                advert_encontrada = c
                Exit For
            Else
                Dim tip As String = c.GetType.Name.ToString
                Dim pane As controles.control_advertencia
                If tip = "Panel" Then
                    pane = obter_advertencia(snome, c)
                ElseIf tip = "Groupb" Then
                    pane = obter_advertencia(snome, c)
                ElseIf tip = "TransPanel" Then
                    pane = obter_advertencia(snome, c)
                End If
                If pane Is Nothing = False Then
                    advert_encontrada = pane
                    Exit For
                End If
            End If
        Next
        Return advert_encontrada
    End Function
#End Region

    Private Sub FCodigo_Tecnico_DB_HS_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The warning RTF is loaded with the current language's extension appended to
        ' "Aviso_DB_HS".
        Me.Rtb_P00_01.LoadFile(Get_Stream_Recurso_Incrustado("Aviso_DB_HS" & Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(CType(idiomaToInt, Idiomas.IdiomasUtilidades.Idiomas))), RichTextBoxStreamType.RichText)

        ' Every load restarts with exactly the two base pages and the first page shown, whatever
        ' pages earlier radio choices had added.
        ReDim paneles(1)
        paneles(0) = Panel_DB_HS_00
        paneles(1) = Panel_DB_HS_01

        progressCaracteristicas.PasosTotales = 2
        paneles(0).BringToFront()
        panel_actual = 0
        ''''Cargar formulario xeral
        Iniciar_Ficheiro_RTF()
        ''''Cargar control de campos TXTControl para a asistencia
        Dim lista_TXT_a_cargar(0) As controles.TextControl_01
        lista_TXT_a_cargar((0)) = TextControl_011
        Dim visibilidade As Boolean = TPanel.Visible
        ' TPanel is made visible only while its text control is loaded, and its earlier visibility
        ' is restored afterwards, so loading does not change what the user sees.
        TPanel.Visible = True
        ' Text controls live under project path + "07 BD" + "Textos" + form name; grabar_datos
        ' writes to the same path.
        funciones.funciones.Cargar_TextControis(lista_TXT_a_cargar, _ruta_proxecto + IO.Path.DirectorySeparatorChar + "07 BD" + IO.Path.DirectorySeparatorChar + "Textos" + IO.Path.DirectorySeparatorChar + Me.Name)
        TPanel.Visible = visibilidade

        Cargar_idioma_Panel_DB_HS(CType(idiomaToInt, Idiomas.IdiomasUtilidades.Idiomas))
        Comprobar_lbl_siguiente_y_anterior()
        ' Loading values into controls fires the change handlers, so the flag is cleared last to
        ' keep a freshly opened form from counting as edited.
        modificado = False
    End Sub

    ''' <summary>
    ''' Looks up the output file name and directory for Id_Form in the current language, attaches
    ''' the change handlers once, then restores the saved control values from the table named form
    ''' name + "_controis".
    ''' </summary>
    Public Sub Iniciar_Ficheiro_RTF()
        Fichero = func.get_fichero_rtf(Id_Form, Me.idiomaToInt, _conexionCat, "documentos")
        Directorio = func.get_directorio_rtf(Id_Form, Me.idiomaToInt, _conexionCat, "documentos")

        If Not eventos_asignados Then
            asigna_eventos(Me.Controls)
            eventos_asignados = True
        End If
        funciones.Clase_paneis_estaticos.Cargar_valores_da_taboa_dun_formulario(Me, _conexionP, Me.Name & "_controis")
    End Sub


    Private Sub Sub_Visualizando_datos()
        ''Xerar arquivo.rtf do programa  con puntos_de_insercion para as fichas
        Try
            ' Any failure while generating for preview is swallowed, and the status window is
            ' still closed.
            xerar_rtf()
        Catch ex As Exception

        End Try

        If Not F Is Nothing Then F.Close()
    End Sub

    Private Sub btn_Rematar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Rematar.Click
        Rematando_datos()
    End Sub
    ''' <summary>
    ''' Saves, generates and marks the form finished with state 2; an exception shows its message
    ''' and skips the remaining steps, and the status window is closed either way.
    ''' </summary>
    Private Sub Sub_Rematando_datos()
        Try
            grabar_datos()
            xerar_rtf()
            grabar_estado_finalizar()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)

        End Try
        If Not F Is Nothing Then F.Close()
    End Sub
    ''' <summary>
    ''' Builds the XML report body from a title plus, depending on the radios, an intro or fixed
    ''' text; writes it under a template name, generates the RTF and moves the result to the stored
    ''' file name.
    ''' </summary>
    Public Sub xerar_rtf()
        Dim fich_resultado As String
        Dim fich_resultado_original As String
        Dim fich_resultado_acentos As String
        Dim texto_rtf As String

        Dim clase_xml As New funciones.clase_xml(Me._conexionP, Me._conexionCat, Me._ruta_proxecto, Me.idioma, Nothing)
        fich_resultado_original = Fichero

        ' texto_rtf starts as Nothing. In VB string concatenation Nothing acts as an empty
        ' string, so += works here.
        texto_rtf += "<titulo_rtf>" & _
            funciones.funciones.pasar_texto_a_texto_xml_rtf(mostrar_mensaje("titulo_DB_HS", False, MsgBoxStyle.Information, "")) _
            & "</titulo_rtf>"

        Try
        ' Si with assisted mode uses "plantilla_DB_SI" with an intro; Si with text mode uses
        ' "plantilla" with the title only; Si with neither uses "plantilla_DB_SI" with the title
        ' only; No uses "plantilla_DB_SI" with fixed text. With neither Si nor No checked, Fichero
        ' keeps its stored name.
        If Radio_P01_Si.Checked = True Then
            If Radio_01_asistencia.Checked = True Then
                Fichero = "plantilla_DB_SI"
                texto_rtf += "<texto_rtf>" & _
                    leer_arquivo_resx("introduccion_01", CType(Me.idiomaToInt, Idiomas.IdiomasUtilidades.Idiomas), "textos_xml_db_hs", True) _
                    & "</texto_rtf>"
            ElseIf Radio_01_texto.Checked = True Then
                Fichero = "plantilla"
            Else
                Fichero = "plantilla_DB_SI"
            End If
        ElseIf Radio_P01_No.Checked = True Then
            Fichero = "plantilla_DB_SI"
            texto_rtf += "<texto_rtf>" & _
                funciones.funciones.pasar_texto_a_texto_xml_rtf(mostrar_mensaje("texto_DB_HS_01", False, MsgBoxStyle.Information, "")) _
                & "</texto_rtf>"
        End If

        ' The XML file is overwritten, not appended, in UTF-8, and its stylesheet reference uses
        ' the same base name with ".xslt".
        Dim sw_RTF As New StreamWriter(_ruta_proxecto & Directorio & _
        IO.Path.DirectorySeparatorChar & Fichero & ".xml", False, System.Text.Encoding.UTF8)
        sw_RTF.WriteLine("<?xml version=""1.0"" encoding=""UTF-8"" ?>")
        sw_RTF.WriteLine("      <?xml-stylesheet href=""" & Fichero & ".xslt"" type=""text/xsl""?>")
        sw_RTF.WriteLine(" <informe> ")
        ' The accent conversion runs over the whole body, after the title and text pieces have
        ' each had their own conversion.
        texto_rtf = funciones.funciones.pasar_texto_a_texto_xml_rtf_acentos(texto_rtf)
        sw_RTF.WriteLine(texto_rtf)
        sw_RTF.WriteLine(" </informe> ")

        sw_RTF.Close()

        clase_xml.gen_rtf(Fichero, Directorio, True, True, True, True, True, True, "", True)


        ' The final file is named from the stored name, while the generated one is named from the
        ' template. For example, stored "x" and template "plantilla_DB_SI" generate
        ' dir\plantilla_DB_SI_gen.rtf, which is then moved to dir\x_gen.rtf.
        fich_resultado = _ruta_proxecto & Directorio & IO.Path.DirectorySeparatorChar & fich_resultado_original & "_gen.rtf"

        fich_resultado_acentos = _ruta_proxecto & Directorio & IO.Path.DirectorySeparatorChar & Fichero & "_gen.rtf"


        ' In text mode the user's text is inserted into the field mem_texto_rtf_mem of the
        ' generated file before that file is moved.
        If Radio_01_texto.Checked = True And Radio_P01_Si.Checked = True Then
            Dim camino As String = _ruta_proxecto + Directorio + IO.Path.DirectorySeparatorChar + Fichero
            Dim lista_campos(0) As String
            Dim lista_TXT_a_cargar(0) As controles.TextControl_01
            lista_campos((0)) = "mem_texto_rtf_mem"
            lista_TXT_a_cargar((0)) = TextControl_011
            funciones.funciones.Insertar_textos_TXTextControl(lista_campos, lista_TXT_a_cargar, camino, TextControl_08_invisible.TextControl, "_gen.rtf")
        End If

        ' File.Move throws when the target already exists, so an older result is deleted first.
        If System.IO.File.Exists(fich_resultado) Then
            System.IO.File.Delete(fich_resultado)
        End If

        System.IO.File.Move(fich_resultado_acentos, fich_resultado)

        Finally
            ' Restoring the stored name even after a failure keeps the merge, the mark removal and
            ' later calls pointed at the stored file name.
            Fichero = fich_resultado_original
        End Try

        ' The merge runs only in assisted mode, after the move and the restore, so it works with
        ' files that already carry their final names.
        If Radio_P01_Si.Checked = True And Radio_01_asistencia.Checked = True Then
            XuntarRTF_DB_HS()
        End If

        'Borra una marca de la plantilla
        funciones.funciones.Quitar_marcas_en_RTF(_ruta_proxecto & Directorio & IO.Path.DirectorySeparatorChar & Fichero & "_gen.rtf")


    End Sub

    '--------------------------------------------------------------------------------------------------------------------------------
    'Funcion que realiza la insercion de los rtf de las diferenetes seciones en el resumen''
    '--------------------------------------------------------------------------------------------------------------------------------
    Private Sub XuntarRTF_DB_HS()
        ' Six file paths go with five field names; the first path is also passed on its own as the
        ' document the others are inserted into.
        Dim lista_Arquivos_RTF(5) As String
        Dim lista_campos(4) As String

        lista_Arquivos_RTF(0) = _ruta_proxecto + Directorio + IO.Path.DirectorySeparatorChar + func.get_fichero_rtf(Id_Form_DB_HS, Me.idiomaToInt, _conexionCat, "documentos") + "_gen.rtf"
        lista_Arquivos_RTF(1) = _ruta_proxecto + Directorio + IO.Path.DirectorySeparatorChar + func.get_fichero_rtf(Id_Form_DB_HS1, Me.idiomaToInt, _conexionCat, "documentos") + "_gen.rtf"
        lista_Arquivos_RTF(2) = _ruta_proxecto + Directorio + IO.Path.DirectorySeparatorChar + func.get_fichero_rtf(Id_Form_DB_HS2, Me.idiomaToInt, _conexionCat, "documentos") + "_gen.rtf"
        lista_Arquivos_RTF(3) = _ruta_proxecto + Directorio + IO.Path.DirectorySeparatorChar + func.get_fichero_rtf(Id_Form_DB_HS3, Me.idiomaToInt, _conexionCat, "documentos") + "_gen.rtf"
        lista_Arquivos_RTF(4) = _ruta_proxecto + Directorio + IO.Path.DirectorySeparatorChar + func.get_fichero_rtf(Id_Form_DB_HS4, Me.idiomaToInt, _conexionCat, "documentos") + "_gen.rtf"
        lista_Arquivos_RTF(5) = _ruta_proxecto + Directorio + IO.Path.DirectorySeparatorChar + func.get_fichero_rtf(Id_Form_DB_HS5, Me.idiomaToInt, _conexionCat, "documentos") + "_gen.rtf"

        lista_campos(0) = "mem_db_hs_seccion_01_mem"
        lista_campos(1) = "mem_db_hs_seccion_02_mem"
        lista_campos(2) = "mem_db_hs_seccion_03_mem"
        lista_campos(3) = "mem_db_hs_seccion_04_mem"
        lista_campos(4) = "mem_db_hs_seccion_05_mem"


        funciones.funciones.Insertar_textos_TXTextControl(lista_campos, lista_Arquivos_RTF, lista_Arquivos_RTF(0), TextControl_08_invisible.TextControl, "_gen.rtf")
    End Sub


    ''' <summary>
    ''' Records state 2 for Id_Form, while grabar_estado records 1; both then raise evento_estado
    ''' with "memoria".
    ''' </summary>
    Private Sub grabar_estado_finalizar()
        ''''Pasamos  accedido   a finalizar formulario
        funciones.funciones.grabar_estado(Id_Form, Me.idiomaToInt, 2, Me._conexionP)
        RaiseEvent evento_estado("memoria")
    End Sub

    Private Sub btn_Grabar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Grabar.Click
        Grabando_datos()
    End Sub

    ''' <summary>
    ''' Same sequence as Sub_Rematando_datos, except that it records state 1 instead of 2.
    ''' </summary>
    Private Sub Sub_Grabando_datos()
        Try
            grabar_datos()
            xerar_rtf()
            grabar_estado()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)

        End Try
        If Not F Is Nothing Then F.Close()
    End Sub
    Private Sub grabar_estado()
        funciones.funciones.grabar_estado(Id_Form, Me.idiomaToInt, 1, Me._conexionP)
        RaiseEvent evento_estado("memoria")
    End Sub

    ''' <summary>
    ''' Inserts p right after p_anterior, only when p is absent and p_anterior is present, so a
    ''' second insert changes nothing. Inserting C after A in [A,B]: the array grows to 3, the loop
    ''' copies B to slot 2, and C goes into slot 1, giving [A,C,B].
    ''' </summary>
    Private Sub Poner_Panel(ByVal p As Panel, ByVal p_anterior As Panel)
        Dim n As Integer = Array.IndexOf(paneles, p)
        Dim n_ant As Integer = Array.IndexOf(paneles, p_anterior)
        'buscar n_ant en la lista de paneles
        If n = -1 And n_ant > -1 Then
            'Movendo todos os elementos ata o hueco a settar
            Dim length As Integer = paneles.Length
            ReDim Preserve paneles(length)
            Dim i As Integer
            For i = length To n_ant + 2 Step -1
                paneles(i) = paneles(i - 1)
            Next
            paneles(n_ant + 1) = p
            progressCaracteristicas.PasosTotales = paneles.Length
        End If
        Comprobar_lbl_siguiente_y_anterior()
    End Sub

    ''' <summary>
    ''' Removes p by shifting later pages left and shrinking by one; [A,B,C] without B becomes
    ''' [A,C]. A panel that is not in the array leaves it unchanged.
    ''' </summary>
    Private Sub Quitar_Panel(ByVal p As Panel)
        Dim n As Integer = Array.IndexOf(paneles, p)
        If n > -1 Then
            'Movendo todos os elementos ata o hueco a settar
            Dim length As Integer = paneles.Length
            Dim i As Integer
            For i = n To length - 2
                paneles(i) = paneles(i + 1)
            Next
            ReDim Preserve paneles(length - 2)
            progressCaracteristicas.PasosTotales = paneles.Length
        End If
        Comprobar_lbl_siguiente_y_anterior()
    End Sub

    ''' <summary>
    ''' Writes the text control to the Textos folder and the control values to the form's
    ''' "_controis" table, then clears the edit flag.
    ''' </summary>
    Private Sub grabar_datos()
        Dim lista_TXT_a_cargar(0) As controles.TextControl_01
        lista_TXT_a_cargar((0)) = TextControl_011
        funciones.funciones.Gardar_TextControis(lista_TXT_a_cargar, _ruta_proxecto + IO.Path.DirectorySeparatorChar + "07 BD" + IO.Path.DirectorySeparatorChar + "Textos" + IO.Path.DirectorySeparatorChar + Me.Name)
        funciones.Clase_paneis_estaticos.Gardar_valores_na_taboa_dun_formulario(Me, _conexionP, Me.Name & "_controis")
        modificado = False
    End Sub

    Private Sub Radio_P03_01_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P01_Si.CheckedChanged
        Colocacion_Aplicacion_DB_HS()
    End Sub

    Private Sub Radio_P03_01_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P01_No.CheckedChanged
        Colocacion_Aplicacion_DB_HS()
    End Sub

    ''' <summary>
    ''' Si adds page 01_01 after page 01 and then applies the assisted/text choice; No removes both
    ''' optional pages, forces the step count back to 2 and turns off section access.
    ''' </summary>
    Private Sub Colocacion_Aplicacion_DB_HS()
        If Radio_P01_Si.Checked = True Then
            Poner_Panel(Panel_DB_HS_01_01, Panel_DB_HS_01)
            Colocacion_Asistencia_programa()
        ElseIf Radio_P01_No.Checked = True Then
            Quitar_Panel(Panel_DB_HS_01_01)
            Quitar_Panel(Panel_DB_HS_03)
            Me.progressCaracteristicas.PasosTotales = 2
            RaiseEvent Evento_acceso_as_seccions(False)
        End If
    End Sub

    Private Sub Radio_01_asistencia_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_01_asistencia.CheckedChanged
        Colocacion_Asistencia_programa()
    End Sub

    Private Sub Colocacion_Asistencia_programa()
        If Radio_01_asistencia.Checked = True Then
            ' Poner_Panel skips this insert while Panel_DB_HS_01_01 is not in the page list, so
            ' page 03 can appear only once Si has added 01_01.
            Poner_Panel(Panel_DB_HS_03, Panel_DB_HS_01_01)
            ' Assisted mode hides the free-text panel and turns section access on; text mode does
            ' the opposite and drops page 03.
            TPanel.ocultar_des()
            TPanel.Visible = False
            RaiseEvent Evento_acceso_as_seccions(True)
        ElseIf Radio_01_texto.Checked = True Then
            Quitar_Panel(Panel_DB_HS_03)
            TPanel.mostrar_des()
            TPanel.Visible = True
            RaiseEvent Evento_acceso_as_seccions(False)
        End If
    End Sub

    Private Sub Radio_01_texto_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_01_texto.CheckedChanged
        Colocacion_Asistencia_programa()
    End Sub

#Region "Funcionamento do indice"
    ''' <summary>
    ''' Each index label asks the host to open its own section number, from 1 to 5.
    ''' </summary>
    Private Sub Lbl_HS1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lbl_HS1.Click
        RaiseEvent Evento_ir_a_seccion(1)
    End Sub

    Private Sub Lbl_HS2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lbl_HS2.Click
        RaiseEvent Evento_ir_a_seccion(2)
    End Sub

    Private Sub Lbl_HS3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lbl_HS3.Click
        RaiseEvent Evento_ir_a_seccion(3)
    End Sub

    Private Sub Lbl_HS4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lbl_HS4.Click
        RaiseEvent Evento_ir_a_seccion(4)
    End Sub

    Private Sub Lbl_HS5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lbl_HS5.Click
        RaiseEvent Evento_ir_a_seccion(5)
    End Sub

#End Region

    ''' <summary>
    ''' Loads the info RTF for the given language, passing empty strings for the document type and
    ''' title, then reruns Iniciar_Ficheiro_RTF so the file names and stored values follow the
    ''' language.
    ''' </summary>
    Private Sub Cargar_idioma_Panel_DB_HS(ByVal idioma As Idiomas.IdiomasUtilidades.Idiomas)
        Dim recurso_incrustado As IO.Stream = Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(RTF_P01_01 & Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(idioma))
        Dim ipo_documento As String = ""
        Dim titulo As String = ""
        Me.Control_informacion_P01.Cargar_RTF(recurso_incrustado, System.Windows.Forms.RichTextBoxStreamType.RichText, ipo_documento, _
                           titulo, ipo_documento, controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)

        Iniciar_Ficheiro_RTF()
    End Sub
    ''' <summary>
    ''' The status window is shown before the save starts, which runs on this same thread;
    ''' Sub_Grabando_datos closes it.
    ''' </summary>
    Private Sub Grabando_datos()
        F = New controles.Form_Mensaxe_Estado(controles.Form_Mensaxe_Estado.Tipo_mensaxe.A2_Grabando)
        F.Show()
        Sub_Grabando_datos()
    End Sub

    Private Sub Rematando_datos()
        F = New controles.Form_Mensaxe_Estado(controles.Form_Mensaxe_Estado.Tipo_mensaxe.A0_Finalizando)
        F.Show()
        Sub_Rematando_datos()
    End Sub

    ''' <summary>
    ''' Generates the RTF, closes any viewer opened earlier, then opens a new one on
    ''' dir\name_gen.rtf, with the directory and file name looked up again for Id_Form and the
    ''' current language.
    ''' </summary>
    Private Sub btn_visualizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        F = New controles.Form_Mensaxe_Estado(controles.Form_Mensaxe_Estado.Tipo_mensaxe.A1_Visualizando)
        F.Show()
        Sub_Visualizando_datos()
        If Not Form_visualizadorRTF Is Nothing Then Form_visualizadorRTF.Close()
        Form_visualizadorRTF = funciones.clase_xml.visualizar_rtf(Me, _ruta_proxecto & funciones.funciones.get_directorio_rtf(Id_Form, idiomaToInt, _conexionCat, "documentos") & IO.Path.DirectorySeparatorChar & funciones.funciones.get_fichero_rtf(Id_Form, idiomaToInt, _conexionCat, "documentos") & "_gen.rtf")
    End Sub

    ''' <summary>
    ''' Saves the data and records state 1 only when edits are pending; the RTF is not regenerated
    ''' on close.
    ''' </summary>
    Private Sub FCodigo_Tecnico_DB_HS_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
        If modificado Then
            grabar_datos()
            grabar_estado()
        End If
    End Sub
End Class
