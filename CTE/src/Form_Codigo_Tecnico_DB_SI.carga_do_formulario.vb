' Runs a multi-step form whose pages are panels held in the paneles array, shown one at a time
' with BringToFront. The user moves through them with the previous/next links or by clicking the
' progressCaracteristicas bar. On Load, Inicializar_DB_SI passes the building type and language to
' the embedded controls and fills paneles in an order that depends on _tipo_de_obra. It then loads
' saved values and sector-related records, and adds or removes optional panels to match. The
' navigation handlers share panel_actual (0-based) and panel_anterior, and call Verificar_Paneles
' before every move.
Option Strict Off
Option Explicit On

Imports funciones
Imports Tipos_de_datos
Imports Idiomas.IdiomasUtilidades

Partial Public Class Form_Codigo_Tecnico_DB_SI
	Inherits formulario_resx.form_resx

    '#Region "Control dos paneis do formulario na súa execución"

    Private Sub LinkLabel_anterior_LinkClicked(ByVal sender As Object, ByVal e As LinkLabelLinkClickedEventArgs) Handles LinkLabel_anterior.LinkClicked
        ' Moving back is allowed only from index 1 upward. panel_anterior is set to the panel
        ' being left before Verificar_Paneles runs, and a False result returns at once, so the
        ' index, the bar and the links all stay as they were.
        If Me.panel_actual > 0 Then
            panel_anterior = panel_actual
            If Verificar_Paneles() = False Then Return
            Me.panel_actual = Me.panel_actual - 1
            Me.paneles(Me.panel_actual).BringToFront()
        End If
        ' The bar counts steps from 1 while panel_actual counts from 0, hence the +1. This and the
        ' link refresh also run when no move happened, as at index 0.
        progressCaracteristicas.PosicionActual = panel_actual + 1
        comprobar_lb_siguiente_y_anterior()
    End Sub

    Private Sub LinkLabel_siguiente_LinkClicked(ByVal sender As Object, ByVal e As LinkLabelLinkClickedEventArgs) Handles LinkLabel_siguiente.LinkClicked
        ' The upper bound is paneles.Length - 1, not the bar's PasosTotales. When PasosTotales is
        ' 2, it is comprobar_lb_siguiente_y_anterior hiding this link at step 2 that stops further
        ' moves.
        If Me.panel_actual < Me.paneles.Length - 1 Then
            panel_anterior = panel_actual
            If Verificar_Paneles() = False Then Return
            Me.panel_actual = Me.panel_actual + 1
            Me.paneles(Me.panel_actual).BringToFront()
        End If
        progressCaracteristicas.PosicionActual = panel_actual + 1
        comprobar_lb_siguiente_y_anterior()

    End Sub

    Private Sub progressCaracteristicas_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles progressCaracteristicas.MouseDown
        ' sender is read late-bound, which Option Strict Off allows; it is the bar itself, because
        ' this handler is wired only to progressCaracteristicas.
        Dim ancho_total As Integer = sender.size.width
        Dim panel_pulsao As Integer

        Dim PasosTotales As Integer = Me.progressCaracteristicas.PasosTotales

        ' Each step gets an equal slice of the bar's width, and the click X is divided by that
        ' slice. For example, width 520 with 26 steps gives 20 px slices, so a click at X = 65
        ' gives Floor(3.25) = 3, the fourth panel. The / operator yields a Double, so the slice is
        ' not truncated.
        panel_pulsao = CInt(Math.Floor(e.X / (ancho_total / PasosTotales)))

        ' The index is checked against PasosTotales, not paneles.Length, so with PasosTotales at 2
        ' only panels 0 and 1 can be reached by clicking. Clicking the current step skips
        ' validation entirely.
        If (panel_pulsao < progressCaracteristicas.PasosTotales) And (panel_pulsao >= 0) Then
            If (panel_pulsao <> panel_actual) Then
                panel_anterior = panel_actual
                ' Same validation gate as the links: the panel being left is recorded first, and a
                ' False result aborts before the index changes.
                If Verificar_Paneles() = False Then Return
                Me.panel_actual = panel_pulsao
                paneles(Me.panel_actual).BringToFront()
            End If
        End If

        progressCaracteristicas.PosicionActual = panel_actual + 1
        comprobar_lb_siguiente_y_anterior()
    End Sub

    ''' <summary>
    ''' Link visibility is derived only from the bar's position and total, so callers set
    ''' PosicionActual first. Position 26 of 26 hides Next, position 1 hides Previous, and a total
    ''' of 1 hides both.
    ''' </summary>
    Private Sub comprobar_lb_siguiente_y_anterior()
        ' Comprobar estado actual do progressCaracteristicas, por se os botóns de anterior e xiguiente din que ven ou non visíbles
        If (Me.progressCaracteristicas.PosicionActual = Me.progressCaracteristicas.PasosTotales) Then
            Me.LinkLabel_siguiente.Visible = False
        Else
            Me.LinkLabel_siguiente.Visible = True
        End If

        If (Me.progressCaracteristicas.PosicionActual = 1) Then
            Me.LinkLabel_anterior.Visible = False
        Else
            Me.LinkLabel_anterior.Visible = True
        End If
    End Sub


    'End Region

#Region "Cambio de idioma"

    ''' <summary>
    ''' Re-applies the current language after a change: the same ten embedded controls and panel
    ''' text loaders used at startup, the tooltips and the notice RTF. Building type, the order of
    ''' paneles and the loaded data are left untouched.
    ''' </summary>
    Public Overrides Sub recargar_formulario()

        Ctrl_locais.Idioma = Me.idiomaToInt
        Ctrl_Elementos_de_evacuacion.idioma = Me.idiomaToInt
        Ctrl_escaleiras.Idioma = Me.idiomaToInt
        Ctrl_listado_sectores.Idioma = Me.idiomaToInt
        Ctrl_loxitudes_evacuacion.Idioma = Me.idiomaToInt
        Ctrl_portas_de_evacuacion.Idioma = Me.idiomaToInt
        Ctrl_recintos.Idioma = Me.idiomaToInt
        Ctrl_saidas_recintos.Idioma = Me.idiomaToInt
        Ctrl_sectores.Idioma = Me.idiomaToInt
        Ctrl_dotacions.Idioma = Me.idiomaToInt

        Cargar_idioma_Panel01(Me.idiomaToInt)
        Cargar_idioma_Panel02(Me.idiomaToInt)

        Cargar_idioma_panel09(Me.idiomaToInt)

        Cargar_idioma_panel14(Me.idiomaToInt)
        Cargar_idioma_panel15(Me.idiomaToInt)
        Cargar_idioma_panel16(Me.idiomaToInt)

        Cargar_idioma_Panel17(Me.idiomaToInt)

        Cargar_idioma_Panel23(Me.idiomaToInt)
        Cargar_idioma_Panel24(Me.idiomaToInt)
        Cargar_idioma_Panel25(Me.idiomaToInt)
        Cargar_idioma_Panel26(Me.idiomaToInt)
        Cargar_idioma_Panel27(Me.idiomaToInt)
        Cargar_idioma_Panel28(Me.idiomaToInt)

        Cargar_idioma_Panel30(Me.idiomaToInt)
        Cargar_idioma_Panel31(Me.idiomaToInt)

        Cargar_mensages_tooltip()

        ' The embedded resource name is a fixed base plus the language-specific extension from
        ' get_extenxion_rtf_del_idioma, so each language loads its own RTF notice.
        Rtb_P00_01.LoadFile(Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado("Aviso_DB_SI_y_SU" & Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(Me.idiomaToInt)), RichTextBoxStreamType.RichText)

        'Marcar o formulario como modificado
        _modificado = True
    End Sub

