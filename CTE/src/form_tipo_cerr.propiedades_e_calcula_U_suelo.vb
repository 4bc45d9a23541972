' Handles the dialog where a floor element's type is chosen and, for a floor on the ground, its
' transmittance U is calculated. The public properties read and write fields of the _peche_solo
' record; the Opcion and posicion_illamento setters also check the matching radio buttons and
' pictures. The text-box and combo handlers recalculate U each time an input changes, show it with
' two decimals and copy the typed value into _peche_solo. The transmittance boxes then push the
' result into _peche.Kc. The insulation link fills the resistance box from a chosen material, and
' that change in turn triggers a new calculation.
Imports Tipos_de_datos.Enumerados
Imports Tipos_de_datos.Estructuras
Imports NucleoBD.BD
Imports NucleoBD
Imports funciones.funciones
Imports Tipos_de_datos

Partial Public Class form_tipo_cerr
    Inherits formulario_resx.form_resx

#Region "Propiedades publicas"

    ' variables globales

    <System.ComponentModel.Category("Appearance"), _
    System.ComponentModel.Description("Opcion de seleccion de creación do peche"), _
    System.ComponentModel.DefaultValue(GetType(Int32), "")> _
    Property sNombre() As String
        Get
            Return _nombre
        End Get
        Set(ByVal value As String)
            ' The name is kept in _nombre and also copied into _peche.nome, so _peche must be set
            ' before this setter runs.
            _nombre = value
            _peche.nome = value
        End Set
    End Property

    ''' <summary>
    ''' This is the element object that receives the calculated transmittance (Kc) and the
    ''' insulation material name from the handlers below.
    ''' </summary>
    Property oPeche() As peche
        Get
            Return _peche
        End Get
        Set(ByVal value As peche)
            _peche = value
        End Set
    End Property

    ''' <summary>
    ''' This is the floor data record that nearly every property below reads and writes field by
    ''' field.
    ''' </summary>
    Property Datos_peche() As peches_solos
        Get
            Return _peche_solo
        End Get
        Set(ByVal value As peches_solos)
            _peche_solo = value
        End Set
    End Property

    Property Opcion() As DB_HE_peche_solos
        Get
            Return _peche_solo.opcion
        End Get
        Set(ByVal value As DB_HE_peche_solos)
            ' The record is updated first; checking a radio then raises its CheckedChanged
            ' handler, which may set Opcion again. Checking a radio that is already checked raises
            ' no event, so that round trip ends there.
            _peche_solo.opcion = value
            Select Case value
                Case DB_HE_peche_solos.suelo_contactoterreno_posicion_horizontal_menos_05metro
                    radio_menos_medio_metro.Checked = True
                Case DB_HE_peche_solos.suelo_contactoterreno_posicion_horizontal_mas_05metro_pla
                    radio_mas_medio_metro.Checked = True
                ' Both unconditioned-space cases check the same outer radio and differ only in
                ' which ventilated-chamber radio they check.
                Case DB_HE_peche_solos.suelo_contactospaciosnoacondicionados_camarasanitaria_si
                    radio_suelo_cto_espacio_nohabitables.Checked = True
                    radio_camara_sanitaria_si.Checked = True
                Case DB_HE_peche_solos.suelo_contactospaciosnoacondicionados_camarasanitaria_no
                    radio_suelo_cto_espacio_nohabitables.Checked = True
                    radio_camara_sanitaria_no.Checked = True
                Case DB_HE_peche_solos.suelo_contactoaireexterior
                    radio_suelos_aire_exterior.Checked = True
            End Select
        End Set
    End Property

    Property posicion_illamento() As DB_HE_peche_solos_illamento
        Get

            Return _peche_solo.posicion_illamento
        End Get
        Set(ByVal value As DB_HE_peche_solos_illamento)
            ' Only the two listed positions update the radios and picture; any other value is
            ' stored without changing the display.
            _peche_solo.posicion_illamento = value
            Select Case value

                Case DB_HE_peche_solos_illamento.horizontal
                    radio_caso1_horizontal.Checked = True
                    ' The image is reloaded from the embedded resource here because this setter
                    ' may run before the Load handler has filled the image fields.
                    imagen_caso1_aislamiento_horizontal = Funciones_Instalaciones.Cargar_Imaxe_Dun_Recurso_Incrustado("suelos_contacto_terreno_caso1_horizontal.png")
                    Pict_Imaxe_Peche_caso1.Image = imagen_caso1_aislamiento_horizontal
                Case DB_HE_peche_solos_illamento.vertical
                    radio_caso1_vertical.Checked = True
                    imagen_caso1_aislamiento_vertical = Funciones_Instalaciones.Cargar_Imaxe_Dun_Recurso_Incrustado("suelos_contacto_terreno_caso1_vertical.png")
                    Pict_Imaxe_Peche_caso1.Image = imagen_caso1_aislamiento_vertical
            End Select
        End Set
    End Property

    ''' <summary>
    ''' This holds the text of ccf_ancho_aislante as shown, such as "=0,5", not a number.
    ''' </summary>
    Property Ancho() As String
        Get
            Return _peche_solo.ancho
        End Get
        Set(ByVal value As String)
            _peche_solo.ancho = value

        End Set
    End Property

    ''' <summary>
    ''' The perimeter text boxes of both cases write here, so whichever case changed last sets the
    ''' stored value.
    ''' </summary>
    Property Lonxitude() As Double
        Get
            Return _peche_solo.lonxitude
        End Get
        Set(ByVal value As Double)
            _peche_solo.lonxitude = value

        End Set
    End Property

    ''' <summary>
    ''' The area boxes of case 1 and case 2 share this field in the same way as Lonxitude.
    ''' </summary>
    Property Area() As Double
        Get
            Return _peche_solo.area
        End Get
        Set(ByVal value As Double)
            _peche_solo.area = value
        End Set
    End Property

    ''' <summary>
    ''' This is only set from the case 2 depth box.
    ''' </summary>
    Property Profundidade() As Double
        Get
            Return _peche_solo.profundidade
        End Get
        Set(ByVal value As Double)
            _peche_solo.profundidade = (value)
        End Set
    End Property

    Property Opcion_espacio_no_hab() As DB_HE_peche_solos_espazos_no_habitables
        Get
            Return _peche_solo.opcion_espazos_no_hab
        End Get
        Set(ByVal value As DB_HE_peche_solos_espazos_no_habitables)
            _peche_solo.opcion_espazos_no_hab = value

        End Set
    End Property

    Property Area_interior() As Double
        Get
            Return _peche_solo.area_interior
        End Get
        Set(ByVal value As Double)
            _peche_solo.area_interior = value
        End Set
    End Property

    Property Area_exterior() As Double
        Get
            Return _peche_solo.area_exterior
        End Get
        Set(ByVal value As Double)
            _peche_solo.area_exterior = value
        End Set
    End Property

    ''' <summary>
    ''' This stores an index as an integer, not a value taken from a table.
    ''' </summary>
    Property Nivel_estanqueidad() As Integer
        Get
            Return _peche_solo.index_nivel_estanqueidad
        End Get
        Set(ByVal value As Integer)
            _peche_solo.index_nivel_estanqueidad = value
        End Set
    End Property

    ''' <summary>
    ''' The shown handlers never write this flag; btnAceptar reads the ck_condiciones check boxes
    ''' directly.
    ''' </summary>
    Property Cond1_camara_sanitaria() As Boolean
        Get
            Return _peche_solo.camara_sanitaria_condicion1
        End Get
        Set(ByVal value As Boolean)
            _peche_solo.camara_sanitaria_condicion1 = value
        End Set
    End Property

    Property Cond2_camara_sanitaria() As Boolean
        Get
            Return _peche_solo.camara_sanitaria_condicion2
        End Get
        Set(ByVal value As Boolean)
            _peche_solo.camara_sanitaria_condicion2 = value
        End Set
    End Property

