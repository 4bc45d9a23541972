' Partial code of the Form_DB_HE form that points help icons at language-specific RTF files,
' builds and persists one runtime text editor, and keeps wall and opening data in step after a
' closure changes. The text editor follows a fixed order: crear_textControlHE3 creates
' TextControl_011 on pnl_HE_Seccion3_1, and only then can cargar_textcontrol_HE3 and
' grabar_textcontrol_HE3 use it. Saving depends on obtener_tipo_obra, which reads the project's
' building type from the Datos_Proyecto table. When a closure is edited, ComprobaPeche finds every
' wall or roof entry in the "baja" and "alta" arrays that uses that closure by name. For each
' match it writes the new transmittance, recalculates the group, checks its maximum and refreshes
' the table and warnings. comprobar_valores_max_y_med_peches runs the same recalculation for every
' group code from 1 to 16 in both sets.
Imports Tipos_de_datos.validacions

Imports Tipos_de_datos.Generacion_automatica_documentos
Imports Tipos_de_datos.DB_HE

Imports Acceso_datos.Acceso_datos
Imports Tipos_de_datos.enumerados_Informe_estudio_basico

Imports Tipos_de_datos.Estructuras
Imports Tipos_de_datos.Enumerados

Partial Public Class Form_DB_HE
    Inherits formulario_resx.form_resx

