' Drives a wizard-style structural-system form. The panels in paneles form an ordered list, and
' panel_actual is the index of the one on top. The arrows, the progress bar and the insert/remove
' helpers all keep that index, the progress bar's 1-based position and the arrow visibility in
' step. On Load, the database tables and columns are checked first, then the dynamic and static
' panels are filled with saved values. Then the drawing panels are set up, and modificado is
' cleared at the very end. recargar_formulario rebuilds the panel loader and re-applies language
' texts to panel and title labels.
Imports funciones.funciones

Partial Public Class Form_Proy_Ejecucion_sistema_estructural
    Inherits formulario_resx.form_resx

#Region "Cambio de páneles"

    Private Sub LinkLabel_anterior_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_anterior.LinkClicked
        ' At the first panel nothing moves, but the bar position and arrows are still refreshed
        ' below.
        If panel_actual > 0 Then
            panel_actual = panel_actual - 1
            Dim i As Integer
            ' Every panel is hidden before the chosen one is shown, so only one stays visible even
            ' if an earlier step left others on.
            For i = 0 To paneles.Length - 1
                paneles(i).Visible = False
            Next
            paneles(panel_actual).Visible = True
            paneles(panel_actual).BringToFront()
        End If
        ' panel_actual is 0-based, while PosicionActual is 1-based.
        progressCaracteristicas.PosicionActual = panel_actual + 1
        Me.comprobar_lb_siguiente_y_anterior()
    End Sub

    Private Sub LinkLabel_siguiente_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_siguiente.LinkClicked

        ' At the last index the click does nothing except refresh the bar and arrows.
        If panel_actual < paneles.Length - 1 Then
            panel_actual = panel_actual + 1
            Dim i As Integer
            For i = 0 To paneles.Length - 1
                paneles(i).Visible = False
            Next
            paneles(panel_actual).Visible = True
            paneles(panel_actual).BringToFront()
        End If
        progressCaracteristicas.PosicionActual = panel_actual + 1
        Me.comprobar_lb_siguiente_y_anterior()

    End Sub

    Private Sub progressCaracteristicas_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles progressCaracteristicas.MouseDown
        Dim x As Integer
        Dim img_width As Integer

        ' sender is read late-bound as the progress control, so its size gives the bar width that
        ' the click position is measured against.
        x = CInt(sender.location.x)
        img_width = CInt(sender.size.width)
        Dim numbar As Integer
        numbar = progressCaracteristicas.PasosTotales
        Dim ancho_barra As Double
        Dim diferencial As Double
        Dim handle As Double
        ' Each step's width is the bar's whole width, split evenly across the steps. Example:
        ' width 400 and 4 steps give 400 / 4 = 100, so a click at e.X = 200 selects index 2.
        diferencial = img_width
        ' Rounding happens before the integer division. For example, width 350 and 3 steps give
        ' 116.67, rounded to 117, so e.X = 340 gives 340 \ 117 = 2.
        ancho_barra = Math.Round(diferencial / numbar)
        handle = e.X \ CLng(ancho_barra)
        ' Guards the index so a click past the last whole step cannot select a panel that does not
        ' exist; out-of-range clicks leave panel_actual unchanged.
        If handle < progressCaracteristicas.PasosTotales And handle >= 0 Then
            panel_actual = CInt(handle)
            Dim i As Integer
            For i = 0 To paneles.Length - 1
                paneles(i).Visible = False
            Next
            paneles(panel_actual).Visible = True
            paneles(panel_actual).BringToFront()
        End If
        progressCaracteristicas.PosicionActual = panel_actual + 1
        Me.comprobar_lb_siguiente_y_anterior()
    End Sub

    ''' <summary>
    ''' Compares the bar's 1-based position with its step count. Next is hidden on the last step and
    ''' previous on the first. With a single step both are hidden and so is the bar itself.
    ''' </summary>
    Private Sub comprobar_lb_siguiente_y_anterior()
        If progressCaracteristicas.PosicionActual = progressCaracteristicas.PasosTotales Then
            Lkl_siguiente.Visible = False
        Else
            Lkl_siguiente.Visible = True
        End If
        If progressCaracteristicas.PosicionActual = 1 Then
            Lkl_anterior.Visible = False
        Else
            Lkl_anterior.Visible = True
        End If
        If progressCaracteristicas.PasosTotales <= 1 Then
            progressCaracteristicas.Visible = False
        Else
            progressCaracteristicas.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Inserts p into paneles right after p_anterior, only when p is not already listed and
    ''' p_anterior is. For example, [A,B,C] with X after A grows to four slots, shifts C and B
    ''' right, and gives [A,X,B,C].
    ''' </summary>
    Private Sub Poner_Panel(ByVal p As Panel, ByVal p_anterior As Panel)
        Dim i As Integer
        Dim p_index As Integer
        Dim p_anterior_index As Integer
        p_index = Array.IndexOf(paneles, p)
        p_anterior_index = Array.IndexOf(paneles, p_anterior)
        If p_index = -1 And p_anterior_index > -1 Then
            Dim length As Integer
            length = (paneles.Length)
            ' ReDim Preserve with the old length as upper bound adds exactly one slot at the end.
            ReDim Preserve paneles(length)
            ' Shifts from the end backwards so no element is overwritten before it is copied.
            For i = length To p_anterior_index + 2 Step -1
                paneles(i) = paneles(i - 1)
            Next
            ' The new panel is made visible but sent to the back, so it stays behind the panel
            ' currently shown.
            p.SendToBack()
            p.Visible = True
            paneles(p_anterior_index + 1) = p
            ' The step count follows the new list length so clicks and arrows reach the inserted
            ' panel.
            progressCaracteristicas.PasosTotales = paneles.Length
            Me.comprobar_lb_siguiente_y_anterior()
        End If

    End Sub

    ''' <summary>
    ''' Removes p from paneles by shifting later panels left and dropping the last slot. For
    ''' example, removing X from [A,X,B,C] gives [A,B,C]. A panel not in the list is ignored.
    ''' </summary>
    Private Sub Quitar_Panel(ByVal p As Panel)
        Dim n As Integer
        n = Array.IndexOf(paneles, p)
        If n > -1 Then
            paneles(n).Visible = False
            Dim m As Integer
            m = paneles.Length
            Dim i As Integer
            For i = n To m - 2
                paneles(i) = paneles(i + 1)
            Next
            ReDim Preserve paneles(m - 2)
            progressCaracteristicas.PasosTotales = paneles.Length
            Me.comprobar_lb_siguiente_y_anterior()
        End If
    End Sub

#End Region

#Region "recargar_formulario"

    ''' <summary>
    ''' Called to refresh texts, for example after a language change. It builds a new panel loader
    ''' with the current idioma rather than reusing the one from Load.
    ''' </summary>
    Public Overrides Sub recargar_formulario()
        Dim str_tip_calc1 As String
        Dim str_tip_calc2 As String

        Me.panel_din = New funciones.clase_paneles_dinamicos(Me.oConn_P, Me.oConn_Cat, id_proyecto, Me.paneles_control, idioma, Nothing)

        Dim i As Integer

        For i = 0 To paneles_control.Length - 1
            ' Entries without a panel are skipped, so an unfilled paneles_control slot does not
            ' stop the rest from being translated.
            If Not paneles_control(i).panel Is Nothing Then
                panel_din.cargar_idioma_en_paneles(paneles_control(i).panel, paneles_control(i).tabla, True)
            End If
        Next

        If Not Me.lb_calculo_ppal Is Nothing Then
            Me.lb_calculo_ppal.Text = Me.mostrar_mensaje("Tipo_calculo_estructura_ppal", False, MsgBoxStyle.Information, "")
        End If
        If Not Me.lb_calculo_comp Is Nothing Then
            Me.lb_calculo_comp.Text = Me.mostrar_mensaje("Tipo_calculo_estructura_comp", False, MsgBoxStyle.Information, "")
        End If


        ' Maps the main structure type 0 to 3 to a message key. Any other value leaves the string
        ' as Nothing, which VB compares equal to "", so the title below is left unchanged.
        Select Case Me.iEstructuraresistente
            Case 0
                str_tip_calc2 = "Hormigon"
            Case 1
                str_tip_calc2 = "Fabrica"
            Case 2
                str_tip_calc2 = "Acero"
            Case 3
                str_tip_calc2 = "Madera"
        End Select
        ' The same mapping for the complementary structure type.
        Select Case Me.iEstructuraresistente_complementaria
            Case 0
                str_tip_calc1 = "Hormigon"
            Case 1
                str_tip_calc1 = "Fabrica"
            Case 2
                str_tip_calc1 = "Acero"
            Case 3
                str_tip_calc1 = "Madera"
        End Select


        ' The title is the translated heading followed by the translated material name, joined
        ' with no separator.
        If Not Me.lb_titulo_est_ppal Is Nothing And str_tip_calc2 <> "" Then
            Me.lb_titulo_est_ppal.Text = Me.mostrar_mensaje("Estructura_ppal", False, MsgBoxStyle.Information, "") + Me.mostrar_mensaje(str_tip_calc2, False, MsgBoxStyle.Information, "")
        End If
        If Not Me.lb_titulo_est_comp Is Nothing And str_tip_calc1 <> "" Then
            Me.lb_titulo_est_comp.Text = Me.mostrar_mensaje("Estructura_comp", False, MsgBoxStyle.Information, "") + Me.mostrar_mensaje(str_tip_calc1, False, MsgBoxStyle.Information, "")
        End If

    End Sub

#End Region

#Region "Cargar Controles"

    ''' <summary>
    ''' Pairs each data panel with its table prefix. paneles_control must hold at least twelve
    ''' entries, and this must run before clase_paneles_dinamicos is built, since the loader
    ''' receives this array.
    ''' </summary>
    Private Sub cargar_controles_paneles()
        Me.paneles_control(0).panel = Me.Panel_cond_climaticas
        Me.paneles_control(0).tabla = "Est_Con_Cli_"

        Me.paneles_control(1).panel = Me.Panel_empresa
        Me.paneles_control(1).tabla = "Est_Emp_"

        Me.paneles_control(2).panel = Me.Panel_presion_admisible
        Me.paneles_control(2).tabla = "Est_Pre_Adm_"

        Me.paneles_control(3).panel = Me.Panel_excavacion_sotano
        Me.paneles_control(3).tabla = "Est_Exc_Sot_"

        Me.paneles_control(4).panel = Me.Panel_cimentacion
        Me.paneles_control(4).tabla = "Est_Cim_"

        Me.paneles_control(5).panel = Me.Panel_ciment_complementaria
        Me.paneles_control(5).tabla = "Est_Cim_Com_"

        Me.paneles_control(6).panel = Me.Panel_nivel_freatico
        Me.paneles_control(6).tabla = "Est_Niv_Fre_"

        Me.paneles_control(7).panel = Me.Panel_losas_necesarias
        Me.paneles_control(7).tabla = "Est_Los_Nec_"

        Me.paneles_control(8).panel = Me.Panel_Tipo_Calculo
        Me.paneles_control(8).tabla = "Est_Tip_Cal_"

        Me.paneles_control(9).panel = Me.Panel_redistribuciones_vigas
        Me.paneles_control(9).tabla = "Est_Red_Vig_"

        Me.paneles_control(10).panel = Me.Panel_redistribuciones_forjados
        Me.paneles_control(10).tabla = "Est_Red_For_"

        Me.paneles_control(11).panel = Me.Panel_comprobar
        Me.paneles_control(11).tabla = "Est_Com_"

    End Sub

    ''' <summary>
    ''' Hands the individual text boxes and combos to the TransPanel properties. Each TransPanel
    ''' only gets the DATO fields listed here.
    ''' </summary>
    Private Sub poner_controles_paneles()
        TransPanel1.DATO3 = tbForj1_dato3
        TransPanel1.DATO8 = comboForj1_dato8
        TransPanel1.DATO9 = tbForj1_dato9
        TransPanel1.DATO10 = tbForj1_dato10
        TransPanel1.DATO11 = tbForj1_dato11
        TransPanel2.DATO11 = tbForj2_dato11
        TransPanel3.DATO9 = tbForj3_dato9
        TransPanel3.DATO10 = tbForj3_dato10
        TransPanel3.DATO11 = tbForj3_dato11
        TransPanel3.DATO12 = comboForj3_dato12
        TransPanel4.DATO8 = comboForj4_dato8
        TransPanel4.DATO11 = tbForj4_dato11
        TransPanel5.DATO11 = tbForj5_dato11
        TransPanel5.DATO11a = tbForj5_dato11a
        TransPanel6.DATO11a = tbForj6_dato11a
    End Sub

