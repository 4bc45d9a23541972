' Handles the floor part of the enclosure form: choosing between a ground-supported floor and a
' floor next to a non-habitable space, and, for the latter, between an interior partition and a
' floor over a cámara sanitaria. The radio handlers show the matching panel or group box, set its
' height and record the choice in Opcion and Opcion_espacio_no_hab. Edits to areas, airtightness,
' perimeter or resistance recompute a transmittance and write it into a result textbox. That
' textbox's own TextChanged handler then copies the value into _peche.Kc. Both calculations read
' reference values from Acceso_datos tables through conexionCat, and report failures through the
' shared error_txt.
Imports formulario_resx.form_resx
Imports Tipos_de_datos
Imports Tipos_de_datos.Enumerados

Partial Public Class form_tipo_cerr
    Inherits formulario_resx.form_resx
#Region "Funcions formulario"
    ''' <summary>
    ''' CheckedChanged fires on the radio gaining selection and on the one losing it, so the Else
    ''' branch hides the panel of the option being left. sender is an Object, so .checked is
    ''' resolved at run time by late binding.
    ''' </summary>
    Private Sub radio_suelo_apoyado_terreno_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radio_suelo_apoyado_terreno.CheckedChanged
        If sender.checked Then
            TransPanel_suelos_cto_terreno.Alto_fijo = 48
            TransPanel_suelos_cto_terreno.mostrar_des()
            TransPanel_suelos_cto_terreno.Visible = True
            Me.Height = 672
        Else
            TransPanel_suelos_cto_terreno.ocultar_des()
        End If
    End Sub

    ''' <summary>
    ''' Both sub-group boxes are hidden here, so the panel stays at height 68 until the user answers
    ''' the cámara sanitaria yes/no question, whose handlers grow it to 492.
    ''' </summary>
    Private Sub radio_suelo_cto_espacio_nohabitables_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radio_suelo_cto_espacio_nohabitables.CheckedChanged
        If sender.checked Then
            TransPanel_suelos_cto_espacio_no_hab.Alto_fijo = 68
            TransPanel_suelos_cto_espacio_no_hab.mostrar_des()
            TransPanel_suelos_cto_espacio_no_hab.Visible = True
            Me.Height = 672
            Groupb_particion_interior.Visible = False
            Groupb_camara_sanitaria.Visible = False

        Else
            TransPanel_suelos_cto_espacio_no_hab.ocultar_des()
        End If

    End Sub

    Private Sub radio_suelos_aire_exterior_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radio_suelos_aire_exterior.CheckedChanged
    End Sub

    ''' <summary>
    ''' Choosing "yes" shows the cámara sanitaria group and enlarges the panel to 492 so the group
    ''' fits. Opcion records which floor calculation applies.
    ''' </summary>
    Private Sub radio_camara_sanitaria_si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radio_camara_sanitaria_si.CheckedChanged
        If sender.checked Then
            Groupb_camara_sanitaria.Visible = True
            Pict_Imaxe_camaras_sanitarias.Image = imagen_camara_sanitaria
            TransPanel_suelos_cto_espacio_no_hab.Alto_fijo = 492
            TransPanel_suelos_cto_espacio_no_hab.mostrar_des()
            Opcion = DB_HE_peche_solos.camara_sanitaria
        Else
            Groupb_camara_sanitaria.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Choosing "no" is the interior-partition path. Its image starts at tipo 1, matching the
    ''' default shown by radio_tipo_1_CheckedChanged.
    ''' </summary>
    Private Sub radio_camara_sanitaria_no_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radio_camara_sanitaria_no.CheckedChanged
        If sender.checked Then
            Groupb_particion_interior.Visible = True
            Pict_Imaxe_tipo_particion_interior.Image = imagen_tipo1
            TransPanel_suelos_cto_espacio_no_hab.Alto_fijo = 492
            TransPanel_suelos_cto_espacio_no_hab.mostrar_des()
            Opcion = DB_HE_peche_solos.espazo_no_habitable
        Else
            Groupb_particion_interior.Visible = False
        End If
    End Sub

    Private Sub link_resistencia_particion_interior_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles link_resistencia_particion_interior.LinkClicked
        crear_peches_no_hab()
    End Sub

    ''' <summary>
    ''' The tooltip repeats the selected text of the combo. The recalculation reads SelectedIndex
    ''' directly through obter_caso, so storing Nivel_estanqueidad afterwards does not change the
    ''' computed result.
    ''' </summary>
    Private Sub ccf_estanqueidad_particiones_interiores_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ccf_estanqueidad_particiones_interiores.SelectedIndexChanged
        ToolTip1.SetToolTip(ccf_estanqueidad_particiones_interiores, ccf_estanqueidad_particiones_interiores.Text)
        calcula_transmitancia_espazos_no_hab()
        Nivel_estanqueidad = ccf_estanqueidad_particiones_interiores.SelectedIndex
    End Sub

    ''' <summary>
    ''' Despite its name, the Handles clause binds this to
    ''' tb_transmitancia_peche_particion_interior, the U value that
    ''' calcula_transmitancia_espazos_no_hab multiplies by B.
    ''' </summary>
    Private Sub tb_resistencia_particion_interior_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_transmitancia_peche_particion_interior.TextChanged
        calcula_transmitancia_espazos_no_hab()
    End Sub
    ''' <summary>
    ''' Builds the three keys of table DB_HE_peches_Tabla_E7 (tipo, caso, areas) and returns its
    ''' "valor" as the reduction factor B. The area ratio is rounded up to the next grid value so it
    ''' matches a stored row exactly.
    ''' </summary>
    Private Function calcula_b_particiones_interiores() As Double
        Dim tipo, caso As Integer
        Dim areas As Double 'entre 0 e 3 pero almacena el perimetro a efectos de busqueda en la BBDD e caso de sair do rango ben debido a ter unha particion moi pequena ben debido a ser moi grande
        Dim relacion_areas As Double

        tipo = obter_tipo()
        caso = obter_caso()
        relacion_areas = obter_areas()
        ' Ceiling onto the grid 0.25, 0.5, 0.75, 1.0, 1.25, 2.0, 2.5, 3.0. For example 1.6 → 2.0
        ' and 0.1 → 0.25. A ratio of 0, which obter_areas returns when the exterior area is
        ' missing, becomes 0.25.
        If relacion_areas <= 0.25 Then
            areas = 0.25
        ElseIf relacion_areas <= 0.5 Then
            areas = 0.5
        ElseIf relacion_areas <= 0.75 Then
            areas = 0.75
        ElseIf relacion_areas <= 1.0 Then
            areas = 1.0
        ElseIf relacion_areas <= 1.25 Then
            areas = 1.25
        ElseIf relacion_areas <= 2.0 Then
            areas = 2.0
        ElseIf relacion_areas <= 2.5 Then
            areas = 2.5
        ElseIf relacion_areas <= 3.0 Then
            areas = 3.0
        ElseIf relacion_areas > 3.0 Then
            areas = 4.0  'Valor 4.0 para buscar en la BBDD con el valor 3
        End If
        Return obter_valor_B(tipo, caso, areas, "DB_HE_peches_Tabla_E7")
    End Function
    ''' <summary>
    ''' Returns 1, 2 or 3 for the checked type radio, or 0 when none is checked. It also sets
    ''' Opcion_espacio_no_hab as a side effect. If more than one were checked, the last test would
    ''' win.
    ''' </summary>
    Private Function obter_tipo() As Integer
        Dim tipo As Integer = 0
        If radio_tipo_1.Checked Then
            tipo = 1
            Opcion_espacio_no_hab = DB_HE_peche_solos_espazos_no_habitables.tipo1
        End If
        If radio_tipo_2.Checked Then
            tipo = 2
            Opcion_espacio_no_hab = DB_HE_peche_solos_espazos_no_habitables.tipo2
        End If
        If radio_tipo_3.Checked Then
            tipo = 3
            Opcion_espacio_no_hab = DB_HE_peche_solos_espazos_no_habitables.tipo3
        End If

        Return tipo
    End Function
    ''' <summary>
    ''' Maps the zero-based airtightness index onto the table's caso. Indexes 0–2 give 1 and indexes
    ''' 3–4 give 2. For example index 3 → 4 → caso 2. Any other index, including -1 when nothing is
    ''' selected, leaves caso at 0.
    ''' </summary>
    Private Function obter_caso() As Integer
        Dim caso As Integer = 0
        Select Case (ccf_estanqueidad_particiones_interiores.SelectedIndex + 1)
            Case 1, 2, 3
                caso = 1
            Case 4, 5
                caso = 2
        End Select
        Return caso
    End Function
    ''' <summary>
    ''' Ratio of interior to exterior area. For example 30 / 20 = 1.5, which
    ''' calcula_b_particiones_interiores then rounds to 2.0. A zero or negative exterior area
    ''' returns 0 instead of dividing.
    ''' </summary>
    Private Function obter_areas() As Double
        Dim areas As Double = 0.0
        Dim area_interior, area_exterior As Double
        area_interior = funciones.obten_doble(tb_area_interior_particion_interior.Text)
        area_exterior = funciones.obten_doble(tb_area_exterior_particion_interior.Text)
        If area_exterior > 0 Then areas = area_interior / area_exterior
        Return areas
    End Function

    ''' <summary>
    ''' Concatenating a Double into a string uses the current culture, so in comma-decimal locales
    ''' 0.25 becomes "0,25". Replace turns it back into the dot form the SQL literal needs. B stays
    ''' 0 when error_txt is set or no row matches.
    ''' </summary>
    Private Function obter_valor_B(ByVal tipo As Integer, ByVal caso As Integer, ByVal areas As Double, ByVal tabla As String) As Double
        Dim acceso As New Acceso_datos.Acceso_datos
        acceso.conexion = conexionCat
        Dim data_tabla As DataSet
        Dim sql As String
        Dim B As Double
        sql = "select * from " & tabla & " where tipo=" & tipo & " and caso=" & caso & " and areas=" & Replace(areas, ",", ".")

        data_tabla = acceso.ejecuta_consulta(sql, error_txt)
        If error_txt = "" Then
            If data_tabla.Tables(0).Rows.Count > 0 Then
                B = data_tabla.Tables(0).Rows(0).Item("valor")
            End If
        End If
        Return B
    End Function
    ''' <summary>
    ''' The recalculation reads the textboxes itself, so Area_interior is only stored for later use
    ''' and its order relative to the call is irrelevant.
    ''' </summary>
    Private Sub tb_area_interior_particion_interior_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_area_interior_particion_interior.TextChanged
        calcula_transmitancia_espazos_no_hab()
        Area_interior = funciones.obten_doble(tb_area_interior_particion_interior.Text)
    End Sub

    Private Sub tb_area_exterior_particion_interior_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_area_exterior_particion_interior.TextChanged
        calcula_transmitancia_espazos_no_hab()
        Area_exterior = funciones.obten_doble(tb_area_exterior_particion_interior.Text)
    End Sub

    ''' <summary>
    ''' This result box is the hand-off into _peche.Kc. Empty text and "0" are skipped, so a zero
    ''' result (for example B = 0 when no table row matched) keeps the previous Kc. The text is
    ''' converted to a number implicitly on assignment.
    ''' </summary>
    Private Sub tb_transmitancia_paticiones_interiores_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_transmitancia_paticiones_interiores.TextChanged
        If Not sender.text = "" And Not sender.text = "0" Then
            _peche.Kc = sender.text
        End If
    End Sub
    ''' <summary>
    ''' Funcion que calcula la transmitancia de una particiones interiores.
    ''' En la función se hallará una B, multiplicaremos por la U de la partición y con este resultado rellenaremos la
    ''' transmitancia U de la partición a tratar
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub calcula_transmitancia_espazos_no_hab()
        ' Example: a partition U of 0.8 and B = 0.7 give Un = 0.56, shown as "0.56". The
        ' two-decimal rounded text is what later reaches _peche.Kc.
        Dim B, U, Un As Double
        'B es el factor de correccion.Un es la transmitancia de la solucion constructiva.
        B = calcula_b_particiones_interiores()
        U = funciones.obten_doble(tb_transmitancia_peche_particion_interior.Text)
        Un = U * B
        tb_transmitancia_paticiones_interiores.Text = Format(Un, "0.00")
    End Sub

    ''' <summary>
    ''' Acts only while the "no cámara sanitaria" option is active, that is when the partition group
    ''' is the one shown. Unchecking a type radio does nothing, since the newly checked one handles
    ''' the change.
    ''' </summary>
    Private Sub radio_tipo_1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radio_tipo_1.CheckedChanged
        If sender.checked And radio_camara_sanitaria_no.Checked Then
            Pict_Imaxe_tipo_particion_interior.Image = imagen_tipo1
            Opcion_espacio_no_hab = DB_HE_peche_solos_espazos_no_habitables.tipo1
            calcula_transmitancia_espazos_no_hab()
        End If
    End Sub

    Private Sub radio_tipo_2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radio_tipo_2.CheckedChanged
        If sender.checked And radio_camara_sanitaria_no.Checked Then
            Pict_Imaxe_tipo_particion_interior.Image = imagen_tipo2
            Opcion_espacio_no_hab = DB_HE_peche_solos_espazos_no_habitables.tipo2
            calcula_transmitancia_espazos_no_hab()
        End If
    End Sub

    Private Sub radio_tipo_3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radio_tipo_3.CheckedChanged
        If sender.checked And radio_camara_sanitaria_no.Checked Then
            Pict_Imaxe_tipo_particion_interior.Image = imagen_tipo3
            Opcion_espacio_no_hab = DB_HE_peche_solos_espazos_no_habitables.tipo3
            calcula_transmitancia_espazos_no_hab()
        End If
    End Sub
    ''' <summary>
    ''' Stores the condition flag before calling caso_camara_sanitarias, so that routine sees the
    ''' updated value.
    ''' </summary>
    Private Sub ck_condiciones_1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ck_condiciones_1.CheckedChanged
        Cond1_camara_sanitaria = sender.checked
        caso_camara_sanitarias()
    End Sub
    Private Sub ck_condiciones_2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ck_condiciones_2.CheckedChanged
        Cond2_camara_sanitaria = sender.checked
        caso_camara_sanitarias()
    End Sub
    ''' <summary>
    ''' Lonxitude is stored before the recalculation. The calculation itself rereads the perimeter
    ''' from the textbox.
    ''' </summary>
    Private Sub tb_lonxitude_perimetro_camara_sanitaria_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_lonxitude_perimetro_camara_sanitaria.TextChanged
        Lonxitude = funciones.obten_doble(tb_lonxitude_perimetro_camara_sanitaria.Text)
        calcula_transmitancia_camara_sanitaria()
    End Sub

    Private Sub tb_area_camara_sanitaria_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_area_camara_sanitaria.TextChanged
        Area = funciones.obten_doble(tb_area_camara_sanitaria.Text)
        calcula_transmitancia_camara_sanitaria()
    End Sub

    ''' <summary>
    ''' Unlike the area and perimeter handlers, this one recalculates only for a non-empty, non-"0"
    ''' resistance.
    ''' </summary>
    Private Sub tb_resistencia_camara_sanitaria_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_resistencia_camara_sanitaria.TextChanged
        If Not sender.text = "" And Not sender.text = "0" Then
            calcula_transmitancia_camara_sanitaria()
        End If
    End Sub
    ''' <summary>
    ''' FormatNumber gives three decimals. Writing the textbox raises its TextChanged, which
    ''' forwards the value to _peche.Kc.
    ''' </summary>
    Private Sub calcula_transmitancia_camara_sanitaria()
        Dim U_camarasanit_suelo As Double
        U_camarasanit_suelo = calcula_U_suelo_camara_sanitaria(tb_resistencia_camara_sanitaria)

        tb_transmitancia_camara_sanitaria.Text = FormatNumber(U_camarasanit_suelo, 3)

    End Sub
    ''' <summary>
    ''' Brackets the resistance R and the characteristic length B between the nearest grid values of
    ''' table DB_HE_peches_Tabla_E9, then derives U from the four corner entries. The parameter is
    ''' only tested for emptiness; the value is read from tb_resistencia_camara_sanitaria, which is
    ''' the textbox the caller passes. With empty text, every bound stays 0 and the lookup runs with
    ''' zeros.
    ''' </summary>
    Private Function calcula_U_suelo_camara_sanitaria(ByVal tb_resistencia As controles.Textbox_num) As Double
        Dim resistencia_um, R, B, B1, B2, R1, R2 As Double

        If Not tb_resistencia.Text = "" Then
            resistencia_um = funciones.obten_doble(tb_resistencia_camara_sanitaria.Text)
            R = resistencia_um
            B = obten_longitud_caracteristica_camara_sanitaria()
            ' R grid: 0 to 2.5 in steps of 0.5. An exact grid hit gives R1 = R2, and values in
            ' between get the surrounding pair, for example R = 1.2 → 1 and 1.5. R ≤ 0 clamps to
            ' 0. Everything from 2.5 up falls into the last branch and clamps to 2.5.
            If R <= 0.0 Then
                R1 = 0.0
                R2 = 0.0
            Else
                If R < 0.5 Then
                    R1 = 0.0
                    R2 = 0.5
                ElseIf R = 0.5 Then
                    R1 = 0.5
                    R2 = 0.5
                ElseIf R < 1 Then
                    R1 = 0.5
                    R2 = 1
                ElseIf R = 1 Then
                    R1 = 1
                    R2 = 1
                ElseIf R < 1.5 Then
                    R1 = 1
                    R2 = 1.5
                ElseIf R = 1.5 Then
                    R1 = 1.5
                    R2 = 1.5
                ElseIf R < 2 Then
                    R1 = 1.5
                    R2 = 2
                ElseIf R = 2 Then
                    R1 = 2
                    R2 = 2
                ElseIf R < 2.5 Then
                    R1 = 2
                    R2 = 2.5
                ElseIf R >= 2.0 Then
                    R1 = 2.5
                    R2 = 2.5
                End If
            End If

            ' B grid: 5 to 10 in steps of 1, then 10 to 36 in steps of 2. Values up to 5 clamp to
            ' 5 and values from 36 up clamp to 36. For example B = 13 → 12 and 14, and B = 7.4 → 7
            ' and 8.
            If B <= 5.0 Then
                B1 = 5.0
                B2 = 5.0
            Else
                If B < 6 Then
                    B1 = 5
                    B2 = 6
                ElseIf B = 6 Then
                    B1 = 6
                    B2 = 6
                ElseIf B < 7 Then
                    B1 = 6
                    B2 = 7
                ElseIf B = 7 Then
                    B1 = 7
                    B2 = 7
                ElseIf B < 8 Then
                    B1 = 7
                    B2 = 8
                ElseIf B = 8 Then
                    B1 = 8
                    B2 = 8
                ElseIf B < 9 Then
                    B1 = 8
                    B2 = 9
                ElseIf B = 9 Then
                    B1 = 9
                    B2 = 9
                ElseIf B < 10 Then
                    B1 = 9
                    B2 = 10
                ElseIf B = 10 Then
                    B1 = 10
                    B2 = 10
                ElseIf B < 12 Then
                    B1 = 10
                    B2 = 12
                ElseIf B = 12 Then
                    B1 = 12
                    B2 = 12
                ElseIf B < 14 Then
                    B1 = 12
                    B2 = 14

                ElseIf B = 14 Then
                    B1 = 14
                    B2 = 14
                ElseIf B < 16 Then
                    B1 = 14
                    B2 = 16
                ElseIf B = 16 Then
                    B1 = 16
                    B2 = 16
                ElseIf B < 18 Then
                    B1 = 16
                    B2 = 18
                ElseIf B = 18 Then
                    B1 = 18
                    B2 = 18
                ElseIf B < 20 Then
                    B1 = 18
                    B2 = 20
                ElseIf B = 20 Then
                    B1 = 20
                    B2 = 20
                ElseIf B < 22 Then
                    B1 = 20
                    B2 = 22
                ElseIf B = 22 Then
                    B1 = 22
                    B2 = 22
                ElseIf B < 24 Then
                    B1 = 22
                    B2 = 24
                ElseIf B = 24 Then
                    B1 = 24
                    B2 = 24
                ElseIf B < 26 Then
                    B1 = 24
                    B2 = 26
                ElseIf B = 26 Then
                    B1 = 26
                    B2 = 26
                ElseIf B < 28 Then
                    B1 = 26
                    B2 = 28
                ElseIf B = 28 Then
                    B1 = 28
                    B2 = 28
                ElseIf B < 30 Then
                    B1 = 28
                    B2 = 30
                ElseIf B = 30 Then
                    B1 = 30
                    B2 = 30
                ElseIf B < 32 Then
                    B1 = 30
                    B2 = 32
                ElseIf B = 32 Then
                    B1 = 32
                    B2 = 32
                ElseIf B < 34 Then
                    B1 = 32
                    B2 = 34
                ElseIf B = 34 Then
                    B1 = 34
                    B2 = 34
                ElseIf B < 36 Then
                    B1 = 34
                    B2 = 36
                ElseIf B >= 36 Then
                    B1 = 36
                    B2 = 36
                End If
            End If

        End If
        ' "B" and "Rm" are the column names matched against the B and R bounds. The empty last
        ' argument adds no extra filter.
        Return obtener_valor_U_suelo_camara_sanitaria(B, B1, B2, R, R1, R2, "DB_HE_peches_Tabla_E9", "B", "Rm", "")

    End Function
    ''' <summary>
    ''' Characteristic length = area / half the perimeter. For example an area of 60 and a perimeter
    ''' of 32 give 60 / 16 = 3.75, which the grid then clamps to 5. A zero perimeter returns 0,
    ''' which also clamps to 5.
    ''' </summary>
    Private Function obten_longitud_caracteristica_camara_sanitaria() As Double
        Dim longitud_car As Double
        Dim area, perimetro As Double
        area = funciones.obten_doble(tb_area_camara_sanitaria.Text)
        perimetro = funciones.obten_doble(tb_lonxitude_perimetro_camara_sanitaria.Text)

        If perimetro > 0 Then longitud_car = area / (0.5 * perimetro) 'El calculo que hay debajo de la imagen
        Return longitud_car
    End Function
    ''' <summary>
    ''' Runs four queries, one per corner of the bracket: U11 = (lower B, lower R), U12 = (lower B,
    ''' upper R), U21 = (upper B, lower R), U22 = (upper B, upper R). When a pair of bounds is
    ''' equal, the same row is read twice. A corner whose query fails or finds no row stays 0. The
    ''' parameters are untyped and therefore Object, and otros is appended verbatim after the second
    ''' condition.
    ''' </summary>
    Private Function obtener_valor_U_suelo_camara_sanitaria(ByVal valor_B, ByVal valor_inf_B, ByVal valor_sup_B, ByVal valor_Ra, ByVal valor_inf_Ra, ByVal valor_sup_Ra, ByVal tabla, ByVal campoA_bd, ByVal campoB_bd, Optional ByVal otros = "") As Double
        Dim acceso As New Acceso_datos.Acceso_datos
        acceso.conexion = conexionCat
        Dim data_tabla As DataSet
        Dim sql As String


        Dim U11, U12, U22, U21 As Double

        sql = "select * from " & tabla & " where " & campoA_bd & "=" & Replace(valor_inf_B, ",", ".") & " and " & campoB_bd & "=" & Replace(valor_inf_Ra, ",", ".") & otros
        data_tabla = acceso.ejecuta_consulta(sql, error_txt)
        If error_txt = "" Then
            If data_tabla.Tables(0).Rows.Count > 0 Then
                U11 = data_tabla.Tables(0).Rows(0).Item("valor")
            End If
        End If
        sql = "select * from " & tabla & " where " & campoA_bd & "=" & Replace(valor_inf_B, ",", ".") & " and " & campoB_bd & "=" & Replace(valor_sup_Ra, ",", ".") & otros
        data_tabla = acceso.ejecuta_consulta(sql, error_txt)
        If error_txt = "" Then
            If data_tabla.Tables(0).Rows.Count > 0 Then
                U12 = data_tabla.Tables(0).Rows(0).Item("valor")
            End If
        End If
        sql = "select * from " & tabla & " where " & campoA_bd & "=" & Replace(valor_sup_B, ",", ".") & " and " & campoB_bd & "=" & Replace(valor_inf_Ra, ",", ".") & otros
        data_tabla = acceso.ejecuta_consulta(sql, error_txt)
        If error_txt = "" Then
            If data_tabla.Tables(0).Rows.Count > 0 Then
                U21 = data_tabla.Tables(0).Rows(0).Item("valor")
            End If
        End If
        sql = "select * from " & tabla & " where " & campoA_bd & "=" & Replace(valor_sup_B, ",", ".") & " and " & campoB_bd & "=" & Replace(valor_sup_Ra, ",", ".") & otros
        data_tabla = acceso.ejecuta_consulta(sql, error_txt)
        If error_txt = "" Then
            If data_tabla.Tables(0).Rows.Count > 0 Then
                U22 = data_tabla.Tables(0).Rows(0).Item("valor")
            End If
        End If
        ' The exact B and R, the four corner values and both pairs of bounds go to
        ' interpola_valores, which produces the returned U.
        Return interpola_valores(valor_B, valor_Ra, U11, U12, U21, U22, valor_inf_B, valor_sup_B, valor_inf_Ra, valor_sup_Ra)

    End Function

    ''' <summary>
    ''' Same hand-off as the partition result: any non-empty, non-"0" cámara sanitaria U overwrites
    ''' _peche.Kc.
    ''' </summary>
    Private Sub tb_transmitancia_camara_sanitaria_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_transmitancia_camara_sanitaria.TextChanged
        If Not sender.text = "" And Not sender.text = "0" Then
            _peche.Kc = sender.text
        End If
    End Sub


    Private Sub Link_calcular_peche_camara_sanitaria_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Link_calcular_peche_camara_sanitaria.LinkClicked
        crear_peches_camara_sanitaria()
    End Sub

    ''' <summary>
    ''' Opens the named enclosure for editing and keeps the result only when it comes back with a
    ''' name and is not vacio. Writing the resistance textbox triggers its TextChanged, which
    ''' recomputes the cámara sanitaria U and so updates _peche.Kc again.
    ''' </summary>
    Private Sub Link_editar_peche_camara_sanitaria_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Link_editar_peche_camara_sanitaria.LinkClicked
        If Not _peche_solo.peche.nome = "" Then
            Dim temp As Estructuras.peche
            temp = editar_cerramiento_contacto_aire_exterior(_peche_solo.peche.nome, 0.0, 0.0, True, True)
            If Not temp.nome = "" Then
                If Not temp.vacio Then
                    _peche_solo.peche = temp
                    Dim Rt As Double
                    ' Turns the edited U back into a resistance by removing Hi + He. For example
                    ' Kc = 0.5 and Hi + He = 0.21 give Rt = 2 − 0.21 = 1.79, written as "1.790".
                    Rt = 1 / _peche_solo.peche.Kc - (_peche_solo.peche.Hi + _peche_solo.peche.He)

                    _peche.nome = temp.nome
                    tb_resistencia_camara_sanitaria.Text = FormatNumber(Rt, 3)
                End If
            End If
        End If
    End Sub

#End Region


End Class