#End Region

    Public Sub inicializa_peches(tipo As Enumerados.DB_HE_peche_solos)
        ' Each handled type hides the three floor-type radios so the user cannot switch, checks
        ' the one for that type and shows only its panel. Any other type leaves the form as the
        ' designer built it.
        Select Case tipo
            Case DB_HE_peche_solos.suelo_contactoterreno_posicion_horizontal_menos_05metro
                ' Hiding alone would still let code change the choice, so the other radios are
                ' also disabled after the wanted one is checked.
                radio_suelo_apoyado_terreno.Visible = False
                radio_suelo_cto_espacio_nohabitables.Visible = False
                radio_suelos_aire_exterior.Visible = False
                radio_suelo_apoyado_terreno.Checked = True
                radio_suelo_cto_espacio_nohabitables.Enabled = False
                radio_suelos_aire_exterior.Enabled = False
                TransPanel_suelos_cto_espacio_no_hab.Visible = False
                TransPanel_suelos_cto_aire_exterior.Visible = False
                TransPanel_suelos_cto_terreno.Visible = True
            Case DB_HE_peche_solos.suelo_contactospaciosnoacondicionados_camarasanitaria_si
                radio_suelo_apoyado_terreno.Visible = False
                radio_suelo_cto_espacio_nohabitables.Visible = False
                radio_suelos_aire_exterior.Visible = False
                radio_suelo_cto_espacio_nohabitables.Checked = True
                radio_suelo_apoyado_terreno.Enabled = False
                radio_suelos_aire_exterior.Enabled = False
                TransPanel_suelos_cto_espacio_no_hab.Visible = True
                TransPanel_suelos_cto_aire_exterior.Visible = False
                TransPanel_suelos_cto_terreno.Visible = False
        End Select
    End Sub