#End Region

#Region "Carga de formulario"

    ''' <summary>
    ''' All setup is delegated to Inicializar_DB_SI, which is called only from here in this file.
    ''' </summary>
    Private Sub Form_Codigo_Tecnico_DB_SI_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Inicializar_DB_SI()
    End Sub

    ''' <summary>
    ''' Order matters here. Types and languages reach the controls before any text is loaded, and
    ''' panels are hidden before the data load. paneles is built before Cargar_datos_do_formulario
    ''' runs its Poner_Panel/Quitar_Panel calls, and Modificado is cleared last.
    ''' </summary>
    Private Sub Inicializar_DB_SI()
        ' x is the next free slot in paneles; after all assignments it equals the array length, 26
        ' or 32.
        Dim x As Integer = 0

        'Asignar o tipo de obra ás Libaries de C#
        Ctrl_sectores.Tipo_de_obra = _tipo_de_obra
        Ctrl_locais.Tipo_de_obra = _tipo_de_obra
        Ctrl_recintos.Tipo_de_obra = _tipo_de_obra
        Ctrl_escaleiras.Tipo_de_obra = _tipo_de_obra
        Ctrl_dotacions.Tipo_de_obra = _tipo_de_obra
        Ctrl_portas_de_evacuacion.Tipo_de_obra = _tipo_de_obra

        ' Asigna os Idiomas AS LIBRARIES de C#
        Ctrl_locais.Idioma = Me.idiomaToInt
        Ctrl_Elementos_de_evacuacion.idioma = Me.idiomaToInt
        Ctrl_escaleiras.Idioma = Me.idiomaToInt
        Ctrl_listado_sectores.Idioma = Me.idiomaToInt
        Ctrl_loxitudes_evacuacion.Idioma = Me.idiomaToInt
        Ctrl_portas_de_evacuacion.Idioma = Me.idiomaToInt
        Ctrl_recintos.Idioma = Me.idiomaToInt
        Ctrl_saidas_recintos.Idioma = Me.idiomaToInt
        Ctrl_sectores.Idioma = Me.idiomaToInt
        Ctrl_dotacions.Idioma = Me.idiomaToInt


        Cargar_idioma_Panel01(Me.idiomaToInt)
        Cargar_idioma_Panel02(Me.idiomaToInt)

        Cargar_idioma_panel09(Me.idiomaToInt)

        Cargar_idioma_panel14(Me.idiomaToInt)
        Cargar_idioma_panel15(Me.idiomaToInt)
        Cargar_idioma_panel16(Me.idiomaToInt)

        Cargar_idioma_Panel17(Me.idiomaToInt)

        Cargar_idioma_Panel23(Me.idiomaToInt)
        Cargar_idioma_Panel24(Me.idiomaToInt)
        Cargar_idioma_Panel25(Me.idiomaToInt)
        Cargar_idioma_Panel26(Me.idiomaToInt)
        Cargar_idioma_Panel27(Me.idiomaToInt)
        Cargar_idioma_Panel28(Me.idiomaToInt)

        Cargar_idioma_Panel30(Me.idiomaToInt)
        Cargar_idioma_Panel31(Me.idiomaToInt)

        Cargar_mensages_tooltip()

        ' Hides the optional justification groups and the warning controls before the saved values
        ' are loaded.
        ocultar_paneles()


        Ocultar_controis_panel14()
        Ocultar_controis_panel17()
        Ocultar_controis_panel24()
        Ocultar_controis_panel25()
        Ocultar_controis_panel26()
        Ocultar_controis_panel27()
        Ocultar_controis_panel28()
        Ocultar_controis_panel30()


        ' Attached here only, and this method runs only from Load, so the handler is attached
        ' once; a second call would attach cambiou_situacion_cuberta twice.
        AddHandler Ctrl_risco_propagacion_por_cuberta.Cambiou_situacion, AddressOf cambiou_situacion_cuberta

        Select Case _tipo_de_obra

            ' The three dwelling types get 26 slots (ReDim 25 gives indexes 0 to 25) and every
            ' other type gets 32. These sizes must match the assignments below: 14 common panels,
            ' then 1 or 7 type-specific ones, then 11 more, giving 14+1+11 = 26 and 14+7+11 = 32.
            Case Enumerados.Tipo_de_obras.VIVENDA_UNIFAMILIAR_MEDIANEIRA, Enumerados.Tipo_de_obras.VIVENDA_UNIFAMILIAR_AILADA, Enumerados.Tipo_de_obras.EDIFICIO_DE_VIVENDAS

                'redimensionar o array de paneles
                ReDim Me.paneles(25)
                'Establecer os pasos totales do progress Bar
                Me.progressCaracteristicas.PasosTotales = 26

            Case Else

                'redimensionar o array de paneles
                ReDim Me.paneles(31)
                'Establecer os pasos totais do progress Bar
                Me.progressCaracteristicas.PasosTotales = 32


        End Select
        ' Positions in paneles are the navigation order; panel_actual and the bar position refer
        ' to these slots.
        paneles(x) = Panel_00
        x += 1
        paneles(x) = Panel_01
        x += 1
        paneles(x) = Panel_Titulo_seccion_01
        x += 1


        paneles(x) = Panel02_A
        x += 1

        paneles(x) = Panel03
        x += 1
        paneles(x) = Panel04
        x += 1


        paneles(x) = Panel05
        x += 1

        paneles(x) = Panel_Titulo_seccion_02
        x += 1

        paneles(x) = Panel06_A
        x += 1

        paneles(x) = Panel06_B
        x += 1
        paneles(x) = Panel06_C
        x += 1

        paneles(x) = Panel06_D
        x += 1

        paneles(x) = Panel07
        x += 1
        paneles(x) = Panel08
        x += 1


        Select Case _tipo_de_obra

            ' Dwelling types skip Panel09 and Panels 12 to 16, keeping only the section 3 title.
            ' The other types insert those pages between Panel08 and Panel17, with Panel14 placed
            ' before Panel12.
            Case Enumerados.Tipo_de_obras.VIVENDA_UNIFAMILIAR_MEDIANEIRA, Enumerados.Tipo_de_obras.VIVENDA_UNIFAMILIAR_AILADA, Enumerados.Tipo_de_obras.EDIFICIO_DE_VIVENDAS

                paneles(x) = Panel_Titulo_seccion_03
                x += 1

            Case Else

                paneles(x) = Panel09
                x += 1

                paneles(x) = Panel_Titulo_seccion_03
                x += 1

                paneles(x) = Panel13
                x += 1
                paneles(x) = Panel14
                x += 1
                paneles(x) = Panel12
                x += 1
                paneles(x) = Panel15
                x += 1


                paneles(x) = Panel16
                x += 1
        End Select


        paneles(x) = Panel17
        x += 1


        paneles(x) = Panel_Titulo_seccion_04
        x += 1


        paneles(x) = Panel18
        x += 1


        paneles(x) = Panel23
        x += 1


        paneles(x) = Panel_Titulo_seccion_05
        x += 1


        paneles(x) = Panel24
        x += 1
        paneles(x) = Panel25
        x += 1

        paneles(x) = Panel_Titulo_seccion_06
        x += 1


        paneles(x) = Panel30
        x += 1
        paneles(x) = Panel31
        x += 1
        paneles(x) = Panel32
        x += 1


        ' Shows the first page and resets the index to match it.
        Me.paneles(0).BringToFront()
        Me.panel_actual = 0

        'Asignar os mensaxes de advertencia que se utilizan no formulario
        Control_advertencia2.mensaxe = mostrar_mensaje(VALOR_MENSAXE_ADVERTENCIA_2, False, MsgBoxStyle.Information, "")

        Control_advertencia3.mensaxe = mostrar_mensaje(VALOR_MENSAXE_ADVERTENCIA_3, False, MsgBoxStyle.Information, "")

        ' Warnings 4 and 6 share message 227, and 9 and 11 share 247; the return value of
        ' mostrar_mensaje is stored as each warning's text.
        Control_advertencia4.mensaxe = mostrar_mensaje(227, False, MsgBoxStyle.Information, "")

        Control_advertencia5.mensaxe = mostrar_mensaje(VALOR_MENSAXE_ADVERTENCIA_5, False, MsgBoxStyle.Information, "")

        Control_advertencia6.mensaxe = mostrar_mensaje(227, False, MsgBoxStyle.Information, "")



        Control_advertencia_P06_B_01.mensaxe = mostrar_mensaje(VALOR_MENSAXE_ADVERTENCIA_7, False, MsgBoxStyle.Information, "")

        Control_advertencia9.mensaxe = mostrar_mensaje(247, False, MsgBoxStyle.Information, "")

        Control_advertencia10.mensaxe = mostrar_mensaje(242, False, MsgBoxStyle.Information, "")

        Control_advertencia11.mensaxe = mostrar_mensaje(247, False, MsgBoxStyle.Information, "")


        'Cargar tipo de vivenda
        cargar_tipo_de_vivenda(_tipo_de_obra)

        Cargar_Fachadas()

        ' Runs after paneles is built, because through Actualizar_controis and
        ' Actualizar_os_formularios_dos_sectores it calls Poner_Panel and Quitar_Panel on that
        ' array.
        Cargar_datos_do_formulario()

        asigna_eventos(Me.Controls)

        Rtb_P00_01.LoadFile(Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado("Aviso_DB_SI_y_SU" & Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(Me.idiomaToInt)), RichTextBoxStreamType.RichText)

        'Se non hai dotacions crease a dotación xeral automáticamente
        If Me.Ctrl_dotacions.Hai_xeral = False Then
            Me.Ctrl_dotacions.Dotacion_xeral = Crear_dotacion_xeral_nova()
        End If

        'Establecer tooltips
        Me.Asignar_evento_SetTooltip(Me)

        ' The bar total depends on the first-step Yes/No choice. Yes exposes every slot in
        ' paneles, read after the data load, and No limits the bar to 2 steps. If neither is
        ' checked, the 26 or 32 set above stays.
        If Me.Radio_P01_Si.Checked Then
            Me.progressCaracteristicas.PasosTotales = Me.paneles.Length()
        ElseIf Me.Radio_P01_No.Checked Then
            Me.progressCaracteristicas.PasosTotales = 2
        End If
        ' Runs after the total is final, since link visibility compares PosicionActual with
        ' PasosTotales.
        comprobar_lb_siguiente_y_anterior()
        ' Cleared after all loading so the form starts unmodified whatever the loading steps set.
        Modificado = False

    End Sub

