' Creates twelve "Eliminar de la lista" link labels at runtime, six on the low-load panels and six
' on the high-load panels, and handles their clicks by blanking the selected enclosure entry,
' clearing its row on screen, then recalculating and rechecking warnings. It also builds an HE3
' info control, reloads language-dependent help, and adjusts the visibility, alignment, colour and
' size of several form controls. inicializacion_links_borrar_peches must run before any click can
' arrive, because it creates the links and places them in their panels. Both click handlers depend
' on the shared ParamentoActual state, which says which group and which entry are selected.
Imports Tipos_de_datos
Imports Acceso_datos
Imports funciones.Funciones_auxiliares
Imports Mapas

Partial Public Class Form_DB_HE
    Inherits formulario_resx.form_resx

    ''' <summary>
    ''' These high-load links are WithEvents, so assigning new instances in
    ''' crear_links_borrar_peches attaches the LinkClicked handler listed in the Handles clause
    ''' further down.
    ''' </summary>
    Friend WithEvents LinkLabel_Eliminar_cerramiento_seleccionado_muros1_alta As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel_Eliminar_cerramiento_seleccionado_muros2_alta As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel_Eliminar_cerramiento_seleccionado_suelos_alta As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel_Eliminar_cerramiento_seleccionado_huecos1_alta As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel_Eliminar_cerramiento_seleccionado_huecos2_alta As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel_Eliminar_cerramiento_seleccionado_huecos3_alta As System.Windows.Forms.LinkLabel

#Region "controles_botoneira"
    ''' <summary>
    ''' The links are created first and configured second. If the order were reversed,
    ''' propiedades_links_borrar_peches would receive Nothing and fail on its first property
    ''' assignment. Each link goes into its own TransPanel at a hand-picked point, and the points
    ''' differ between load levels: muros1 sits at x 12 on the low-load panel but at x 4 on the
    ''' high-load one, both at y 388.
    ''' </summary>
    Private Sub inicializacion_links_borrar_peches()

        crear_links_borrar_peches()

        ' propiedades links
        propiedades_links_borrar_peches(Me.LinkLabel_Eliminar_cerramiento_seleccionado_muros1_baja, "LinkLabel_Eliminar_cerramiento_seleccionado_muros1_baja", New System.Drawing.Point(12, 388), Me.TPanel_Caracteristicas1)
        propiedades_links_borrar_peches(Me.LinkLabel_Eliminar_cerramiento_seleccionado_muros2_baja, "LinkLabel_Eliminar_cerramiento_seleccionado_muros2_baja", New System.Drawing.Point(8, 304), Me.TPanel_Caracteristicas2)
        propiedades_links_borrar_peches(Me.LinkLabel_Eliminar_cerramiento_seleccionado_suelos_baja, "LinkLabel_Eliminar_cerramiento_seleccionado_suelos_baja", New System.Drawing.Point(8, 336), Me.TPanel_Caracteristicas3)

        propiedades_links_borrar_peches(Me.LinkLabel_Eliminar_cerramiento_seleccionado_huecos1_baja, "LinkLabel_Eliminar_cerramiento_seleccionado_huecos1_baja", New System.Drawing.Point(8, 400), Me.TPanel_Caracteristicas4)
        propiedades_links_borrar_peches(Me.LinkLabel_Eliminar_cerramiento_seleccionado_huecos2_baja, "LinkLabel_Eliminar_cerramiento_seleccionado_huecos2_baja", New System.Drawing.Point(12, 352), Me.TPanel_Caracteristicas5)
        propiedades_links_borrar_peches(Me.LinkLabel_Eliminar_cerramiento_seleccionado_huecos3_baja, "LinkLabel_Eliminar_cerramiento_seleccionado_huecos3_baja", New System.Drawing.Point(8, 364), Me.TPanel_Caracteristicas6)

        '-------------------------

        propiedades_links_borrar_peches(Me.LinkLabel_Eliminar_cerramiento_seleccionado_muros1_alta, "LinkLabel_Eliminar_cerramiento_seleccionado_muros1_alta", New System.Drawing.Point(4, 388), Me.TPanel_Caracteristicas1_AltaCarga)
        propiedades_links_borrar_peches(Me.LinkLabel_Eliminar_cerramiento_seleccionado_muros2_alta, "LinkLabel_Eliminar_cerramiento_seleccionado_muros2_alta", New System.Drawing.Point(8, 300), Me.TPanel_Caracteristicas2_AltaCarga)
        propiedades_links_borrar_peches(Me.LinkLabel_Eliminar_cerramiento_seleccionado_suelos_alta, "LinkLabel_Eliminar_cerramiento_seleccionado_suelos_alta", New System.Drawing.Point(8, 348), Me.TPanel_Caracteristicas3_AltaCarga)

        propiedades_links_borrar_peches(Me.LinkLabel_Eliminar_cerramiento_seleccionado_huecos1_alta, "LinkLabel_Eliminar_cerramiento_seleccionado_huecos1_alta", New System.Drawing.Point(8, 396), Me.TPanel_Caracteristicas4_AltaCarga)
        propiedades_links_borrar_peches(Me.LinkLabel_Eliminar_cerramiento_seleccionado_huecos2_alta, "LinkLabel_Eliminar_cerramiento_seleccionado_huecos2_alta", New System.Drawing.Point(8, 340), Me.TPanel_Caracteristicas5_AltaCarga)
        propiedades_links_borrar_peches(Me.LinkLabel_Eliminar_cerramiento_seleccionado_huecos3_alta, "LinkLabel_Eliminar_cerramiento_seleccionado_huecos3_alta", New System.Drawing.Point(8, 352), Me.TPanel_Caracteristicas6_AltaCarga)

    End Sub

    ''' <summary>
    ''' Only instantiates the twelve links. Because the fields are WithEvents, each assignment moves
    ''' the Handles subscriptions onto the new object, so no AddHandler call is needed.
    ''' </summary>
    Private Sub crear_links_borrar_peches()

        Me.LinkLabel_Eliminar_cerramiento_seleccionado_muros1_baja = New System.Windows.Forms.LinkLabel
        Me.LinkLabel_Eliminar_cerramiento_seleccionado_muros2_baja = New System.Windows.Forms.LinkLabel
        Me.LinkLabel_Eliminar_cerramiento_seleccionado_suelos_baja = New System.Windows.Forms.LinkLabel
        Me.LinkLabel_Eliminar_cerramiento_seleccionado_huecos1_baja = New System.Windows.Forms.LinkLabel
        Me.LinkLabel_Eliminar_cerramiento_seleccionado_huecos2_baja = New System.Windows.Forms.LinkLabel
        Me.LinkLabel_Eliminar_cerramiento_seleccionado_huecos3_baja = New System.Windows.Forms.LinkLabel

        Me.LinkLabel_Eliminar_cerramiento_seleccionado_muros1_alta = New System.Windows.Forms.LinkLabel
        Me.LinkLabel_Eliminar_cerramiento_seleccionado_muros2_alta = New System.Windows.Forms.LinkLabel
        Me.LinkLabel_Eliminar_cerramiento_seleccionado_suelos_alta = New System.Windows.Forms.LinkLabel
        Me.LinkLabel_Eliminar_cerramiento_seleccionado_huecos1_alta = New System.Windows.Forms.LinkLabel
        Me.LinkLabel_Eliminar_cerramiento_seleccionado_huecos2_alta = New System.Windows.Forms.LinkLabel
        Me.LinkLabel_Eliminar_cerramiento_seleccionado_huecos3_alta = New System.Windows.Forms.LinkLabel

    End Sub

    ''' <summary>
    ''' Gives every link the same look: Tahoma 9.75 pt, black text and link colour, the embedded
    ''' minus.gif icon on the left, text aligned right, and a 136x16 size. Only the name, location
    ''' and containing panel vary between calls. The image is loaded again on every call through a
    ''' new Funciones_Instalaciones instance.
    ''' </summary>
    Private Sub propiedades_links_borrar_peches(ByVal link As System.Windows.Forms.LinkLabel, ByVal nombre As String, ByVal posicion As System.Drawing.Point, ByVal panel_contenedor As controles.TransPanel)

        Dim cls_funciones As New Funciones_Instalaciones
        Dim imagen_link As Image = cls_funciones.Cargar_Imaxe_Dun_Recurso_Incrustado("minus.gif")

        link.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        link.ForeColor = System.Drawing.Color.Black
        link.Image = imagen_link
        link.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        link.LinkColor = System.Drawing.Color.Black
        link.Location = posicion
        link.Name = nombre
        link.Size = New System.Drawing.Size(136, 16)
        link.TabIndex = 127
        link.TabStop = True
        link.Text = "Eliminar de la lista"
        link.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        link.Visible = True

        ' Suspending layout around Add means the panel runs a single layout pass once the link is
        ' in place.
        panel_contenedor.SuspendLayout()
        panel_contenedor.Controls.Add(link)
        panel_contenedor.ResumeLayout()

    End Sub


    ''' <summary>
    ''' Serves all six high-load links and ignores sender. The entry removed is always the one at
    ''' ParamentoActual.iParamentoSeleccionado within the group
    ''' ParamentoActual.sNombreGrupoParamentos, whichever link was clicked. The handler reads the
    ''' whole data array, resets that one element, and passes the full array on to
    ''' calcula_valores_alta.
    ''' </summary>
    Private Sub LinkLabel_Eliminar_cerramiento_seleccionado_alta_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel_Eliminar_cerramiento_seleccionado_muros1_alta.LinkClicked, LinkLabel_Eliminar_cerramiento_seleccionado_muros2_alta.LinkClicked, LinkLabel_Eliminar_cerramiento_seleccionado_suelos_alta.LinkClicked, LinkLabel_Eliminar_cerramiento_seleccionado_huecos1_alta.LinkClicked, LinkLabel_Eliminar_cerramiento_seleccionado_huecos2_alta.LinkClicked, LinkLabel_Eliminar_cerramiento_seleccionado_huecos3_alta.LinkClicked

        '' primero se recupera la informacion relativa a todos los peches contemplados 
        Dim datos_peches() As Tipos_de_datos.Estructuras.paramentos_peches = ObtenDatosParamentos_AltaCarga()

        ' iParamentoSeleccionado must be a valid index into the returned array; an index outside
        ' it throws IndexOutOfRangeException before anything is cleared. The scalar fields become
        ' 0 and the strings become empty.
        datos_peches(ParamentoActual.iParamentoSeleccionado).dArea = 0
        datos_peches(ParamentoActual.iParamentoSeleccionado).dFactorSolar = 0
        datos_peches(ParamentoActual.iParamentoSeleccionado).dTransmitancia = 0
        datos_peches(ParamentoActual.iParamentoSeleccionado).iPorcentajeHuecos = 0
        datos_peches(ParamentoActual.iParamentoSeleccionado).sNome = ""
        datos_peches(ParamentoActual.iParamentoSeleccionado).sNomePeche = ""
        datos_peches(ParamentoActual.iParamentoSeleccionado).sTipo = ""
        ' The nested records are replaced by new default instances rather than edited field by
        ' field. As a result nothing from the removed enclosure survives in oPeche or in the
        ' ground-contact, floor or opening data.
        datos_peches(ParamentoActual.iParamentoSeleccionado).oPeche = New Tipos_de_datos.Estructuras.peche
        datos_peches(ParamentoActual.iParamentoSeleccionado).peche_contacto_terreo = New Tipos_de_datos.Estructuras.peches_contacto_terreo
        datos_peches(ParamentoActual.iParamentoSeleccionado).peche_solos = New Tipos_de_datos.Estructuras.peches_solos
        datos_peches(ParamentoActual.iParamentoSeleccionado).peches_ocos = New Tipos_de_datos.Estructuras.peches_ocos

        '-----------------------

        Dim control_peches As Object = Me.obten_control_alta(ParamentoActual.sNombreGrupoParamentos)
        ' control_peches is typed Object, so .peches(...).TextBox1 and sTipo are resolved by late
        ' binding at runtime. A group name whose control lacks these members fails only at the
        ' moment of the click.
        control_peches.peches(ParamentoActual.iParamentoSeleccionado).TextBox1.text = ""
        control_peches.peches(ParamentoActual.iParamentoSeleccionado).sTipo = ""

        ' Recalculation happens after both the data entry and the on-screen row are cleared. The
        ' characteristics text and the warnings are refreshed afterwards, in that order.
        calcula_valores_alta(datos_peches, True, ParamentoActual.sNombreGrupoParamentos)

        actualizaValorTbCaracteristicas_AltaCarga()
        ComprobaAdvertencias_alta()

    End Sub

    ''' <summary>
    ''' Low-load mirror of the high-load handler. It runs the same reset, but reads data with
    ''' ObtenDatosParamentos, finds the control with obten_control_baja, and refreshes through the
    ''' low-load calculation, text and warning methods. A change to the list of reset fields must be
    ''' made in both handlers.
    ''' </summary>
    Private Sub LinkLabel_Eliminar_cerramiento_seleccionado_baja_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel_Eliminar_cerramiento_seleccionado_muros1_baja.LinkClicked, LinkLabel_Eliminar_cerramiento_seleccionado_muros2_baja.LinkClicked, LinkLabel_Eliminar_cerramiento_seleccionado_suelos_baja.LinkClicked, LinkLabel_Eliminar_cerramiento_seleccionado_huecos1_baja.LinkClicked, LinkLabel_Eliminar_cerramiento_seleccionado_huecos2_baja.LinkClicked, LinkLabel_Eliminar_cerramiento_seleccionado_huecos3_baja.LinkClicked

        '' primero se recupera la informacion relativa a todos los peches contemplados 
        Dim datos_peches() As Tipos_de_datos.Estructuras.paramentos_peches = ObtenDatosParamentos()

        datos_peches(ParamentoActual.iParamentoSeleccionado).dArea = 0
        datos_peches(ParamentoActual.iParamentoSeleccionado).dFactorSolar = 0
        datos_peches(ParamentoActual.iParamentoSeleccionado).dTransmitancia = 0
        datos_peches(ParamentoActual.iParamentoSeleccionado).iPorcentajeHuecos = 0
        datos_peches(ParamentoActual.iParamentoSeleccionado).sNome = ""
        datos_peches(ParamentoActual.iParamentoSeleccionado).sNomePeche = ""
        datos_peches(ParamentoActual.iParamentoSeleccionado).sTipo = ""
        datos_peches(ParamentoActual.iParamentoSeleccionado).oPeche = New Tipos_de_datos.Estructuras.peche
        datos_peches(ParamentoActual.iParamentoSeleccionado).peche_contacto_terreo = New Tipos_de_datos.Estructuras.peches_contacto_terreo
        datos_peches(ParamentoActual.iParamentoSeleccionado).peche_solos = New Tipos_de_datos.Estructuras.peches_solos
        datos_peches(ParamentoActual.iParamentoSeleccionado).peches_ocos = New Tipos_de_datos.Estructuras.peches_ocos

        '-----------------------

        Dim control_peches As Object = Me.obten_control_baja(ParamentoActual.sNombreGrupoParamentos)
        ' The same late-bound access as the high-load handler. The row text and type are cleared
        ' so the grid agrees with the blanked data element.
        control_peches.peches(ParamentoActual.iParamentoSeleccionado).TextBox1.text = ""
        control_peches.peches(ParamentoActual.iParamentoSeleccionado).sTipo = ""

        calcula_valores_baja(datos_peches, True, ParamentoActual.sNombreGrupoParamentos)

        actualizaValorTbCaracteristicas()
        ComprobaAdvertencias_baja()

    End Sub

#End Region

#Region "controles_HE3"
    ''' <summary>
    ''' Info control for HE3 local points. It is created in inicializacion_controles_HE3, not by the
    ''' designer.
    ''' </summary>
    Friend WithEvents Ctr_info_puntos_local As controles.Control_informacion

    ''' <summary>
    ''' The control is added to Gb_CaracteristicasLocal before its properties are set. BackColor and
    ''' CorDeFondo both receive RGB 226,236,242, and Por_informacions binds it to
    ''' DB_HE_info_HE3_puntos_local.rtf with the remaining arguments empty.
    ''' </summary>
    Private Sub inicializacion_controles_HE3()

        Ctr_info_puntos_local = New controles.Control_informacion
        Me.Gb_CaracteristicasLocal.SuspendLayout()
        Me.Gb_CaracteristicasLocal.Controls.Add(Ctr_info_puntos_local)
        Me.Gb_CaracteristicasLocal.ResumeLayout()

        Ctr_info_puntos_local.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Ctr_info_puntos_local.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Ctr_info_puntos_local.Cursor = System.Windows.Forms.Cursors.Hand
        Ctr_info_puntos_local.Location = New System.Drawing.Point(324, 232)
        Ctr_info_puntos_local.Name = "Ctr_info_puntos_local"
        Ctr_info_puntos_local.Size = New System.Drawing.Size(26, 26)
        Ctr_info_puntos_local.TabIndex = 292
        Por_informacions(Ctr_info_puntos_local, "DB_HE_info_HE3_puntos_local.rtf", "", "", "")

    End Sub


    ''' <summary>
    ''' On reload, the language-dependent help file and document name are re-pointed.
    ''' </summary>
    Public Overrides Sub recargar_formulario()
        ' The language-specific help is re-pointed before Iniciar_Ficheiro_RTF runs.
        recargar_idioma()
        Iniciar_Ficheiro_RTF()
    End Sub

    Private Sub recargar_idioma()

        Dim texto As String = mostrar_mensaje("titulo_HE3_vivienda", False, MsgBoxStyle.Information, "")
        ' The file name depends on the language. A three-character code "abc" gives
        ' "DB_HE3_info_vivienda_abc.rtf". The title is the localised text.
        Por_informacions(Control_informacion_vivienda, _
                  "DB_HE3_info_vivienda_" + Get_idioma_en_tres_caracteres() + ".rtf", _
                  texto, "", "")

    End Sub

    ''' <summary>
    ''' Sets up the ficha2 text boxes and checkboxes, then branches on obtener_tipo_obra. Values 1,
    ''' 2 and 3 disable the "si" radio, hide Groupb221, load the HE3 text control and bind the
    ''' dwelling info control. Any other value hides the two text controls. The "no" radio ends up
    ''' checked in every branch, but the "si" radio is disabled only for 1 to 3.
    ''' </summary>
    Private Sub inicializar_controles_0707()

        Me.tb_ficha2_baixa1.TextAlign = HorizontalAlignment.Center
        Me.tb_ficha2_baixa2.TextAlign = HorizontalAlignment.Center
        Me.tb_ficha2_baixa3.TextAlign = HorizontalAlignment.Center
        Me.tb_ficha2_baixa4.TextAlign = HorizontalAlignment.Center
        Me.tb_ficha2_baixa5.TextAlign = HorizontalAlignment.Center
        Me.tb_ficha2_baixa6.TextAlign = HorizontalAlignment.Center
        Me.link_calcular_particiones_interiores.Visible = False
        Me.Link_calcular_particiones_interiores_alta.Visible = False

        ' Box 2 is read-only on both the high-load and low-load tabs, and its checkboxes are
        ' hidden just below.
        Me.tb_ficha2_alta2.ReadOnly = True
        Me.tb_ficha2_baixa2.ReadOnly = True

        Me.ck_ficha2_alta2.Visible = False
        Me.ck_ficha2_baixa2.Visible = False

        Me.ck_ficha2_alta1.Visible = False
        Me.ck_ficha2_baixa1.Visible = False

        'HINT: quitamos los checks, para ahorrar traducciones.
        Me.ck_ficha2_alta4.Visible = False
        Me.ck_ficha2_baixa4.Visible = False

        ' Gives the read-only boxes the same RGB 226,236,242 background that the HE3 info control
        ' uses.
        Me.tb_ficha2_alta2.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.tb_ficha2_baixa2.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))


        ' The panel is made visible but moved to the back of the z-order, so overlapping controls
        ' draw on top of it.
        Me.pnl_HE_Seccion3_1.Visible = True
        Me.pnl_HE_Seccion3_1.SendToBack()

        Select Case Me.obtener_tipo_obra
            Case 1, 2, 3

                Me.radio_aplicacion_limitacion_eficiencia_iluminacion_si.Enabled = False
                Me.radio_aplicacion_limitacion_eficiencia_iluminacion_no.Checked = True

                Me.Groupb221.Visible = False

                Me.cargar_textcontrol_HE3()
                ' The title here is a fixed Spanish string, whereas recargar_idioma later passes
                ' the localised title for the same control and file pattern.
                Por_informacions(Control_informacion_vivienda, _
                         "DB_HE3_info_vivienda_" + Get_idioma_en_tres_caracteres() + ".rtf", _
                         "Justificación HE3 en viviendas unifamiliares", "", "")

                ' Keeps the info control above overlapping controls, such as the panel that was
                ' sent to the back earlier in this method.
                Me.Control_informacion_vivienda.BringToFront()

            Case Else

                Me.TextControl_011.Visible = False
                Me.TextControl_invisible.Visible = False

                Me.radio_aplicacion_limitacion_eficiencia_iluminacion_no.Checked = True

        End Select
    End Sub

    ''' <summary>
    ''' Resizes TransPanel6 and TransPanel7 to 792x424 and sets every condensation control in both
    ''' arrays to 784 wide, 8 less than the panels. Both arrays, and every element in them, must
    ''' already exist; a Nothing array or element throws NullReferenceException here.
    ''' </summary>
    Private Sub inicializar_controles_0918()


        Me.TransPanel6.Size = New System.Drawing.Size(792, 424)
        Me.TransPanel7.Size = New System.Drawing.Size(792, 424)

        For i As Integer = 0 To array_controles_condensaciones_baixa.Length - 1
            array_controles_condensaciones_baixa(i).Width = 784
        Next

        For i As Integer = 0 To array_controles_condensaciones_alta.Length - 1
            array_controles_condensaciones_alta(i).Width = 784
        Next

        ' inicializar_controles_1213 assigns the identical text, so editing one copy without the
        ' other leaves the two paths showing different wording.
        Me.RichTextBox_seccion2.Text = "Los edificios dispondrán de instalaciones térmicas apropiadas destinadas a proporcionar el bienestar térmico de sus ocupantes. Esta exigencia se desarrolla actualmente en el vigente Reglamento de Instalaciones Térmicas en los Edificios, RITE, y su aplicación quedará definida en el proyecto del edificio. (Ver ""Instalaciones de climatización"")"

    End Sub

    ''' <summary>
    ''' Sets only the section 2 text, without the panel and condensation-control resizing done in
    ''' inicializar_controles_0918.
    ''' </summary>
    Private Sub inicializar_controles_1213()

        Me.RichTextBox_seccion2.Text = "Los edificios dispondrán de instalaciones térmicas apropiadas destinadas a proporcionar el bienestar térmico de sus ocupantes. Esta exigencia se desarrolla actualmente en el vigente Reglamento de Instalaciones Térmicas en los Edificios, RITE, y su aplicación quedará definida en el proyecto del edificio. (Ver ""Instalaciones de climatización"")"

    End Sub
#End Region

End Class