#Region "Eventos del formulario"
    Private Sub form_tipo_cerr_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' All pictures are loaded once here so the Click and CheckedChanged handlers can swap them
        ' without reading the resources again.
        imagen_caso1_aislamiento_horizontal = Funciones_Instalaciones.Cargar_Imaxe_Dun_Recurso_Incrustado("suelos_contacto_terreno_caso1_horizontal.png")
        imagen_caso1_aislamiento_vertical = Funciones_Instalaciones.Cargar_Imaxe_Dun_Recurso_Incrustado("suelos_contacto_terreno_caso1_vertical.png")
        imagen_caso2 = Funciones_Instalaciones.Cargar_Imaxe_Dun_Recurso_Incrustado("suelos_contacto_terreno_caso2.png")

        imagen_tipo1 = Funciones_Instalaciones.Cargar_Imaxe_Dun_Recurso_Incrustado("particiones_interiores_caso1.png")
        imagen_tipo2 = Funciones_Instalaciones.Cargar_Imaxe_Dun_Recurso_Incrustado("particiones_interiores_caso2.png")
        imagen_tipo3 = Funciones_Instalaciones.Cargar_Imaxe_Dun_Recurso_Incrustado("particiones_interiores_caso3.png")
        imagen_camara_sanitaria = Funciones_Instalaciones.Cargar_Imaxe_Dun_Recurso_Incrustado("particiones_interiores_camara_sanitaria.png")
        ' Every panel starts hidden; the CheckedChanged handlers show them later as options are
        ' chosen.
        TransPanel_suelos_cto_terreno.ocultar_des()
        TransPanel_suelos_cto_espacio_no_hab.ocultar_des()
        TransPanel_suelos_cto_aire_exterior.ocultar_des()
        TransPanel1.ocultar_des()
        TransPanel2.ocultar_des()
        If cargando Then
            cargando = False
        End If
        ' The radios may already have been checked through the property setters before the form
        ' loaded, so the pictures are matched to that state here.
        If radio_caso1_horizontal.Checked Then Pict_Imaxe_Peche_caso1.Image = imagen_caso1_aislamiento_horizontal
        If radio_caso1_vertical.Checked Then Pict_Imaxe_Peche_caso1.Image = imagen_caso1_aislamiento_vertical
        Pict_Imaxe_Peche_caso2.Image = imagen_caso2
        If radio_suelo_cto_espacio_nohabitables.Checked Then
            ' verificamos que tipo de cámara
            If radio_camara_sanitaria_si.Checked Then

                ' The picture depends on which chamber case caso_camara_sanitarias returns. Any
                ' case other than these two shows no picture.
                Select Case caso_camara_sanitarias()
                    Case tipo_camara_san.C_Op1si_Op2no
                        If radio_camara_san_caso1.Checked Then PictureBox_camara_sanitaria_casos.Image = imagen_tipo1
                        If radio_camara_san_caso2.Checked Then PictureBox_camara_sanitaria_casos.Image = imagen_tipo2
                        If radio_camara_san_caso3.Checked Then PictureBox_camara_sanitaria_casos.Image = imagen_tipo3
                    Case tipo_camara_san.D_Op1si_Op2si
                        Pict_Imaxe_camaras_sanitarias.Image = imagen_camara_sanitaria
                End Select
            End If
            ' Without a ventilated chamber, the picture shows the chosen interior partition type
            ' instead.
            If radio_camara_sanitaria_no.Checked Then
                If radio_tipo_1.Checked Then Pict_Imaxe_tipo_particion_interior.Image = imagen_tipo1
                If radio_tipo_2.Checked Then Pict_Imaxe_tipo_particion_interior.Image = imagen_tipo2
                If radio_tipo_3.Checked Then Pict_Imaxe_tipo_particion_interior.Image = imagen_tipo3
            End If
        End If
    End Sub


