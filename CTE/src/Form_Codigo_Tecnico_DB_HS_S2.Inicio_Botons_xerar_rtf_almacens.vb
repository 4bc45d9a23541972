' Runs one page of a multi-panel wizard form: it steps between panels, keeps a progress bar and a
' hint label in step with them, and hands the first and last panels over to other sections by
' raising Evento_ir_a_seccion. On Load it fills the controls from a per-form database table, a
' text folder and the storage tables, then clears the modificado flag that change handlers set.
' Saving, finishing and viewing all call grabar_datos and/or xerar_rtf while a status window F is
' open. xerar_rtf writes an XML file, turns it into RTF, may paste in the user's text, and renames
' the output to the document name held in Fichero. The shared fields paneles, panel_actual,
' Fichero, Directorio, F and modificado tie these steps together.
Imports formulario_resx.form_resx
Imports Idiomas
Imports controles

Imports funciones.funciones
Imports TXTextControl
Imports System.Drawing.Printing
Imports funciones.clase_xml
Imports System.IO

Imports funciones
Imports Mapas
Imports System.Xml
Imports forms_comunes.Formularios_comunes
Imports funciones.funciones_rtf
Imports System.Text
Partial Public Class Form_Codigo_Tecnico_DB_HS_S2

    Inherits formulario_resx.form_resx

#Region "Inicio"
    Private Sub Inicio_Controles_interrogacion()


    End Sub
    Private Sub Inicio()


        Inicio_Controles_interrogacion()


    End Sub
#End Region


#Region "Label anterior e siguiente"
    ''' <summary>
    ''' The progress bar counts from 1, so panel_actual 0 shows as position 1. On the first panel
    ''' there is nothing earlier to show, so section 1 is raised for the host to handle instead of
    ''' moving.
    ''' </summary>
    Private Sub LinkLabel_anterior_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_anterior.LinkClicked
        If panel_actual > 0 Then
            panel_actual = panel_actual - 1
            paneles(panel_actual).BringToFront()
            progressCaracteristicas.PosicionActual = panel_actual + 1
        Else
            RaiseEvent Evento_ir_a_seccion(1)
        End If
        Comprobar_lbl_siguiente_y_anterior()
    End Sub

    ''' <summary>
    ''' With the two panels set up in Load, panel_actual 1 equals paneles.Length - 1. Pressing next
    ''' there raises section 3 instead of moving.
    ''' </summary>
    Private Sub LinkLabel_siguiente_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_seguinte.LinkClicked
        If panel_actual < paneles.Length - 1 Then
            panel_actual = panel_actual + 1


            paneles(panel_actual).BringToFront()
            progressCaracteristicas.PosicionActual = panel_actual + 1
        Else
            RaiseEvent Evento_ir_a_seccion(3)
        End If
        progressCaracteristicas.PosicionActual = panel_actual + 1
        Comprobar_lbl_siguiente_y_anterior()
    End Sub
#End Region

#Region "progressCaracteristicas"
    ''' <summary>
    ''' Each step takes width / PasosTotales pixels; alturaConjunto holds the control's width. For
    ''' example, a width of 200 with 2 steps gives 100 px per step, so a click at X = 150 gives
    ''' Floor(1.5) = 1, the second panel.
    ''' </summary>
    Private Sub progressCaracteristicas_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles progressCaracteristicas.MouseDown
        Dim alturaConjunto As Integer = sender.size.width
        Dim nRectangulos As Integer = progressCaracteristicas.PasosTotales
        Dim nuevo_indice As Integer = CType(Math.Floor(e.X / (alturaConjunto / nRectangulos)), Integer)
        ' A click on the far right edge gives an index equal to PasosTotales, and a click on the
        ' current step changes nothing. Both are filtered out here, but the position and the label
        ' are refreshed anyway.
        If nuevo_indice < progressCaracteristicas.PasosTotales And nuevo_indice >= 0 And
            Not nuevo_indice = panel_actual Then
            panel_actual = nuevo_indice
            paneles(panel_actual).BringToFront()
        End If
        progressCaracteristicas.PosicionActual = panel_actual + 1
        Comprobar_lbl_siguiente_y_anterior()


    End Sub

