' Runs a two-page DB HS form. On load it applies the language, attaches change tracking to the
' input controls and fills the walls, soils and facades editors from the database. It also loads
' saved control values and text controls. Radio buttons that name a panel or a warning show or
' hide it when they change, and a recursive search by name through nested containers finds that
' panel or warning. Any tracked edit sets modificado, and Load clears it last so that filling the
' controls does not count as an edit. Finishing saves, generates the RTF and marks the form
' finished, and Xerar_XML_S1 builds the section 1 XML chosen by the yes/no radio pair.
Imports Idiomas.IdiomasUtilidades
Imports funciones
Imports funciones.funciones
Imports OleDb
Partial Public Class Form_Codigo_Tecnico_DB_HS
    Inherits formulario_resx.form_resx

    ''' <summary>
    ''' Load makes this paneles(1), the last page, whose position selects the message for the last
    ''' page in Comprobar_lbl_siguiente_y_anterior.
    ''' </summary>
    Friend WithEvents Panel_DB_HS_03 As System.Windows.Forms.Panel
    ''' <summary>
    ''' The Si/No pair decides which branch Xerar_XML_S1 takes; when neither is checked the fragment
    ''' is empty.
    ''' </summary>
    Friend WithEvents Radio_P03_01_No As controles.control_radio_flat
    Friend WithEvents Radio_P03_01_Si As controles.control_radio_flat
    ''' <summary>
    ''' Load makes this paneles(0), the first page shown.
    ''' </summary>
    Friend WithEvents Panel_DB_HS_02_indice_01 As System.Windows.Forms.Panel
    Friend WithEvents Control_muros As CTE.Control_muros

   
    ''' <summary>
    ''' Project root folder; Load builds the text controls' folder from it, and Iniciar_Ficheiro_RTF
    ''' builds a file path from it.
    ''' </summary>
    Public _ruta_proxecto As String


    ''' <summary>
    ''' Project database connection; Load reads the saved control values through it from the table
    ''' named after the form plus "_controis".
    ''' </summary>
    Public _conexionP As OleDbConnection
    ''' <summary>
    ''' Connection used by Iniciar_Ficheiro_RTF to look up Fichero and Directorio in "documentos".
    ''' </summary>
    Public _conexionCat As OleDbConnection

    ''' <summary>
    ''' Status form closed at the end of Sub_Visualizando_datos and Sub_Rematando_datos when it is
    ''' set.
    ''' </summary>
    Private F As controles.Form_Mensaxe_Estado
    Public Fichero As String
    Public Directorio As String

    ''' <summary>
    ''' Shows a hint on the first and last pages and hides it on any page between them. With the two
    ''' pages set in Load, panel_actual = 1 gives message 02 and panel_actual = 0 gives message 06.
    ''' The last-page test comes first, so with a single page message 02 wins. Nothing changes while
    ''' paneles is Nothing.
    ''' </summary>
    Private Sub Comprobar_lbl_siguiente_y_anterior()
        If Not paneles Is Nothing Then
            If paneles.Length - 1 = panel_actual Then
                Lbl_info_sig_ant.Text = mostrar_mensaje("lbl_db_hs_ant_sig_02", False, MsgBoxStyle.Information, "")
                Lbl_info_sig_ant.Visible = True
            ElseIf panel_actual = 0 Then
                Lbl_info_sig_ant.Text = mostrar_mensaje("lbl_db_hs_ant_sig_06", False, MsgBoxStyle.Information, "")
                Lbl_info_sig_ant.Visible = True
            Else

                Lbl_info_sig_ant.Visible = False
            End If
        End If
    End Sub
    ''' <summary>
    ''' Applies the current language to the panels and the three editors, on loading and after a language change.
    ''' </summary>
    Public Overrides Sub recargar_formulario()
        ' Runs in Load before the handlers are attached, so relabelling the controls here does not
        ' set modificado on the first load.
        Cargar_idiomas_nos_paneis()
        Control_muros.Idioma = idiomaToInt()
        control_fachadas.Idioma = idiomaToInt()
        Control_solos.Idioma = idiomaToInt()
        Comprobar_lbl_siguiente_y_anterior()


    End Sub
    ''' <summary>
    ''' Mostra unha informacion estatica no formato rtf
    ''' </summary>
    ''' <param name="sArquivo">rtf que queremos mostrar</param>
    ''' <param name="id_titulo">titulo que queremos se mostrara (tesauro)</param>
    ''' <param name="e_Imaxe">e_imaxe= true é imaxe</param>
    ''' <param name="sTexto_imaxe">Opcional. so ten efecto no caso de que e_imaxe sexa true. é o texto que irá na cabecera da imaxe</param>
    ''' <remarks></remarks>
    Private Sub mostrar_info_DB_SU(ByVal sArquivo As String, ByVal id_titulo As String, Optional ByVal e_Imaxe As Boolean = False, Optional ByVal sTexto_imaxe As String = "")

        ' The title stays empty in image mode, and in RTF mode when id_titulo is empty.
        Dim sTitulo As String = ""
        If e_Imaxe = True Then
            Dim form_imaxe As New controles.Form_mostrar_imaxe

            ' In image mode, sArquivo is the full resource name and id_titulo is ignored; only
            ' sTexto_imaxe reaches the dialog.
            Dim imageStream As New Bitmap(Get_Stream_Recurso_Incrustado(sArquivo))
            form_imaxe.Imaxe = imageStream
            form_imaxe.TituloFormulario = ""
            form_imaxe.TituloImaxe = sTexto_imaxe
            form_imaxe.ShowDialog()
        Else
            Dim form_info As New controles.Form_Informacion_Rtf(controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
            ' In RTF mode, the resource name is sArquivo plus the RTF extension for the current
            ' language, so each language needs its own embedded file.
            form_info.Cargar_rtf(Get_Stream_Recurso_Incrustado(sArquivo & get_extenxion_rtf_del_idioma(idiomaToInt())), RichTextBoxStreamType.RichText)
            form_info.StartPosition = FormStartPosition.CenterScreen
            If id_titulo <> "" Then
                sTitulo = cargar_mensaxe(id_titulo, idiomaToInt())
            End If
            form_info.pe_de_paxina = ""
            form_info.Titulo = sTitulo
            form_info.titulo_formulario = sTitulo
            form_info.ShowDialog()
        End If


    End Sub


    Private Sub Lbl_pecha_DB_HS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    ''' <summary>
    ''' Separa a coleccion de controles na coleccion de controles distintos
    ''' </summary>
    ''' <param name="coleccion_controles">La coleccion de controles que hay que separar</param>
    ''' <remarks></remarks>
    Private Sub asigna_eventos(ByVal coleccion_controles As Control.ControlCollection)
        ' Walks the tree depth first. Containers are not hooked themselves; their children are
        ' visited. Radio buttons of type control_radio_flat also get radio_check_panel, so they
        ' both mark the form as changed and toggle their linked panel or warning. Control types
        ' not listed are skipped.
        For Each c As Control In coleccion_controles
            ' The full type name is compared in lower case, so the namespace must match, for
            ' example "controles.control_radio_flat".
            Dim tipo_control As String = LCase(c.GetType.ToString)
            If tipo_control = "system.windows.forms.checkbox" Then
                Dim control_check As CheckBox = c
                AddHandler control_check.CheckedChanged, AddressOf evento_modificado
            ElseIf tipo_control = "controles.control_radio_flat" Then
                Dim radio_check As controles.control_radio_flat = c
                AddHandler radio_check.CheckedChanged, AddressOf evento_modificado
                AddHandler radio_check.cambia_check, AddressOf radio_check_panel
            ElseIf tipo_control = "system.windows.forms.textbox" Then
                Dim control_cajan_texto As TextBox = c
                AddHandler control_cajan_texto.TextChanged, AddressOf evento_modificado
            ElseIf tipo_control = "controles.textbox_num" Then
                Dim control_cajan_texto As controles.Textbox_num = c
                AddHandler control_cajan_texto.TextChanged, AddressOf evento_modificado
            ElseIf tipo_control = "system.windows.forms.panel" _
                OrElse tipo_control = "system.windows.forms.groupbox" _
                OrElse tipo_control = "controles.panelredondeado" _
                OrElse tipo_control = "documentos_tortafen.checks" _
                OrElse tipo_control = "controles.groupb" _
                OrElse tipo_control = "controles.transpanel" Then
                asigna_eventos(c.Controls)
                ' Goes straight to the next control, since a container gets no handler of its own.
                GoTo salta
            ElseIf tipo_control = "system.windows.forms.radiobutton" Then
                Dim boton_opcion As RadioButton = c
                AddHandler boton_opcion.CheckedChanged, AddressOf evento_modificado
            ElseIf tipo_control = "system.windows.forms.checkedlistbox" Then
                Dim lista_de_checks As CheckedListBox = c
                ' A CheckedListBox is tracked through SelectedValueChanged.
                AddHandler lista_de_checks.SelectedValueChanged, AddressOf evento_modificado
            ElseIf tipo_control = "system.windows.forms.datetimepicker" Then
                Dim calendario As DateTimePicker = c
                AddHandler calendario.ValueChanged, AddressOf evento_modificado
            End If