#End Region

#Region "Eventos del suelo en contacto con el terreno"

    Private Sub radio_caso1_horizontal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radio_caso1_horizontal.Click
        ' The sender is read late-bound. The picture and stored position change only while the
        ' "less than 0.5 m" option is active, so clicks in another mode are ignored.
        If sender.checked And radio_menos_medio_metro.Checked Then
            Pict_Imaxe_Peche_caso1.Image = imagen_caso1_aislamiento_horizontal
            _peche_solo.posicion_illamento = DB_HE_peche_solos_illamento.horizontal
        End If
    End Sub

    Private Sub radio_caso1_vertical_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radio_caso1_vertical.Click
        ' This mirrors the horizontal handler, storing the vertical position and its picture.
        If sender.checked And radio_menos_medio_metro.Checked Then
            Pict_Imaxe_Peche_caso1.Image = imagen_caso1_aislamiento_vertical
            _peche_solo.posicion_illamento = DB_HE_peche_solos_illamento.vertical
        End If
    End Sub

    Private Sub radio_menos_medio_metro_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radio_menos_medio_metro.CheckedChanged
        ' When checked, the terrain panel gets a fixed height of 408 and is shown, and the option
        ' is recorded. The insulation position is reset to horizontal each time, so an earlier
        ' vertical choice is lost.
        If sender.checked Then
            TransPanel_suelos_cto_terreno.Alto_fijo = 408
            TransPanel_suelos_cto_terreno.mostrar_des()
            ' Setting Opcion checks this same radio again, but it is already checked, so no new
            ' event is raised.
            Opcion = DB_HE_peche_solos.suelo_contactoterreno_posicion_horizontal_menos_05metro
            TransPanel1.mostrar_des()
            radio_caso1_horizontal.Checked = True
            _peche_solo.posicion_illamento = DB_HE_peche_solos_illamento.horizontal
            Pict_Imaxe_Peche_caso1.Image = imagen_caso1_aislamiento_horizontal
        Else
            ' When unchecked, only the case 1 sub-panel is hidden; the outer terrain panel stays
            ' visible for the other terrain case.
            TransPanel1.ocultar_des()
        End If
    End Sub

    Private Sub radio_mas_medio_metro_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radio_mas_medio_metro.CheckedChanged

        ' This follows the same steps as the shallower case but shows TransPanel2 with its single
        ' picture; no insulation position applies here.
        If sender.checked Then
            TransPanel_suelos_cto_terreno.Alto_fijo = 408
            TransPanel_suelos_cto_terreno.mostrar_des()
            Opcion = DB_HE_peche_solos.suelo_contactoterreno_posicion_horizontal_mas_05metro_pla
            TransPanel2.mostrar_des()
            Pict_Imaxe_Peche_caso2.Image = imagen_caso2
        Else TransPanel2.ocultar_des()
        End If
    End Sub

    Private Sub limpiar_datos()
        ' Each text that really changes raises its TextChanged handler, so the transmittance boxes
        ' and stored area, perimeter and depth are recomputed as the fields are cleared.
        tb_area_caso1.Text = "0"
        tb_perimetro_caso1.Text = "0"
        tb_resistencia_caso1.Text = "0"
        tb_transmitancia_caso1.Text = "0"
        tb_perimetro_caso2.Text = "0"
        tb_area_caso2.Text = "0"
        tb_profundidad_caso2.Text = "0"
        tb_resistencia_caso2.Text = "0"
        tb_transmitancia_caso2.Text = "0"
    End Sub

    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        ' Accepting is blocked only when a ventilated chamber is chosen and neither condition box
        ' is ticked. Ticking one of the two is enough to close with OK.
        If radio_suelo_cto_espacio_nohabitables.Checked And radio_camara_sanitaria_si.Checked And Not ck_condiciones_1.Checked And Not ck_condiciones_2.Checked Then
            mostrar_mensaje("DB_HE_camara_condiciones", True, MsgBoxStyle.Information)
        Else Me.DialogResult = Windows.Forms.DialogResult.OK
        End If

    End Sub

    Private Sub btnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelar.Click
        ' Cancelling returns No, not Cancel, so callers should treat any result other than OK as a
        ' cancel.
        Me.DialogResult = Windows.Forms.DialogResult.No
    End Sub

