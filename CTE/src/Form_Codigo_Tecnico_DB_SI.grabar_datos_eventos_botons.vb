' Tracks edits, saves the technical-code form to the database and drives its buttons, panel list
' and conditional controls. asigna_eventos walks the control tree and attaches evento_modificado
' to every value-change event, so any user edit sets Modificado while _detectar_cambios is on.
' grabar_datos writes the form table, the panel values and each sub-control's collection, then
' clears the dirty flags. The save, finish and close paths call it and then, except on close,
' generate the RTF report before recording state 1 (saved) or 2 (finished). The remaining handlers
' validate the panel being left, show or hide warnings and justification panels as radios change,
' show hover previews, and keep the evacuation-elements control in step with the stairs and doors
' controls.
Imports Tipos_de_datos
Imports Tipos_de_datos.Estructuras

Partial Public Class Form_Codigo_Tecnico_DB_SI
    Inherits formulario_resx.form_resx


#Region "Variables_Privadas"

#End Region

#Region "Funcions do Formulario"


    ''' <summary>
    ''' Recursive: leaf controls get a change handler, and container types are entered so nested
    ''' inputs are reached at any depth. Types not listed are skipped along with all their children,
    ''' so an input inside an unlisted container never marks the form as modified.
    ''' </summary>
    Private Sub asigna_eventos(ByVal coleccion_controles As Control.ControlCollection)

        For Each c As Control In coleccion_controles

            ' The match is on the exact full type name in lower case (a plain TextBox gives
            ' "system.windows.forms.textbox"), so a subclass of a listed control has a different
            ' name and falls through every case.
            Dim type As String = LCase(c.GetType().ToString())

            Select Case type
                Case "system.windows.forms.checkbox"
                    Dim ch As CheckBox = CType(c, CheckBox)
                    AddHandler ch.CheckedChanged, AddressOf evento_modificado
                Case "controles.control_radio_flat"
                    Dim ChkButton As controles.control_radio_flat = CType(c, controles.control_radio_flat)
                    AddHandler ChkButton.CheckedChanged, AddressOf evento_modificado
                Case "system.windows.forms.textbox"
                    Dim tb As TextBox = CType(c, TextBox)
                    AddHandler tb.TextChanged, AddressOf evento_modificado
                Case "controles.textbox_num"
                    Dim tb As controles.textbox_num = CType(c, controles.textbox_num)
                    AddHandler tb.TextChanged, AddressOf evento_modificado
                ' Containers have no value of their own; only their Controls collection is
                ' scanned.
                Case "system.windows.forms.panel", "system.windows.forms.groupbox"
                    'solo varrer os controis, non ten eventos
                    asigna_eventos(c.Controls)
                Case "controles.panelredondeado", "documentos_tortafen.checks"
                    'solo varrer os controis, non ten eventos
                    asigna_eventos(c.Controls)
                Case "controles.groupb", "controles.transpanel"
                    'solo varrer os controis, non ten eventos
                    asigna_eventos(c.Controls)
                Case "system.windows.forms.radiobutton"
                    Dim ChkButton As RadioButton = CType(c, RadioButton)
                    AddHandler ChkButton.CheckedChanged, AddressOf evento_modificado
                ' For a CheckedListBox the hook is SelectedValueChanged, not the item-check event,
                ' so only a change of selection marks the form.
                Case "system.windows.forms.checkedlistbox"
                    Dim chklst As CheckedListBox = CType(c, CheckedListBox)
                    AddHandler chklst.SelectedValueChanged, AddressOf evento_modificado
                Case "system.windows.forms.datetimepicker"
                    Dim Dtm As DateTimePicker = CType(c, DateTimePicker)
                    AddHandler Dtm.ValueChanged, AddressOf evento_modificado
            End Select
        Next

    End Sub


    ''' <summary>
    ''' The order matters: the data table object is created before anything is written to it, and
    ''' the sub-control collections are written afterwards. Any exception leaves this method before
    ''' the flags below are cleared, so the form stays marked as modified.
    ''' </summary>
    Private Sub grabar_datos()
        'Creamos o obxeto de conexion
        Crear_taboa_datos_DB_SI()
        'Gardamos na taboa o que fomos escribindo
        Gardar_taboa_datos_DB_SI()
        ' Panel values go to a table named after the form plus "_controis"; a form named "Form_X"
        ' writes to "Form_X_controis".
        funciones.Clase_paneis_estaticos.Gardar_valores_na_taboa_dun_formulario(Me, _conexionP, Me.Name & "_controis")
        'Pasamos os sectores á BD
        Gardar_sectores_na_BD(Ctrl_sectores.Elementos)
        'Pasamos os recintos á BD
        Gardar_Recintos_na_BD(Ctrl_recintos.Recintos)
        'Gardamos os elementos de evacuacion
        Gardar_Elementos_de_evacuacion_na_BD()
        'Pasamos os locais á BD
        Gardar_Locais_na_BD(Ctrl_locais.Locais)
        'Pasamos a dotacion á BD
        Gardar_Dotacions_na_BD(Ctrl_dotacions.Elementos)
        'Pasamos as portas de evacuacao á BD
        Gardar_portas_de_evacuacion_na_BD(Ctrl_portas_de_evacuacion.Portas_de_evacuacion)

        Gardar_Escaleiras_na_BD(Ctrl_escaleiras.Escaleiras)

        ' Reached only if every write above succeeded. Only these five controls are reset here;
        ' the stairs control clears its own flag in its change handler, and the doors control's
        ' Modificouse is never cleared in this class.
        Modificado = False
        Ctrl_recintos.Modificado = False
        Ctrl_saidas_recintos.Modificado = False
        Ctrl_loxitudes_evacuacion.Modificado = False
        Ctrl_locais.Modificado = False
        Ctrl_Elementos_de_evacuacion.Modificado = False

    End Sub


    ''' <summary>
    ''' Shared by every control hooked in asigna_eventos; sender and e are ignored. While
    ''' _detectar_cambios is False, value changes leave Modificado as it is.
    ''' </summary>
    Private Sub evento_modificado(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If _detectar_cambios Then
            Modificado = True
        End If
    End Sub


    ''' <summary>
    ''' Records state code 1 for the form and current language, then raises evento_estado with
    ''' "memoria" for listeners.
    ''' </summary>
    Private Sub grabar_estado()
        'guarda o estado do formulario antes de ser gardado 
        funciones.funciones.grabar_estado(Me.Id_Form, Me.idiomaToInt(), 1, Me.conexionP)

        'Avisamos á clase paneis estaticos de que houbo un cambio
        RaiseEvent evento_estado("memoria")

    End Sub

    ''' <summary>
    ''' Same as grabar_estado but records state code 2.
    ''' </summary>
    Private Sub grabar_estado_finalizar()
        'finaliza o formulario corectamente, sin erro de formulario gardado.
        funciones.funciones.grabar_estado(Me.Id_Form, Me.idiomaToInt(), 2, Me.conexionP)

        'Avisamos á clase paneis estaticos de que houbo un cambio
        RaiseEvent evento_estado("memoria")
    End Sub

#End Region

#Region "Eventos de Botons do Formulario"


    ''' <summary>
    ''' Finish: save, report, then state 2.
    ''' </summary>
    Private Sub btn_finalizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_finalizar.Click
        Rematando_datos()
    End Sub

    ''' <summary>
    ''' Save: save, report, then state 1.
    ''' </summary>
    Private Sub btn_grabar_datos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_grabar_datos.Click
        Grabando_datos()
    End Sub

    ''' <summary>
    ''' Previews the report without saving the data first. Generation errors are caught and
    ''' discarded, and the viewer is opened either way, so it shows whatever file already exists at
    ''' the path.
    ''' </summary>
    Private Sub btn_visualizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_visualizar.Click
        F = New controles.Form_Mensaxe_Estado(controles.Form_Mensaxe_Estado.Tipo_mensaxe.A1_Visualizando)
        F.Show()
        Try
            generar_rtf()
        Catch ex As Exception
        End Try
        If Not F Is Nothing Then F.Close()
        ' Only one viewer is kept: the previous one is closed before a new one is assigned.
        If Not form_visualizadorRTF Is Nothing Then form_visualizadorRTF.Close()
        ' The path is _ruta_proxecto, then the report directory, a separator, then the report file
        ' name plus "_gen.rtf"; directory "d" and name "f" give _ruta_proxecto & "d" & sep &
        ' "f_gen.rtf".
        form_visualizadorRTF = funciones.clase_xml.visualizar_rtf(Me, _ruta_proxecto & funciones.funciones.get_directorio_rtf(Id_Form, idiomaToInt, _conexionCat, "documentos") & IO.Path.DirectorySeparatorChar & funciones.funciones.get_fichero_rtf(Id_Form, idiomaToInt, _conexionCat, "documentos") & "_gen.rtf")
    End Sub

    ' The status window shows while the data are saved and the report is made; a failure skips
    ' the later steps, and the window is closed either way.
    Private Sub Grabando_datos()
        F = New controles.Form_Mensaxe_Estado(controles.Form_Mensaxe_Estado.Tipo_mensaxe.A2_Grabando)
        F.Show()
        Try
            grabar_datos()
            generar_rtf()
            ' The state is recorded only when both the save and the report generation completed.
            grabar_estado()
        Catch ex As Exception
        End Try
        If Not F Is Nothing Then F.Close()
    End Sub

    ''' <summary>
    ''' Same sequence as Grabando_datos, with the finishing status message and state code 2 in place
    ''' of 1.
    ''' </summary>
    Private Sub Rematando_datos()
        F = New controles.Form_Mensaxe_Estado(controles.Form_Mensaxe_Estado.Tipo_mensaxe.A0_Finalizando)
        F.Show()
        Try
            grabar_datos()
            generar_rtf()
            grabar_estado_finalizar()
        Catch ex As Exception
        End Try
        If Not F Is Nothing Then F.Close()
    End Sub

    ''' <summary>
    ''' On close, unsaved edits are written and state 1 recorded, without generating the report.
    ''' There is no Try here, so a save error leaves this handler as an exception, and e.Cancel is
    ''' never set.
    ''' </summary>
    Private Sub Form_Codigo_Tecnico_DB_SI_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        If Modificado Then
            grabar_datos()
            grabar_estado()
        End If
    End Sub

#End Region


    ''' <summary>
    ''' Inserts p directly after p_anterior, only when p is not yet in paneles and p_anterior is.
    ''' Example: {A,B,C} with Poner_Panel(X, A) grows to 4 slots, shifts C to index 3 and B to index
    ''' 2, puts X at index 1, giving {A,X,B,C}, and PasosTotales becomes 4.
    ''' </summary>
    Private Sub Poner_Panel(ByVal p As Panel, ByVal p_anterior As Panel)
        Dim posicion As Integer = Array.IndexOf(paneles, p)
        Dim posicion_anterior As Integer = Array.IndexOf(paneles, p_anterior)
        If posicion = -1 And posicion_anterior > -1 Then
            Dim n As Integer = paneles.Length
            ' VB ReDim takes the upper bound, so bound n gives n+1 slots, one more than before.
            ReDim Preserve paneles(n)
            ' Shifts from the end down to two past p_anterior so no element is overwritten before
            ' it has been moved; when p_anterior is last the loop runs once and only fills the new
            ' slot.
            For i As Integer = n To posicion_anterior + 2 Step -1
                paneles(i) = paneles(i - 1)
            Next
            paneles(posicion_anterior + 1) = p
            progressCaracteristicas.PasosTotales = paneles.Length
        End If
    End Sub

    ''' <summary>
    ''' Removes the first occurrence of p by shifting later panels left and then dropping the last
    ''' slot. Example: {A,X,B,C} without X: paneles(1)=B, paneles(2)=C, ReDim to bound 2 gives
    ''' {A,B,C} and PasosTotales 3. If p is absent, nothing changes.
    ''' </summary>
    Private Sub Quitar_Panel(ByVal p As Panel)
        Dim posicion As Integer = Array.IndexOf(paneles, p)
        If posicion > -1 Then
            Dim n As Integer = paneles.Length
            For i As Integer = posicion To n - 2
                paneles(i) = paneles(i + 1)
            Next
            ReDim Preserve paneles(n - 2)
            progressCaracteristicas.PasosTotales = paneles.Length
        End If
    End Sub

    ''' <summary>
    ''' Folds five sub-control flags into Modificado. It can only set the form flag, never clear it,
    ''' and it does not reset the sub-control flags.
    ''' </summary>
    Private Sub Comprobar_se_se_modificaron_os_controis()
        If Ctrl_locais.Modificado Then
            Modificado = True
        End If

        If Ctrl_recintos.Modificado Then
            Modificado = True
        End If

        If Ctrl_saidas_recintos.Modificado Then
            Modificado = True
        End If

        If Ctrl_loxitudes_evacuacion.Modificado Then
            Modificado = True
        End If

        If Ctrl_Elementos_de_evacuacion.Modificado Then
            Modificado = True
        End If
    End Sub

    ''' <summary>
    ''' Title: a message code in the current language is used first, then literal text, otherwise
    ''' empty. Body: an embedded RTF resource first, otherwise the text of a message code; if both
    ''' are empty the dialog opens with no loaded body.
    ''' </summary>
    Private Sub Mostrar_informacion(ByVal nome_rtf As String, ByVal codigo_mensaxe As String, ByVal cod_titulo As String, ByVal titulo As String)
        Dim f As New controles.Form_Informacion_Rtf(controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)

        If cod_titulo <> "" Then
            f.titulo_formulario = Idiomas.IdiomasUtilidades.cargar_mensaxe(cod_titulo, Me.idiomaToInt())
        ElseIf titulo <> "" Then
            f.titulo_formulario = titulo
        Else
            f.titulo_formulario = ""
        End If
        f.Titulo = f.titulo_formulario
        f.pe_de_paxina = ""
        'Cargar Texto
        If nome_rtf <> "" Then
            ' The resource name is nome_rtf plus the RTF extension for the current language, so
            ' each language has its own embedded file.
            f.Cargar_rtf(Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(nome_rtf & Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(Me.idiomaToInt())), Windows.Forms.RichTextBoxStreamType.RichText)
        ElseIf codigo_mensaxe <> "" Then
            f.Texto = mostrar_mensaje(codigo_mensaxe, False, MsgBoxStyle.Information, "")
        End If

        ' Modal: the caller waits until the window closes, and it is then disposed.
        f.ShowDialog()
        f.Dispose()
    End Sub


#Region "Funcions de Validacion"

    ''' <summary>
    ''' Each check acts only when the panel being left matches its own name, so at most one of them
    ''' does real work; the first failure stops the chain.
    ''' </summary>
    Private Function Verificar_Paneles() As Boolean
        'Vamos verificar os paneles
        If verificar_Panel02_A() = False Then
            Return False
        End If

        If verificar_Panel03() = False Then
            Return False
        End If

        Return True
    End Function

    Private Function verificar_Panel02_A() As Boolean
        ' paneles(panel_anterior) is the panel being left. The check runs only when that panel's
        ' Name is "Panel02_A".
        If paneles(panel_anterior).Name = "Panel02_A" Then
            'Comprobamos que os sectores teñen almenos nome e area
            If Ctrl_sectores.Elementos.sectores IsNot Nothing Then
                For i As Integer = 0 To Ctrl_sectores.Elementos.sectores.Length - 1
                    ' The first sector with an empty name stops validation with message 259; later
                    ' sectors are not checked.
                    If Ctrl_sectores.Elementos.sectores(i).Nome = "" Then
                        mostrar_mensaje(259, True, MsgBoxStyle.Information, "")
                        Return False
                    End If
                    ' A zero area stops validation with message 260. Name is checked before area,
                    ' so a sector failing both reports only 259.
                    If Ctrl_sectores.Elementos.sectores(i).Superficie = 0 Then
                        mostrar_mensaje(260, True, MsgBoxStyle.Information, "")
                        Return False
                    End If
                Next
            End If
            ' The controls and sector forms are refreshed only after every sector passed.
            Actualizar_controis()
            Actualizar_os_formularios_dos_sectores()
        End If
        Return True
    End Function

    Private Function verificar_Panel03() As Boolean
        If paneles(panel_anterior).Name = "Panel03" Then
            If Ctrl_locais.Locais.Locais IsNot Nothing Then
                For i As Integer = 0 To Ctrl_locais.Locais.Locais.Length - 1
                    ' The first local with an empty name stops with message 454, and the dotation
                    ' sync below is skipped.
                    If Ctrl_locais.Locais.Locais(i).Nome_local = "" Then
                        mostrar_mensaje(454, True, MsgBoxStyle.Information, "")
                        Return False
                    End If
                Next
            End If
            'Actualizamos os controis
            If Ctrl_locais.Modificado Then
                ' The dotation control gets the locals only when they changed, so it works from
                ' the list last validated here.
                Ctrl_dotacions.Locais = Ctrl_locais.Locais
                Modificado = True
                Ctrl_locais.Modificado = False
            End If
        End If
        Return True
    End Function

#End Region

#Region "Escaleiras"

    ''' <summary>
    ''' Each stair edit is mirrored into the evacuation elements before the stairs control's flag is
    ''' moved to the form flag.
    ''' </summary>
    Private Sub Ctrl_escaleiras_Evento_houbo_trocos_nas_escaleiras(ByVal c As Control_escaleiras_DB_SI, ByVal e As Escaleira) Handles Ctrl_escaleiras.Evento_houbo_trocos_nunha_escaleira
        Ctrl_Elementos_de_evacuacion.Actualizar_escaleira(e)
        If Ctrl_escaleiras.Modificado Then
            Modificado = True
            Ctrl_escaleiras.Modificado = False
        End If
    End Sub

    ''' <summary>
    ''' Removal is mirrored into the evacuation elements and always marks the form modified.
    ''' </summary>
    Private Sub Ctrl_escaleiras_Evento_eliminar_escaleira(ByVal c As Control_escaleiras_DB_SI, ByVal es As Escaleira) Handles Ctrl_escaleiras.Evento_eliminar_escaleira
        Ctrl_Elementos_de_evacuacion.Eliminar_escaleira(es)
        Modificado = True
    End Sub

    ''' <summary>
    ''' Addition is mirrored the same way and always marks the form modified.
    ''' </summary>
    Private Sub Ctrl_escaleiras_Evento_engadir_escaleira(ByVal c As Control_escaleiras_DB_SI, ByVal e As Escaleira) Handles Ctrl_escaleiras.Evento_engadir_escaleira
        Ctrl_Elementos_de_evacuacion.Engadir_escaleira(e)
        Modificado = True
    End Sub

#End Region


#Region "Portas de evacuacion"

    ''' <summary>
    ''' Door edits are mirrored first; Modificouse is read but not cleared here, so once set, every
    ''' later change event marks the form again.
    ''' </summary>
    Private Sub Ctrl_portas_de_evacuacion_Evento_houbo_trocos_nas_portas_de_evacuacion(ByVal c As Control_portas_de_evacuacion, ByVal p As Tipos_de_datos.Estructuras.Porta_de_evacuacion) Handles Ctrl_portas_de_evacuacion.Evento_houbo_trocos_nunha_porta_de_evacuacion
        Ctrl_Elementos_de_evacuacion.Actualizar_porta(p)
        If Ctrl_portas_de_evacuacion.Modificouse Then
            Modificado = True
        End If
    End Sub

    ''' <summary>
    ''' Removal is mirrored and always marks the form modified.
    ''' </summary>
    Private Sub Ctrl_portas_de_evacuacion_Evento_Eliminar_porta_de_evacuacion(ByVal c As Control_portas_de_evacuacion, ByVal p As Tipos_de_datos.Estructuras.Porta_de_evacuacion) Handles Ctrl_portas_de_evacuacion.Evento_Eliminar_porta_de_evacuacion
        Ctrl_Elementos_de_evacuacion.Eliminar_porta(p)
        Modificado = True
    End Sub

#End Region

#Region "Control Informacion P01"
    ''' <summary>
    ''' Loads the RTF resource for the chosen language into the Panel01 information control, with
    ''' empty texts passed in.
    ''' </summary>
    Private Sub Cargar_idioma_Panel01(ByVal idioma As Idiomas.IdiomasUtilidades.Idiomas)
        Dim texto As String
        Dim s As System.IO.Stream
        s = Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(RTF_P01 & Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(idioma))
        texto = ""
        Control_informacion_P01.Cargar_RTF(s, RichTextBoxStreamType.RichText, "", "", texto, controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
    End Sub
#End Region

#Region "Control Sectores 02"
    Private Sub Cargar_idioma_Panel02(ByVal idioma As Idiomas.IdiomasUtilidades.Idiomas)
        ' The sectors control takes the language directly.
        Ctrl_sectores.Idioma = idioma
    End Sub
#End Region

#Region "Panel 03"

    '/////////////////////////////////////////////// Panel 02 ///////////////////////////////////////////////////


    Private Sub Radio_P28_B_01_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P02_B_01_Si.CheckedChanged
        ' Each radio of a Si/No pair reacts only when it becomes checked; the opposite state is
        ' set by its partner's handler, since unchecking raises CheckedChanged as well but is
        ' ignored here.
        If Radio_P02_B_01_Si.Checked Then
            Control_advertencia_P02_B_01.Visible = False
        End If
    End Sub

    Private Sub Radio_P02_B_01_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P02_B_01_No.CheckedChanged
        If Radio_P02_B_01_No.Checked Then
            Control_advertencia_P02_B_01.Visible = True
        End If
    End Sub

    Private Sub Radio_P02_B_02_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P02_B_02_Si.CheckedChanged
        If Radio_P02_B_02_Si.Checked Then
            ' mostrar_des is called on the panel and then the panel is made visible; the No
            ' handler does the reverse pair.
            TPanel_P02_B_01.mostrar_des()
            TPanel_P02_B_01.Visible = True
        End If
    End Sub

    Private Sub Radio_P02_B_02_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P02_B_02_No.CheckedChanged
        If Radio_P02_B_02_No.Checked Then
            TPanel_P02_B_01.ocultar_des()
            TPanel_P02_B_01.Visible = False
        End If
    End Sub


    '/////////////////////////////////////////////// Panel 03 ///////////////////////////////////////////////////

    Private Sub Lkl_P03_01_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_P03_01.LinkClicked
        ' Opens the table RTF with title message code "484".
        Mostrar_informacion(RTF_TABOA_2_1, "", "484", "")
    End Sub

    Private Sub Radio_P03_01_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P03_01_No.CheckedChanged
        If Radio_P03_01_No.Checked Then
            TPanel_P03_01.ocultar_des()
            TPanel_P03_01.Visible = False
        End If
    End Sub

    Private Sub Radio_P03_01_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P03_01_Si.CheckedChanged
        If Radio_P03_01_Si.Checked Then
            TPanel_P03_01.mostrar_des()
            TPanel_P03_01.Visible = True
        End If
    End Sub


#End Region
#Region "Panel 04"
    '/////////////////////////////////////////////// Panel 04 ///////////////////////////////////////////////////

#Region "04_1"

    Private Sub Control_radio_flat5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Control_radio_flat5.CheckedChanged
        ' The warning follows the radio in both directions, so no partner handler is needed.
        If Control_radio_flat5.Checked Then
            Control_advertencia4.Visible = True
        Else
            Control_advertencia4.Visible = False
        End If
    End Sub

#End Region

#Region "04_2"

    Private Sub Control_radio_flat1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Control_radio_flat1.CheckedChanged
        If Control_radio_flat1.Checked Then
            Control_advertencia5.Visible = True
        Else
            Control_advertencia5.Visible = False
        End If
    End Sub

#End Region

#Region "04_3"

    Private Sub Control_radio_flat7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Control_radio_flat7.CheckedChanged
        If Control_radio_flat7.Checked Then
            Control_advertencia6.Visible = True
        Else
            Control_advertencia6.Visible = False
        End If
    End Sub

#End Region


#End Region
#Region "Panel 05"
    '/////////////////////////////////////////////// Panel 05 ///////////////////////////////////////////////////
#Region "05_1"

    Private Sub Lkl_P05_01_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_P05_01.LinkClicked
        ' Opens the table RTF with title message code "302".
        Mostrar_informacion(RTF_TABLA_4_1, "", "302", "")
    End Sub

    Private Sub Control_radio_flat8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Control_radio_flat8.CheckedChanged
        If Control_radio_flat8.Checked Then
            Control_advertencia2.Visible = True
        Else
            Control_advertencia2.Visible = False
        End If
    End Sub

#End Region

#Region "05_2"

    Private Sub Control_radio_flat13_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Control_radio_flat13.CheckedChanged
        If Control_radio_flat13.Checked Then
            Control_advertencia3.Visible = True
        Else
            Control_advertencia3.Visible = False
        End If
    End Sub

#End Region

#Region "05_3"

    ''' <summary>
    ''' Control_advertencia2 is also driven by Control_radio_flat8. When this radio is checked the
    ''' warning is re-synced with flat8; when it is unchecked the warning is hidden whatever flat8
    ''' holds.
    ''' </summary>
    Private Sub Control_radio_flat12_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Control_radio_flat12.CheckedChanged
        If Control_radio_flat12.Checked Then
            Pnl_Jus_Inc_Int_Rea_Exi_P05_Ele.mostrar_des()
            Pnl_Jus_Inc_Int_Rea_Exi_P05_Ele.Visible = True
            If Control_radio_flat8.Checked Then
                Control_advertencia2.Visible = True
            Else
                Control_advertencia2.Visible = False
            End If
        Else
            Pnl_Jus_Inc_Int_Rea_Exi_P05_Ele.ocultar_des()
            Pnl_Jus_Inc_Int_Rea_Exi_P05_Ele.Visible = False
            Control_advertencia2.Visible = False
        End If
    End Sub

#End Region


    '/////////////////////////////////////////////// SECTORES DE INCENDIO ///////////////////////////////////////////////////
#End Region
#Region "Panel 06"
#Region "06_1"

    ''' <summary>
    ''' Handles Radio_P06_B_01_No: its warning is shown while that radio is checked and hidden
    ''' otherwise.
    ''' </summary>
    Private Sub Control_radio_flat10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P06_B_01_No.CheckedChanged
        If Radio_P06_B_01_No.Checked Then
            Control_advertencia_P06_B_01.Visible = True
        Else
            Control_advertencia_P06_B_01.Visible = False
        End If
    End Sub


#Region "Control_riscos_propagacion_horizontal_P06_A"
    ''' <summary>
    ''' One handler serves three controls; the control under the mouse is passed as c and supplies
    ''' the title and image for the shared preview panel.
    ''' </summary>
    Private Sub Control_riscos_propagacion_horizontal_P06_A_Evento_o_rato_esta_enriba(ByVal c As Control_riscos_propagacion_horizontal_2) Handles Control_riscos_propagacion_horizontal1.Evento_o_rato_esta_enriba, Control_riscos_propagacion_horizontal2.Evento_o_rato_esta_enriba, Control_riscos_propagacion_horizontal3.Evento_o_rato_esta_enriba
        Lbl_P06_A_titulo_grafico.Text = c.TituloImaxe
        Pct_P06_A_01.Image = c.Imaxe_sobre_o_rato
        Pnl_P06_A_01.Visible = True
    End Sub
#End Region

#Region "Control_riscos_propagacion_horizontal_P06_B"
    Private Sub Control_riscos_propagacion_horizontal_P06_B_Evento_o_rato_esta_enriba(ByVal c As Control_riscos_propagacion_horizontal_2) Handles Control_riscos_propagacion_horizontal4.Evento_o_rato_esta_enriba, Control_riscos_propagacion_horizontal5.Evento_o_rato_esta_enriba, Control_riscos_propagacion_horizontal6.Evento_o_rato_esta_enriba
        Lbl_P06_B_titulo_fachada.Text = c.TituloImaxe
        Pct_P06_B_01.Image = c.Imaxe_sobre_o_rato
        Pnl_P06_B_01.Visible = True
    End Sub
#End Region

#Region "Control_riscos_propagacion_horizontal_P06_C"

    Private Sub Control_riscos_propagacion_horizontal_P06_C_Evento_o_rato_esta_enriba(ByVal c As Control_riscos_propagacion_horizontal_2) Handles Ctrl_riscos_propagacion_horizontal_P06C_01.Evento_o_rato_esta_enriba, Ctrl_riscos_propagacion_horizontal_P06C_02.Evento_o_rato_esta_enriba, Ctrl_riscos_propagacion_horizontal_P06C_03.Evento_o_rato_esta_enriba
        Lbl_P06_C_titulo_grafico.Text = c.TituloImaxe
        Pct_P06_C_01.Image = c.Imaxe_sobre_o_rato
        Pnl_P06_C_01.Visible = True
    End Sub
#End Region

#Region "Control_riscos_propagacion_horizontal_P06_D"

    ''' <summary>
    ''' This group has two sending controls, where groups A to C have three.
    ''' </summary>
    Private Sub Control_riscos_propagacion_horizontal_P06_D_Evento_o_rato_esta_enriba(ByVal c As Control_riscos_propagacion_horizontal_2) Handles Ctrl_riscos_propagacion_horizontal_P06D_02.Evento_o_rato_esta_enriba, Ctrl_riscos_propagacion_horizontal_P06D_03.Evento_o_rato_esta_enriba
        Lbl_P06_D_titulo_grafico.Text = c.TituloImaxe
        Pct_P06_D_01.Image = c.Imaxe_sobre_o_rato
        Pnl_P06_D_01.Visible = True
    End Sub

#End Region


    ''' <summary>
    ''' Leaving any control of the group hides the shared preview; title and image stay assigned
    ''' until the next hover.
    ''' </summary>
    Private Sub Control_riscos_propagacion_horizontal_P06_A_Evento_o_rato_sae(ByVal c As Control_riscos_propagacion_horizontal_2) Handles Control_riscos_propagacion_horizontal3.Evento_o_rato_sae, Control_riscos_propagacion_horizontal2.Evento_o_rato_sae, Control_riscos_propagacion_horizontal1.Evento_o_rato_sae
        Pnl_P06_A_01.Visible = False
    End Sub


    Private Sub Control_riscos_propagacion_horizontal_P06_B_Evento_o_rato_sae(ByVal c As Control_riscos_propagacion_horizontal_2) Handles Control_riscos_propagacion_horizontal6.Evento_o_rato_sae, Control_riscos_propagacion_horizontal5.Evento_o_rato_sae, Control_riscos_propagacion_horizontal4.Evento_o_rato_sae
        Pnl_P06_B_01.Visible = False
    End Sub

    Private Sub Control_riscos_propagacion_horizontal_P06_C_Evento_o_rato_sae(ByVal c As Control_riscos_propagacion_horizontal_2) Handles Ctrl_riscos_propagacion_horizontal_P06C_02.Evento_o_rato_sae, Ctrl_riscos_propagacion_horizontal_P06C_01.Evento_o_rato_sae, Ctrl_riscos_propagacion_horizontal_P06C_03.Evento_o_rato_sae
        Pnl_P06_C_01.Visible = False
    End Sub

    Private Sub Control_riscos_propagacion_horizontal_P06_D_Evento_o_rato_sae(ByVal c As Control_riscos_propagacion_horizontal_2) Handles Ctrl_riscos_propagacion_horizontal_P06D_03.Evento_o_rato_sae, Ctrl_riscos_propagacion_horizontal_P06D_02.Evento_o_rato_sae
        Pnl_P06_D_01.Visible = False
    End Sub
#End Region

#Region "06_1"


    Private Sub Control_radio_flat18_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Control_radio_flat18.CheckedChanged
        If Control_radio_flat18.Checked Then
            Control_advertencia9.Visible = True
        Else
            Control_advertencia9.Visible = False
        End If
    End Sub
#End Region

#End Region
#Region "Panel 07"

#Region "Control_riscos_propagacion_vertical_P07"

    ''' <summary>
    ''' Vertical controls expose their image as Imaxe_do_rato, not Imaxe_sobre_o_rato.
    ''' </summary>
    Private Sub Control_riscos_propagacion_vertical_P07_Evento_o_rato_esta_enriba(ByVal c As control_riscos_propagacion_vertical_2) Handles Control_riscos_propagacion_vertical1.Evento_o_rato_esta_enriba, Control_riscos_propagacion_vertical2.Evento_o_rato_esta_enriba
        Lbl_P07_titulo_imaxe.Text = c.TituloImaxe
        Pct_P07_01.Image = c.Imaxe_do_rato
        Pnl_P07_01.Visible = True
    End Sub

    Private Sub Control_riscos_propagacion_vertical_P07_Evento_o_rato_sae(ByVal c As control_riscos_propagacion_vertical_2) Handles Control_riscos_propagacion_vertical1.Evento_o_rato_sae, Control_riscos_propagacion_vertical2.Evento_o_rato_sae
        Pnl_P07_01.Visible = False
    End Sub
#End Region

#End Region
#Region "Panel 08"
    '//////////////////////////////////// PLAY 05 ///////////////////////////////////////////////////
#Region "08_1"

#Region "Crpc_risco_propagacion_por_cuberta_P08"

    Private Sub Control_radio_flat25_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Control_radio_flat25.CheckedChanged
        If Control_radio_flat25.Checked Then
            ' Here the panel is made visible before mostrar_des is called.
            Pnl_Jus_Inc_Ext_Cub_Rie_P08_Exi.Visible = True
            Pnl_Jus_Inc_Ext_Cub_Rie_P08_Exi.mostrar_des()
        End If
    End Sub

    Private Sub Control_radio_flat24_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Control_radio_flat24.CheckedChanged
        If Control_radio_flat24.Checked Then
            Pnl_Jus_Inc_Ext_Cub_Rie_P08_Exi.ocultar_des()
            Pnl_Jus_Inc_Ext_Cub_Rie_P08_Exi.Visible = False
        End If
    End Sub
#End Region

#End Region

#End Region

#Region "Panel 09"

    '//////////////////////////////////// PLAY 09 ///////////////////////////////////////////////////
    Private Sub Control_radio_flat23_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Control_radio_flat23.CheckedChanged
        ' Besides showing the label and panel, warning 10 is raised when the roof control has no
        ' option chosen (Opcion_Seleccionada = -1).
        If Control_radio_flat23.Checked Then
            Label31.Visible = True
            Pnl_Jus_Inc_Ext_Cub_Enc_Rie.Visible = True
            Pnl_Jus_Inc_Ext_Cub_Enc_Rie.mostrar_des()
            If Ctrl_risco_propagacion_por_cuberta.Opcion_Seleccionada = -1 Then
                Control_advertencia10.Visible = True
            Else
                Control_advertencia10.Visible = False
            End If
        End If
    End Sub

    Private Sub Control_radio_flat22_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Control_radio_flat22.CheckedChanged
        ' Hides the label, the panel and warning 10 together, so no roof warning stays visible
        ' once this option is chosen.
        If Control_radio_flat22.Checked Then
            Label31.Visible = False
            Pnl_Jus_Inc_Ext_Cub_Enc_Rie.Visible = False
            Pnl_Jus_Inc_Ext_Cub_Enc_Rie.ocultar_des()
            Control_advertencia10.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Warning 11 is hidden by flat29 and shown by flat28; each acts only when its radio becomes
    ''' checked.
    ''' </summary>
    Private Sub Control_radio_flat29_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Control_radio_flat29.CheckedChanged
        If Control_radio_flat29.Checked Then
            Control_advertencia11.Visible = False
        End If
    End Sub

    Private Sub Control_radio_flat28_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Control_radio_flat28.CheckedChanged
        If Control_radio_flat28.Checked Then
            Control_advertencia11.Visible = True
        End If
    End Sub


    ''' <summary>
    ''' The idioma argument is not used; only Cargar_Fachadas is called.
    ''' </summary>
    Private Sub Cargar_idioma_panel09(ByVal idioma As Idiomas.IdiomasUtilidades.Idiomas)
        Cargar_Fachadas()
    End Sub

#Region "Ctrl_risco_propagacion_por_cuberta_P09"

    ''' <summary>
    ''' Applies the same -1 rule to warning 10 as the flat23 handler, reading the selection from the
    ''' roof control passed in.
    ''' </summary>
    Private Sub cambiou_situacion_cuberta(ByVal c As Control_risco_propagacion_por_cuberta_2)
        If c.Opcion_Seleccionada = -1 Then
            Control_advertencia10.Visible = True
        Else
            Control_advertencia10.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Roof preview uses Titulo_grafico and Imaxe_do_rato from the control under the mouse.
    ''' </summary>
    Private Sub Ctrl_risco_propagacion_por_cuberta_P09_Evento_o_rato_esta_enriba(ByVal c As Control_risco_propagacion_por_cuberta_2) Handles Ctrl_risco_propagacion_por_cuberta.Evento_o_rato_esta_enriba
        Lbl_P09_titulo_imaxe.Text = c.Titulo_grafico
        Pct_P09_01.Image = c.Imaxe_do_rato
        Pnl_P09_01.Visible = True
    End Sub

    Private Sub Ctrl_risco_propagacion_por_cuberta_P09_Evento_o_rato_sae(ByVal c As Control_risco_propagacion_por_cuberta_2) Handles Ctrl_risco_propagacion_por_cuberta.Evento_o_rato_sae
        Pnl_P09_01.Visible = False
    End Sub
#End Region
#End Region

    '//////////////////////////////////// PLAY 10 ///////////////////////////////////////////////////
#Region "Panel 14"

    Private Sub Control_radio_flat45_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Control_radio_flat45.CheckedChanged
        If Control_radio_flat45.Checked Then
            ' The Visible check means existing stairs are copied into the evacuation elements only
            ' on a change from hidden to shown.
            If Not Pnl_Jus_Inc_Eva_Pro_Esc_Si.Visible Then
                Pnl_Jus_Inc_Eva_Pro_Esc_Si.mostrar_des()
                Pnl_Jus_Inc_Eva_Pro_Esc_Si.Visible = True

                'Comprobar se xa existen escaleras 
                If Ctrl_escaleiras.Escaleiras.Escaleiras IsNot Nothing Then
                    For Each escaleras As Escaleira In Ctrl_escaleiras.Escaleiras.Escaleiras
                        Ctrl_Elementos_de_evacuacion.Engadir_escaleira(escaleras)
                    Next
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Hides the panel only if it is showing, but always removes every stair from the evacuation
    ''' elements.
    ''' </summary>
    Private Sub Control_radio_flat44_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Control_radio_flat44.CheckedChanged
        If Control_radio_flat44.Checked Then
            If Pnl_Jus_Inc_Eva_Pro_Esc_Si.Visible Then
                Pnl_Jus_Inc_Eva_Pro_Esc_Si.ocultar_des()
                Pnl_Jus_Inc_Eva_Pro_Esc_Si.Visible = False
            End If
            Ctrl_Elementos_de_evacuacion.Eliminar_escaleiras()
        End If
    End Sub
#Region "Ctrl_escaleiras "

    Private Sub Cargar_idioma_panel14(ByVal idioma As Idiomas.IdiomasUtilidades.Idiomas)
        ' Sets the doors control's language.
        Ctrl_portas_de_evacuacion.Idioma = idioma
    End Sub

#End Region
#End Region

#Region "Panel 15"

    ''' <summary>
    ''' Hides the door justification panel the same way as the No radio of panel 15 does.
    ''' </summary>
    Private Sub Ocultar_controis_panel14()
        Pnl_Jus_Inc_Eva_Pue_Sit_Si.ocultar_des()
        Pnl_Jus_Inc_Eva_Pue_Sit_Si.Visible = False
    End Sub

#Region "Ctrl_Portas de evacuacion"

    ''' <summary>
    ''' There is no visibility check here, so each time this radio becomes checked all existing
    ''' doors are passed to Engadir_Porta again.
    ''' </summary>
    Private Sub Control_radio_flat63_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Control_radio_flat63.CheckedChanged
        If Control_radio_flat63.Checked Then
            Pnl_Jus_Inc_Eva_Pue_Sit_Si.mostrar_des()
            Pnl_Jus_Inc_Eva_Pue_Sit_Si.Visible = True
            ' The doors control is told to show its doors before they are copied into the
            ' evacuation elements.
            Ctrl_portas_de_evacuacion.Mostrar_portas_de_evacuacion = True
            'Comprobar se xa existen portas 
            If Ctrl_portas_de_evacuacion.Portas_de_evacuacion.Portas_de_evacuacion IsNot Nothing Then
                For Each Porta As Porta_de_evacuacion In Ctrl_portas_de_evacuacion.Portas_de_evacuacion.Portas_de_evacuacion
                    Ctrl_Elementos_de_evacuacion.Engadir_Porta(Porta)
                Next
            End If
        End If
    End Sub

    ''' <summary>
    ''' Hides the panel and removes every door from the evacuation elements;
    ''' Mostrar_portas_de_evacuacion is left as it is.
    ''' </summary>
    Private Sub Control_radio_flat62_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Control_radio_flat62.CheckedChanged
        If Control_radio_flat62.Checked Then
            Pnl_Jus_Inc_Eva_Pue_Sit_Si.ocultar_des()
            Pnl_Jus_Inc_Eva_Pue_Sit_Si.Visible = False
            Ctrl_Elementos_de_evacuacion.Eliminar_portas()
        End If
    End Sub

#End Region

#End Region

End Class