#End Region

#Region "Cargar os datos do Formulario"

    ''' <summary>
    ''' Loads in a fixed order: saved control values from the form's Name &amp; "_controis" table,
    ''' then sectors, then locais, recintos, dotacions, doors, stairs and evacuation elements. Only
    ''' then does it load the selected sector's detail and the panel adjustments that depend on the
    ''' loaded counts.
    ''' </summary>
    Private Sub Cargar_datos_do_formulario()

        'Hacer consulta, para ver si hai controis gardados
        funciones.Clase_paneis_estaticos.Cargar_valores_da_taboa_dun_formulario(Me, Me.conexionP, Me.Name & "_controis")

        'Marcar como se están a cargar os sectores, bloqueando así o posible borrado en cascada

        Me.Hai_carga_de_sectores = True

        'Cargar os sectores da BD nos array do Control Ctrl_sectores
        Me.Ctrl_sectores.Elementos = Cargar_os_sectores_da_BD()

        ' Selects the first sector whenever the sector array exists, even if it is empty. -1 means
        ' there is nothing to select and suppresses the Seleccionar_sector call below;
        ' Actualizar_os_formularios_dos_sectores later clamps this index.
        If Me.Ctrl_sectores.Elementos.sectores Is Nothing = False Then
            Me.pos_sector_listado_seleccionado = 0
        Else
            Me.pos_sector_listado_seleccionado = -1
        End If

        'Cargar os sectores no Ctrl_listado_sectores
        Me.Ctrl_listado_sectores.sectores = Me.Ctrl_sectores.Elementos
        If Me.pos_sector_listado_seleccionado > -1 Then Me.Ctrl_listado_sectores.Seleccionar_sector = Me.pos_sector_listado_seleccionado

        'Cargar os locais
        Cargar_os_locais_da_BD()

        'Cargar recintos
        Cargar_os_recintos_da_BD()

        'Cargar dotacions
        Cargar_os_dotacions_da_BD()

        'Cargar portas de evacuacion

        Cargar_as_portas_de_evacuacion_da_BD()

        'Cargar escaleiras
        Cargar_as_escaleiras_da_BD()


        'Cargar elementos de evacuación

        Cargar_os_elementos_de_evacuacion_da_BD()

        ' Uses the index chosen above; the detail is loaded again at the end of
        ' Actualizar_os_formularios_dos_sectores with the clamped index.
        Cargar_datos_do_sector_do_listado(Me.Ctrl_sectores.Elementos, Me.pos_sector_listado_seleccionado)

        Me.Actualizar_controis()

        Me.Actualizar_os_formularios_dos_sectores()



    End Sub

    ''' <summary>
    ''' Adds or removes optional panels from the loaded counts. For every building type, Panel10
    ''' (after the section 3 title) and Panel28 (after the section 6 title) are present only with at
    ''' least one sector. Only types outside the four listed also manage Panel11 and Panel11_B from
    ''' the recintos.
    ''' </summary>
    Private Sub Actualizar_controis()
        ' Set only in the Else branch, while scanning recintos.
        Dim hay_saidas As Boolean
        Select Case Me._tipo_de_obra

            Case Enumerados.Tipo_de_obras.ADMINISTRATIVO_PUBLICA_CONCURRENCIA, Enumerados.Tipo_de_obras.VIVENDA_UNIFAMILIAR_MEDIANEIRA, Enumerados.Tipo_de_obras.VIVENDA_UNIFAMILIAR_AILADA, Enumerados.Tipo_de_obras.EDIFICIO_DE_VIVENDAS

                If Ctrl_sectores.Elementos.sectores Is Nothing = False Then

                    If Ctrl_sectores.Elementos.sectores.Length > 0 Then

                        ' Activar paneles relevantes para os sectores
                        Me.Poner_Panel(Me.Panel10, Me.Panel_Titulo_seccion_03)
                        Me.Poner_Panel(Me.Panel28, Me.Panel_Titulo_seccion_06)

                    Else
                        'Desactivar paneles relevantes para as comprobacións

                        Me.Quitar_Panel(Me.Panel10)
                        Me.Quitar_Panel(Me.Panel28)

                    End If
                Else

                    'Desactivar paneles relevantes para as comprobacións
                    Me.Quitar_Panel(Me.Panel28)
                    Me.Quitar_Panel(Me.Panel10)

                End If

            Case Else

                ' Si hay sectores pondrémolo como apto, e levantamos o flag
                If Ctrl_sectores.Elementos.sectores Is Nothing = False Then

                    If Ctrl_sectores.Elementos.sectores.Length > 0 Then

                        ' Poñese visibel o panel e levántase o flag
                        Me.Poner_Panel(Me.Panel10, Me.Panel_Titulo_seccion_03)
                        Me.Poner_Panel(Me.Panel28, Me.Panel_Titulo_seccion_06)
                    Else
                        ' Sen sectores agochamos o panel
                        Me.Quitar_Panel(Me.Panel10)
                        Me.Quitar_Panel(Me.Panel28)

                    End If

                Else

                    ' Sen sectores agochamos o panel
                    Me.Quitar_Panel(Me.Panel28)
                    Me.Quitar_Panel(Me.Panel10)

                End If

                ' Si hay recintos pondrémolo co bandeira respectivo, no caso contrario agocharémolo
                If Ctrl_recintos.Recintos.Recintos Is Nothing = False Then

                    ' Poñese visibel o panel e levántase o flag
                    Dim dimension As Integer = Ctrl_recintos.Recintos.Recintos.Length

                    hay_saidas = False 'Booleana que indica se hay polo menos unha saida ou non

                    ' With a non-null but empty recintos array, neither Panel11 nor Panel11_B is
                    ' added or removed here.
                    If dimension > 0 Then
                        Me.Poner_Panel(Me.Panel11, Me.Panel10)

                        'A sección 11 so estará activa se hai recintos, e algúns deles teñen saídas
                        For i As Integer = 0 To dimension - 1

                            ' The scan stops at the first recinto whose saidas array exists and is
                            ' non-empty. With saidas counts 0, 2, 5, the flag is set at the second
                            ' recinto.
                            If Ctrl_recintos.Recintos.Recintos(i).Saidas.saidas Is Nothing = False Then
                                If Ctrl_recintos.Recintos.Recintos(i).Saidas.saidas.Length > 0 Then
                                    hay_saidas = True
                                    Exit For
                                End If
                            End If

                        Next

                        If hay_saidas Then
                            ' Panel11_B is placed after Panel11, which this branch has already put
                            ' in place.
                            Poner_Panel(Panel11_B, Panel11) 'Actualizar panel inferior das saidas
                        Else
                            Quitar_Panel(Panel11_B)
                        End If

                    End If

                Else
                    ' A null recintos array removes both Panel11 pages.
                    Me.Quitar_Panel(Me.Panel11)
                    Me.Quitar_Panel(Me.Panel11_B)
                End If

        End Select


    End Sub