salta:
        Next
    End Sub
    ''' <summary>
    ''' Shared handler for every tracked control.
    ''' </summary>
    Private Sub evento_modificado(ByVal sender As System.Object, ByVal e As System.EventArgs)
        modificado = True
    End Sub
    ''' <summary>
    ''' Interactua co panel que está asociado ao radio_check ao facer click no radio_check
    ''' </summary>
    ''' <param name="rd">El radio_check en el que se ha hecho click </param>
    ''' <remarks></remarks>
    Private Sub radio_check_panel(ByVal rd As controles.control_radio_flat)
        ' The linked panel and the linked warning are handled separately, so a radio button can
        ' drive either, both or neither. A name that matches no control leaves things unchanged.
        If rd.sPanel <> "" Then
            Dim cpanel As controles.TransPanel
            If rd.Checked Then
                cpanel = obter_panel(rd.sPanel, Me)
                If Not cpanel Is Nothing Then
                    ' mostrar_des and ocultar_des are called before the visibility changes.
                    cpanel.mostrar_des()
                    cpanel.Visible = True
                End If
            Else
                cpanel = obter_panel(rd.sPanel, Me)
                If Not cpanel Is Nothing Then
                    cpanel.ocultar_des()
                    cpanel.Visible = False
                End If
            End If
        End If
        If rd.sAdvertencia <> "" Then
            Dim cadver As controles.control_advertencia
            If rd.Checked Then
                cadver = obter_advertencia(rd.sAdvertencia, Me)
                If Not cadver Is Nothing Then
                    cadver.Visible = True
                End If
            Else
                cadver = obter_advertencia(rd.sAdvertencia, Me)
                If Not cadver Is Nothing Then
                    cadver.Visible = False
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Depth-first search by Name that starts at contenedor and returns the first match, or
    ''' Nothing. It only goes into controls whose short type name is exactly "Panel", "Groupb" or
    ''' "TransPanel", so a target inside any other container, such as a GroupBox, is not found. The
    ''' match is converted to TransPanel, so sPanel must name a TransPanel.
    ''' </summary>
    Private Function obter_panel(ByVal snome As String, ByVal contenedor As Control) As controles.TransPanel
        Dim res, res_2 As controles.TransPanel
        For Each c2 As Control In contenedor.Controls
            If c2.Name = snome Then
                res = c2
                Exit For
            Else
                Dim tipo_control As String = c2.GetType.Name
                If tipo_control = "Panel" Then
                    res_2 = obter_panel(snome, c2)
                ElseIf tipo_control = "Groupb" Then
                    res_2 = obter_panel(snome, c2)
                ElseIf tipo_control = "TransPanel" Then
                    res_2 = obter_panel(snome, c2)
                End If
                If Not res_2 Is Nothing Then
                    res = res_2
                    Exit For
                End If
            End If
        Next
        Return res
    End Function
    ''' <summary>
    ''' Same search as obter_panel, with the same containers it goes into, except that the match is
    ''' converted to control_advertencia.
    ''' </summary>
    Private Function obter_advertencia(ByVal snome As String, ByVal contenedor As Control) As controles.control_advertencia
        Dim res, res_2 As controles.control_advertencia
        For Each c2 As Control In contenedor.Controls
            If c2.Name = snome Then
                res = c2
                Exit For
            Else
                Dim tipo_control As String = c2.GetType.Name
                If tipo_control = "Panel" Then
                    res_2 = obter_advertencia(snome, c2)
                ElseIf tipo_control = "Groupb" Then
                    res_2 = obter_advertencia(snome, c2)
                ElseIf tipo_control = "TransPanel" Then
                    res_2 = obter_advertencia(snome, c2)
                End If
                If Not res_2 Is Nothing Then
                    res = res_2
                    Exit For
                End If
            End If
        Next
        Return res
    End Function
    Private Sub Form_Codigo_Tecnico_DB_HS_Load(ByVal sender As Object, _
    ByVal e As System.EventArgs) Handles MyBase.Load

        ' Two pages; progressCaracteristicas.PasosTotales is set to the same count.
        ReDim paneles(1)
        paneles(0) = Panel_DB_HS_02_indice_01
        paneles(1) = Panel_DB_HS_03

        progressCaracteristicas.PasosTotales = 2

        recargar_formulario()

        paneles(0).BringToFront()
        panel_actual = 0
        ' The handlers are attached before the data is loaded, so every value filled in below
        ' fires evento_modificado; the final modificado = False clears that.
        asigna_eventos(Controls) 'Separa cada control por si solo para aplicarle el evento

        Control_muros.Muros = Cargar_os_muros_da_BD()
        ' The info controls get the same value that was just put into the editors, so each pair
        ' shows the same walls and soils.
        Control_info_muros.Muros = Control_muros.Muros
        Control_solos.solos = Cargar_os_solos_da_BD()
        Control_info_solos.Solos = Control_solos.solos
        control_fachadas.Fachadas = Cargar_as_fachadas_da_BD()
        Clase_paneis_estaticos.Cargar_valores_da_taboa_dun_formulario(Me, _conexionP, Me.Name & "_controis")


        Dim TC(0) As controles.TextControl_01
        TC(0) = TextControl_011
        Dim Visible_TPanel As Boolean = TPanel_P01_01_01.Visible
        ' TPanel_P01_01_01 is made visible only while the text controls load, and its earlier
        ' visibility is then restored.
        TPanel_P01_01_01.Visible = True
        ' The text files for this form are read from <project>/07 BD/Textos/<form name>.
        Cargar_TextControis(TC, _ruta_proxecto & System.IO.Path.DirectorySeparatorChar & "07 BD" & System.IO.Path.DirectorySeparatorChar & "Textos" & System.IO.Path.DirectorySeparatorChar & Me.Name)
        TPanel_P01_01_01.Visible = Visible_TPanel


        Iniciar_Ficheiro_RTF()
        Comprobar_lbl_siguiente_y_anterior()
        ' Must come last, after all loading, so the form opens marked as unchanged.
        modificado = False

    End Sub

    Public Sub Iniciar_Ficheiro_RTF()
        ' Both lookups use the form id and the current language, so they change after a language
        ' change only when this runs again.
        Fichero = funciones.funciones.get_fichero_rtf(Id_Form, idiomaToInt, _conexionCat, "documentos")
        Directorio = funciones.funciones.get_directorio_rtf(Id_Form, idiomaToInt, _conexionCat, "documentos")
        Try
            ' Any error while loading the hidden text control is swallowed, so a missing file
            ' leaves it as it was.
            TextControl_09_invisible.TextControl.Load(_ruta_proxecto & System.IO.Path.DirectorySeparatorChar & "\07 BD\Textos\FCodigo_Tecnico_DB_HS\TextControl_011", TXTextControl.StreamType.RichTextFormat)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Generates the RTF without saving or marking the form finished.
    ''' </summary>
    Private Sub Sub_Visualizando_datos()
        ' Any error while generating is shown to the user; the status form is closed either way.
        Try

            xerar_rtf()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
        If Not F Is Nothing Then
            F.Close()
        End If
    End Sub

    Private Sub btn_Rematar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Rematar.Click
        ' Rematando_datos is the entry point for finishing.
        Rematando_datos()
    End Sub


    Private Sub Sub_Rematando_datos()
        ' Steps run in order, so a failure while saving skips generation and the finished mark,
        ' and the error is shown to the user.
        Try

            grabar_datos()
            xerar_rtf()
            grabar_estado_finalizar()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
        ' The status form is closed whether the steps succeeded or failed.
        If Not F Is Nothing Then
            F.Close()
        End If
        
    End Sub

    ''' <summary>
    ''' Returns a bare run of elements with no root element, for the caller to embed. For Si, it
    ''' concatenates the fixed section texts and then the walls, soils, facades, roofs, 3 to 6 and
    ''' appendix A parts in that order. For No, it returns a single explanatory element. When
    ''' neither is checked, it returns "".
    ''' </summary>
    Private Function Xerar_XML_S1() As String
        Dim xmlS1 As String = ""
        If Radio_P03_01_Si.Checked Then
            ' Fixed texts come from the "textos_xml_db_hs" resources in the current language.
            xmlS1 &= "<texto_rtf>" & leer_arquivo_resx("db_hs_seccion_01_texto_01", idiomaToInt, "textos_xml_db_hs", True) & "</texto_rtf>"
            xmlS1 &= "<db_hs_s1_2_desenho>" & leer_arquivo_resx("db_hs_s1_2_desenho", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_s1_2_desenho>"
            xmlS1 &= "<db_hs_s1_3_dimensionado>" & leer_arquivo_resx("db_hs_s1_3_dimensionado", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_s1_3_dimensionado>"
            xmlS1 &= "<db_hs_s1_4_productos>" & leer_arquivo_resx("db_hs_s1_4_productos", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_s1_4_productos>"
            xmlS1 &= Xerar_XML_muros()

            xmlS1 &= Xerar_XML_solos()

            xmlS1 &= Xerar_XML_fachadas()

            xmlS1 &= Xerar_XML_cubertas()
            xmlS1 &= XML_S1_3_Dimensionado()
            xmlS1 &= XML_S1_4_Productos_de_construccion()
            xmlS1 &= XML_S1_5_Construccion()
            xmlS1 &= XML_S1_6_Mantenimiento_y_conservacion()


            xmlS1 &= XML_S1_Apendice_A()

        ElseIf Radio_P03_01_No.Checked Then
            ' The No branch uses a different element name, db_hs_seccion_01_texto, and the text
            ' resource ending in _02.
            xmlS1 &= "<db_hs_seccion_01_texto>" & leer_arquivo_resx("db_hs_seccion_01_texto_02", idiomaToInt, "textos_xml_db_hs", True) & "</db_hs_seccion_01_texto>"
        End If

        Return xmlS1
    End Function
End Class