#End Region

#Region "Load"
    Private Sub frm_estructuras_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Only the first slot of paneles is set here; any further steps come from Poner_Panel.
        Me.paneles(0) = Me.Panel0

        Me.paneis_aux(0) = Me.Panel1
        Me.paneis_aux(1) = Me.Panel5
        Me.paneis_aux(2) = Me.Panel3
        Me.paneis_aux(3) = Me.Panel9
        Me.paneis_aux(4) = Me.Panel8
        Me.paneis_aux(5) = Me.Panel2
        Me.paneis_aux(6) = Me.Panel7
        Me.paneis_aux(7) = Me.Panel6
        Me.paneis_aux(8) = Me.Panel_formigon_cim
        Dim i As Integer
        For i = 0 To paneles.Length - 1
            paneles(i).Visible = False
        Next

        paneles(0).Visible = True
        paneles(0).BringToFront()
        ' The form always opens on the first panel.
        panel_actual = 0

        ' These schema calls pass SQL column definitions for tables that the loaders later read,
        ' including the tipo_calculo column. They must stay ahead of carga_valores_no_din and
        ' carga_lista.
        Me.comprueba_campo_tabla("Est_Niv_Tab", "espesor_tablero", " text(255) NULL")
        Me.comprueba_campo_tabla("Est_Niv_Tab", "espesor_CC", " text(255) NULL")
        Me.comprueba_campo_tabla("Est_Niv_Tab", "bloque_aligerante_ret", " text(255) NULL")
        Me.comprueba_campo_tabla("Est_Niv_Tab", "index_forjado", " int")

        Me.modifica_campo_tabla("Est_Niv_Tab", "ancho_vigueta", " text(255) NULL")
        Me.modifica_campo_tabla("Est_Niv_Tab", "intereje_vigueta", " text(255) NULL")


        Me.compruebaExisteTabla("Est_Ace_Sis_Val", "( id   counter , aceleracion double , situacion text(50) NULL) ")
        Me.compruebaExisteTabla("Est_Hor_Durabilidad_Val", "( id   counter , combo1 int , combo2 int, combo3 int, combo4 int, combo5 int, combo6 int) ")

        Me.compruebaExisteTabla("Est_Hormigon_Datos", "( id   counter , combo1 int , combo2 int, combo3 int, combo4 int, combo5 int, combo6 int,combo7 int, arido1 text(255) NULL, arido2 text(255) NULL, persistente int,accidental int , tipo_calculo int ) ")
        Me.compruebaExisteTabla("Est_Acero_Datos", "( id   counter , combo1 int , tipo_calculo int  ) ")
        Me.compruebaExisteTabla("Est_Fabrica_Datos", "( id   counter , combo1 int, combo2 int, combo3 int,combo4 int, combo5 int, otros text(255) NULL, mat_fab text(255) NULL, mortero text(255) NULL, esp_juntas text(255) NULL , tipo_calculo int ) ")
        Me.compruebaExisteTabla("Est_Madera_Datos", "( id   counter , combo1 int, combo2 int, madera_esc int,madera_lam int, controllume1 int, controllume2 int,especie_esc text(255) NULL, especie_lam text(255) NULL , tipo_calculo int ) ")
        Me.compruebaExisteTabla("Est_Hormigon_Datos_Cim", "( id   counter , combo1 int , combo2 int, combo3 int, combo4 int, combo5 int, combo6 int,combo7 int, arido1 text(255) NULL, arido2 text(255) NULL, persistente int,accidental int) ")

        Me.modifica_campo_tabla("Est_Acero_Datos", "tipo_calculo", " int ")
        Me.modifica_campo_tabla("Est_Fabrica_Datos", "tipo_calculo", " int ")
        Me.modifica_campo_tabla("Est_Hormigon_Datos", "tipo_calculo", " int ")
        Me.modifica_campo_tabla("Est_Madera_Datos", "tipo_calculo", " int ")

        ' The language id and plan texts go to the floor drawing first, and the structure drawing
        ' then shares the same texts object.
        dibujo_estructuras_forjado.idIdioma = idiomaToInt()
        dibujo_estructuras_forjado.textos_idioma = cargar_textos_idioma_plantas()
        dibujo_estructura.textos_idioma = dibujo_estructuras_forjado.textos_idioma


        ' Declared with upper bound 5, so six slots. Because arrays are references, filling them
        ' later through dibujo_estructuras_forjado.paneles_caract fills this same array.
        Dim paneles_caract(5) As controles.TransPanel

        dibujo_estructuras_forjado.paneles_caract = paneles_caract

        ' Static control values are loaded from the table named after the form plus "_controis",
        ' before the TransPanels receive their controls.
        funciones.Clase_paneis_estaticos.Cargar_valores_da_taboa_dun_formulario(Me, Me.oConn_P, Me.Name & "_controis")
        poner_controles_paneles()
        dibujo_estructuras_forjado.paneles_caract(0) = Me.TransPanel1
        dibujo_estructuras_forjado.paneles_caract(1) = Me.TransPanel2
        dibujo_estructuras_forjado.paneles_caract(2) = Me.TransPanel3
        dibujo_estructuras_forjado.paneles_caract(3) = Me.TransPanel4
        dibujo_estructuras_forjado.paneles_caract(4) = Me.TransPanel5
        dibujo_estructuras_forjado.paneles_caract(5) = Me.TransPanel6

        ' A zero size collapses this panel on open.
        Me.Panel_estruct_resist_comp_tip.Size = New Size(0, 0)

        cargar_controles_paneles()

        ' Each dynamic panel is first built and then filled with saved values, in paneles_control
        ' order.
        Me.panel_din = New funciones.clase_paneles_dinamicos(Me.oConn_P, Me.oConn_Cat, Me.id_proyecto, Me.paneles_control, Me.idioma, Nothing)
        For i = 0 To paneles_control.Length - 1
            panel_din.carga_panel_form(paneles_control(i).panel, paneles_control(i).tabla)
            panel_din.carga_valores(paneles_control(i).panel, paneles_control(i).tabla)
        Next i
        carga_lista("niveles", "Est_Niv_Tab")
        CargaValorEstructura()

        ' The complementary structure is only looked at when the main type is above 0, and its
        ' values load only if the secondary checkbox ends up checked.
        If Me.iEstructuraresistente > 0 Then
            ExisteEstructuraComplementaria()

            If Me.ck_estructura_secundaria.Checked = True Then
                CargaValorEstructuraComplementaria()
            End If

        End If
        ' All seven controls are given the same Name after loading, so anything that looks them up
        ' by name sees one shared name.
        Me.estructura_resistente_comp1.Name = "estructura_resistente_comp"
        Me.estructura_resistente_comp2.Name = "estructura_resistente_comp"
        Me.estructura_resistente_comp3.Name = "estructura_resistente_comp"
        Me.estructura_resistente_comp4.Name = "estructura_resistente_comp"
        Me.estructura_resistente_comp5.Name = "estructura_resistente_comp"
        Me.estructura_resistente_comp6.Name = "estructura_resistente_comp"
        Me.estructura_resistente_comp7.Name = "estructura_resistente_comp"


        carga_valores_no_din()
        cargar_valores_mapa()

        ' Each characteristics panel gets a fixed position and fixed 352 by 288 dimensions, but
        ' its actual width and height start at 0, so all open collapsed.
        For i = 0 To dibujo_estructuras_forjado.paneles_caract.Length - 1
            dibujo_estructuras_forjado.paneles_caract(i).Location = New Point(440, 24)
            dibujo_estructuras_forjado.paneles_caract(i).Alto_fijo = 352
            dibujo_estructuras_forjado.paneles_caract(i).Ancho_fijo = 288

            dibujo_estructuras_forjado.paneles_caract(i).BackColor = Color.FromArgb(226, 236, 242)
            dibujo_estructuras_forjado.paneles_caract(i).Height = 0
            dibujo_estructuras_forjado.paneles_caract(i).Width = 0

            dibujo_estructuras_forjado.paneles_caract(i).ocultar_des()
            dibujo_estructuras_forjado.paneles_caract(i).Invalidate()

        Next
        dibujo_estructuras_forjado.MostraPanelCar(-1, 0)
        dibujo_estructuras_forjado.cierra_todo()


        Dim tex_con(0) As controles.TextControl_01
        tex_con(0) = Me.TextControl_011


        ' Text controls load from the project folder under "07 BD", then "Textos", then a
        ' subfolder named after the form.
        funciones.funciones.Cargar_TextControis(tex_con, Me.ruta_proyecto & System.IO.Path.DirectorySeparatorChar & "07 BD" & System.IO.Path.DirectorySeparatorChar & "Textos" & System.IO.Path.DirectorySeparatorChar & Me.Name)
        Me.asigna_eventos(Me.Controls)
        ' Reset last, after all loading and event wiring, so values filled during Load do not mark
        ' the form as changed.
        modificado = False
    End Sub