#End Region

#Region "Cargados do formulario"

    ''' <summary>
    ''' Shows the chimney question group only for four building types, and its warning only when the
    ''' No radio is checked. It runs before Cargar_datos_do_formulario, so the radio is read as it
    ''' stands before saved values are loaded.
    ''' </summary>
    Private Sub cargar_tipo_de_vivenda(ByVal tipo_vivenda As Enumerados.Tipo_de_obras)

        Select Case tipo_vivenda

            Case Enumerados.Tipo_de_obras.VIVENDA_UNIFAMILIAR_AILADA, Enumerados.Tipo_de_obras.EDIFICIO_DE_VIVENDAS, Enumerados.Tipo_de_obras.EDIFICIO_DE_VIVENDAS_EN_ALTURA, Enumerados.Tipo_de_obras.DOCENTE_HOSTALEIRO

                'Facer o panel 06B visíbel
                Me.Gbx_P06_B_01.Visible = True
                'Cargar o mensxae 06_B_01, de advertencia de chemineas
                If Me.Radio_P06_B_01_No.Checked Then
                    Me.Control_advertencia_P06_B_01.Visible = True
                Else
                    Me.Control_advertencia_P06_B_01.Visible = False
                End If

            Case Else

                'Facer o panel 06B invisibel
                Me.Gbx_P06_B_01.Visible = False
        End Select

    End Sub


    ''' <summary>
    ''' Fills the titles and condition texts of the facade and roof risk controls from numbered
    ''' messages.
    ''' </summary>
    Private Sub Cargar_Fachadas()

        Me.Control_riscos_propagacion_horizontal1.TituloImaxe = mostrar_mensaje(234, False, MsgBoxStyle.Information, "")
        Me.Control_riscos_propagacion_horizontal2.TituloImaxe = mostrar_mensaje(235, False, MsgBoxStyle.Information, "")
        Me.Control_riscos_propagacion_horizontal3.TituloImaxe = mostrar_mensaje(236, False, MsgBoxStyle.Information, "")
        Me.Control_riscos_propagacion_horizontal4.TituloImaxe = mostrar_mensaje(237, False, MsgBoxStyle.Information, "")
        Me.Control_riscos_propagacion_horizontal5.TituloImaxe = mostrar_mensaje(238, False, MsgBoxStyle.Information, "")
        Me.Control_riscos_propagacion_horizontal6.TituloImaxe = mostrar_mensaje(239, False, MsgBoxStyle.Information, "")

        Me.Control_riscos_propagacion_vertical1.TituloImaxe = mostrar_mensaje(245, False, MsgBoxStyle.Information, "")
        Me.Control_riscos_propagacion_vertical1.Condicions = mostrar_mensaje(243, False, MsgBoxStyle.Information, "")

        Me.Control_riscos_propagacion_vertical2.TituloImaxe = mostrar_mensaje(246, False, MsgBoxStyle.Information, "")
        Me.Control_riscos_propagacion_vertical2.Condicions = mostrar_mensaje(244, False, MsgBoxStyle.Information, "")

        Me.Ctrl_risco_propagacion_por_cuberta.Titulo_grafico = mostrar_mensaje(248, False, MsgBoxStyle.Information, "")

    End Sub

    ' Me serve para calcular o ancho que ha de ter o DROPDOWNWIDTH de un combo_box_flat

    Private Sub cargar_combo_box(ByRef ccf As controles.control_combo_flat, _
                                   ByVal indice_inicial_mensajes As Integer, _
                                   ByVal indice_final_mensajes As Integer, _
                                   ByVal indice_inicial As Integer)
        Dim Ancho_dropDown As Integer
        Dim texto_a_cargar As String

        ' Loads messages from indice_inicial_mensajes + indice_inicial up to indice_final_mensajes
        ' inclusive. For example, 100, 105 and 2 load messages 102 to 105, four items; no items
        ' are added if the start exceeds the end.
        Dim indice As Integer = indice_inicial_mensajes + indice_inicial

        Dim g As Graphics = ccf.CreateGraphics()

        Ancho_dropDown = 0

        ccf.Items.Clear()
        ccf.Text = ""
        For i As Integer = indice To indice_final_mensajes

            texto_a_cargar = mostrar_mensaje(i, False, MsgBoxStyle.Information, "")

            ccf.Items.Add(texto_a_cargar)

            Dim w As Single = g.MeasureString(texto_a_cargar, ccf.Font).Width

            ' Ancho_dropDown holds only the current item's width, and the comparison below keeps
            ' the widest. DropDownWidth only grows, so a larger width already on the combo is
            ' kept.
            Ancho_dropDown = CInt(w)

            If ccf.DropDownWidth < Ancho_dropDown Then
                ccf.DropDownWidth = Ancho_dropDown
            End If
        Next
    End Sub

    ''' <summary>
    ''' Same as the range overload, but takes message keys resolved with cargar_mensaxe in the
    ''' current language. A Nothing array leaves the combo cleared and empty.
    ''' </summary>
    Private Sub cargar_combo_box(ByRef ccf As controles.control_combo_flat, ByVal indices() As String)
        Dim ancho_dropdown As Integer = 0
        Dim texto_a_cargar As String

        Dim g As Graphics = ccf.CreateGraphics()

        ccf.Items.Clear()
        ccf.Text = ""

        If indices Is Nothing = False Then
            For Each item As String In indices
                texto_a_cargar = Idiomas.IdiomasUtilidades.cargar_mensaxe(item, Me.idiomaToInt)
                ccf.Items.Add(texto_a_cargar)

                Dim w As Single = g.MeasureString(texto_a_cargar, ccf.Font).Width

                ancho_dropdown = CInt(w)

                If ccf.DropDownWidth < ancho_dropdown Then
                    ccf.DropDownWidth = ancho_dropdown
                End If

            Next
        End If
    End Sub

    ''' <summary>
    ''' Hides the optional justification panels and the eight numbered warnings; ocultar_des is
    ''' called on two of the panels before they are hidden.
    ''' </summary>
    Private Sub ocultar_paneles()
        Me.Pnl_Jus_Inc_Int_Rea_Exi_P05_Ele.ocultar_des()
        Me.Pnl_Jus_Inc_Int_Rea_Exi_P05_Ele.Visible = False
        Me.Label31.Visible = False

        Me.Pnl_Jus_Inc_Ext_Cub_Enc_Rie.Visible = False

        Me.Pnl_Jus_Inc_Ext_Cub_Rie_P08_Exi.Visible = False

        Me.Pnl_Jus_Inc_Eva_Pro_Esc_Si.ocultar_des()
        Me.Pnl_Jus_Inc_Eva_Pro_Esc_Si.Visible = False


        Me.Control_advertencia2.Visible = False
        Me.Control_advertencia3.Visible = False
        Me.Control_advertencia4.Visible = False
        Me.Control_advertencia5.Visible = False
        Me.Control_advertencia6.Visible = False
        Me.Control_advertencia9.Visible = False
        Me.Control_advertencia10.Visible = False
        Me.Control_advertencia11.Visible = False

    End Sub


    ''' <summary>
    ''' Keeps the sector-dependent parts consistent. Panel02_B (after Panel02_A) is present only
    ''' with more than one sector, and the listing's selection is clamped into range. Panel28 is
    ''' removed when there is no sector array, and the selected sector's data is reloaded.
    ''' </summary>
    Private Sub Actualizar_os_formularios_dos_sectores()

        If Ctrl_sectores.Elementos.sectores Is Nothing = True Then
            ' Desactivar control de localizacion de sectores
            Me.Quitar_Panel(Me.Panel02_B)

            Me.pos_sector_listado_seleccionado = -1


        Else
            If Ctrl_sectores.Elementos.sectores.Length > 1 Then
                Me.Poner_Panel(Me.Panel02_B, Panel02_A)
            Else
                Me.Quitar_Panel(Me.Panel02_B)
            End If

            ' An out-of-range index falls back to the last sector: with 3 sectors, an index of 5
            ' or -1 becomes 2. With an empty array it becomes -1, which skips the selection below.
            If (Me.pos_sector_listado_seleccionado > Ctrl_sectores.Elementos.sectores.Length - 1) Or (Me.pos_sector_listado_seleccionado < 0) Then
                Me.pos_sector_listado_seleccionado = Ctrl_sectores.Elementos.sectores.Length - 1
            End If

        End If

        Me.Ctrl_listado_sectores.sectores = Me.Ctrl_sectores.Elementos
        If Me.pos_sector_listado_seleccionado > -1 Then Me.Ctrl_listado_sectores.Seleccionar_sector = Me.pos_sector_listado_seleccionado

        If Ctrl_sectores.Elementos.sectores Is Nothing = True Then
            Me.Quitar_Panel(Panel28)
        End If

        ' Panel 28's controls are hidden first, then the method handler is called directly with
        ' Nothing for sender and e, so it must not depend on them.
        Me.Ocultar_controis_panel28()
        ' The checked method's panels show again.
        Metodo_P28_CheckedChanged(Nothing, Nothing)

        ' Reloads the detail with the clamped index, which is -1 when there are no sectors.
        Cargar_datos_do_sector_do_listado(Me.Ctrl_sectores.Elementos, Me.pos_sector_listado_seleccionado)

    End Sub

#End Region

    ''' <summary>
    ''' Closes the form when its close label is clicked.
    ''' </summary>
    Private Sub lb_cierra_form_Click(sender As Object, e As EventArgs) Handles lb_cierra_form.Click
        Me.Close()
    End Sub


End Class