#Region "FICHA 2"
#Region "Particións interiores"
	''' <summary>
	''' Both interior-partition help icons open the same file, whose name is the base name plus the
	''' three-character language code plus ".rtf", so each language needs its own RTF file beside
	''' the others.
	''' </summary>
	Private Sub Control_informacion_HE1_ficha2_1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Control_informacion_HE1_ficha2_1.Load
		Por_informacions(Control_informacion_HE1_ficha2_1, "DB_HE1_info_particiones_interiores_" & Get_idioma_en_tres_caracteres() & ".rtf", "Particiones interiores", "", "")
	End Sub
	Private Sub Control_informacion_HE1_ficha2_2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Control_informacion_HE1_ficha2_2.Load
		Por_informacions(Control_informacion_HE1_ficha2_2, "DB_HE1_info_particiones_interiores_" & Get_idioma_en_tres_caracteres() & ".rtf", "Particiones interiores", "", "")
	End Sub
#End Region

#Region "Medianerias"
    ''' <summary>
    ''' The party-wall help icons follow the same naming rule, with "Medianerías" passed as the
    ''' title.
    ''' </summary>
    Private Sub Control_informacion_HE1_medianerias_1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Control_informacion_HE1_medianerias_1.Load
        Por_informacions(Control_informacion_HE1_medianerias_1, "DB_HE1_info_medianerias_" & Get_idioma_en_tres_caracteres() & ".rtf", "Medianerías", "", "")
    End Sub
	Private Sub Control_informacion_HE1_medianerias_2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Control_informacion_HE1_medianerias_2.Load
		Por_informacions(Control_informacion_HE1_medianerias_2, "DB_HE1_info_medianerias_" & Get_idioma_en_tres_caracteres() & ".rtf", "Medianerías", "", "")
	End Sub
#End Region

#Region "PRIMER METRO"
    ''' <summary>
    ''' The title argument here is a single space rather than an empty string; the last two
    ''' arguments are empty in every call in this file.
    ''' </summary>
    Private Sub Control_informacion_HE1_PrimerMetro_1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Control_informacion_HE1_PrimerMetro_1.Load
        Por_informacions(Control_informacion_HE1_PrimerMetro_1, "DB_HE1_info_primer_metro_" & Get_idioma_en_tres_caracteres() & ".rtf", " ", "", "")
    End Sub
	Private Sub Control_informacion_HE1_PrimerMetro_2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Control_informacion_HE1_PrimerMetro_2.Load
		Por_informacions(Control_informacion_HE1_PrimerMetro_2, "DB_HE1_info_primer_metro_" & Get_idioma_en_tres_caracteres() & ".rtf", " ", "", "")
	End Sub
#End Region
#End Region


	''' <summary>
	''' These three controls are declared WithEvents but created in crear_textControlHE3, so they
	''' are Nothing until that method runs.
	''' </summary>
	Friend WithEvents TextControl_invisible As controles.TextControl_01
	Friend WithEvents TextControl_011 As controles.TextControl_01
	Friend WithEvents Control_informacion_vivienda As controles.Control_informacion

    ''' <summary>
    ''' Must run before cargar_textcontrol_HE3 or grabar_textcontrol_HE3, because both read
    ''' TextControl_011 and the load path is built from its Name.
    ''' </summary>
    Private Sub crear_textControlHE3()
        Me.Control_informacion_vivienda = New controles.Control_informacion()
        Me.Control_informacion_vivienda.BackColor = System.Drawing.Color.White
        Me.Control_informacion_vivienda.CorDeFondo = System.Drawing.Color.White
        Me.Control_informacion_vivienda.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_vivienda.Location = New System.Drawing.Point(740, 9)
        Me.Control_informacion_vivienda.Name = "Control_informacion_vivienda"
        Me.Control_informacion_vivienda.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_vivienda.TabIndex = 317
        Me.Control_informacion_vivienda.BringToFront()

        Me.TextControl_invisible = New controles.TextControl_01()
        Me.TextControl_011 = New controles.TextControl_01()

        ' Layout is suspended on the form and on the panel while the controls are configured and
        ' added. It is resumed with False, so no immediate layout pass is forced.
        Me.SuspendLayout()
        pnl_HE_Seccion3_1.SuspendLayout()
        '
        'TextControl_invisible
        '
        Me.TextControl_invisible.Location = New System.Drawing.Point(60, 222)
        Me.TextControl_invisible.Name = "TextControl_invisible"
        Me.TextControl_invisible.Size = New System.Drawing.Size(580, 148)
        Me.TextControl_invisible.TabIndex = 0
        '
        'TextControl_011
        '
        Me.TextControl_011.Location = New System.Drawing.Point(12, 52)
        Me.TextControl_011.Name = "TextControl_011"
        Me.TextControl_011.Size = New System.Drawing.Size(780, 448)
        Me.TextControl_011.TabIndex = 1
        ' In WinForms, controls added earlier sit higher in the z-order. The info icon therefore
        ' stays above the large editor, and TextControl_invisible goes to the back.
        pnl_HE_Seccion3_1.Controls.Add(Me.Control_informacion_vivienda)
        pnl_HE_Seccion3_1.Controls.Add(Me.TextControl_011)
        pnl_HE_Seccion3_1.Controls.Add(Me.TextControl_invisible)
        pnl_HE_Seccion3_1.ResumeLayout(False)
        Me.ResumeLayout(False)


    End Sub
    Private Sub cargar_textcontrol_HE3()
        Dim array_textcontrol_02() As controles.TextControl_01
        ReDim array_textcontrol_02(0)
        array_textcontrol_02(0) = TextControl_011
		' Primary folder is ruta_proyecto\07 BD\Textos\HE3_vivienda.
		Dim ruta_textos As String = ruta_proyecto & System.IO.Path.DirectorySeparatorChar & "07 BD" & System.IO.Path.DirectorySeparatorChar & "Textos" & System.IO.Path.DirectorySeparatorChar & "HE3_vivienda"
		' The existence test looks for a file named after the control, "TextControl_011", inside
		' that folder. The whole folder is kept or replaced based on that one file.
		Dim ruta_informes As String = ruta_textos & System.IO.Path.DirectorySeparatorChar & TextControl_011.Name
		' If the project has no saved text yet, loading switches to the HE3_vivienda folder under
		' the process working directory.
		If Not System.IO.File.Exists(ruta_informes) Then
			ruta_textos = System.Environment.CurrentDirectory & System.IO.Path.DirectorySeparatorChar & "07 BD\Textos" & System.IO.Path.DirectorySeparatorChar & "HE3_vivienda"
		End If
		' Loads text into the one-element control array from whichever folder was chosen.
		funciones.funciones.Cargar_TextControis(array_textcontrol_02, ruta_textos)
    End Sub
    Private Sub grabar_textcontrol_HE3()
        Dim array_textcontrol_02() As controles.TextControl_01
        ReDim array_textcontrol_02(0)
        array_textcontrol_02(0) = TextControl_011

        ' Saving happens only when tipo_edificio is 1, 2 or 3. A result of 0 means no connection,
        ' a query message or no rows, so nothing is written in those cases.
        Select Case obtener_tipo_obra()
            Case 1, 2, 3
				' Always saves to the project folder, never to the working-directory fallback that
				' loading may have used.
				funciones.funciones.Gardar_TextControis(array_textcontrol_02, ruta_proyecto & System.IO.Path.DirectorySeparatorChar & "07 BD" & System.IO.Path.DirectorySeparatorChar & "Textos" & System.IO.Path.DirectorySeparatorChar & "HE3_vivienda")
        End Select

	End Sub
    ''' <summary>
    ''' Returns 0 unless a connection exists, the query returns no message and at least one row is
    ''' present. Only the first row of Datos_Proyecto is read.
    ''' </summary>
    Private Function obtener_tipo_obra() As Integer
		Dim tipo_obra As Integer = 0

		If Not (oconn_P Is Nothing) Then
			Dim comando As New Acceso_datos.Acceso_datos
			comando.conexion = oconn_P

			Dim sentencia_sql As String = "SELECT * FROM Datos_Proyecto"
			Dim mensaxe As String

			Dim rs As System.Data.DataSet
			rs = comando.ejecuta_consulta(sentencia_sql, mensaxe)

			' An empty mensaxe is taken as a successful query; any text in it skips reading the
			' row.
			If mensaxe = "" Then
				If rs.Tables(0).Rows.Count > 0 Then
					tipo_obra = funciones.funciones.FixNull(rs.Tables(0).Rows(0).Item("tipo_edificio"))
				End If
			End If
			' cerrar_conexion is called whenever a connection was present, whether or not the
			' query succeeded.
			comando.cerrar_conexion()
		End If

		Return tipo_obra
    End Function
    Private Sub inicializar_controles_260508()
    End Sub

    ''' <summary>
    ''' Joins the closure names from the six "baja" orientation arrays in the order N, E, O, S, SE,
    ''' SO, then blanks repeats while keeping the first occurrence. The length does not change, so
    ''' callers get "" entries. Example: N gives ["A","B"] and E gives ["A"]; the joined array is
    ''' ["A","B","A"], which becomes ["A","B",""].
    ''' </summary>
    Private Function obten_peches_empregados_baixa() As String()
        Dim vec_paramentos() As String
        ReDim vec_paramentos(-1)
        vec_paramentos = xunta_arrays(vec_paramentos, peches_segundo_orientacion(arrayMurosN_baja, 4))
        vec_paramentos = xunta_arrays(vec_paramentos, peches_segundo_orientacion(arrayMurosE_baja, 1))
        vec_paramentos = xunta_arrays(vec_paramentos, peches_segundo_orientacion(arrayMurosO_baja, 2))
        vec_paramentos = xunta_arrays(vec_paramentos, peches_segundo_orientacion(arrayMurosS_baja, 3))
        vec_paramentos = xunta_arrays(vec_paramentos, peches_segundo_orientacion(arrayMurosSE_baja, 6))
        vec_paramentos = xunta_arrays(vec_paramentos, peches_segundo_orientacion(arrayMurosSO_baja, 5))

        For i As Integer = 0 To vec_paramentos.Length - 1
            ' Index 0 is never blanked because nothing comes before it.
            If Not vec_paramentos(i) = "" And Not vec_paramentos(i) Is Nothing And i > 0 Then
                For j As Integer = 0 To i - 1
                    ' Entries that were already blanked are skipped by the non-empty check, so
                    ' they never cause a later match.
                    If vec_paramentos(j) = vec_paramentos(i) And Not vec_paramentos(j) = "" Then
                        vec_paramentos(i) = ""
                    End If
                Next
            End If
        Next

        Return vec_paramentos
    End Function
    ''' <summary>
    ''' For group codes 1 to 6 each element contributes its sNomePeche in array order. Codes 7 to
    ''' 16, and any other value, give an empty array whatever the input.
    ''' </summary>
    Private Function peches_segundo_orientacion(ByVal arrayPeches() As paramentos_peches, ByVal tipo As Tipo_Paramento_Peche) As String()
        Dim vec_paramentos() As String
        ReDim vec_paramentos(-1)
        For i As Integer = 0 To arrayPeches.Length - 1
            Select Case tipo
                Case 1, 6, 5, 3, 2, 4
                    ' Grows the result by one slot per element and writes the name into the new
                    ' last slot.
                    ReDim Preserve vec_paramentos(vec_paramentos.Length)
                    vec_paramentos(vec_paramentos.Length - 1) = arrayPeches(i).sNomePeche
                Case 7, 8, 9, 10, 16, 11, 12, 13, 14, 15
            End Select
        Next
        Return vec_paramentos
    End Function

#Region "Xestión de peches das fichas"
	''' <summary>
	''' Searches only the first PasosTotales entries of paneles, and only when PasosTotales does not
	''' exceed paneles.Length. If names repeat, the last match wins. If nothing matches, the state
	''' stays unchanged.
	''' </summary>
	Public Sub Ir_ao_panel(ByVal nome_panel As String)
		Dim seccion_actualizada As Integer = progressCaracteristicas.PasosTotales
		If Not (paneles Is Nothing) Then
			Dim Encontrado As Integer = -1
			If seccion_actualizada <= paneles.Length Then
				For i As Integer = 0 To seccion_actualizada - 1
					If Not (paneles(i) Is Nothing) Then
						If paneles(i).Name = nome_panel Then
							Encontrado = i
						End If
					End If
				Next
				If Encontrado > -1 Then
					panel_actual = Encontrado
					paneles(panel_actual).Visible = True
					paneles(panel_actual).BringToFront()
					' PosicionActual is one-based. Example: a match at index 2 sets panel_actual
					' to 2 and PosicionActual to 3. No other panel is hidden here; the found one
					' is only shown and brought to front.
					progressCaracteristicas.PosicionActual = panel_actual + 1
					comprobar_lb_siguiente_y_anterior()
				End If
			End If
		End If
	End Sub
    ''' <summary>
    ''' Codes 4, 1, 2, 3, 6 and 5 go with the N, E, O, S, SE and SO wall arrays, and 9 goes with the
    ''' roof/skylight array. The last argument, 2 for "baja" arrays and 1 for "alta", picks the
    ''' update path.
    ''' </summary>
    Private Sub ComprobaPeche(ByVal nombre_tipo As String, ByVal peche_modif As peche)
        ComprobaPeche_segunClase(nombre_tipo, peche_modif, arrayMurosN_baja, 4, 2)
        ComprobaPeche_segunClase(nombre_tipo, peche_modif, arrayMurosE_baja, 1, 2)
        ComprobaPeche_segunClase(nombre_tipo, peche_modif, arrayMurosO_baja, 2, 2)
        ComprobaPeche_segunClase(nombre_tipo, peche_modif, arrayMurosS_baja, 3, 2)
        ComprobaPeche_segunClase(nombre_tipo, peche_modif, arrayMurosSE_baja, 6, 2)
        ComprobaPeche_segunClase(nombre_tipo, peche_modif, arrayMurosSO_baja, 5, 2)
        ComprobaPeche_segunClase(nombre_tipo, peche_modif, arrayCubiertasLucernarios_baja, 9, 2)
        ComprobaPeche_segunClase(nombre_tipo, peche_modif, arrayMurosN_alta, 4, 1)
        ComprobaPeche_segunClase(nombre_tipo, peche_modif, arrayMurosE_alta, 1, 1)
        ComprobaPeche_segunClase(nombre_tipo, peche_modif, arrayMurosO_alta, 2, 1)
        ComprobaPeche_segunClase(nombre_tipo, peche_modif, arrayMurosS_alta, 3, 1)
        ComprobaPeche_segunClase(nombre_tipo, peche_modif, arrayMurosSE_alta, 6, 1)
        ComprobaPeche_segunClase(nombre_tipo, peche_modif, arrayMurosSO_alta, 5, 1)
        ComprobaPeche_segunClase(nombre_tipo, peche_modif, arrayCubiertasLucernarios_alta, 9, 1)

    End Sub
    ''' <summary>
    ''' Every element whose sNomePeche equals the closure's nome triggers an update. If several
    ''' elements share the name, the update runs once per match.
    ''' </summary>
    Private Sub ComprobaPeche_segunClase(ByVal nombre As String, ByVal peche_modificado As peche, ByVal array_paramentos() As paramentos_peches, ByVal tipo_paramento As Tipo_Paramento_Peche, ByVal tipo_carga As Tipo_carga_Termica)
        For i As Integer = 0 To array_paramentos.Length - 1
            If array_paramentos(i).sNomePeche = peche_modificado.nome Then
                ' Must be set before the update, because the maximum check in the update methods
                ' reads sNombreGrupoParamentos.
                ParamentoActual.sNombreGrupoParamentos = tipo_paramento
                Select Case tipo_carga
                    Case 2
                        actualiza_valores_modificados_X_condensaciones_baja(array_paramentos, i, peche_modificado)
                    Case 1
                        actualiza_valores_modificados_X_condensaciones_alta(array_paramentos, i, peche_modificado)
                End Select
            End If
        Next
    End Sub
    ''' <summary>
    ''' Works on the array returned by ObtenDatosParamentos, indexed with the caller's position. Kc
    ''' is formatted to three decimals before it is stored, so 0.4567 becomes "0.457".
    ''' </summary>
    Private Sub actualiza_valores_modificados_X_condensaciones_baja(ByVal array() As paramentos_peches, ByVal posicion As Integer, ByVal peche As peche)
        Dim array_paramentos() As paramentos_peches = ObtenDatosParamentos()
        array_paramentos(posicion).dTransmitancia = Format(peche.Kc, "0.000")
        ' Recalculation runs before the maximum check, the table refresh and the warnings, so all
        ' three see the new transmittance.
        calcula_valores_baja(array_paramentos, False, 4)
        comprueba_valor_max_baixa(ParamentoActual.sNombreGrupoParamentos)
        actualizaValorTbCaracteristicas()
        ComprobaAdvertencias_baja()
    End Sub
    ''' <summary>
    ''' Mirror of the "baja" path using the AltaCarga data, calculation and table refresh.
    ''' </summary>
    Private Sub actualiza_valores_modificados_X_condensaciones_alta(ByVal array() As paramentos_peches, ByVal posicion As Integer, ByVal peche As peche)
        Dim array_paramentos() As paramentos_peches = ObtenDatosParamentos_AltaCarga()
        array_paramentos(posicion).dTransmitancia = Format(peche.Kc, "0.000")
        calcula_valores_alta(array_paramentos, False, 4)
        comprueba_valor_max_alta(ParamentoActual.sNombreGrupoParamentos)
        actualizaValorTbCaracteristicas_AltaCarga()
        ComprobaAdvertencias_alta()
    End Sub
    ''' <summary>
    ''' Refreshes all sixteen condensation sheets, eight "baixa" and eight "alta", in that order.
    ''' </summary>
    Private Sub comprueba_todas_condensaciones()
        comprueba_control_condensaciones(Control_DB_HE_ficha_condensaciones_paramentos_baixa1)
        comprueba_control_condensaciones(Control_DB_HE_ficha_condensaciones_paramentos_baixa2)
        comprueba_control_condensaciones(Control_DB_HE_ficha_condensaciones_paramentos_baixa3)
        comprueba_control_condensaciones(Control_DB_HE_ficha_condensaciones_paramentos_baixa4)
        comprueba_control_condensaciones(Control_DB_HE_ficha_condensaciones_paramentos_baixa5)
        comprueba_control_condensaciones(Control_DB_HE_ficha_condensaciones_paramentos_baixa6)
        comprueba_control_condensaciones(Control_DB_HE_ficha_condensaciones_paramentos_baixa7)
        comprueba_control_condensaciones(Control_DB_HE_ficha_condensaciones_paramentos_baixa8)
        comprueba_control_condensaciones(Control_DB_HE_ficha_condensaciones_paramentos_alta1)
        comprueba_control_condensaciones(Control_DB_HE_ficha_condensaciones_paramentos_alta2)
        comprueba_control_condensaciones(Control_DB_HE_ficha_condensaciones_paramentos_alta3)
        comprueba_control_condensaciones(Control_DB_HE_ficha_condensaciones_paramentos_alta4)
        comprueba_control_condensaciones(Control_DB_HE_ficha_condensaciones_paramentos_alta5)
        comprueba_control_condensaciones(Control_DB_HE_ficha_condensaciones_paramentos_alta6)
        comprueba_control_condensaciones(Control_DB_HE_ficha_condensaciones_paramentos_alta7)
        comprueba_control_condensaciones(Control_DB_HE_ficha_condensaciones_paramentos_alta8)
    End Sub
    Private Sub comprueba_control_condensaciones(ByVal control As controles.control_DB_HE_ficha_condensaciones_paramentos)
        ' Skips sheets whose closure is empty, has no name or has no materials. The others reload
        ' the closure by name from the project connection and recompute pressures, so stored
        ' sheets reflect current database data.
        If Not (control.Peche.vacio) And Not (control.Peche.nome Is Nothing) And Not (control.Peche.materiais Is Nothing) Then
            control.Peche = funciones.funciones.cargar_cerramiento_CTE(control.Peche.nome, oconn_P)
            control.calcula_Presions(False)
        End If
    End Sub
    ''' <summary>
    ''' Recalculates every group code from 1 to 16 for the "baja" set first, then the "alta" set.
    ''' The order inside each set is walls, then floors and roofs, then openings.
    ''' </summary>
    Private Sub comprobar_valores_max_y_med_peches()
        comprobar_valores_max_y_med_peches_baixa(4)
        comprobar_valores_max_y_med_peches_baixa(1)
        comprobar_valores_max_y_med_peches_baixa(2)
        comprobar_valores_max_y_med_peches_baixa(3)
        comprobar_valores_max_y_med_peches_baixa(6)
        comprobar_valores_max_y_med_peches_baixa(5)
        comprobar_valores_max_y_med_peches_baixa(7)
        comprobar_valores_max_y_med_peches_baixa(8)
        comprobar_valores_max_y_med_peches_baixa(9)
        comprobar_valores_max_y_med_peches_baixa(10)
        comprobar_valores_max_y_med_peches_baixa(14)
        comprobar_valores_max_y_med_peches_baixa(11)
        comprobar_valores_max_y_med_peches_baixa(12)
        comprobar_valores_max_y_med_peches_baixa(13)
        comprobar_valores_max_y_med_peches_baixa(16)
        comprobar_valores_max_y_med_peches_baixa(15)

        comprobar_valores_max_y_med_peches_alta(4)
        comprobar_valores_max_y_med_peches_alta(1)
        comprobar_valores_max_y_med_peches_alta(2)
        comprobar_valores_max_y_med_peches_alta(3)
        comprobar_valores_max_y_med_peches_alta(6)
        comprobar_valores_max_y_med_peches_alta(5)
        comprobar_valores_max_y_med_peches_alta(7)
        comprobar_valores_max_y_med_peches_alta(8)
        comprobar_valores_max_y_med_peches_alta(9)
        comprobar_valores_max_y_med_peches_alta(10)
        comprobar_valores_max_y_med_peches_alta(14)
        comprobar_valores_max_y_med_peches_alta(11)
        comprobar_valores_max_y_med_peches_alta(12)
        comprobar_valores_max_y_med_peches_alta(13)
        comprobar_valores_max_y_med_peches_alta(16)
        comprobar_valores_max_y_med_peches_alta(15)
    End Sub
    ''' <summary>
    ''' Maps each group code to its "baja" array. Codes 4, 1, 2, 3, 6 and 5 are walls by
    ''' orientation; 7, 8, 9 and 10 are the C_Ter walls, floors, roofs and skylights; 14, 11, 12,
    ''' 13, 16 and 15 are openings by orientation.
    ''' </summary>
    Private Sub comprobar_valores_max_y_med_peches_baixa(ByVal ubicacion As Tipo_Paramento_Peche)
        Dim array() As paramentos_peches
        Select Case ubicacion
            Case 4
                array = arrayMurosN_baja
            Case 1
                array = arrayMurosE_baja
            Case 2
                array = arrayMurosO_baja
            Case 3
                array = arrayMurosS_baja
            Case 6
                array = arrayMurosSE_baja
            Case 5
                array = arrayMurosSO_baja
            Case 7
                array = arrayMurosC_Ter_baja
            Case 8
                array = arraySuelos_baja
            Case 9
                array = arrayCubiertasLucernarios_baja
            Case 10
                array = arrayLucernarios_baja
            Case 14
                array = arrayHuecosN_baja
            Case 11
                array = arrayHuecosE_baja
            Case 12
                array = arrayHuecosO_baja
            Case 13
                array = arrayHuecosS_baja
            Case 16
                array = arrayHuecosSE_baja
            Case 15
                array = arrayHuecosSO_baja
        End Select
        ' Recalculation, with True here where the edit path passes False, comes before the warning
        ' and maximum checks, which rely on the recalculated values.
        calcula_valores_baja(array, True, ubicacion)
        ComprobaAdvertencias_baja()
        comprueba_valor_max_baixa(ubicacion)
    End Sub

#End Region

End Class