#End Region

#Region "Cargar Valores mapa"
    ''' <summary>
    ''' Reads only the first row of Datos_Localizacion on the project connection. An empty error_txt
    ''' means the query succeeded; with no rows, the fields and labels keep their previous values.
    ''' </summary>
    Private Sub cargar_valores_mapa()
        Dim sel As String
        Dim dataset As DataSet
        Dim row As DataRow
        acceso_bd.conexion = Me.oConn_P


        sel = "Select * from Datos_Localizacion"

        dataset = acceso_bd.ejecuta_consulta(sel, Me.error_txt)
        If Me.error_txt = "" Then
            If dataset.Tables.Item(0).Rows.Count > 0 Then
                row = dataset.Tables.Item(0).Rows(0)
                Me.zona_eolica = FixNull(row.Item("zona_eolica"))
                Me.zona_sismica = FixNull(row.Item("zona_sismica"))
                ' The seismic value goes through obten_doble while the zone texts go through
                ' FixNull, so null columns do not raise errors here.
                Me.valor_zona_sismica = funciones.funciones.obten_doble(row.Item("valor_zona_sismica"))
                Me.lb_valor_aceleracion_sis.Text = Me.valor_zona_sismica.ToString
                Me.lb_zona_eolica.Text = Me.zona_eolica
                If Me.valor_zona_sismica >= 0 Then
                    Me.lb_valor_aceleracion_sis.Text = Me.valor_zona_sismica.ToString
                End If

            End If
        End If
    End Sub

    ''' <summary>
    ''' Both locate controls open the map dialog. Only an OK result reloads the location values and
    ''' marks the form as modified.
    ''' </summary>
    Private Sub Control_ir_a_Evento_click_co_rato() Handles Control_ir_a.Evento_click_co_rato, Control_ir_a1.Evento_click_co_rato
        Dim mapa As New Mapas.form_mapa(oConn_Cat, oConn_P, oConn_G, True)
        mapa.add_dir_idiomas(dir_idiomas)
        mapa.cargar_idioma(idioma())
        If mapa.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            cargar_valores_mapa()
            modificado = True
        End If
    End Sub