#Region "Casos 1"

    Private Sub Textbox_num3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_perimetro_caso1.TextChanged
        ' The calculation reads the text boxes directly, not the properties, so storing Lonxitude
        ' after it does not change this result.
        Dim resultado As Double = calcula_U_suelo_caso1(tb_resistencia_caso1)
        tb_transmitancia_caso1.Text = Format(resultado, "0.00")
        Me.Lonxitude = funciones.obten_doble(tb_perimetro_caso1.Text)
    End Sub

    Private Sub Textbox_num4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_area_caso1.TextChanged
        Dim resultado As Double = calcula_U_suelo_caso1(tb_resistencia_caso1)
        tb_transmitancia_caso1.Text = Format(resultado, "0.00")
        Me.Area = funciones.obten_doble(tb_area_caso1.Text)
    End Sub

    Private Sub ccf_ancho_aislante_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ccf_ancho_aislante.SelectedIndexChanged
        Dim resultado As Double = calcula_U_suelo_caso1(tb_resistencia_caso1)
        tb_transmitancia_caso1.Text = Format(resultado, "0.00")
        ' The raw combo text is stored; calcula_U_suelo_caso1 compares the same text against its
        ' four accepted spellings.
        Me.Ancho = ccf_ancho_aislante.Text
    End Sub

    Private Sub tb_resistencia_caso1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_resistencia_caso1.TextChanged
        Dim resultado As Double = calcula_U_suelo_caso1(tb_resistencia_caso1)
        tb_transmitancia_caso1.Text = Format(resultado, "0.00")
    End Sub

    Private Sub tb_transmitancia_caso1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_transmitancia_caso1.TextChanged
        ' Empty text and "0" are skipped, so a zero result leaves the previous Kc in place. The
        ' text is assigned late-bound and converted to Kc's type.
        If sender.text <> "" And sender.text <> "0" Then _peche.Kc = sender.text
    End Sub
