' Drives a three-panel wizard for creating a new project: the user picks the work type, the
' architects' college and a folder, and the form checks these before raising its accept event. On
' load, the panels are registered in paneles and the college list is built from localized names.
' Each entry's licensed flag is taken from the Permisos_COAS string, and the help text is then
' loaded. The previous/next links and clicks on the progress bar keep panel_actual, the visible
' panel and the bar's 1-based position in step. The radio buttons set _tipo_de_obra, the combo box
' sets version_colexial and the picture, and WinButton1 runs the validation chain before raising
' lanza_evento.
Imports funciones.funciones
Imports Tipos_de_datos.Enumerados

Partial Public Class FormTipoObra
    Inherits formulario_resx.form_resx

#Region "Códigos para modificar base de datos"
    ''' <summary>
    ''' Passes a table name, a column name and a column type to modifica_campo_tabla over the global
    ''' connection. The values are padded with spaces as they stand, and the last argument is an
    ''' empty string.
    ''' </summary>
    Private Sub trocos_BD()
        Dim Tbl As String
        Dim campo As String
        Dim tipo As String


        Tbl = " Opciones_ayuda "
        campo = " colexio_por_defecto "
        tipo = " int "

        modifica_campo_tabla(Tbl, campo, tipo, var_global.oConexion_G, "")

    End Sub

#End Region
    ''' <summary>
    ''' Steps back one panel. On the first panel the index stays at 0, but the bar position and link
    ''' visibility are still refreshed.
    ''' </summary>
    Private Sub LinkLabel_anterior_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel_anterior.LinkClicked
        If panel_actual > 0 Then
            panel_actual -= 1
            ' Every panel is hidden first so that exactly one panel is visible afterwards,
            ' whichever panel was showing before.
            For b As Integer = 0 To paneles.Length - 1
                paneles(b).Visible = False
            Next
            paneles(panel_actual).Visible = True
        End If

        ' The progress bar is 1-based while panel_actual is 0-based, hence the +1.
        ' comprobar_lb_siguiente_y_anterior reads this position, so it must be set before that
        ' call.
        progressCaracteristicas.PosicionActual = panel_actual + 1

        comprobar_lb_siguiente_y_anterior()
    End Sub

    ''' <summary>
    ''' Advances one panel and stops at the last index of paneles, which is 2 with the three panels
    ''' set in Load.
    ''' </summary>
    Private Sub LinkLabel_siguiente_LinkClicked(ByVal sender As System.Object, _
ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel_siguiente.LinkClicked
        If panel_actual < paneles.Length - 1 Then
            panel_actual += 1
            For b As Integer = 0 To paneles.Length - 1
                paneles(b).Visible = False
            Next
            paneles(panel_actual).Visible = True
        End If

        progressCaracteristicas.PosicionActual = panel_actual + 1

        comprobar_lb_siguiente_y_anterior()
    End Sub

    ''' <summary>
    ''' Lets the user jump to a step by clicking the progress bar. The click position is mapped to
    ''' one of PasosTotales equal-width segments.
    ''' </summary>
    Private Sub progressCaracteristicas_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles progressCaracteristicas.MouseDown
        Dim numero_pasos, w_panel As Integer
        Dim botonActual As Integer
        ' sender is typed as Object, so Size is resolved at run time. It is the bar itself,
        ' because only the bar's MouseDown is handled here.
        w_panel = sender.size.width 'Se obtiene el tamaño de la barra
        numero_pasos = progressCaracteristicas.PasosTotales 'Se obtiene el número de pasos de la barra
        ' Example: a 300-pixel bar with 3 steps gives segments of 100, so a click at X = 250 gives
        ' Floor(2.5) = 2, the third panel.
        botonActual = CInt(Math.Floor(e.X / (w_panel / numero_pasos)))
        ' Rejects indexes outside 0 to PasosTotales-1 and clicks on the panel already shown. The
        ' bar position and links are refreshed either way.
        If botonActual < progressCaracteristicas.PasosTotales And botonActual >= 0 And botonActual <> panel_actual Then
            panel_actual = botonActual
            For b As Integer = 0 To paneles.Length - 1
                paneles(b).Visible = False
            Next
            paneles(panel_actual).Visible = True
        End If
        progressCaracteristicas.PosicionActual = panel_actual + 1
        comprobar_lb_siguiente_y_anterior()
    End Sub


    ''' <summary>
    ''' Hides the next link on the last step and the previous link on the first step. With a single
    ''' step, both links are hidden.
    ''' </summary>
    Private Sub comprobar_lb_siguiente_y_anterior()

        If progressCaracteristicas.PosicionActual = progressCaracteristicas.PasosTotales Then
            Me.LinkLabel_siguiente.Visible = False

        Else
            Me.LinkLabel_siguiente.Visible = True
        End If
        If progressCaracteristicas.PosicionActual = 1 Then
            Me.LinkLabel_anterior.Visible = False
        Else
            Me.LinkLabel_anterior.Visible = True
        End If


    End Sub

    ''' <summary>
    ''' Re-runs only the language-dependent text load, leaving the panels, the college list and all
    ''' selections untouched.
    ''' </summary>
    Public Overrides Sub recargar_formulario()
        Me.Cargar_idioma_no_formulario()
    End Sub

    Private Sub FormTipoObra_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Three fixed slots. The navigation handlers index paneles by panel_actual, so this order
        ' defines the order of the steps.
        paneles(0) = Panel_Tipos_vivenda
        paneles(1) = Panel2
        paneles(2) = Panel_Estructura_Proyectos
        For b As Integer = 0 To paneles.Length - 1
            paneles(b).Visible = False
        Next
        paneles(0).Visible = True
        ' BringToFront puts the first panel on top of the z-order for the initial view.
        paneles(0).BringToFront()
        panel_actual = 0
        txt_ruta.Text = _ruta_proxecto
        ' An empty Permisos_COAS is replaced by a default here, before cargar_colexios_com_licenza
        ' passes it to H2B to derive each college's licensed flag.
        If Permisos_COAS = "" Then
            Permisos_COAS = "00000003"
        End If
        ' Order matters: the combo box is filled here before carga_colexio_por_defecto runs, and
        ' the language text is loaded last.
        Me.cargar_colexios_com_licenza()
        carga_colexio_por_defecto()
        Me.Cargar_idioma_no_formulario()

    End Sub

    Private Sub cargar_colexios_com_licenza()
        ' Index i of this array, of item_colegio and of the combo box items all refer to the same
        ' college, so ccf_colexios.SelectedIndex can index item_colegio directly. The array has 28
        ' entries, 0 to 27.
        Dim colexio_permitidos_COAS(27) As String
        ' The result of mostrar_mensaje for each key is stored as that college's display text.
        colexio_permitidos_COAS(0) = mostrar_mensaje("A00_COLEGIO_OFICIAL_DE_ARQUITECTOS_DE_GALICIA", False, MsgBoxStyle.Information, "")
        colexio_permitidos_COAS(1) = mostrar_mensaje("A01_CSCAE", False, MsgBoxStyle.Information, "")
        colexio_permitidos_COAS(2) = mostrar_mensaje("A02_CONSEJO_ANDALUZ_DE_COLEGIOS_OFICIALES_DE_ARQUITECTOS", False, MsgBoxStyle.Information, "")
        colexio_permitidos_COAS(3) = mostrar_mensaje("A03_COLEGIO_OFICIAL_DE_ARQUITECTOS_DE_ARAGON", False, MsgBoxStyle.Information, "")
        colexio_permitidos_COAS(4) = mostrar_mensaje("A04_COLEGIO_OFICIAL_DE_ARQUITECTOS_DE_ASTURIAS", False, MsgBoxStyle.Information, "")
        colexio_permitidos_COAS(5) = mostrar_mensaje("A05_COLEGIO_OFICIAL_DE_ARQUITECTOS_DE_ISLAS_BALEARES", False, MsgBoxStyle.Information, "")
        colexio_permitidos_COAS(6) = mostrar_mensaje("A06_COLEGIO_OFICIAL_DE_ARQUITECTOS_DE_CANARIAS", False, MsgBoxStyle.Information, "")
        colexio_permitidos_COAS(7) = mostrar_mensaje("A07_COLEGIO_OFICIAL_DE_ARQUITECTOS_DE_CANTABRIA", False, MsgBoxStyle.Information, "")
        colexio_permitidos_COAS(8) = mostrar_mensaje("A08_COLEGIO_OFICIAL_DE_ARQUITECTOS_DE_CASTILLA_LA_MANCHA", False, MsgBoxStyle.Information, "")
        colexio_permitidos_COAS(9) = mostrar_mensaje("A09_COLEGIO_OFICIAL_DE_ARQUITECTOS_DE_CASTILLA_y_LEON_ESTE", False, MsgBoxStyle.Information, "")
        colexio_permitidos_COAS(10) = mostrar_mensaje("A10_COLEGIO_DE_ARQUITECTOS_DE_CATALUNHA", False, MsgBoxStyle.Information, "")
        colexio_permitidos_COAS(11) = mostrar_mensaje("A11_COLEGIO_OFICIAL_DE_ARQUITECTOS_DE_CEUTA", False, MsgBoxStyle.Information, "")
        colexio_permitidos_COAS(12) = mostrar_mensaje("A12_COLEGIO_OFICIAL_DE_ARQUITECTOS_DE_EXTREMADURA", False, MsgBoxStyle.Information, "")
        colexio_permitidos_COAS(13) = mostrar_mensaje("A13_COLEGIO_OFICIAL_DE_ARQUITECTOS_DE_LEON", False, MsgBoxStyle.Information, "")
        colexio_permitidos_COAS(14) = mostrar_mensaje("A14_COLEGIO_OFICIAL_DE_ARQUITECTOS_DE_MADRID", False, MsgBoxStyle.Information, "")
        colexio_permitidos_COAS(15) = mostrar_mensaje("A15_COLEGIO_OFICIAL_DE_ARQUITECTOS_DE_CIUDAD_AUTONOMA_DE_MELILLA", False, MsgBoxStyle.Information, "")
        colexio_permitidos_COAS(16) = mostrar_mensaje("A16_COLEGIO_OFICIAL_DE_ARQUITECTOS_DE_MURCIA", False, MsgBoxStyle.Information, "")
        colexio_permitidos_COAS(17) = mostrar_mensaje("A17_COLEGIO_OFICIAL_DE_ARQUITECTOS_DE_LA_RIOJA", False, MsgBoxStyle.Information, "")
        colexio_permitidos_COAS(18) = mostrar_mensaje("A18_COLEGIO_OFICIAL_DE_ARQUITECTOS_DE_COMUNIDAD_VALENCIANA", False, MsgBoxStyle.Information, "")
        colexio_permitidos_COAS(19) = mostrar_mensaje("A19_COLEGIO_OFICIAL_DE_ARQUITECTOS_DE_VASCO_NAVARRO", False, MsgBoxStyle.Information, "")
        colexio_permitidos_COAS(20) = mostrar_mensaje("A20_COLEGIO_OFICIAL_DE_ARQUITECTOS_DE_ALMERIA", False, MsgBoxStyle.Information, "")
        colexio_permitidos_COAS(21) = mostrar_mensaje("A21_COLEGIO_OFICIAL_DE_ARQUITECTOS_DE_CADIZ", False, MsgBoxStyle.Information, "")
        colexio_permitidos_COAS(22) = mostrar_mensaje("A22_COLEGIO_OFICIAL_DE_ARQUITECTOS_DE_CORDOBA", False, MsgBoxStyle.Information, "")
        colexio_permitidos_COAS(23) = mostrar_mensaje("A23_COLEGIO_OFICIAL_DE_ARQUITECTOS_DE_GRANADA", False, MsgBoxStyle.Information, "")
        colexio_permitidos_COAS(24) = mostrar_mensaje("A24_COLEGIO_OFICIAL_DE_ARQUITECTOS_DE_HUELVA", False, MsgBoxStyle.Information, "")
        colexio_permitidos_COAS(25) = mostrar_mensaje("A25_COLEGIO_OFICIAL_DE_ARQUITECTOS_DE_JAEN", False, MsgBoxStyle.Information, "")
        colexio_permitidos_COAS(26) = mostrar_mensaje("A26_COLEGIO_OFICIAL_DE_ARQUITECTOS_DE_MALAGA", False, MsgBoxStyle.Information, "")
        colexio_permitidos_COAS(27) = mostrar_mensaje("A27_COLEGIO_OFICIAL_DE_ARQUITECTOS_DE_SEVILLA", False, MsgBoxStyle.Information, "")


        Dim posicion_string As Integer
        ' The permission string goes through H2B, and the result is then read one character at a
        ' time.
        Dim permison As String = H2B(Permisos_COAS)

        posicion_string = 0
        ' Characters are read from the right end, so the last character controls item 0, the one
        ' before it controls item 1, and so on. For example, "0101" sets items 0 and 2 to True.
        ' Only '1' sets valor; any other character leaves it as it was, and nothing here sets it
        ' back to False.
        For i As Integer = permison.Length - 1 To 0 Step -1
            If Mid(permison, i + 1, 1) = "1" Then
                item_colegio(posicion_string).valor = True
            End If

            posicion_string += 1
        Next
        ' tipo_colexio is the value converted to version_colexial when the entry is selected in
        ' the combo box.
        item_colegio(0).tipo_colexio = Colegios_arquitectos.tortafen
        item_colegio(1).tipo_colexio = Colegios_arquitectos.Cscae
        item_colegio(2).tipo_colexio = Colegios_arquitectos.A_andalucia
        item_colegio(3).tipo_colexio = Colegios_arquitectos.A_aragon
        item_colegio(4).tipo_colexio = Colegios_arquitectos.A_astur
        item_colegio(5).tipo_colexio = Colegios_arquitectos.A_baleares
        item_colegio(6).tipo_colexio = Colegios_arquitectos.A_canarias
        item_colegio(7).tipo_colexio = Colegios_arquitectos.A_cantabria
        item_colegio(8).tipo_colexio = Colegios_arquitectos.A_Mancha
        item_colegio(9).tipo_colexio = Colegios_arquitectos.A_centro
        item_colegio(10).tipo_colexio = Colegios_arquitectos.A_catalunha
        item_colegio(11).tipo_colexio = Colegios_arquitectos.A_ceuta
        item_colegio(12).tipo_colexio = Colegios_arquitectos.A_Extremadura
        item_colegio(13).tipo_colexio = Colegios_arquitectos.A_Leon
        item_colegio(14).tipo_colexio = Colegios_arquitectos.A_madrid
        item_colegio(15).tipo_colexio = Colegios_arquitectos.A_melilla
        item_colegio(16).tipo_colexio = Colegios_arquitectos.A_murcia
        item_colegio(17).tipo_colexio = Colegios_arquitectos.A_rioja
        item_colegio(18).tipo_colexio = Colegios_arquitectos.A_valencia
        item_colegio(19).tipo_colexio = Colegios_arquitectos.A_vasco
        item_colegio(20).tipo_colexio = Colegios_arquitectos.Almeria
        item_colegio(21).tipo_colexio = Colegios_arquitectos.Cadiz
        item_colegio(22).tipo_colexio = Colegios_arquitectos.Cordoba
        item_colegio(23).tipo_colexio = Colegios_arquitectos.Granada
        item_colegio(24).tipo_colexio = Colegios_arquitectos.Huelva
        item_colegio(25).tipo_colexio = Colegios_arquitectos.Jaen
        item_colegio(26).tipo_colexio = Colegios_arquitectos.Malaga
        item_colegio(27).tipo_colexio = Colegios_arquitectos.Sevilla


        ' These are names of embedded resources loaded by Cargar_Imaxe_Dun_Recurso_Incrustado on
        ' selection. An empty name would leave the picture box empty.
        item_colegio(0).nome_imaxe = "TORTAFEN 240.png"
        item_colegio(1).nome_imaxe = "CSCAE 240.png"
        item_colegio(2).nome_imaxe = "COA Andalucia 240.png"
        item_colegio(3).nome_imaxe = "COA Aragon 240.png"
        item_colegio(4).nome_imaxe = "COA Asturias 240.png"
        item_colegio(5).nome_imaxe = "COA Baleares 240.png"
        item_colegio(6).nome_imaxe = "COA Canarias 240.png"
        item_colegio(7).nome_imaxe = "COA Cantabria 240.png"
        item_colegio(8).nome_imaxe = "COA CMancha 240.png"
        item_colegio(9).nome_imaxe = "COA Castilla y Leon Este 240.png"
        item_colegio(10).nome_imaxe = "COA Cataluña 240.png"
        item_colegio(11).nome_imaxe = "COA Ceuta 240.png"
        item_colegio(12).nome_imaxe = "COA Extremadura 240.png"
        item_colegio(13).nome_imaxe = "COA Leon 240.png"
        item_colegio(14).nome_imaxe = "COA Madrid 240.png"
        item_colegio(15).nome_imaxe = "COA Melilla 240.png"
        item_colegio(16).nome_imaxe = "COA Murcia 240.png"
        item_colegio(17).nome_imaxe = "COA La Rioja 240.png"
        item_colegio(18).nome_imaxe = "COA Valencia 240.png"
        item_colegio(19).nome_imaxe = "COA Vasco Navarro 240.png"
        item_colegio(20).nome_imaxe = "COA Almeria_240.png"
        item_colegio(21).nome_imaxe = "COA Cadiz_240.png"
        item_colegio(22).nome_imaxe = "COA Cordoba_240.png"
        item_colegio(23).nome_imaxe = "COA Granada_240.png"
        item_colegio(24).nome_imaxe = "COA Huelva_240.png"
        item_colegio(25).nome_imaxe = "COA Jaen_240.png"
        item_colegio(26).nome_imaxe = "COA Malaga_240.png"
        item_colegio(27).nome_imaxe = "COA Sevilla_240.png"

        ' Adding the items in index order keeps combo index i aligned with item_colegio(i).
        For i As Integer = 0 To colexio_permitidos_COAS.Length - 1
            item_colegio(i).item = colexio_permitidos_COAS(i)
            Me.ccf_colexios.Items.Add(colexio_permitidos_COAS(i))
        Next

    End Sub

    ''' <summary>
    ''' Loads the localized rich-text help for this form into Control_informacion, taking the text
    ''' from the message key info_tipo_de_obra.
    ''' </summary>
    Private Sub Cargar_idioma_no_formulario()


        Me.Control_informacion.Cargar_RTF(mostrar_mensaje("info_tipo_de_obra", False, MsgBoxStyle.Information, ""), RichTextBoxStreamType.RichText, "", "", "", controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)


    End Sub

    ''' <summary>
    ''' Accept button: the checks run in a fixed order, and the first failure shows its message and
    ''' returns. lanza_evento("aceptar") is raised only when every check passes.
    ''' </summary>
    Private Sub WinButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WinButton1.Click
        Dim ruta_padre As String
        Dim valor_ruta As Tipos_de_datos.Enumerados.tipo_de_directorio_para_o_proxecto

        ' Or evaluates every field. The focus chain then moves to the first empty field, in the
        ' same order as the test.
        If txt_nome_proxecto.Text = "" Or TextBox2.Text = "" Or TextBox3.Text = "" Or TextBox4.Text = "" Or lbl_provincia.Text = "" Then
            mostrar_mensaje(51, True, MsgBoxStyle.Information, "")
            If txt_nome_proxecto.Text = "" Then
                txt_nome_proxecto.Focus()
            ElseIf TextBox2.Text = "" Then
                TextBox2.Focus()
            ElseIf TextBox3.Text = "" Then
                TextBox3.Focus()
            ElseIf TextBox4.Text = "" Then
                TextBox4.Focus()
            Else
                lbl_provincia.Focus()
            End If
            Return
        End If



        ' A path equal to the base project folder, compared ignoring case and surrounding spaces,
        ' is refused.
        If (txt_ruta.Text.ToLower.Trim = _ruta_proxecto.ToLower.Trim) Then
            mostrar_mensaje(176, True, MsgBoxStyle.Information, "")
            Return
        Else
            ' Only the two listed results stop the accept. Every other value of
            ' tipo_de_directorio_para_o_proxecto passes.
            valor_ruta = validar_Directorio_do_Proxecto(txt_ruta.Text)
            Select Case valor_ruta
                Case Is = tipo_de_directorio_para_o_proxecto.nombre_fora_de_Configuracion
                    mostrar_mensaje(9, True, MsgBoxStyle.Information, "")
                    Return
                Case Is = tipo_de_directorio_para_o_proxecto.memoria_noutro_colexio
                    mostrar_mensaje(175, True, MsgBoxStyle.Information, "")
                    Return
            End Select

        End If


        ' Takes everything before the last separator as the parent folder, e.g. C:\Obras\Casa
        ' gives C:\Obras. Only the parent's existence is checked, not that of the project folder
        ' itself.
        ruta_padre = txt_ruta.Text.Substring(0, txt_ruta.Text.LastIndexOf(System.IO.Path.DirectorySeparatorChar))
        If Not System.IO.Directory.Exists(ruta_padre) Then
            mostrar_mensaje(96, True, MsgBoxStyle.Information, "")
            Return
        End If


        ' Blocks colleges whose licensed flag was not set from the permission string.
        If Not Me.item_colegio(ccf_colexios.SelectedIndex).valor Then
            mostrar_mensaje("Estructura_colexial_no_permitida", True, MsgBoxStyle.Information, "")
            Return
        End If


        ' The floor check runs last, after all path and college checks.
        If Not Comprobar_plantas() Then Return

        RaiseEvent lanza_evento("aceptar")

    End Sub
    ''' <summary>
    ''' Returns True only when both counts parse as non-negative integers and at least one of them
    ''' is above zero. Text that fails to parse becomes -1, so it fails the same test as a negative
    ''' number.
    ''' </summary>
    Private Function Comprobar_plantas()
        Dim numero_de_plantas As Integer
        Dim numero_de_sotanos As Integer
        Try
            numero_de_plantas = Integer.Parse(Me.tb_num_plantas.Text)
        Catch ex As Exception
            numero_de_plantas = -1
        End Try
        Try
            numero_de_sotanos = Integer.Parse(Me.tb_num_sotanos.Text)
        Catch ex As Exception
            numero_de_sotanos = -1
        End Try
        ' Example: plantas "2" and sotanos "x" give 2 and -1, so the basement warning is shown.
        ' "0" and "0" pass both sign tests but fail the sum test.
        If numero_de_plantas < 0 Then
            Me.mostrar_mensaje("form_tipo_adver_01", True, MsgBoxStyle.Information, "")
            Return False
        ElseIf numero_de_sotanos < 0 Then
            Me.mostrar_mensaje("form_tipo_adver_02", True, MsgBoxStyle.Information, "")
            Return False
        ElseIf numero_de_plantas + numero_de_sotanos = 0 Then
            Me.mostrar_mensaje("form_tipo_adver_03", True, MsgBoxStyle.Information, "")
            Return False
        Else
            Return True
        End If
    End Function


    ''' <summary>
    ''' The location on the map (Mapas): its province and municipality fill the work's address.
    ''' </summary>
    Private Sub btn_Situacion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Situacion.Click
        form_mapa.add_dir_idiomas(dir_idiomas)
        form_mapa.cargar_idioma(idioma())
        ' Province and municipality are copied only when the dialog returns OK. lbl_provincia is
        ' one of the fields the accept button requires, so accepting fails until it holds a value.
        If form_mapa.ShowDialog() = Windows.Forms.DialogResult.OK Then
            lbl_provincia.Text = form_mapa.txt_provincia.Text
            lbl_valor_municipio.Text = form_mapa.cbx_municipio.Text
        End If
    End Sub

    ''' <summary>
    ''' Raises the same lanza_evento with "cancelar" and performs no checks.
    ''' </summary>
    Private Sub WinButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WinButton2.Click
        RaiseEvent lanza_evento("cancelar")

    End Sub

    ''' <summary>
    ''' Browses for the project folder, starting at the base folder. The choice is written to
    ''' txt_ruta only if it passes the same path checks as the accept button.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim rut As String
        Dim Tipo_erro_ruta As Tipos_de_datos.Enumerados.tipo_de_directorio_para_o_proxecto

        Dim Path As String = System.Environment.GetFolderPath(System.Environment.SpecialFolder.MyDocuments) & "\Prueba_memorias\"

        Using FolderBrowser1 As New FolderBrowserDialog

        FolderBrowser1.SelectedPath = _ruta_proxecto

        If FolderBrowser1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            rut = FolderBrowser1.SelectedPath
            ' Returning inside Using still disposes the dialog.
            If (rut.ToLower.Trim = _ruta_proxecto.ToLower.Trim) Then
                mostrar_mensaje(176, True, MsgBoxStyle.Information, "")
                Return
            Else
                Tipo_erro_ruta = validar_Directorio_do_Proxecto(rut)
                Select Case Tipo_erro_ruta
                    Case Is = tipo_de_directorio_para_o_proxecto.nombre_fora_de_Configuracion
                        mostrar_mensaje(9, True, MsgBoxStyle.Information, "")
                    Case Is = tipo_de_directorio_para_o_proxecto.memoria_noutro_colexio
                        mostrar_mensaje(175, True, MsgBoxStyle.Information, "")
                    ' On either rejection above, the message is shown and txt_ruta keeps its
                    ' previous value.
                    Case Else
                        txt_ruta.Text = FolderBrowser1.SelectedPath
                End Select
            End If
        End If
        End Using

    End Sub


    ''' <summary>
    ''' Reads the work type from the sender's Tag as an integer; a missing or non-numeric Tag falls
    ''' back to vivienda. Only a button that has become checked acts.
    ''' </summary>
    Private Sub rd_1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)


        If sender.checked Then
            Try
                _tipo_de_obra = Integer.Parse(sender.tag.ToString())
            Catch ex As Exception
                _tipo_de_obra = Tipos_de_datos.Enumerados.Tipo_de_obras.vivienda
            End Try
        End If


    End Sub

    ''' <summary>
    ''' Keeps txt_ruta as the base folder plus the project name, e.g. base D:\Memorias and name Casa
    ''' give D:\Memorias\Casa. A manual edit of txt_ruta is overwritten on the next name change.
    ''' </summary>
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_nome_proxecto.TextChanged

        If txt_nome_proxecto.Text <> "" Then
            Me.txt_ruta.Text = _ruta_proxecto & System.IO.Path.DirectorySeparatorChar & Me.txt_nome_proxecto.Text
        Else
            Me.txt_ruta.Text = _ruta_proxecto
        End If
    End Sub
    ''' <summary>
    ''' Tests the radios in a fixed order and takes the first checked one; if none is checked,
    ''' _tipo_de_obra keeps its value. Because it reads all the buttons rather than the sender, the
    ''' result is the same whether it runs for the button being unchecked or the one being checked.
    ''' </summary>
    Private Sub Seleccionar_o_tipo_de_obra()
        If Radio_01.Checked Then
            _tipo_de_obra = Tipos_de_datos.Enumerados.Tipo_de_obras.vivienda

            Return

        End If
        If Radio_02.Checked Then
            _tipo_de_obra = Tipos_de_datos.Enumerados.Tipo_de_obras.edificios_de_oficinas
            Return

        End If
        If Radio_03.Checked Then
            _tipo_de_obra = Tipos_de_datos.Enumerados.Tipo_de_obras.edificios_da_administracion

            Return

        End If
        If Radio_04.Checked Then
            _tipo_de_obra = Tipos_de_datos.Enumerados.Tipo_de_obras.hoteis
            Return

        End If
        If Radio_05.Checked Then
            _tipo_de_obra = Tipos_de_datos.Enumerados.Tipo_de_obras.Centro_de_ensino
            Return

        End If
        If Radio_06.Checked Then
            _tipo_de_obra = Tipos_de_datos.Enumerados.Tipo_de_obras.Centros_sanitarios
            Return

        End If
        If Radio_07.Checked Then
            _tipo_de_obra = Tipos_de_datos.Enumerados.Tipo_de_obras.Centros_socio_culturales
            Return

        End If
        If Radio_08.Checked Then
            _tipo_de_obra = Tipos_de_datos.Enumerados.Tipo_de_obras.Centros_deportivos
            Return

        End If
        If Radio_09.Checked Then
            _tipo_de_obra = Tipos_de_datos.Enumerados.Tipo_de_obras.Estacions
            Return

        End If
        If Radio_10.Checked Then
            _tipo_de_obra = Tipos_de_datos.Enumerados.Tipo_de_obras.Equipamentos_en_medio_natural
            Return

        End If
        If radio_15.Checked Then
            _tipo_de_obra = Tipos_de_datos.Enumerados.Tipo_de_obras.locales_comercias
            Return

        End If
        If radio_16.Checked Then
            _tipo_de_obra = Tipos_de_datos.Enumerados.Tipo_de_obras.Centros_de_produccion_e_artes_gaficas
            Return

        End If
        If radio_17.Checked Then

            _tipo_de_obra = Tipos_de_datos.Enumerados.Tipo_de_obras.Naves_Industriales
            Return

        End If


    End Sub

    ''' <summary>
    ''' Each radio handler only delegates, so the mapping from buttons to work types lives in one
    ''' place.
    ''' </summary>
    Private Sub Radio_01_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_01.CheckedChanged
        Seleccionar_o_tipo_de_obra()
    End Sub

    Private Sub Radio_02_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_02.CheckedChanged
        Seleccionar_o_tipo_de_obra()
    End Sub

    Private Sub Radio_03_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_03.CheckedChanged
        Seleccionar_o_tipo_de_obra()
    End Sub

    Private Sub Radio_04_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_04.CheckedChanged
        Seleccionar_o_tipo_de_obra()
    End Sub

    Private Sub Radio_05_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_05.CheckedChanged
        Seleccionar_o_tipo_de_obra()
    End Sub

    Private Sub Radio_06_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_06.CheckedChanged
        Seleccionar_o_tipo_de_obra()
    End Sub

    Private Sub Radio_07_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_07.CheckedChanged
        Seleccionar_o_tipo_de_obra()
    End Sub

    Private Sub Radio_08_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_08.CheckedChanged
        Seleccionar_o_tipo_de_obra()
    End Sub

    Private Sub Radio_09_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_09.CheckedChanged
        Seleccionar_o_tipo_de_obra()
    End Sub

    Private Sub Radio_10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_10.CheckedChanged
        Seleccionar_o_tipo_de_obra()
    End Sub

    Private Sub Radio_11_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Seleccionar_o_tipo_de_obra()
    End Sub

    Private Sub Radio_12_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Seleccionar_o_tipo_de_obra()
    End Sub

    Private Sub Radio_13_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Seleccionar_o_tipo_de_obra()
    End Sub

    Private Sub Radio_14_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Seleccionar_o_tipo_de_obra()
    End Sub

    Private Sub radio_15_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radio_15.CheckedChanged
        Seleccionar_o_tipo_de_obra()
    End Sub

    Private Sub radio_16_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radio_16.CheckedChanged
        Seleccionar_o_tipo_de_obra()
    End Sub

    Private Sub radio_17_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radio_17.CheckedChanged
        Seleccionar_o_tipo_de_obra()
    End Sub

    ''' <summary>
    ''' Updates the picture, the availability label, version_colexial and the default check box for
    ''' the selected college. A SelectedIndex of -1, meaning no selection, is ignored.
    ''' </summary>
    Private Sub ccf_colexios_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ccf_colexios.SelectedIndexChanged

        Dim posicion As Integer = Me.ccf_colexios.SelectedIndex
        If posicion < 0 Then Return
        If item_colegio(posicion).nome_imaxe = "" Then

            PictureBox1.Image = Nothing
        Else
            PictureBox1.Image = Cargar_Imaxe_Dun_Recurso_Incrustado(item_colegio(posicion).nome_imaxe)
        End If

        ' The warning label is shown for colleges that are not licensed. Selecting them is still
        ' allowed, but the accept button refuses them later.
        If Me.item_colegio(posicion).valor = True Then
            lb_colexio_non_disponhible.Visible = False
        Else
            lb_colexio_non_disponhible.Visible = True
        End If
        Me.version_colexial = CInt(Me.item_colegio(posicion).tipo_colexio)

        ' _cambio_combo_colexios is raised only around the programmatic change to
        ' ck_colexio_por_defecto and lowered right after it.
        Me._cambio_combo_colexios = True
        ' The box is ticked when the stored default option equals the selected college's version.
        If Me._opcion_colexio_por_defecto = Me.version_colexial Then
            Me.ck_colexio_por_defecto.Checked = True
        Else
            Me.ck_colexio_por_defecto.Checked = False
        End If
        Me._cambio_combo_colexios = False
    End Sub

    ''' <summary>
    ''' Any failure, whether getting the stream or decoding the image, yields Nothing instead of an
    ''' exception, so a missing resource leaves the picture box empty.
    ''' </summary>
    Public Shared Function Cargar_Imaxe_Dun_Recurso_Incrustado(ByVal nome_imaxe As String) As Image
        Dim imaxe As Image
        Try
            imaxe = Image.FromStream(Get_Stream_Recurso_Incrustado(nome_imaxe))

        Catch ex As Exception
            imaxe = Nothing

        End Try
        Return imaxe
    End Function

End Class