#End Region

    ''' <summary>
    ''' The last-panel test comes first, so with a single panel the last-panel message is shown. The
    ''' texts come from message keys through mostrar_mensaje. Before paneles is assigned, this does
    ''' nothing.
    ''' </summary>
    Private Sub Comprobar_lbl_siguiente_y_anterior()
        If Not paneles Is Nothing Then
            If paneles.Length - 1 = panel_actual Then
                Lbl_info_sig_ant.Text = mostrar_mensaje("lbl_db_hs_ant_sig_03", False, MsgBoxStyle.Information, "")
                Lbl_info_sig_ant.Visible = True
            ElseIf panel_actual = 0 Then

                Lbl_info_sig_ant.Text = mostrar_mensaje("lbl_db_hs_ant_sig_07", False, MsgBoxStyle.Information, "")
                Lbl_info_sig_ant.Visible = True
            Else
                Lbl_info_sig_ant.Visible = False
            End If
        End If
    End Sub
    ''' <summary>
    ''' This pushes the current language into the panels and the three storage controls and then
    ''' re-reads Fichero and Directorio. xerar_rtf relies on those two fields being set here.
    ''' </summary>
    Public Overrides Sub recargar_formulario()
        Cargar_idiomas_nos_paneis()
        Ctrl_almacens.Idioma = idiomaToInt
        Ctrl_Capacidade_almacenamento.Idioma = idiomaToInt
        Ctrl_Espazos_de_reserva.Idioma = idiomaToInt
        Comprobar_lbl_siguiente_y_anterior()
        Iniciar_Ficheiro_RTF()

    End Sub
#Region "funcions do formulario"

    ''' <summary>
    ''' Shows either an embedded image or an embedded RTF text in a modal window, and disposes the
    ''' window and the stream once it closes. The title is looked up only when id_titulo is not
    ''' empty; otherwise it stays "".
    ''' </summary>
    Private Sub mostrar_info_DB_SU(ByVal sArquivo As String, ByVal id_titulo As String, Optional ByVal e_Imaxe As Boolean = False, Optional ByVal sTexto_imaxe As String = "")
        Dim F1 As controles.Form_Informacion_Rtf
        Dim sTitulo As String = ""
        Dim Formulario_para_imaxe As Form_mostrar_imaxe

        If e_Imaxe Then
            Formulario_para_imaxe = New controles.Form_mostrar_imaxe
            Dim bmp As Bitmap
            Dim st_imaxe As System.IO.Stream = Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(sArquivo)
            bmp = New Bitmap(st_imaxe)
            Formulario_para_imaxe.Imaxe = bmp
            Formulario_para_imaxe.TituloFormulario = ""
            Formulario_para_imaxe.TituloImaxe = sTexto_imaxe
            Formulario_para_imaxe.ShowDialog()
            Formulario_para_imaxe.Dispose()
            bmp.Dispose()
            st_imaxe.Dispose()


        Else
            F1 = New Form_Informacion_Rtf(Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
            ' The resource name is sArquivo followed by the RTF extension for the current
            ' language, so each language needs its own embedded file.
            Dim st_rtf As System.IO.Stream = Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(sArquivo & get_extenxion_rtf_del_idioma(idiomaToInt()))
            F1.Cargar_rtf(st_rtf, RichTextBoxStreamType.RichText)
            F1.StartPosition = FormStartPosition.CenterScreen
            If Not id_titulo = "" Then sTitulo = cargar_mensaxe(id_titulo, idiomaToInt)
            F1.pe_de_paxina = ""
            F1.Titulo = sTitulo
            F1.titulo_formulario = sTitulo
            F1.ShowDialog()
            F1.Dispose()
            st_rtf.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Closing the form fires the Closing handler, which saves when modificado is set.
    ''' </summary>
    Private Sub Lbl_pecha_DB_HS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lbl_pecha_DB_SU.Click
        Me.Close()
    End Sub

    'RADIO CHECK
    Private Sub asigna_eventos(ByVal coleccion_controles As Control.ControlCollection)
        For Each ctrl As Control In coleccion_controles
            Select Case LCase(ctrl.GetType.ToString)
                Case "system.windows.forms.checkbox"
                    With CType(ctrl, CheckBox)
                        AddHandler .CheckedChanged, AddressOf evento_modificado
                    End With


                ' Flat radios also get cambia_check, which shows or hides the panel and the
                ' warning they name.
                Case "controles.control_radio_flat"
                    With CType(ctrl, controles.control_radio_flat)
                        AddHandler .CheckedChanged, AddressOf evento_modificado
                        AddHandler .cambia_check, AddressOf radio_check_panel
                    End With

                Case "system.windows.forms.textbox"
                    With CType(ctrl, TextBox)
                        AddHandler .TextChanged, AddressOf evento_modificado
                    End With
                Case "controles.textbox_num"
                    With CType(ctrl, controles.Textbox_num)
                        AddHandler .TextChanged, AddressOf evento_modificado
                    End With

                Case "system.windows.forms.panel", "system.windows.forms.groupbox", "controles.panelredondeado", "documentos_tortafen.checks", "controles.groupb", "controles.transpanel"
                    asigna_eventos(ctrl.Controls)
                Case "system.windows.forms.radiobutton"
                    With CType(ctrl, RadioButton)
                        AddHandler .CheckedChanged, AddressOf evento_modificado

                    End With

                Case "system.windows.forms.checkedlistbox"
                    With CType(ctrl, CheckedListBox)
                        AddHandler .SelectedValueChanged, AddressOf evento_modificado


                    End With
                Case "system.windows.forms.datetimepicker"
                    With CType(ctrl, DateTimePicker)
                        AddHandler .ValueChanged, AddressOf evento_modificado
                    End With
            End Select

        Next
    End Sub
    ''' <summary>
    ''' Any hooked change marks the form as modified, so it is saved when it closes.
    ''' </summary>
    Private Sub evento_modificado(ByVal sender As Object, ByVal e As EventArgs)
        Me.modificado = True

    End Sub
    ''' <summary>
    ''' rd.sPanel and rd.sAdvertencia hold control names looked up from the form down. An empty name
    ''' skips that part, and a name that is not found is ignored.
    ''' </summary>
    Private Sub radio_check_panel(ByVal rd As controles.control_radio_flat)
        If Not rd.sPanel = "" Then
            Dim pnl As controles.TransPanel
            If CType(rd, RadioButton).Checked Then
                pnl = obter_panel(rd.sPanel, Me)
                If Not pnl Is Nothing Then
                    pnl.mostrar_des()
                    pnl.Visible = True
                End If
            Else
                pnl = obter_panel(rd.sPanel, Me)
                If Not pnl Is Nothing Then
                    pnl.ocultar_des()
                    pnl.Visible = False
                End If
            End If
        End If

        If Not rd.sAdvertencia = "" Then
            Dim adv As controles.control_advertencia
            If CType(rd, RadioButton).Checked Then
                adv = obter_advertencia(rd.sAdvertencia, Me)
                If Not adv Is Nothing Then
                    adv.Visible = True
                End If
            Else
                adv = obter_advertencia(rd.sAdvertencia, Me)
                If Not adv Is Nothing Then
                    adv.Visible = False
                End If
            End If
        End If

    End Sub
    ''' <summary>
    ''' This is a depth-first search by Name that descends only into controls whose short type name
    ''' is Panel, Groupb or TransPanel. That differs from asigna_eventos, which matches full type
    ''' names. It returns the first match, or Nothing when no control has that name.
    ''' </summary>
    Private Function obter_panel(ByVal snome As String, ByVal contenedor As Control) As controles.TransPanel
        Dim ctrl As Control
        Dim tpanel As controles.TransPanel
        For Each ctrl In contenedor.Controls
            If ctrl.Name = snome Then
                Return ctrl
            End If
            Select Case ctrl.GetType.Name.ToString
                Case "Panel"
                    tpanel = obter_panel(snome, ctrl)
                Case "Groupb"
                    tpanel = obter_panel(snome, ctrl)
                Case "TransPanel"
                    tpanel = obter_panel(snome, ctrl)
            End Select
            If Not tpanel Is Nothing Then
                Return tpanel
            End If
        Next
    End Function
    ''' <summary>
    ''' Uses the same search rules as obter_panel, but for warning controls.
    ''' </summary>
    Private Function obter_advertencia(ByVal snome As String, ByVal contenedor As Control) As controles.control_advertencia
        Dim ctrl As Control
        Dim adv As controles.control_advertencia
        For Each ctrl In contenedor.Controls
            If ctrl.Name = snome Then
                Return ctrl
            End If
            Select Case ctrl.GetType.Name.ToString
                Case "Panel"
                    adv = obter_advertencia(snome, ctrl)
                Case "Groupb"
                    adv = obter_advertencia(snome, ctrl)
                Case "TransPanel"
                    adv = obter_advertencia(snome, ctrl)
            End Select
            If Not adv Is Nothing Then
                Return adv
            End If
        Next
    End Function

#End Region
    ''' <summary>
    ''' Order matters here. The panels and step count come first, and recargar_formulario sets the
    ''' language and the RTF names. The handlers are hooked next, and only then are the saved values
    ''' loaded, so that modificado can be cleared last.
    ''' </summary>
    Private Sub Form_Codigo_Tecnico_DB_HS_S2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ReDim paneles(1)
        paneles(0) = Panel_DB_HS2_00_indice
        paneles(1) = Panel_DB_HS2_01
        paneles(0).BringToFront()

        panel_actual = 0
        progressCaracteristicas.PasosTotales = 2
        recargar_formulario()
        asigna_eventos(Me.Controls)

        ' Control values are read from the table named after the form plus "_controis";
        ' grabar_datos writes to the same table.
        Clase_paneis_estaticos.Cargar_valores_da_taboa_dun_formulario(Me, _conexionP, Me.Name & "_controis")

        'Pasamos os valores da base de datos para os textos do formulario actual.
        Dim aTextcontrols(0) As TextControl_01
        aTextcontrols(0) = TextControl_011

        Dim Tpanel_Visible As Boolean

        ' The panel is made visible only while the text controls are filled, and its earlier
        ' visibility is put back afterwards.
        Tpanel_Visible = TPanel_P01_01_01.Visible
        TPanel_P01_01_01.Visible = True
        ' The folder is the project path followed by "07 BD", "Textos" and the form name.
        ' grabar_datos saves to the same folder, so the two paths must change together.
        Cargar_TextControis(aTextcontrols, _ruta_proxecto & System.IO.Path.DirectorySeparatorChar & _
                                                  "07 BD" & System.IO.Path.DirectorySeparatorChar & "Textos" & _
                                                  System.IO.Path.DirectorySeparatorChar & Me.Name)
        TPanel_P01_01_01.Visible = Tpanel_Visible

        Inicio_almacens()

        Comprobar_lbl_siguiente_y_anterior()

        modificado = False


    End Sub

    ''' <summary>
    ''' Fichero and Directorio come from the catalogue for this form and language, and xerar_rtf
    ''' keeps Fichero as the final document name. If loading into the invisible text control fails,
    ''' the error is ignored.
    ''' </summary>
    Sub Iniciar_Ficheiro_RTF()
        Fichero = funciones.funciones.get_fichero_rtf(Id_Form, idiomaToInt, _conexionCat, "documentos")
        Directorio = funciones.funciones.get_directorio_rtf(Id_Form, idiomaToInt, _conexionCat, "documentos")
        Try
            TextControl_09_invisible.TextControl.Load(_ruta_proxecto & System.IO.Path.DirectorySeparatorChar & "\07 BD\Textos\FCodigo_Tecnico_DB_HS\TextControl_011", StreamType.RichTextFormat)
        Catch ex As Exception
        End Try
    End Sub

#Region "Botons"

    ''' <summary>
    ''' Errors are shown in a message box, and the status window is closed whether or not generation
    ''' succeeded.
    ''' </summary>
    Private Sub Sub_Visualizando_datos()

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
        Rematando_datos()

    End Sub

    ''' <summary>
    ''' Saves the data, builds the document, then marks the form finished (state 2). The first
    ''' failure skips the remaining steps and is shown to the user.
    ''' </summary>
    Private Sub Sub_Rematando_datos()

        Try

            grabar_datos()
            xerar_rtf()
            grabar_estado_finalizar()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
        If Not F Is Nothing Then
            F.Close()
        End If
    End Sub

#End Region

#Region "xeracion documentos RTF"
    ''' <summary>
    ''' Fichero is saved in Fichero_plantilla and temporarily replaced by the XML template name. The
    ''' XML is written and converted to RTF, and the output is renamed to Fichero_plantilla &amp;
    ''' "_gen.rtf". Fichero is restored before the marks are stripped and xerar_rtf_HS is called.
    ''' </summary>
    Public Sub xerar_rtf()
        Dim exemplo As String = ""
        Dim sRec_ondecorreasbase As String
        Dim sRec_ondecorreces As String

        Dim clase_intercambio_datos As funciones.clase_xml
        Dim Fichero_plantilla As String
        clase_intercambio_datos = New funciones.clase_xml(_conexionP, _conexionCat, _ruta_proxecto, idioma, Nothing)
        Fichero_plantilla = Fichero
        ' Template B is the default, so if neither P01 radio is checked, the XML holds only the
        ' title.
        Fichero = "plantilla_B_T2"
        exemplo &= "<titulo_rtf>" & leer_arquivo_resx("db_hs_seccion_02",
                                                                 idiomaToInt, "Textos_xml_DB_HS2", True) & "</titulo_rtf>"


        ' Yes with assistance uses template B plus the generated store data. Yes with free text
        ' uses template A with only the title, and the user's text is pasted in later. No uses
        ' template B with a fixed resource text. Yes with neither option keeps template B with
        ' only the title.
        If Radio_P01_01_Si.Checked Then

            If Radio_01_asistencia.Checked Then
                Fichero = "plantilla_B_T2"
                exemplo = exemplo & Xerar_XML_HS2()
            ElseIf Radio_01_texto.Checked Then
                Fichero = "plantilla_A_T2"

            End If
        ElseIf Radio_P01_01_No.Checked Then
            Fichero = "plantilla_B_T2"
            exemplo = exemplo & "<texto_rtf>" & pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_seccion_02_texto_02",
                                                                 idiomaToInt, "Textos_xml_DB_HS2", True)) & "</texto_rtf>"
        End If

        ' The file is overwritten in UTF-8 and points at an .xslt with the same base name. The
        ' accent conversion runs over the whole body, title included, just before writing.
        With New IO.StreamWriter(_ruta_proxecto & Directorio & System.IO.Path.DirectorySeparatorChar & Fichero & ".xml", False, System.Text.Encoding.UTF8)
            .WriteLine("<?xml version=""1.0"" encoding=""UTF-8"" ?>")
            .WriteLine("      <?xml-stylesheet href=""" & Fichero & ".xslt"" type=""text/xsl""?>")
            .WriteLine(" <informe> ")
            exemplo = pasar_texto_a_texto_xml_rtf_acentos(exemplo)
            .WriteLine(exemplo)
            .WriteLine(" </informe> ")
            .Close()
        End With
        ' The RTF is produced in the same folder; the code below expects it at Fichero &
        ' "_gen.rtf".
        clase_intercambio_datos.gen_rtf(Fichero, Directorio, True, True, False, False, False, False, "", True)

        Dim str_ondecorreasbase As String
        Dim str_ondecorreces As String

        ' For example, with Fichero_plantilla "doc" and free text chosen, the output moves from
        ' plantilla_A_T2_gen.rtf to doc_gen.rtf.
        str_ondecorreasbase = _ruta_proxecto & Directorio &
                                   System.IO.Path.DirectorySeparatorChar & Fichero_plantilla & "_gen.rtf"
        str_ondecorreces = _ruta_proxecto & Directorio & System.IO.Path.DirectorySeparatorChar &
                                            Fichero & "_gen.rtf"
        'Pegamos no documento xerado o texto que o usuario escribiu.
        Dim sTextos_nome_interno() As String
        Dim ctrl() As TextControl_01

        Dim sDirectorio As String
        sDirectorio = _ruta_proxecto & Directorio & System.IO.Path.DirectorySeparatorChar & Fichero
        ' Only in free-text mode is the content of TextControl_011 inserted at the
        ' mem_texto_rtf_mem mark. TextControl_08_invisible is used as the working control, and the
        ' path is passed without its "_gen.rtf" suffix, which goes in separately.
        If Radio_P01_01_Si.Checked And Radio_01_texto.Checked Then
            ReDim sTextos_nome_interno(0)

            ReDim ctrl(0)

            sTextos_nome_interno(0) = "mem_texto_rtf_mem"

            ctrl(0) = TextControl_011
            funciones.funciones.Insertar_textos_TXTextControl(sTextos_nome_interno, ctrl, sDirectorio, _
                                                    TextControl_08_invisible.TextControl, "_gen.rtf")
        End If


        ' The old base-named output is deleted first because File.Move throws when the destination
        ' exists. A failed delete is raised to the caller; a failed move is ignored.
        If System.IO.File.Exists(str_ondecorreasbase) Then
            System.IO.File.Delete(str_ondecorreasbase)
        End If
        Try
            System.IO.File.Move(str_ondecorreces, str_ondecorreasbase)
        Catch ex As Exception
        End Try

        ' Fichero is restored so that later calls and the viewer's path use the catalogue name.
        ' The marks are then stripped from the renamed file.
        Fichero = Fichero_plantilla
        Quitar_marcas_en_RTF(_ruta_proxecto & Directorio & System.IO.Path.DirectorySeparatorChar & Fichero & "_gen.rtf")

        xerar_rtf_HS()
    End Sub

#End Region
#Region "Almacens, botons e paneis"
    Private Sub Cargar_idiomas_nos_paneis()
        Cargar_idioma_Panel_DB_HS_11(idiomaToInt)
        Cargar_idioma_Panel_DB_HS_13(idiomaToInt)
        Cargar_idioma_Panel_DB_HS_14(idiomaToInt)
        Cargar_idioma_Panel_DB_HS2_19(idiomaToInt)
    End Sub

    ' The storage rooms saved (name, situation, useful area, answers and fractions), else the one the section always
    ' asks for; the reserve space with its fractions, and the immediate storage spaces with the fractions
    ' saved for them.
    Private Sub Inicio_almacens()
        ' Saved fractions belong to their store through iPosicion_almacen, which matches the
        ' store's iPosicion.
        Dim gardados As Array = Cargar_estruturas_da_BD(_conexionP, "DB_HS_Almacens", "iPosicion", GetType(Tipos_de_datos.Estructuras.Item_almacen))
        Dim fraccions As Array = Cargar_estruturas_da_BD(_conexionP, "DB_HS_Almacens_Fraccions", "iPosicion", GetType(Tipos_de_datos.Estructuras.Item_fraccion))
        If gardados IsNot Nothing Then
            For Each a As Tipos_de_datos.Estructuras.Item_almacen In gardados
                Dim almacen As Tipos_de_datos.Estructuras.Item_almacen = a
                ' Each store starts from the default fraction list of an empty store with the same
                ' name. Saved fractions then replace slots by fr.iPosicion, so fr.iPosicion must
                ' be a valid index into that default list. For example, a fraction with
                ' iPosicion_almacen 0 and iPosicion 2 replaces slot 2 of the store at position 0,
                ' and slots with no saved fraction keep their defaults.
                almacen.vFraccions = Ctrl_almacens.Get_elemento_valeiro(a.sNome_almacen).vFraccions
                If fraccions IsNot Nothing Then
                    For Each fr As Tipos_de_datos.Estructuras.Item_fraccion In fraccions
                        If fr.iPosicion_almacen = a.iPosicion Then almacen.vFraccions.Fraccions(fr.iPosicion) = fr
                    Next
                End If
                Ctrl_almacens.Engadir_elemento(almacen)
            Next
        End If
        ' The reserve space saved, with the useful area of the project typed for it and its fractions.
        Dim reservas As Array = Cargar_estruturas_da_BD(_conexionP, "DB_HS_Espazos_reserva", "iPosicion", GetType(Tipos_de_datos.Estructuras.Item_Espacio_de_reserva))
        fraccions = Cargar_estruturas_da_BD(_conexionP, "DB_HS_Espazos_reserva_Fraccions", "iPosicion", GetType(Tipos_de_datos.Estructuras.Item_fraccion))
        If reservas IsNot Nothing Then
            For Each r As Tipos_de_datos.Estructuras.Item_Espacio_de_reserva In reservas
                ' Apart from fractions, the only saved value taken back is dSrP; everything else
                ' comes from the empty element of the same name.
                Dim reserva As Tipos_de_datos.Estructuras.Item_Espacio_de_reserva = Ctrl_Espazos_de_reserva.Get_elemento_valeiro(r.sNome_espacio)
                reserva.dSrP = r.dSrP
                If fraccions IsNot Nothing Then
                    For Each fr As Tipos_de_datos.Estructuras.Item_fraccion In fraccions
                        If fr.iPosicion_espacio_reserva = r.iPosicion Then reserva.vFraccions.Fraccions(fr.iPosicion) = fr
                    Next
                End If
                Ctrl_Espazos_de_reserva.Engadir_elemento(reserva)
            Next
            ' The current list is passed back through the property's setter once every reserve
            ' space has been added.
            Ctrl_Espazos_de_reserva.Espacios_de_reserva = Ctrl_Espazos_de_reserva.Espacios_de_reserva
        End If
        Engadir_almacen_obrigatorio()
        Engadir_espacios_de_almacenamento_inmediato()
        ' The changes are made on x and then written back through the property, so the control
        ' sees them only at the assignment after the loop.
        Dim x As Tipos_de_datos.Estructuras.Item_Espacios_de_almacenamiento_inmediato = Ctrl_Capacidade_almacenamento.Espacios_de_almacenamiento_inmediato
        If x.Espacios_de_almacenamiento_inmediato IsNot Nothing Then
            For i As Integer = 0 To x.Espacios_de_almacenamiento_inmediato.Length - 1
                Dim gardadas As Tipos_de_datos.Estructuras.Item_fraccions_e_a_i = Cargar_as_fraccions_dos_espazos_de_a_i_da_BD(x.Espacios_de_almacenamiento_inmediato(i))
                If gardadas.Fraccions IsNot Nothing Then x.Espacios_de_almacenamiento_inmediato(i).vFraccions = gardadas
                ' The dwelling's occupants (Pv) are saved with each fraction: the space takes them back.
                If gardadas.Fraccions IsNot Nothing Then x.Espacios_de_almacenamiento_inmediato(i).dPv = gardadas.Fraccions(0).dPv
            Next
            Ctrl_Capacidade_almacenamento.Espacios_de_almacenamiento_inmediato = x
        End If
        ' This runs last, so the occupation is applied to the stores and spaces that were just
        ' loaded.
        Actualizar_ocupacion()
    End Sub

    ''' <summary>
    ''' Every edit of the occupation box is passed straight to the three storage controls.
    ''' </summary>
    Private Sub Txt_ocupacion_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_ocupacion.TextChanged
        Actualizar_ocupacion()
    End Sub

    ' The occupation (persons) sizes the storage room, the reserve spaces and the immediate storage.
    Private Sub Actualizar_ocupacion()
        Dim ocupacion As Double = funciones.funciones.obten_doble(Txt_ocupacion.Text)
        Ctrl_almacens.Ocupacion = ocupacion
        Ctrl_Espazos_de_reserva.Ocupacion = ocupacion
        Ctrl_Capacidade_almacenamento.Ocupacion = ocupacion
    End Sub

    Private Sub Ctrl_almacens_Evento_modificouse(ByVal c As CTE.Control_almacens) Handles Ctrl_almacens.Evento_modificouse
        modificado = True
    End Sub

    ''' <summary>
    ''' Inserts p right after p_anterior and shifts the later panels up by one. For example, with
    ''' [A, B] and inserting C after A: indice is 0, n_paneis is 2, the array grows to 3, the loop
    ''' sets paneles(2) = B, and then paneles(1) = C, giving [A, C, B]. Nothing is inserted if p is
    ''' already present or p_anterior is not.
    ''' </summary>
    Private Sub Poner_Panel(ByVal p As Panel, ByVal p_anterior As Panel)
        Dim indice As Integer = Array.IndexOf(paneles, p_anterior)
        If Array.IndexOf(paneles, p) = -1 And indice > -1 Then
            Dim n_paneis As Integer = paneles.Length
            ReDim Preserve paneles(n_paneis)
            For i As Integer = n_paneis To indice + 2 Step -1
                paneles(i) = paneles(i - 1)
            Next
            paneles(indice + 1) = p
            progressCaracteristicas.PasosTotales = paneles.Length
        End If
        Comprobar_lbl_siguiente_y_anterior()
    End Sub

    ''' <summary>
    ''' Shifts the later panels down over p and shrinks the array, then clamps panel_actual to the
    ''' new last index. For example, removing C from [A, C, B] gives indice 1, the loop sets
    ''' paneles(1) = B, and the array shrinks to [A, B].
    ''' </summary>
    Private Sub Quitar_Panel(ByVal p As Panel)
        Dim indice As Integer = Array.IndexOf(paneles, p)
        If indice > -1 Then
            Dim n_paneis As Integer = paneles.Length
            For i As Integer = indice To n_paneis - 2
                paneles(i) = paneles(i + 1)
            Next
            ReDim Preserve paneles(n_paneis - 2)
            progressCaracteristicas.PasosTotales = paneles.Length
            If panel_actual > paneles.Length - 1 Then panel_actual = paneles.Length - 1
        End If
        Comprobar_lbl_siguiente_y_anterior()
    End Sub

    ''' <summary>
    ''' Writes the text control, the form's control table, the immediate-storage fractions, the
    ''' stores and the reserve spaces, each with its own fraction table. These are the same sources
    ''' Load and Inicio_almacens read. Only after all of that is modificado cleared.
    ''' </summary>
    Private Sub grabar_datos()
        Dim lista_TXT(0) As controles.TextControl_01
        lista_TXT(0) = TextControl_011
        funciones.funciones.Gardar_TextControis(lista_TXT, _ruta_proxecto & IO.Path.DirectorySeparatorChar & "07 BD" & IO.Path.DirectorySeparatorChar & "Textos" & IO.Path.DirectorySeparatorChar & Me.Name)
        funciones.Clase_paneis_estaticos.Gardar_valores_na_taboa_dun_formulario(Me, _conexionP, Me.Name & "_controis")
        Gardar_Fraccions_e_a_i_na_BD(Ctrl_Capacidade_almacenamento.Espacios_de_almacenamiento_inmediato)
        Gardar_estruturas_na_BD(_conexionP, "DB_HS_Almacens", Ctrl_almacens.Almacens.Almacens)
        Gardar_estruturas_na_BD(_conexionP, "DB_HS_Almacens_Fraccions", Fraccions_de(Ctrl_almacens.Almacens.Almacens))
        Gardar_estruturas_na_BD(_conexionP, "DB_HS_Espazos_reserva", Ctrl_Espazos_de_reserva.Espacios_de_reserva.Espacios_de_reserva)
        Gardar_estruturas_na_BD(_conexionP, "DB_HS_Espazos_reserva_Fraccions", Fraccions_de(Ctrl_Espazos_de_reserva.Espacios_de_reserva.Espacios_de_reserva))
        modificado = False
    End Sub

    ' The fractions of every store or reserve space (each has its vFraccions), each row with its parent's position.
    Private Shared Function Fraccions_de(ByVal elementos As IEnumerable) As List(Of Tipos_de_datos.Estructuras.Item_fraccion)
        Dim fraccions As New List(Of Tipos_de_datos.Estructuras.Item_fraccion)
        If elementos IsNot Nothing Then
            For Each elemento As Object In elementos
                fraccions.AddRange(elemento.vFraccions.Fraccions)
            Next
        End If
        Return fraccions
    End Function

    ''' <summary>
    ''' State 1 marks the form as saved but not finished. The host is notified with "memoria".
    ''' </summary>
    Private Sub grabar_estado()
        funciones.funciones.grabar_estado(Id_Form, Me.idiomaToInt, 1, Me._conexionP)
        RaiseEvent Evento_estado("memoria")
    End Sub

    ''' <summary>
    ''' State 2 marks the form as finished, with the same notification as a plain save.
    ''' </summary>
    Private Sub grabar_estado_finalizar()
        funciones.funciones.grabar_estado(Id_Form, Me.idiomaToInt, 2, Me._conexionP)
        RaiseEvent Evento_estado("memoria")
    End Sub

    ''' <summary>
    ''' Unlike finishing and viewing, a failure here shows no message; the steps after the failing
    ''' one are skipped, and the status window is still closed.
    ''' </summary>
    Private Sub Sub_Grabando_datos()
        Try
            grabar_datos()
            xerar_rtf()
            grabar_estado()
        Catch ex As Exception
        End Try
        If Not F Is Nothing Then F.Close()
    End Sub

    ''' <summary>
    ''' F is shown without blocking while the work runs on the same thread. The Sub_ routine closes
    ''' it.
    ''' </summary>
    Private Sub btn_Grabar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Grabar.Click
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
    ''' The path to open is rebuilt from the catalogue, which matches Directorio and Fichero once
    ''' xerar_rtf has restored them. Any earlier viewer is closed first, so only one viewer stays
    ''' open.
    ''' </summary>
    Private Sub btn_Visualizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Visualizar.Click
        F = New controles.Form_Mensaxe_Estado(controles.Form_Mensaxe_Estado.Tipo_mensaxe.A1_Visualizando)
        F.Show()
        Sub_Visualizando_datos()
        If Not Form_visualizadorRTF Is Nothing Then Form_visualizadorRTF.Close()
        Form_visualizadorRTF = funciones.clase_xml.visualizar_rtf(Me, _ruta_proxecto & funciones.funciones.get_directorio_rtf(Id_Form, idiomaToInt, _conexionCat, "documentos") & IO.Path.DirectorySeparatorChar & funciones.funciones.get_fichero_rtf(Id_Form, idiomaToInt, _conexionCat, "documentos") & "_gen.rtf")
    End Sub

    ''' <summary>
    ''' Only the data and state 1 are saved on close; the document is not regenerated.
    ''' </summary>
    Private Sub Form_Codigo_Tecnico_DB_HS_S2_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        If modificado Then
            grabar_datos()
            grabar_estado()
        End If
    End Sub

    ''' <summary>
    ''' These labels jump to other sections by number, the same numbers the back and next links
    ''' raise at the ends.
    ''' </summary>
    Private Sub Lbl_P77_DB_HS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lbl_P77_01.Click, Lbl_P77_02.Click, Lbl_P77_03.Click
        RaiseEvent Evento_ir_a_seccion(0)
    End Sub

    Private Sub Lbl_P77_07_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lbl_P77_07.Click
        RaiseEvent Evento_ir_a_seccion(1)
    End Sub

    Private Sub Lbl_P77_09_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lbl_P77_09.Click
        RaiseEvent Evento_ir_a_seccion(3)
    End Sub

    Private Sub Lbl_P77_10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lbl_P77_10.Click
        RaiseEvent Evento_ir_a_seccion(4)
    End Sub

    Private Sub Lbl_P77_11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lbl_P77_11.Click
        RaiseEvent Evento_ir_a_seccion(5)
    End Sub

    ' Storage rooms, reserve spaces and immediate storage with their fractions, as the controls hold them,
    ' after the labels the document prints them under (etiquetas_hs2, in the user's language).
    Private Function Xerar_XML_HS2() As String
        Dim texto As String = "<etiquetas_hs2>" & etiquetas_xml("db_hs2_", idiomaToInt, "Textos_xml_DB_HS2", "ocupacion", "almacen", "situacion", "superficie_util", "espazo_reserva", "superficie_db_hs", "superficie_proxecto", "almacenamento_inmediato", "fraccion", "capacidade_db_hs", "capacidade_proxecto")
        texto &= "</etiquetas_hs2><ocupacion>" & pasar_texto_a_texto_xml_rtf(Txt_ocupacion.Text) & "</ocupacion>"
        Dim almacens As Tipos_de_datos.Estructuras.Item_almacens = Ctrl_almacens.Almacens
        If almacens.Almacens IsNot Nothing Then
            For Each a As Tipos_de_datos.Estructuras.Item_almacen In almacens.Almacens
                ' Text is escaped for the RTF XML, but numbers are not. dSUt_HS is formatted to at
                ' most four decimals with no grouping, so 3.14159 becomes "3.1416" and 3 becomes
                ' "3". dSUt_P uses the default conversion to text.
                texto &= "<almacen><nome>" & pasar_texto_a_texto_xml_rtf(a.sNome_almacen) & "</nome><situacion>" & pasar_texto_a_texto_xml_rtf(a.sSituacion) & "</situacion><superficie_db_hs>" & Format(a.dSUt_HS, "############0.####") & "</superficie_db_hs><superficie_util>" & a.dSUt_P & "</superficie_util></almacen>"
            Next
        End If
        Dim reserva As Tipos_de_datos.Estructuras.Item_Espacios_de_reserva = Ctrl_Espazos_de_reserva.Espacios_de_reserva
        ' The reserve space prints only when the project provides one (question P04B answered Yes).
        If reserva.Espacios_de_reserva IsNot Nothing And Radio_P04B_01_Si.Checked Then
            For Each r As Tipos_de_datos.Estructuras.Item_Espacio_de_reserva In reserva.Espacios_de_reserva
                texto &= "<espazo_reserva><nome>" & pasar_texto_a_texto_xml_rtf(r.sNome_espacio) & "</nome><superficie_db_hs>" & Format(r.dSrHS, "############0.####") & "</superficie_db_hs><superficie_proxecto>" & r.dSrP & "</superficie_proxecto></espazo_reserva>"
            Next
        End If
        Dim inmediato As Tipos_de_datos.Estructuras.Item_Espacios_de_almacenamiento_inmediato = Ctrl_Capacidade_almacenamento.Espacios_de_almacenamiento_inmediato
        If inmediato.Espacios_de_almacenamiento_inmediato IsNot Nothing Then
            For Each ei As Tipos_de_datos.Estructuras.Item_Espacio_de_almacenamiento_inmediato In inmediato.Espacios_de_almacenamiento_inmediato
                texto &= "<almacenamento_inmediato><nome>" & pasar_texto_a_texto_xml_rtf(ei.sNome_espacio) & "</nome>"
                If ei.vFraccions.Fraccions IsNot Nothing Then
                    For Each fr As Tipos_de_datos.Estructuras.Item_fraccion_e_a_i In ei.vFraccions.Fraccions
                        ' Only checked fractions are written. A space with none checked still
                        ' prints its own almacenamento_inmediato element with just its name.
                        If fr.bCheckeado Then texto &= "<fraccion><nome>" & pasar_texto_a_texto_xml_rtf(fr.sNome_fraccion) & "</nome><capacidade_db_hs>" & fr.dC_HS & "</capacidade_db_hs><capacidade_proxecto>" & fr.dC_P & "</capacidade_proxecto><situacion>" & pasar_texto_a_texto_xml_rtf(fr.sSituacion) & "</situacion></fraccion>"
                    Next
                End If
                texto &= "</almacenamento_inmediato>"
            Next
        End If
        Return texto
    End Function
#End Region
End Class