#End Region
    ''' <summary>
    ''' Obten a lonxitude característica do solo a partir da súa área e do seu perímetro
    ''' </summary>
    Private Function obten_longitud_caracteristica(Optional caso2 As Boolean = False) As Double
        Dim longitude As Double
        Dim superficie As Double
        Dim perimetro As Double
        ' Case 2 reads its own area and perimeter boxes, so both cases can use this function
        ' without sharing inputs.
        If caso2 Then
            superficie = funciones.obten_doble(tb_area_caso2.Text)
            perimetro = funciones.obten_doble(tb_perimetro_caso2.Text)
        Else
            superficie = funciones.obten_doble(tb_area_caso1.Text)
            perimetro = funciones.obten_doble(tb_perimetro_caso1.Text)
        End If

        ' The characteristic length is the area divided by half the perimeter. For example, area
        ' 100 and perimeter 40 give 100 / 20 = 5. A zero or negative perimeter returns 0.
        If perimetro > 0 Then longitude = superficie / (0.5 * perimetro)
        Return longitude
    End Function

    ''' <summary>
    ''' Apertura no formulario para a busqueda do material de illamento seleccionado 
    ''' </summary>
    Private Sub link_resistencia_caso1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles link_resistencia_caso1.LinkClicked
        ' The material dialog opens on both database connections, with the current language and
        ' only insulating materials. A material already chosen is preselected when it has a name.
        Dim form_material As New form_cargar_material(conexionG, conexionP, Enumerados.tipo_conexion.ambas)
        form_material.add_dir_idiomas(dir_idiomas)
        form_material.cargar_idioma(idioma())
        form_material.aislantes = True
        If _peche_solo.material_illamento.nome <> "" Then form_material.setMaterialCargado(_peche_solo.material_illamento)
        If form_material.ShowDialog = Windows.Forms.DialogResult.OK Then
            _peche_solo.material_illamento = form_material.getMaterialCargado

            With Datos_peche.material_illamento
                Dim nome_material$ = .nome
                Dim conductividade As Double = .conductividade
                ' The thickness is divided by 100 before R = thickness / conductivity. For
                ' example, grosor 5 and conductividade 0.04 give 0.05 / 0.04 = 1.25, shown as
                ' "1.25".
                Dim grosor_material As Double = .grosor / 100
                Dim resistencia As Double
                ' With zero conductivity nothing is written, which avoids division by zero.
                ' Writing the resistance box raises its TextChanged handler, which recalculates U
                ' at once.
                If conductividade <> 0 Then
                    resistencia = grosor_material / conductividade
                    tb_resistencia_caso1.Text = Format(resistencia, "0.00#")
                    _peche.nome = nome_material
                End If
            End With


        End If
    End Sub
#End Region