#End Region

#Region "Cargar datos no dinamicos"
    ''' <summary>
    ''' The wood and masonry sub-panels are placed at fixed points and collapsed to zero size. The
    ''' combos are filled before the loaders that set SelectedIndex, because an index needs items to
    ''' already be present.
    ''' </summary>
    Private Sub carga_valores_no_din()
        Dim i As Integer

        Me.paneles_madera(0) = Me.Panel_escuadrada
        Me.paneles_madera(1) = Me.Panel_Laminada

        For i = 0 To paneles_madera.Length - 1
            paneles_madera(i).Location = New Point(8, 136)
            paneles_madera(i).Size = New Size(0, 0)
        Next

        Me.paneles_fabrica(0) = Me.panel_fabricaladrillo
        Me.paneles_fabrica(1) = Me.panel_fabricaotros

        For i = 0 To paneles_fabrica.Length - 1
            paneles_fabrica(i).Location = New Point(8, 112)
            paneles_fabrica(i).Size = New Size(0, 0)
        Next


        cargar_combo_madera(0, Me.cb_escuadrada)
        cargar_combo_madera(1, Me.cb_laminada)
        cargar_combo_madeira()
        cargar_combo_aceiro()
        cargar_combo_fabrica()
        cargar_combos_hormigon()
        cargar_combos_durabilidad()

        ' Restored to the project connection because cargar_combo_aceiro switches the shared
        ' acceso_bd to the catalog connection for part of its work.
        acceso_bd.conexion = Me.oConn_P
        Me.lb_valor_aceleracion_sis.Text = Me.valor_zona_sismica
        Me.lb_valor_zona_sis.Text = Me.zona_sismica

    End Sub


    ''' <summary>
    ''' Sets the six durability combos from combo1 to combo6 of the first stored row. Each stored
    ''' integer is used directly as the combo index.
    ''' </summary>
    Private Sub cargar_combos_durabilidad()
        Dim sel As String
        Dim dataset As DataSet


        sel = ""
        acceso_bd.conexion = Me.oConn_P
        sel = "select * from Est_Hor_Durabilidad_Val"
        dataset = acceso_bd.ejecuta_consulta(sel, Me.error_txt)
        If Me.error_txt = "" Then
            If dataset.Tables.Item(0).Rows.Count > 0 Then
                Me.combo_tipo_terreno.SelectedIndex = obten_entero(dataset.Tables.Item(0).Rows(0).Item("combo1"))
                Me.combo_condensacion_interior.SelectedIndex = obten_entero(dataset.Tables.Item(0).Rows(0).Item("combo2"))
                Me.combo_tipo_hormigon.SelectedIndex = obten_entero(dataset.Tables.Item(0).Rows(0).Item("combo3"))
                Me.combo_distancia_costa.SelectedIndex = obten_entero(dataset.Tables.Item(0).Rows(0).Item("combo4"))
                Me.combo_precipitacion.SelectedIndex = obten_entero(dataset.Tables.Item(0).Rows(0).Item("combo5"))
                Me.combo_posicion.SelectedIndex = obten_entero(dataset.Tables.Item(0).Rows(0).Item("combo6"))
            End If
        End If

    End Sub

    ''' <summary>
    ''' Reads the first row of Est_Madera_Datos. Each flag column checks its radio only when it
    ''' equals 1, and any other value unchecks it.
    ''' </summary>
    Private Sub cargar_combo_madeira()
        Dim sel As String
        Dim dataset As DataSet
        Dim iTipo_Calculo As Integer
        sel = ""
        acceso_bd.conexion = Me.oConn_P
        sel = "select * from Est_Madera_Datos"
        dataset = acceso_bd.ejecuta_consulta(sel, Me.error_txt)
        If Me.error_txt = "" Then
            If dataset.Tables.Item(0).Rows.Count > 0 Then

                Me.cb_escuadrada.SelectedIndex = obten_entero(dataset.Tables.Item(0).Rows(0).Item("combo1"))
                Me.cb_laminada.SelectedIndex = obten_entero(dataset.Tables.Item(0).Rows(0).Item("combo2"))

                If obten_entero(dataset.Tables.Item(0).Rows(0).Item("madera_esc")) = 1 Then
                    Me.radio_MaderaEsc.Checked = True
                Else
                    Me.radio_MaderaEsc.Checked = False
                End If

                If obten_entero(dataset.Tables.Item(0).Rows(0).Item("madera_lam")) = 1 Then
                    Me.radio_MaderaLam.Checked = True
                Else
                    Me.radio_MaderaLam.Checked = False
                End If

                If obten_entero(dataset.Tables.Item(0).Rows(0).Item("controllume1")) = 1 Then
                    Me.rd_ControlLume1.Checked = True
                Else
                    Me.rd_ControlLume1.Checked = False
                End If

                If obten_entero(dataset.Tables.Item(0).Rows(0).Item("controllume2")) = 1 Then
                    Me.rd_ControlLume2.Checked = True
                Else
                    Me.rd_ControlLume2.Checked = False
                End If

                Me.tbEspecieArborea_esc.Text = FixNull(dataset.Tables.Item(0).Rows(0).Item("especie_esc"))
                Me.tbEspecieArborea_lam.Text = FixNull(dataset.Tables.Item(0).Rows(0).Item("especie_lam"))
                iTipo_Calculo = obten_entero(dataset.Tables.Item(0).Rows(0).Item("tipo_calculo"))
                ' Restores the saved calculation type as a checked radio inside the wood
                ' calculation panel.
                selecciona_radio_calculo(Me.Panel_calculo_madera, iTipo_Calculo)

            End If
        End If

    End Sub

    ''' <summary>
    ''' Checks the first control in the panel whose Tag converts to id, then stops. An id of 0 or
    ''' below leaves every radio as it was.
    ''' </summary>
    Private Sub selecciona_radio_calculo(ByVal panel As Panel, ByVal id As Integer)
        Dim control As controles.control_radio_flat
        Dim id_tag As Integer

        If id > 0 Then
            For Each control In panel.Controls
                id_tag = obten_entero(control.Tag)
                If id_tag = id Then
                    control.Checked = True
                    Return
                End If
            Next
        End If

    End Sub

    ''' <summary>
    ''' Fills the steel class list from Est_Aceiro_Datos on the catalog connection. It then reads
    ''' the saved selection from Est_Acero_Datos on the project connection. The list is only cleared
    ''' and rebuilt when the catalog query returns rows.
    ''' </summary>
    Private Sub cargar_combo_aceiro()
        Dim sel As String
        Dim dataset As DataSet
        Dim iAux As Integer
        Dim iTipo_Calculo As Integer
        sel = ""
        acceso_bd.conexion = Me.oConn_Cat
        sel = "select * from Est_Aceiro_Datos "
        dataset = acceso_bd.ejecuta_consulta(sel, Me.error_txt)
        If Me.error_txt = "" And dataset.Tables.Item(0).Rows.Count > 0 Then
            Me.cb_tipo_aceiro.Items.Clear()
            For iAux = 0 To dataset.Tables.Item(0).Rows.Count - 1
                Me.cb_tipo_aceiro.Items.Add(FixNull(dataset.Tables.Item(0).Rows(iAux).Item("Clase_aceiro")))
            Next iAux
        End If
        dataset = Nothing
        acceso_bd.conexion = Me.oConn_P
        sel = "select * from Est_Acero_Datos"
        dataset = acceso_bd.ejecuta_consulta(sel, Me.error_txt)
        If Me.error_txt = "" Then
            If dataset.Tables.Item(0).Rows.Count > 0 Then
                ' The saved combo1 is an index into the list just built, so it depends on the
                ' catalog row order.
                Me.cb_tipo_aceiro.SelectedIndex = obten_entero(dataset.Tables.Item(0).Rows(0).Item("combo1"))
                iTipo_Calculo = obten_entero(dataset.Tables.Item(0).Rows(0).Item("tipo_calculo"))
                selecciona_radio_calculo(Me.Panel_calculo_acero, iTipo_Calculo)
            End If

        End If
    End Sub

#End Region


End Class
