' Turns the choices made for a crawl space or for a floor over an unheated space into thermal
' transmittance figures on this form. The two condition checkboxes pick which sub-panel is shown.
' Link labels open the enclosure calculator through abrir_calculo_peche and copy the accepted
' enclosure's U (Kc) and name into panel text boxes and into the shared fields _peche_solo and
' _peche. In the E.1.3.1 case, a change of area, airtightness level or enclosure U recomputes b
' from table DB_HE_peches_Tabla_E7 and writes U times b; that box's own TextChanged handler then
' stores the value in _peche.Kc. The buried slab code brackets table axes and interpolates U
' bilinearly between table corners.
Partial Public Class form_tipo_cerr
    Inherits formulario_resx.form_resx

#Region "declaraciones"

    ''' <summary>
    ''' The four combinations of the two condition checkboxes, lettered A to D in the order no/no,
    ''' no/yes, yes/no, yes/yes.
    ''' </summary>
    Public Enum tipo_camara_san
        A_Op1no_Op2no
        B_Op1no_Op2si
        C_Op1si_Op2no
        D_Op1si_Op2si
    End Enum

#End Region
#Region "camara sanitaria"
#Region "contacto con el aire"

    ''' <summary>
    ''' Besides returning the case, it sets panel visibility so that only the panel for the current
    ''' combination shows, and calls mostrar_des on that panel. Case A has no panel of its own, so
    ''' all three panels are hidden.
    ''' </summary>
    Private Function caso_camara_sanitarias() As tipo_camara_san
        Dim caso As tipo_camara_san
        Dim op1, op2 As Boolean

        op1 = ck_condiciones_1.Checked
        op2 = ck_condiciones_2.Checked

        ' The four branches cover every combination of two booleans, so caso is always assigned
        ' before the Return.
        If op1 And op2 Then
            TPanel_camara_sanit_1no_2si.Visible = False
            TPanel_camara_sanit_1si_2no.Visible = False
            TPanel_camara_sanit_1si_2si.Visible = True
            TPanel_camara_sanit_1si_2si.mostrar_des() 'cargo parámetros necesarios
            caso = tipo_camara_san.D_Op1si_Op2si

        ElseIf op1 And Not op2 Then
            TPanel_camara_sanit_1no_2si.Visible = False
            TPanel_camara_sanit_1si_2si.Visible = False
            TPanel_camara_sanit_1si_2no.mostrar_des() 'cargo parámetros necesarios
            TPanel_camara_sanit_1si_2no.Visible = True
            caso = tipo_camara_san.C_Op1si_Op2no

        ElseIf Not op1 And op2 Then
            TPanel_camara_sanit_1si_2no.Visible = False
            TPanel_camara_sanit_1si_2si.Visible = False
            TPanel_camara_sanit_1no_2si.mostrar_des() 'cargo parámetros necesarios
            TPanel_camara_sanit_1no_2si.Visible = True
            caso = tipo_camara_san.B_Op1no_Op2si

        ElseIf Not op1 And Not op2 Then
            TPanel_camara_sanit_1si_2no.Visible = False
            TPanel_camara_sanit_1si_2si.Visible = False
            TPanel_camara_sanit_1no_2si.Visible = False
            caso = tipo_camara_san.A_Op1no_Op2no
        End If

        Return caso
    End Function

    Private Sub link_calcular_peche_contacto_aire_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles link_calcular_peche_contacto_aire.LinkClicked

        crear_peches_cto_aire()

    End Sub

    ''' <summary>
    ''' Editing only works when _peche_solo already holds a named enclosure. A cancelled dialog
    ''' returns an enclosure with an empty name, which the checks below reject, so the panel and
    ''' _peche_solo keep their previous values.
    ''' </summary>
    Private Sub link_editar_peche_contacto_aire_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles link_editar_peche_contacto_aire.LinkClicked

        If _peche_solo.peche.nome <> "" Then

            Dim peche_sol As Tipos_de_datos.Estructuras.peche = editar_cerramiento_contacto_aire_exterior(_peche_solo.peche.nome, 0.04, 0.1, True, False)

            If peche_sol.nome <> "" Then
                If Not peche_sol.vacio Then
                    _peche_solo.peche = peche_sol 'incluyo o peche
                    Dim Kcentrante As Double = _peche_solo.peche.Kc
                    sNombre = _peche_solo.peche.nome
                    ' Kc is shown with three decimals. Setting this text raises
                    ' tb_transmitancia_peche_contacto_aire_TextChanged, which copies the value
                    ' into _peche.Kc.
                    tb_transmitancia_peche_contacto_aire.Text = FormatNumber(Kcentrante, 3, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
                    tb_nome_peche_contacto_aire.Text = sNombre
                    link_editar_peche_contacto_aire.Visible = True
                End If
            End If

        End If
    End Sub

    Private Sub tb_transmitancia_peche_contacto_aire_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_transmitancia_peche_contacto_aire.TextChanged
        ' An empty box or a plain "0" is skipped, so _peche.Kc keeps its previous value while the
        ' user clears or starts typing. Any other text is converted to a number on assignment.
        If sender.text <> "" And sender.text <> "0" Then
            _peche.Kc = sender.text
        End If
    End Sub
#End Region
#Region "contacto con un espazio no habitable E.1.1"

    Private Sub link_calcular_peche_camara_san_E11_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles link_calcular_peche_camara_san_E11.LinkClicked

        crear_peches_camara_sanitaria_E11()
    End Sub

    ''' <summary>
    ''' Follows the same flow as the contact-with-air edit link, with the same he and hi, but fills
    ''' the E.1.1 boxes.
    ''' </summary>
    Private Sub link_editar_peche_camara_san_E11_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles link_editar_peche_camara_san_E11.LinkClicked

        If _peche_solo.peche.nome <> "" Then

            Dim peche_sol As Tipos_de_datos.Estructuras.peche = editar_cerramiento_contacto_aire_exterior(_peche_solo.peche.nome, 0.04, 0.1, True, False)

            If peche_sol.nome <> "" Then
                If Not peche_sol.vacio Then
                    _peche_solo.peche = peche_sol 'incluyo o peche
                    Dim Kcentrante As Double = _peche_solo.peche.Kc
                    sNombre = _peche_solo.peche.nome
                    tb_transmitancia_peche_camara_san_E11.Text = FormatNumber(Kcentrante, 3, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
                    tb_nome_peche_camara_san_E11.Text = sNombre
                    link_editar_peche_camara_san_E11.Visible = True
                End If
            End If

        End If
    End Sub

    ''' <summary>
    ''' Uses the same filter as the contact-with-air box: empty text and "0" leave _peche.Kc
    ''' unchanged.
    ''' </summary>
    Private Sub tb_transmitancia_peche_camara_san_E11_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_transmitancia_peche_camara_san_E11.TextChanged
        If sender.text <> "" And sender.text <> "0" Then
            _peche.Kc = sender.text
        End If
    End Sub
#End Region
#Region "contacto con un espazio no habitable E.1.3.1"

    Private Sub link_resistencia_camara_san_E131_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles link_resistencia_camara_san_E131.LinkClicked

        crear_peches_camara_sanitaria_E131()
    End Sub

    Private Sub ccf_estanqueidad_camara_san_E131_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ccf_estanqueidad_camara_san_E131.SelectedIndexChanged

        ' The tooltip repeats the selected text, so a long level name that does not fit in the box
        ' can still be read.
        Me.ToolTip1.SetToolTip(Me.ccf_estanqueidad_camara_san_E131, Me.ccf_estanqueidad_camara_san_E131.Text)
        calcula_transmitancia_camara_san_E131()
        ' The recalculation reads SelectedIndex straight from the combo, so storing
        ' Nivel_estanqueidad afterwards does not change its result.
        Nivel_estanqueidad = Me.ccf_estanqueidad_camara_san_E131.SelectedIndex
    End Sub

    Private Sub tb_transmitancia_peche_camara_san_E131_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_transmitancia_peche_camara_san_E131.TextChanged
        calcula_transmitancia_camara_san_E131()
    End Sub

    ''' <summary>
    ''' Collects the space type (1 to 3), the airtightness case (1 or 2) and the area ratio. It
    ''' rounds the ratio up to the next table column before the lookup in obter_valor_B.
    ''' </summary>
    Private Function calcula_b_camara_san_E131() As Double

        'verifico cales son os datos necesarios e con elo busco o valor de b
        Dim iTipo_camara As Integer
        Dim iCaso_camara_fechada As Integer
        Dim area_relacion As Double
        Dim areas As Double

        ' This call also refreshes Opcion_espacio_no_hab as a side effect, so every recalculation
        ' leaves that field matching the checked radio button.
        iTipo_camara = obter_tipo_camara_san_E131() 'devolve o tipo de espacio no habitable 1,2,3
        iCaso_camara_fechada = obter_caso_camara_san_E131() 'devolve o o caso para seleccionar os valores 1 ou 2
        areas = obter_areas_camara_san_E131() 'devolve o valor de a relación entre areas

        'identifico o valor de A
        If areas <= 0.25 Then
            area_relacion = 0.25
        ElseIf areas <= 0.5 Then
            area_relacion = 0.5
        ElseIf areas <= 0.75 Then
            area_relacion = 0.75
        ElseIf areas <= 1 Then
            area_relacion = 1.0
        ElseIf areas <= 1.25 Then
            area_relacion = 1.25
        ElseIf areas <= 2.0 Then
            area_relacion = 2.0
        ElseIf areas <= 2.5 Then
            area_relacion = 2.5
        ElseIf areas <= 3.0 Then
            area_relacion = 3.0
        ElseIf areas > 3.0 Then
            area_relacion = 4.0
        End If

        ' The type is 0 when no radio button is checked, and the case is 0 when no airtightness
        ' level is selected; both values are passed on unchanged.
        Return obter_valor_B(iTipo_camara, iCaso_camara_fechada, area_relacion, "DB_HE_peches_Tabla_E7")
    End Function

    ''' <summary>
    ''' The checks are not exclusive of each other: if more than one radio button were checked, the
    ''' last one tested would win. If none is checked, the result is 0 and Opcion_espacio_no_hab is
    ''' left as it was.
    ''' </summary>
    Private Function obter_tipo_camara_san_E131() As Integer

        Dim iOpcion As Integer = 0
        If Me.radio_camara_san_caso1.Checked Then
            iOpcion = 1
            Opcion_espacio_no_hab = Tipos_de_datos.Enumerados.DB_HE_peche_solos_espazos_no_habitables.Câmara_sanitaria_con_puerta_no_mejorable
        End If
        If Me.radio_camara_san_caso2.Checked Then
            iOpcion = 2
            Opcion_espacio_no_hab = Tipos_de_datos.Enumerados.DB_HE_peche_solos_espazos_no_habitables.Acceso_a_piscina_Vestibulos_de_independencia_con_puertas_suficientes
        End If
        If Me.radio_camara_san_caso3.Checked Then
            iOpcion = 3
            Opcion_espacio_no_hab = Tipos_de_datos.Enumerados.DB_HE_peche_solos_espazos_no_habitables.Locales_no_habitables_con_huecos
        End If

        obter_tipo_camara_san_E131 = iOpcion
    End Function

    Private Function obter_caso_camara_san_E131() As Integer

        Dim iOpcion As Integer = 0
        ' SelectedIndex is zero-based and is -1 when nothing is selected. That gives posicion 0,
        ' which matches no Case, so the result is 0. Indices 0 to 2 map to case 1 and indices 3
        ' and 4 map to case 2.
        Dim posicion As Integer = Me.ccf_estanqueidad_camara_san_E131.SelectedIndex + 1

        Select Case posicion
            Case 1, 2, 3 'estanqueidad ata, media e baixa
                iOpcion = 1
            Case 4, 5 'moi e extremadamente estanco
                iOpcion = 2
        End Select

        obter_caso_camara_san_E131 = iOpcion

    End Function

    ''' <summary>
    ''' Divides the enclosure area by the unheated space area. For example, 30 and 40 give 0.75. The
    ''' ratio stays 0 when the second area is 0 or negative, which avoids a division by zero.
    ''' </summary>
    Private Function obter_areas_camara_san_E131() As Double

        Dim areas As Double = 0
        Dim area_cerramiento As Double 'area do peche sobre o espazo no habitable
        Dim area_espacio_no_hab As Double

        area_cerramiento = funciones.obten_doble(Me.tb_area_interior_camara_san_E131.Text)
        area_espacio_no_hab = funciones.obten_doble(Me.tb_area_exterior_camara_san_E131.Text)

        'relación entre as areas
        If area_espacio_no_hab > 0 Then
            areas = area_cerramiento / area_espacio_no_hab
        End If

        obter_areas_camara_san_E131 = areas
    End Function

    Private Sub tb_area_interior_camara_san_E131_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_area_interior_camara_san_E131.TextChanged
        ' The recalculation reads the text box rather than Area_interior, so storing the field
        ' after it does not change the result.
        calcula_transmitancia_camara_san_E131()
        Area_interior = funciones.obten_doble(Me.tb_area_interior_camara_san_E131.Text)
    End Sub

    Private Sub tb_area_exterior_camara_san_E131_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_area_exterior_camara_san_E131.TextChanged
        calcula_transmitancia_camara_san_E131()
        Area_exterior = funciones.obten_doble(Me.tb_area_exterior_camara_san_E131.Text)
    End Sub

    Private Sub tb_transmitancia_camara_san_E131_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_transmitancia_camara_san_E131.TextChanged
        If sender.text <> "" And sender.text <> "0" Then
            _peche.Kc = sender.text
        End If
    End Sub

    ''' <summary>
    ''' Multiplies the enclosure U by b and writes the product with two decimals. For example, U 0.5
    ''' and b 0.8 give "0.40". Writing that text raises
    ''' tb_transmitancia_camara_san_E131_TextChanged, which copies the value into _peche.Kc.
    ''' </summary>
    Private Sub calcula_transmitancia_camara_san_E131()

        Dim VALOR_B As Double = calcula_b_camara_san_E131()
        Dim valor_Ucerr As Double = funciones.obten_doble(Me.tb_transmitancia_peche_camara_san_E131.Text)
        Dim resul As Double = valor_Ucerr * VALOR_B

        Me.tb_transmitancia_camara_san_E131.Text = Format(resul, "0.00")

    End Sub

    Private Sub radio_camara_san_caso1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles radio_camara_san_caso1.CheckedChanged

        ' CheckedChanged also fires when a radio button is unchecked, so the sender's Checked
        ' state is tested. Nothing happens unless crawl space "si" is selected. The enum value set
        ' here is then replaced during the recalculation by obter_tipo_camara_san_E131, according
        ' to the radio button that is checked.
        If sender.checked And radio_camara_sanitaria_si.Checked Then
            Me.PictureBox_camara_sanitaria_casos.Image = Me.imagen_tipo1
            Opcion_espacio_no_hab = Tipos_de_datos.Enumerados.DB_HE_peche_solos_espazos_no_habitables.Câmara_sanitaria_con_puerta_no_mejorable
            calcula_transmitancia_camara_san_E131()
        End If
    End Sub

    Private Sub radio_camara_san_caso2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles radio_camara_san_caso2.CheckedChanged
        ' Follows the same flow as case 1, but shows imagen_tipo2.
        If sender.checked And radio_camara_sanitaria_si.Checked Then
            Me.PictureBox_camara_sanitaria_casos.Image = Me.imagen_tipo2
            Opcion_espacio_no_hab = Tipos_de_datos.Enumerados.DB_HE_peche_solos_espazos_no_habitables.Câmara_sanitaria_con_puerta_no_mejorable
            calcula_transmitancia_camara_san_E131()
        End If
    End Sub

    Private Sub radio_camara_san_caso3_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles radio_camara_san_caso3.CheckedChanged
        ' Follows the same flow as case 1, but shows imagen_tipo3.
        If sender.checked And radio_camara_sanitaria_si.Checked Then
            Me.PictureBox_camara_sanitaria_casos.Image = Me.imagen_tipo3
            Opcion_espacio_no_hab = Tipos_de_datos.Enumerados.DB_HE_peche_solos_espazos_no_habitables.Câmara_sanitaria_con_puerta_no_mejorable

            calcula_transmitancia_camara_san_E131()
        End If
    End Sub

    Private Sub link_editar_resistencia_camara_san_E131_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles link_editar_resistencia_camara_san_E131.LinkClicked

        If _peche_solo.peche.nome <> "" Then

            ' This link uses the same he and hi as crear_peches_camara_sanitaria_E131, so editing
            ' and creating use the same values.
            Dim peche_sol As Tipos_de_datos.Estructuras.peche = editar_cerramiento_contacto_aire_exterior(_peche_solo.peche.nome, 0.1, 0.1, True, False)

            If peche_sol.nome <> "" Then
                If Not peche_sol.vacio Then
                    _peche_solo.peche = peche_sol 'incluyo o peche
                    Dim Kcentrante As Double = _peche_solo.peche.Kc
                    _peche.nome = peche_sol.nome
                    ' Setting this text raises tb_transmitancia_peche_camara_san_E131_TextChanged,
                    ' so U times b is recomputed immediately.
                    Me.tb_transmitancia_peche_camara_san_E131.Text = FormatNumber(Kcentrante, 3, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
                End If
            End If

        End If
    End Sub

#End Region

#End Region

#Region "Peches abertos na calculadora CTE"

    ''' <summary>
    ''' Opens the CTE enclosure calculator on the enclosure named (modificar) or empty to make one
    ''' (nuevo), with the surface resistances given; returns the enclosure accepted, or an empty one
    ''' (no name) when it is closed without accepting. It speaks the language of dono, the window that opens it.
    ''' </summary>
    Friend Shared Function abrir_calculo_peche(ByVal dono As formulario_resx.form_resx, ByVal conexionCat As OleDb.OleDbConnection, ByVal conexionG As OleDb.OleDbConnection, ByVal conexionP As OleDb.OleDbConnection, ByVal tipo_conexion As Tipos_de_datos.Enumerados.tipo_conexion, ByVal nome As String, ByVal forma_acceso As Tipos_de_datos.Enumerados.tipo_acceso, ByVal he As Double, ByVal hi As Double, ByVal Rse_Rsi_definidas As Boolean, ByVal particion_interior As Boolean) As Tipos_de_datos.Estructuras.peche
        ' The dialog is built on the caller's three connections. The language directory and the
        ' language are copied from dono before the dialog is shown.
        Dim f As New Form_Calculo_Termico_Dos_Peches_CTE(conexionG, conexionP, conexionCat, tipo_conexion, forma_acceso)
        f.add_dir_idiomas(dono.dir_idiomas)
        f.cargar_idioma(dono.idioma())
        f.sNom_peche = nome
        f.he_definido = he
        f.hi_definido = hi
        f.peche_Rse_Rsi_definidas = Rse_Rsi_definidas
        f.peche_situacion_particion_interior = particion_interior
        Dim resultado As New Tipos_de_datos.Estructuras.peche
        ' Only OK copies f.peche. Any other result returns the freshly constructed structure,
        ' whose name is empty; callers rely on that empty name to tell that the dialog was
        ' cancelled.
        If f.ShowDialog() = Windows.Forms.DialogResult.OK Then resultado = f.peche
        ' A form shown with ShowDialog is not disposed when it closes, so it is released here,
        ' after its enclosure has been read.
        f.Dispose()
        Return resultado
    End Function

    ''' <summary>
    ''' Opens the calculator in modify mode on the named enclosure, using this form's own
    ''' connections.
    ''' </summary>
    Private Function editar_cerramiento_contacto_aire_exterior(ByVal nome As String, Optional ByVal he As Double = 0, Optional ByVal hi As Double = 0, Optional ByVal Rse_Rsi_definidas As Boolean = False, Optional ByVal particion_interior As Boolean = False) As Tipos_de_datos.Estructuras.peche
        Return abrir_calculo_peche(Me, conexionCat, conexionG, conexionP, tipo_conexion, nome, Tipos_de_datos.Enumerados.tipo_acceso.modificar, he, hi, Rse_Rsi_definidas, particion_interior)
    End Function

    ''' <summary>
    ''' Opens the calculator in new mode with an empty name, using this form's own connections.
    ''' </summary>
    Private Function crear_cerramiento(ByVal he As Double, ByVal hi As Double, ByVal Rse_Rsi_definidas As Boolean, ByVal particion_interior As Boolean) As Tipos_de_datos.Estructuras.peche
        Return abrir_calculo_peche(Me, conexionCat, conexionG, conexionP, tipo_conexion, "", Tipos_de_datos.Enumerados.tipo_acceso.nuevo, he, hi, Rse_Rsi_definidas, particion_interior)
    End Function

    ''' <summary>
    ''' Floor in contact with outside air: the new enclosure and its U fill the panel.
    ''' </summary>
    Private Sub crear_peches_cto_aire()
        ' Uses the same he and hi as the contact-with-air edit link, so creating and editing the
        ' enclosure use the same values.
        Dim p As Tipos_de_datos.Estructuras.peche = crear_cerramiento(0.04, 0.1, True, False)
        If p.nome <> "" AndAlso Not p.vacio Then
            _peche_solo.peche = p
            sNombre = p.nome
            tb_transmitancia_peche_contacto_aire.Text = FormatNumber(p.Kc, 3, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
            tb_nome_peche_contacto_aire.Text = sNombre
            link_editar_peche_contacto_aire.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Floor over an unheated space (E.1.1): the new enclosure's U goes to its box.
    ''' </summary>
    Private Sub crear_peches_camara_sanitaria_E11()
        ' Unlike the contact-with-air version, this one does not fill a name box or show an edit
        ' link.
        Dim p As Tipos_de_datos.Estructuras.peche = crear_cerramiento(0.04, 0.1, True, False)
        If p.nome <> "" AndAlso Not p.vacio Then
            _peche_solo.peche = p
            sNombre = p.nome
            tb_transmitancia_peche_camara_san_E11.Text = FormatNumber(p.Kc, 3, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
        End If
    End Sub

    ''' <summary>
    ''' Partition to an unheated space (E.1.3.1): the new enclosure's U goes to its box.
    ''' </summary>
    Private Sub crear_peches_camara_sanitaria_E131()
        Dim p As Tipos_de_datos.Estructuras.peche = crear_cerramiento(0.1, 0.1, True, False)
        If p.nome <> "" AndAlso Not p.vacio Then
            _peche_solo.peche = p
            _peche.nome = p.nome
            tb_transmitancia_peche_camara_san_E131.Text = FormatNumber(p.Kc, 3, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
        End If
    End Sub

    ''' <summary>
    ''' Crawl space floor: the layers' resistance Rt = 1/U - (Rsi + Rse) goes to its box.
    ''' </summary>
    Private Sub crear_peches_camara_sanitaria()
        Dim p As Tipos_de_datos.Estructuras.peche = crear_cerramiento(0.0, 0.0, True, True)
        ' Kc <> 0 guards the division below. For example, Kc 0.5 with Hi + He of 0.2 gives 1/0.5 -
        ' 0.2, written as "1.800".
        If p.nome <> "" AndAlso Not p.vacio AndAlso p.Kc <> 0 Then
            _peche_solo.peche = p
            _peche.nome = p.nome
            tb_resistencia_camara_sanitaria.Text = FormatNumber(1 / p.Kc - (p.Hi + p.He), 3)
        End If
    End Sub

    ''' <summary>
    ''' Interior partition to an unheated space: the new enclosure's U goes to the partition box.
    ''' </summary>
    Private Sub crear_peches_no_hab()
        ' Creating and editing both pass 0.13, 0.13 with the partition flag set, and both go
        ' through ponher_peche_no_hab, so the acceptance rule is the same for each.
        ponher_peche_no_hab(crear_cerramiento(0.13, 0.13, True, True))
    End Sub

    Private Sub link_editar_resistencia_particion_interior_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles link_editar_resistencia_particion_interior.LinkClicked
        If _peche_solo.peche.nome <> "" Then ponher_peche_no_hab(editar_cerramiento_contacto_aire_exterior(_peche_solo.peche.nome, 0.13, 0.13, True, True))
    End Sub

    ''' <summary>
    ''' Accepts the enclosure only if it has a name and is not vacio. Otherwise, such as after a
    ''' cancelled dialog, the previous enclosure and the box stay as they were.
    ''' </summary>
    Private Sub ponher_peche_no_hab(ByVal p As Tipos_de_datos.Estructuras.peche)
        If p.nome <> "" AndAlso Not p.vacio Then
            _peche_solo.peche = p
            _peche.nome = p.nome
            tb_transmitancia_peche_particion_interior.Text = FormatNumber(p.Kc, 3, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
        End If
    End Sub

    ''' <summary>
    ''' Buried slab (case 2): the insulation material chosen gives the resistance e / lambda.
    ''' </summary>
    Private Sub link_solera_enterrada_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles link_solera_enterrada.LinkClicked, link_editar_solera_enterrada.LinkClicked
        ' The same handler serves both the first pick and later edits.
        Dim form_material As New form_cargar_material(conexionG, conexionP, Tipos_de_datos.Enumerados.tipo_conexion.ambas)
        form_material.add_dir_idiomas(dir_idiomas)
        form_material.cargar_idioma(idioma())
        form_material.aislantes = True
        ' A material chosen earlier is preloaded, so editing starts from the current choice.
        If _peche_solo.material_illamento.nome <> "" Then form_material.setMaterialCargado(_peche_solo.material_illamento)
        If form_material.ShowDialog = Windows.Forms.DialogResult.OK Then
            _peche_solo.material_illamento = form_material.getMaterialCargado
            With _peche_solo.material_illamento
                ' With zero conductivity, the material is still stored but the resistance box and
                ' the name are left unchanged. This avoids a division by zero.
                If .conductividade <> 0 Then
                    ' grosor is divided by 100 before being divided by conductividade. For
                    ' example, grosor 6 and conductividade 0.04 give 0.06 / 0.04 = 1.5, shown as
                    ' "1.50".
                    tb_resistencia_caso2.Text = Format((.grosor / 100) / .conductividade, "0.00#")
                    _peche.nome = .nome
                End If
            End With
        End If
    End Sub

#End Region

#Region "Solera enterrada e interpolación nas táboas"

    ''' <summary>
    ''' Brackets of a table axis: the two listed values around valor, both the end value outside.
    ''' </summary>
    Private Shared Sub corchetes(ByVal valor As Double, ByVal valores() As Double, ByRef inferior As Double, ByRef superior As Double)
        ' A value at or below the first entry gets that entry as both brackets. For example, 0.3
        ' on the Ra axis gives 0.5 and 0.5.
        inferior = valores(0) : superior = valores(0)
        If valor <= valores(0) Then Exit Sub
        For i As Integer = 1 To valores.Length - 1
            If valor <= valores(i) Then
                ' An exact match sets both brackets to the same value, so interpola_valores does
                ' not interpolate along that axis. For example, 1.2 on the Ra axis gives 1 and
                ' 1.5, while 1 gives 1 and 1.
                inferior = IIf(valor = valores(i), valores(i), valores(i - 1))
                superior = valores(i)
                Exit Sub
            End If
        Next
        ' A value above the last entry is clamped, so 3 on the Ra axis gives 2.5 and 2.5. The
        ' table is therefore never extrapolated.
        inferior = valores(valores.Length - 1) : superior = inferior
    End Sub

    ''' <summary>
    ''' U of a slab buried deeper than 0.5 m (case 2): looked up in DB_HE_peches_Tabla_E3 by the
    ''' characteristic length B' of the case 2 area and perimeter and the insulation resistance Ra,
    ''' without perimeter insulation (D = 0).
    ''' </summary>
    Private Function calcula_U_suelo_caso2(ByVal tb_resistencia As controles.Textbox_num) As Double
        ' An empty resistance box returns 0 without any table lookup.
        If tb_resistencia.Text = "" Then Return 0
        Dim Ra As Double = funciones.obten_doble(tb_resistencia.Text)
        Dim B As Double = obten_longitud_caracteristica(True)
        Dim B_inf, B_sup, Ra_inf, Ra_sup As Double
        corchetes(Ra, New Double() {0.5, 1, 1.5, 2, 2.5}, Ra_inf, Ra_sup)
        ' For example, B' 5.5 falls between 5 and 6. A B' below 1 or above 20 is clamped to the
        ' end value.
        corchetes(B, New Double() {1, 5, 6, 7, 8, 9, 10, 12, 14, 16, 18, 20}, B_inf, B_sup)
        Return obtener_valor_U_suelo_camara_sanitaria(B, B_inf, B_sup, Ra, Ra_inf, Ra_sup, "DB_HE_peches_Tabla_E3", "B", "Ra", " and D=0")
    End Function

    ''' <summary>
    ''' Bilinear interpolation between the four corners U11 (B inf, Ra inf), U12 (B inf, Ra sup),
    ''' U21 (B sup, Ra inf) and U22 (B sup, Ra sup); an axis whose brackets coincide is not
    ''' interpolated.
    ''' </summary>
    Private Function interpola_valores(ByVal B As Double, ByVal Ra As Double, ByVal U11 As Double, ByVal U12 As Double, ByVal U21 As Double, ByVal U22 As Double, ByVal B_inf As Double, ByVal B_sup As Double, ByVal Ra_inf As Double, ByVal Ra_sup As Double) As Double
        ' A factor stays 0 when its brackets coincide, so that axis takes the lower corner values
        ' without dividing by zero.
        Dim tB As Double = 0
        Dim tRa As Double = 0
        If B_sup <> B_inf Then tB = (B - B_inf) / (B_sup - B_inf)
        If Ra_sup <> Ra_inf Then tRa = (Ra - Ra_inf) / (Ra_sup - Ra_inf)
        ' Interpolates along Ra first, at each B bracket, then along B. For example, with tRa 0.4
        ' and tB 0.5 the result is halfway between U11 + 0.4(U12 - U11) and U21 + 0.4(U22 - U21).
        Dim U_inf As Double = U11 + (U12 - U11) * tRa
        Dim U_sup As Double = U21 + (U22 - U21) * tRa
        Return U_inf + (U_sup - U_inf) * tB
    End Function

#End Region

End Class