#Region "Casos 2"

    Private Sub tb_profundidad_caso2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_profundidad_caso2.TextChanged
        ' Each case 2 input box repeats this pattern: recalculate from all case 2 boxes, show two
        ' decimals, then store its own value in the shared record.
        Dim resultado As Double = calcula_U_suelo_caso2(tb_resistencia_caso2)
        tb_transmitancia_caso2.Text = Format(resultado, "0.00")
        Me.Profundidade = funciones.obten_doble(tb_profundidad_caso2.Text)
    End Sub

    Private Sub tb_resistencia_caso2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_resistencia_caso2.TextChanged
        Dim resultado As Double = calcula_U_suelo_caso2(tb_resistencia_caso2)
        tb_transmitancia_caso2.Text = Format(resultado, "0.00")
    End Sub

    ''' <summary>
    ''' The perimeter goes into the same Lonxitude field that case 1 uses.
    ''' </summary>
    Private Sub tb_perimetro_caso2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_perimetro_caso2.TextChanged
        Dim resultado As Double = calcula_U_suelo_caso2(tb_resistencia_caso2)
        tb_transmitancia_caso2.Text = Format(resultado, "0.00")
        Me.Lonxitude = funciones.obten_doble(tb_perimetro_caso2.Text)
    End Sub

    Private Sub tb_area_caso2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_area_caso2.TextChanged
        Dim resultado As Double = calcula_U_suelo_caso2(tb_resistencia_caso2)
        tb_transmitancia_caso2.Text = Format(resultado, "0.00")
        Me.Area = funciones.obten_doble(tb_area_caso2.Text)
    End Sub

    Private Sub tb_transmitancia_caso2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_transmitancia_caso2.TextChanged
        ' This applies the same rule as the case 1 box: an empty or zero result never overwrites
        ' Kc.
        If sender.text <> "" And sender.text <> "0" Then _peche.Kc = sender.text
    End Sub

#End Region

    ''' <summary>
    ''' Función que calcula a U de un suelo en contacto con el terreno para el caso 1 (Illamento por encima- debaixo iso mesmo para cáculo especial)
    '''  Necesita da area e perimetro polo calculo da lonxitude característica do suelo
    ''' </summary>
    ''' <returns>Transmitancia U do suelo</returns>
    ''' <remarks>
    ''' pasos previos -> tomar resistencia (calcularase a resistencia do suelo nova funcion e introducirase á ventá de cargar material).
    ''' </remarks>
    Private Function calcula_U_suelo_caso1(ByVal tb_resistencia As controles.Textbox_num) As Double
        Dim resultado As Double
        ' When the resistance box is empty, nothing is looked up and the function returns 0.
        If tb_resistencia.Text <> "" Then
            Dim resistencia_carga As Double = funciones.obten_doble(tb_resistencia_caso1.Text)
            Dim longitud_caracteristica As Double = obten_longitud_caracteristica()
            Dim resistencia_aislante As Double
            Dim longitud_caracteristica_inferior As Double
            Dim longitud_caracteristica_superior As Double
            Dim resistencia_aislante_inf As Double
            Dim resistencia_aislante_sup As Double
            Dim resistencia_soporte As Double


            ' The resistance is placed between the table steps of 0.5, 1, 1.5, 2 and 2.5. An exact
            ' step gives equal bounds, and values outside the range are clamped. For example, 1.25
            ' gives 1 and 1.5, 0.3 gives 0.5 and 0.5, and 3 gives 2.5 and 2.5.
            Select Case resistencia_carga
                Case Is <= 0.5
                    resistencia_aislante_inf = 0.5
                    resistencia_aislante_sup = 0.5
                Case Is < 1
                    resistencia_aislante_inf = 0.5
                    resistencia_aislante_sup = 1
                Case Is = 1
                    resistencia_aislante_inf = 1
                    resistencia_aislante_sup = 1
                Case Is < 1.5
                    resistencia_aislante_inf = 1
                    resistencia_aislante_sup = 1.5
                Case Is = 1.5
                    resistencia_aislante_inf = 1.5
                    resistencia_aislante_sup = 1.5
                Case Is < 2
                    resistencia_aislante_inf = 1.5
                    resistencia_aislante_sup = 2
                Case Is = 2
                    resistencia_aislante_inf = 2
                    resistencia_aislante_sup = 2
                Case Is < 2.5
                    resistencia_aislante_inf = 2
                    resistencia_aislante_sup = 2.5
                Case Is >= 2.5
                    resistencia_aislante_inf = 2.5
                    resistencia_aislante_sup = 2.5
            End Select
            ' The characteristic length is placed between the rows 1, 5, 6, 7, 8, 9, 10, 12, 14,
            ' 16, 18 and 20 in the same way. For example, 5.5 gives 5 and 6, 13 gives 12 and 14,
            ' 0.8 gives 1 and 1, and 25 gives 20 and 20.
            Select Case longitud_caracteristica
                Case Is <= 1
                    longitud_caracteristica_inferior = 1
                    longitud_caracteristica_superior = 1
                Case Is < 5
                    longitud_caracteristica_inferior = 1
                    longitud_caracteristica_superior = 5
                Case Is = 5
                    longitud_caracteristica_inferior = 5
                    longitud_caracteristica_superior = 5
                Case Is < 6
                    longitud_caracteristica_inferior = 5
                    longitud_caracteristica_superior = 6
                Case Is = 6
                    longitud_caracteristica_inferior = 6
                    longitud_caracteristica_superior = 6
                Case Is < 7
                    longitud_caracteristica_inferior = 6
                    longitud_caracteristica_superior = 7
                Case Is = 7
                    longitud_caracteristica_inferior = 7
                    longitud_caracteristica_superior = 7
                Case Is < 8
                    longitud_caracteristica_inferior = 7
                    longitud_caracteristica_superior = 8
                Case Is = 8
                    longitud_caracteristica_inferior = 8
                    longitud_caracteristica_superior = 8
                Case Is < 9
                    longitud_caracteristica_inferior = 8
                    longitud_caracteristica_superior = 9
                Case Is = 9
                    longitud_caracteristica_inferior = 9
                    longitud_caracteristica_superior = 9
                Case Is < 10
                    longitud_caracteristica_inferior = 9
                    longitud_caracteristica_superior = 10
                Case Is = 10
                    longitud_caracteristica_inferior = 10
                    longitud_caracteristica_superior = 10
                Case Is < 12
                    longitud_caracteristica_inferior = 10
                    longitud_caracteristica_superior = 12
                Case Is = 12
                    longitud_caracteristica_inferior = 12
                    longitud_caracteristica_superior = 12
                Case Is < 14
                    longitud_caracteristica_inferior = 12
                    longitud_caracteristica_superior = 14
                Case Is = 14
                    longitud_caracteristica_inferior = 14
                    longitud_caracteristica_superior = 14
                Case Is < 16
                    longitud_caracteristica_inferior = 14
                    longitud_caracteristica_superior = 16
                Case Is = 16
                    longitud_caracteristica_inferior = 16
                    longitud_caracteristica_superior = 16
                Case Is < 18
                    longitud_caracteristica_inferior = 16
                    longitud_caracteristica_superior = 18
                Case Is = 18
                    longitud_caracteristica_inferior = 18
                    longitud_caracteristica_superior = 18
                Case Is < 20
                    longitud_caracteristica_inferior = 18
                    longitud_caracteristica_superior = 20
                Case Is >= 20
                    longitud_caracteristica_inferior = 20
                    longitud_caracteristica_superior = 20
            End Select
            Dim opcion_ancho As String = ccf_ancho_aislante.Text
            ' The combo text picks the D value. "= 0" also zeroes both resistance bounds,
            ' overriding the bracket above. Text matching no case leaves D at 0 but keeps the
            ' resistance bounds.
            Select Case opcion_ancho
                Case "= 0" : resistencia_aislante = 0 : resistencia_aislante_inf = 0 : resistencia_aislante_sup = 0
                Case "=0,5" : resistencia_aislante = 0.5
                Case "=1,0" : resistencia_aislante = 1
                Case ">=1,5" : resistencia_aislante = 1.5
            End Select
            ' For the widest band, any characteristic length up to 5 uses the 5 row for both
            ' bounds. Both assignments belong to the single-line If.
            If opcion_ancho = ">=1,5" And longitud_caracteristica <= 5 Then longitud_caracteristica_inferior = 5 : longitud_caracteristica_superior = 5

            ' The actual and bracketing values of length and resistance are passed with table
            ' "DB_HE_peches_Tabla_E3", columns "B" and "Ra", and an extra " and D=" filter.
            ' Replace turns a culture decimal comma into a dot, so 0.5 written as "0,5" becomes
            ' "D=0.5".
            resistencia_soporte = obtener_valor_U_suelo_camara_sanitaria(longitud_caracteristica, longitud_caracteristica_inferior, longitud_caracteristica_superior, resistencia_carga, resistencia_aislante_inf, resistencia_aislante_sup, "DB_HE_peches_Tabla_E3", "B", "Ra", " and D=" & Replace(resistencia_aislante, ",", "."))
            resultado = resistencia_soporte
        End If

        ' The value from the table lookup is returned as U; it stays 0 if the resistance box was
        ' empty.
        Return resultado
    End Function

End Class
