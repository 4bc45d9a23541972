' Saves the map point and the location data derived from it into the project database, and drives
' the map form's reactions to map choice, clicks, altitude edits and municipality loading.
' calcular_e_gardar_datos_localizacion calls actualizar_coordenadas and then guardar_datos_mapa,
' which writes Coordenadas_Mapa, Datos_Localizacion and DB_HE_Valores on conexion_P, and, when
' gardar is set, Datos_Proyecto there and Proyectos on conexion_G. The handlers share form fields
' such as x_mapa, y_mapa, dValorAltura and the sZona… strings, which guardar_datos_mapa later
' reads. Map clicks only compute data while the province map, index 0 of cbx_tipo_mapa, is shown.
Imports OleDb
Imports funciones.funciones
Imports formulario_resx
Imports Acceso_datos.Acceso_datos
Imports controles
Imports Idiomas

Partial Public Class form_mapa
    Inherits form_resx







    ''' <summary>
    ''' Kind of coordinate passed to calcular_datos; the mouse handler in this part passes utm.
    ''' </summary>
    Public Enum tipo_coordenada As Integer
        utm = 0
        xy = 1
    End Enum


#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Doubles every occurrence of the delimiter so the value can sit inside a literal quoted with
    ''' it, e.g. a"b becomes a""b. The default matches the double-quoted literals built below; pass
    ''' "'" for single-quoted literals, as the DB_HE_Valores insert does.
    ''' </summary>
    Private Shared Function escapar_sql(ByVal valor As String, Optional ByVal comilla As String = """") As String
        Return Replace(valor, comilla, comilla & comilla)
    End Function

    ''' <summary>
    ''' Each table is written as an upsert: a SELECT counts the rows, then an UPDATE with no WHERE
    ''' overwrites every existing row, or an INSERT adds the first one, so each table is kept as a
    ''' single-row store. An empty mensaxe is taken as success, and nothing runs without conexion_P.
    ''' </summary>
    Private Sub guardar_datos_mapa()

        Dim a As Acceso_datos.Acceso_datos , mensaxe, consulta As String
        Dim ds As DataSet
        Dim aMensaxes() As String, ruta_consulta As String

        If Not conexion_P Is Nothing Then
            consulta = "SELECT * " & _
                       "FROM Coordenadas_Mapa"
            a = New Acceso_datos.Acceso_datos
            a.conexion = conexion_P
            ds = a.ejecuta_consulta(consulta, mensaxe)

            If mensaxe = "" Then
                If ds.Tables(0).Rows.Count > 0 Then
                    ' x_mapa and y_mapa are concatenated without escaping, using their own string
                    ' conversion inside the quotes.
                    consulta = "UPDATE Coordenadas_Mapa SET " & _
                               "huso_utm = """ & escapar_sql(txt_huso_UTM.Text) & """, " & _
                               "coordenada_x_utm = """ & escapar_sql(txt_X_UTM.Text) & """, " & _
                               "coordenada_y_utm = """ & escapar_sql(txt_Y_UTM.Text) & """, " & _
                               "coordenada_x = """ & x_mapa & """, " & _
                               "coordenada_y = """ & y_mapa & """"
                    mensaxe = a.ejecuta_actualizacion(consulta)
                Else
                    consulta = "INSERT INTO Coordenadas_Mapa (huso_utm, coordenada_x_utm, coordenada_y_utm, coordenada_x, coordenada_y) " & _
                               "VALUES (""" & escapar_sql(txt_huso_UTM.Text) & """, " & _
                               " """ & escapar_sql(txt_X_UTM.Text) & """, " & _
                               " """ & escapar_sql(txt_Y_UTM.Text) & """, " & _
                               " """ & x_mapa & """, " & _
                               " """ & y_mapa & """)"
                    mensaxe = a.ejecuta_actualizacion(consulta)
                End If
            End If

            ' Runs whether or not the Coordenadas_Mapa step succeeded, because mensaxe is
            ' overwritten by this query's result.
            consulta = "SELECT * " & _
                       "FROM Datos_Localizacion"
            ds = a.ejecuta_consulta(consulta, mensaxe)

            If mensaxe = "" Then

                If ds.Tables(0).Rows.Count > 0 Then
                    ' Every value is quoted except the two CTE integers, which go in as bare
                    ' numbers.
                    consulta = "UPDATE Datos_Localizacion SET " & _
                               "zona_temp_grados_dia = """ & escapar_sql(sZonaGradoDiaAnual) & """, " & _
                               "zona_temp_minima = """ & escapar_sql(sZonaTempMinMedia) & """, " & _
                               "zona_sismica = """ & escapar_sql(sZonaSismica) & """, " & _
                               "zona_eolica = """ & escapar_sql(sZonaEolica) & """, " & _
                               "sZonaEolicaCTE = """ & escapar_sql(sZonaEolicaCTE) & """, " & _
                               "sZonaTermicaCTE = """ & escapar_sql(sZonaTermicaCTE) & """, " & _
                               "temp_minima = """ & escapar_sql(txt_minimas_media.Text) & """, " & _
                               "raios_por_km2 = """ & escapar_sql(Txt_valor_zona_raios.Text) & """, " & _
                               "valor_zona_sismica = """ & dValorZonaSismica & """, " & _
                               "dValorAltura = """ & dValorAltura & """, " & _
                               "valor_zona_climatica_CTE = " & iValorZonaClimaticaCTE & ", " & _
                               "iValorZonaPluviometricaCTE = " & iValorZonaPluviometricaCTE & ", " & _
                               "temp_terreno = """ & escapar_sql(txt_valor_temp_terreno.Text) & """"

                Else
                    consulta = "INSERT INTO Datos_Localizacion (zona_temp_grados_dia, zona_temp_minima," & _
                                        "zona_sismica,zona_eolica, sZonaEolicaCTE, sZonaTermicaCTE, temp_minima, raios_por_km2, valor_zona_sismica, dValorAltura, temp_terreno, valor_zona_climatica_CTE, iValorZonaPluviometricaCTE) " & _
                               "VALUES (""" & escapar_sql(sZonaGradoDiaAnual) & """, " & _
                               " """ & escapar_sql(sZonaTempMinMedia) & """, " & _
                               " """ & escapar_sql(sZonaSismica) & """, " & _
                               " """ & escapar_sql(sZonaEolica) & """, " & _
                               " """ & escapar_sql(sZonaEolicaCTE) & """, " & _
                               " """ & escapar_sql(sZonaTermicaCTE) & """, " & _
                               " """ & escapar_sql(txt_minimas_media.Text) & """, " & _
                               " """ & escapar_sql(Txt_valor_zona_raios.Text) & """, " & _
                               " """ & dValorZonaSismica & """, " & _
                               " """ & dValorAltura & """, " & _
                               " """ & escapar_sql(txt_valor_temp_terreno.Text) & """, " & _
                               iValorZonaClimaticaCTE & ", " & _
                               iValorZonaPluviometricaCTE & ")"
                End If
                ' One execution serves both the UPDATE and the INSERT branch.
                mensaxe = a.ejecuta_actualizacion(consulta)

                a.cerrar_conexion()
                ReDim aMensaxes(1)
                ' DB_HE_Valores is emptied and refilled with one row, giving it the same
                ' single-row shape as the other tables. Its literals use single quotes, so the
                ' climatic zone text is escaped with "'".
                aMensaxes(0) = "delete from DB_HE_Valores"
                aMensaxes(1) = "insert into DB_HE_Valores (zona_climatica,altura_localidade) " & _
                               " values ('" & escapar_sql(Txt_valor_zona_climatica.Text, "'") & "','" & obten_doble(dValorAltura) & "')"

                mensaxe = a.ejecuta_multiples_actualizaciones(aMensaxes)
            End If


            ' Only when gardar is set are the municipality and province copied into the project's
            ' own record and into the shared project list.
            If gardar Then
                'Actualizamos el proyecto gardado
                consulta = "SELECT * " & _
                           "FROM Datos_Proyecto"
                ds = a.ejecuta_consulta(consulta, mensaxe)
                If mensaxe = "" Then
                    If ds.Tables(0).Rows.Count > 0 Then
                        ' ruta_consulta is read only when Datos_Proyecto already has a row. After
                        ' an INSERT it stays empty, so the Proyectos step below is skipped.
                        ruta_consulta = CStr(ds.Tables(0).Rows(0).Item("ruta_proyecto"))
                        consulta = "UPDATE Datos_Proyecto SET " & _
                                   "municipio = """ & escapar_sql(cbx_municipio.Text) & """, " & _
                                   "provincia= """ & escapar_sql(txt_provincia.Text) & """"
                    Else
                        consulta = "INSERT INTO Datos_Proyecto (municipio, provincia) " & _
                                   "VALUES (""" & escapar_sql(cbx_municipio.Text) & """, " & _
                                   " """ & escapar_sql(txt_provincia.Text) & """)"
                    End If
                    mensaxe = a.ejecuta_actualizacion(consulta)

                    a.cerrar_conexion()
                End If
                If Not String.IsNullOrEmpty(ruta_consulta) Then
                ' The same accessor is pointed at conexion_G. Rows are matched by ruta_proyecto,
                ' so only this project's entry is updated, or created if missing.
                a.conexion = conexion_G
                consulta = "SELECT * " & _
                       "FROM Proyectos where ruta_proyecto = """ & escapar_sql(ruta_consulta) & """"
                ds = a.ejecuta_consulta(consulta, mensaxe)
                If mensaxe = "" Then
                    If ds.Tables(0).Rows.Count > 0 Then
                        consulta = "UPDATE Proyectos SET " & _
                                   "municipio = """ & escapar_sql(cbx_municipio.Text) & """, " & _
                                   "provincia= """ & escapar_sql(txt_provincia.Text) & """ where ruta_proyecto = """ & escapar_sql(ruta_consulta) & """"
                    Else
                        consulta = "INSERT INTO Proyectos (municipio, provincia,ruta_proyecto) " & _
                                   "VALUES (""" & escapar_sql(cbx_municipio.Text) & """, " & _
                                   " """ & escapar_sql(txt_provincia.Text) & """,""" & escapar_sql(ruta_consulta) & """)"
                    End If
                    mensaxe = a.ejecuta_actualizacion(consulta)

                    a.cerrar_conexion()
                End If
                End If
            End If
        End If
    End Sub

#End Region

    ''' <summary>
    ''' Opens the province map file only to learn its width and height. Both the stream and the
    ''' image are released by Using. The colour reflects the visible flag, and the marker is moved
    ''' only when the point lies inside the map, bounds included. The 4-pixel offset centres the 8×8
    ''' panel: a click at (100, 50) puts the panel at (96, 46). A point outside the bounds changes
    ''' only the colour.
    ''' </summary>
    Private Sub visualizar_puntos(ByVal visible As Boolean, Optional ByVal coor_X As Integer = 0, Optional ByVal coor_Y As Integer = 0)

        Using fs As New System.IO.FileStream(fich_mapa_provincias, System.IO.FileMode.Open, System.IO.FileAccess.Read), TmpMapa As Image = Image.FromStream(fs, False, False)

        If visible Then
            pnl_punto.BackColor = Color.Green
        Else
            pnl_punto.BackColor = Color.Red
        End If

        If coor_X >= 0 And coor_X <= TmpMapa.Width And coor_Y >= 0 And coor_Y <= TmpMapa.Height Then
            pnl_punto.Location = New Point(coor_X - 4, coor_Y - 4)
            pnl_punto.parpadear(0.5, New Size(8, 8), pnl_punto.Location, True)
            pnl_punto.Visible = True
        End If
        End Using

    End Sub

    ''' <summary>
    ''' Case indexes follow the order in which inicializar_cbx_tipo_mapa adds the items. Each case
    ''' loads a fresh Bitmap from its file, and lbl_info shows only with the province map.
    ''' </summary>
    Private Sub cbx_tipo_mapa_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbx_tipo_mapa.SelectedIndexChanged

        Dim anterior As Image = pbx_dibujo_mapa.Image
        Select Case cbx_tipo_mapa.SelectedIndex
            Case 0
                pbx_dibujo_mapa.Image = New Bitmap(fich_mapa_provincias)
                lbl_info.Visible = True
            Case 1
                pbx_dibujo_mapa.Image = New Bitmap(mapa_zonas_climaticas_CTE)
                lbl_info.Visible = False
            Case 2
                pbx_dibujo_mapa.Image = New Bitmap(mapa_zona_raios)
                lbl_info.Visible = False
            Case 3
                pbx_dibujo_mapa.Image = New Bitmap(mapa_zona_eolicas_CTE)
                lbl_info.Visible = False
            Case 4
                pbx_dibujo_mapa.Image = New Bitmap(mapa_zonas_pluviometricas_CTE)
                lbl_info.Visible = False

            Case 5
                pbx_dibujo_mapa.Image = New Bitmap(mapa_zona_temp_minima)
                lbl_info.Visible = False
            Case 6
                pbx_dibujo_mapa.Image = New Bitmap(mapa_zona_grados_dia)
                lbl_info.Visible = False
            Case 7
                pbx_dibujo_mapa.Image = New Bitmap(mapa_zona_eolicas)
                lbl_info.Visible = False
            Case 8
                pbx_dibujo_mapa.Image = New Bitmap(mapa_zona_sismica)
                lbl_info.Visible = False

        End Select
        ' Frees the replaced image once the new one is set. For an index outside 0–8 the image is
        ' unchanged, so the identity check keeps it from being disposed while still displayed.
        If anterior IsNot Nothing AndAlso anterior IsNot pbx_dibujo_mapa.Image Then anterior.Dispose()

    End Sub

    ''' <summary>
    ''' Refills the given combo with the province's municipalities from conexion_CAT, sorted by
    ''' name. SelectionLength grows to the length of the longest name added. With no rows the combo
    ''' is left empty. Otherwise the first item is selected, which raises the combo's
    ''' SelectedIndexChanged handler if one is attached.
    ''' </summary>
    Public Sub cargar_municipio(ByRef cbx As controles.control_combo_flat, ByVal provincia As String)

        Dim a As New Acceso_datos.Acceso_datos
        Dim ds As DataSet
        Dim mensaxe, consulta, municipio As String
        Dim i As Integer


        cbx.Items.Clear()
        cbx.Text = ""
        a.conexion = conexion_CAT

        consulta = "SELECT Municipios.Municipio " & _
                    "FROM Municipios " & _
                        "INNER JOIN Provincias ON Municipios.CodigoProvincia=Provincias.CodigoProvincia " & _
                     "WHERE (Provincias.Provincia=""" & escapar_sql(provincia) & """ ) " & _
                     "order by 1 "
        ds = a.ejecuta_consulta(consulta, mensaxe)

        If ds.Tables(0).Rows.Count > 0 Then
            For i = 0 To ds.Tables(0).Rows.Count - 1
                municipio = FixNull(ds.Tables(0).Rows(i).Item("Municipio"))
                If municipio.Length > cbx.SelectionLength Then
                    cbx.SelectionLength = municipio.Length
                End If
                cbx.Items.Add(municipio)
            Next i
            cbx.SelectedIndex = 0
        End If
    End Sub

    ''' <summary>
    ''' Clicks are turned into coordinates only on the province map. On any other map, message 122
    ''' is shown instead.
    ''' </summary>
    Private Sub pbx_dibujo_mapa_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pbx_dibujo_mapa.MouseDown

        If cbx_tipo_mapa.SelectedIndex = 0 Then
            calcular_datos(e.X, e.Y, tipo_coordenada.utm)
        Else
            mostrar_mensaje(122, True, MsgBoxStyle.Exclamation, "")
        End If

    End Sub

    ''' <summary>
    ''' Closing with any result other than OK clears the form's data through
    ''' limpiar_datos_formulario, so cancelled edits are not kept.
    ''' </summary>
    Private Sub form_mapa_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        If Me.DialogResult <> Windows.Forms.DialogResult.OK Then
            limpiar_datos_formulario()
        End If
    End Sub

    ''' <summary>
    ''' Clicking a group box moves focus onto the box itself, taking it away from the field being
    ''' edited.
    ''' </summary>
    Private Sub gbx_coordenadasUTM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles gbx_coordenadasUTM.Click
        gbx_coordenadasUTM.Focus()
    End Sub

    Private Sub gbx_localizacion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles gbx_localizacion.Click
        gbx_localizacion.Focus()
    End Sub

    Private Sub gbx_Temperaturas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles gbx_Temperaturas.Click
        gbx_Temperaturas.Focus()
    End Sub

    Private Sub gbx_zonas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles gbx_zonas.Click
        gbx_zonas.Focus()
    End Sub

    ''' <summary>
    ''' The items must be added in this order, because the Select Case in
    ''' cbx_tipo_mapa_SelectedIndexChanged maps each index to a map file. Selecting index 0 at the
    ''' end raises that handler and loads the province map. The Graphics object is disposed after
    ''' all measurements.
    ''' </summary>
    Private Sub inicializar_cbx_tipo_mapa()

        Dim ancho As Integer
        Dim g As Graphics
        g = cbx_tipo_mapa.CreateGraphics()

        cbx_tipo_mapa.Items.Clear()

        cargaItemComboTipoMapa(g, "mapas_provincias", ancho)
        cargaItemComboTipoMapa(g, "mapas_zona_climatica_cte", ancho)
        cargaItemComboTipoMapa(g, "mapas_impacto_raios", ancho)
        cargaItemComboTipoMapa(g, "mapas_zona_eolica_cte_01", ancho)
        cargaItemComboTipoMapa(g, "mapas_zona_pluviometrica_cte_01", ancho)
        cargaItemComboTipoMapa(g, "mapas_t_minima_media", ancho)
        cargaItemComboTipoMapa(g, "mapas_grados_dia", ancho)
        cargaItemComboTipoMapa(g, "mapas_zona_eolica", ancho)
        cargaItemComboTipoMapa(g, "mapas_zona_sismica", ancho)
        g.Dispose()

        cbx_tipo_mapa.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Loads the localized caption for cod_msx, measures it with the combo's font and widens the
    ''' dropdown whenever this caption is wider than its current width. ancho receives only the last
    ''' measured width, not the maximum.
    ''' </summary>
    Private Sub cargaItemComboTipoMapa(ByVal g As Graphics, ByVal cod_msx As String, ByRef ancho As Integer)

        Dim mapa As String

        mapa = IdiomasUtilidades.cargar_mensaxe(cod_msx, CType(idiomaToInt(), IdiomasUtilidades.Idiomas))
        cbx_tipo_mapa.Items.Add(mapa)
        ancho = CInt(g.MeasureString(mapa, cbx_tipo_mapa.Font).Width)
        If cbx_tipo_mapa.DropDownWidth < ancho Then
            cbx_tipo_mapa.DropDownWidth = ancho
        End If
    End Sub

    ''' <summary>
    ''' Each municipality change, including the automatic selection in cargar_municipio, recomputes
    ''' dValorZonaSismica for saving.
    ''' </summary>
    Private Sub cbx_municipio_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbx_municipio.SelectedIndexChanged

        dValorZonaSismica = Calcular_valor_zona_sismica()

    End Sub

    ''' <summary>
    ''' Coordinates are refreshed before saving so that guardar_datos_mapa writes values derived
    ''' from the current point.
    ''' </summary>
    Public Sub calcular_e_gardar_datos_localizacion()

        actualizar_coordenadas()
        guardar_datos_mapa()

    End Sub

    ''' <summary>
    ''' Evaluated on demand from the current x_mapa and y_mapa, not from the stored value.
    ''' </summary>
    Public Function Get_valor_zona_climatica_CTE() As Integer
        Return calcular_zona_climatica_CTE(x_mapa, y_mapa)
    End Function

    ''' <summary>
    ''' Returns calcular_impacto_de_raios_no_terreo for the current x_mapa and y_mapa.
    ''' </summary>
    Public Function Get_valor_zona_sismica_CTE() As Double
        Return calcular_impacto_de_raios_no_terreo(x_mapa, y_mapa)
    End Function


    ''' <summary>
    ''' On a parse failure the text is reset to the last valid altitude, formatted to at most two
    ''' decimals: typing "12a" after 350.5 shows "350.5" again. That reset raises this handler once
    ''' more with parsable text. The zones are recomputed on every change. Parsing follows the
    ''' current culture's number format.
    ''' </summary>
    Private Sub Txt_altura_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_altura.TextChanged

        Try
            dValorAltura = Double.Parse(Txt_altura.Text)
        Catch err As Exception
            Txt_altura.Text = Format(dValorAltura, "#######0.##")
        End Try


        Txt_zona_termica.Text = Calcular_zona_termica_CTE()

        Txt_valor_zona_climatica.Text = CalcularZonaClimaticaCTE()

    End Sub

    ''' <summary>
    ''' Keeps sZonaTermicaCTE in step with the text box, because guardar_datos_mapa saves the field,
    ''' not the box.
    ''' </summary>
    Private Sub Txt_zona_termica_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_zona_termica.TextChanged
        sZonaTermicaCTE = Txt_zona_termica.Text
    End Sub

    ''' <summary>
    ''' Returns an empty string unless both province and municipality are filled in. Otherwise it
    ''' also stores the capital's altitude in dValorAlturaCapital. Both altitudes go through CInt,
    ''' which rounds half to even, so 350.5 becomes 350 and 351.5 becomes 352.
    ''' </summary>
    Private Function CalcularZonaClimaticaCTE() As String

        Dim iValorZonaClimaticaCTE As Integer
        Dim sValorZonaClimaticaCTE As String = ""


        iValorZonaClimaticaCTE = 0

        If txt_provincia.Text <> "" And
        cbx_municipio.Text <> "" Then

            dValorAlturaCapital = calculaAlturaCapital(conexion_CAT, txt_provincia.Text, cbx_municipio.Text)
            sValorZonaClimaticaCTE = calculaZonaClimaticaAltura(conexion_CAT, txt_provincia.Text, cbx_municipio.Text, CInt(dValorAltura), CInt(dValorAlturaCapital))

        End If

        Return sValorZonaClimaticaCTE

    End Function

#Region " Código do deseñador "

#End Region

End Class
