' Loads a location's saved map position and zone data into the form, and derives climate, wind,
' lightning and other zone values by sampling coloured map images at a pixel position.
' Inicializar_mapa reads the map coordinates, the province, the municipio and the saved zone
' values through conexion_P, and reads the province's code and thermal values through
' conexion_CAT. If comprobar_datos rejects the loaded data, it hands the stored pixel to
' calcular_datos. calcular_datos samples every zone map at a point and fills the text boxes; in
' utm mode it keeps trying nearby points until comprobar_datos accepts one. Each sampling function
' reads one pixel, parses its ARGB text and matches exact RGB triples, and also writes its result
' into form state.
Imports formulario_resx
Imports controles
Imports funciones
Imports Acceso_datos
Imports System.Drawing.Imaging


Partial Public Class form_mapa
    Inherits formulario_resx.form_resx

    ''' <summary>
    ''' Reads through both conexion_P and conexion_CAT, so both must be set before this runs. When
    ''' conexion_P is Nothing, all database work is skipped and only the combo setup and the final
    ''' completeness check run, with x_mapa and y_mapa keeping whatever values they already held.
    ''' </summary>
    Private Sub Inicializar_mapa()

        Dim consulta_sql As String
        Dim consulta_cat As String
        Dim ds As System.Data.DataSet
        Dim ds_cat As System.Data.DataSet

        Dim str_error As String
        Dim str_error_cat As String

        'inicializamos el combo de tipos de mapa
        inicializar_cbx_tipo_mapa()

        If Not conexion_P Is Nothing Then

            ' These six calls run before the Datos_Localizacion query further down, which reads
            ' these same column names.
            funciones.funciones.modifica_campo_tabla(" Datos_Localizacion ", " raios_por_km2 ", " DOUBLE ", conexion_P, "")
            funciones.funciones.modifica_campo_tabla(" Datos_Localizacion ", " valor_zona_climatica_CTE ", " DOUBLE ", conexion_P, "")
            funciones.funciones.modifica_campo_tabla(" Datos_Localizacion ", " sZonaEolicaCTE ", " TEXT(255) ", conexion_P, "")
            funciones.funciones.modifica_campo_tabla(" Datos_Localizacion ", " iValorZonaPluviometricaCTE ", " INTEGER ", conexion_P, "")
            funciones.funciones.modifica_campo_tabla(" Datos_Localizacion ", " dValorAltura ", " DOUBLE ", conexion_P, "")
            funciones.funciones.modifica_campo_tabla(" Datos_Localizacion ", " sZonaTermicaCTE ", " TEXT(255) ", conexion_P, "")

            ' Only the first row is used. Each field is parsed in its own Try, so a null or
            ' non-numeric value falls back for that field alone: the UTM text boxes are blanked,
            ' while the map pixel position falls back to 100 and 115.
            consulta_sql = "SELECT * FROM Coordenadas_Mapa"
            Dim db As New Acceso_datos.Acceso_datos
            Dim db_cat As New Acceso_datos.Acceso_datos
            db.conexion = conexion_P
            ds = db.ejecuta_consulta(consulta_sql, str_error)
            If str_error = "" Then
                If ds.Tables(0).Rows.Count > 0 Then
                    Try
                        h_UTM = Integer.Parse(ds.Tables(0).Rows(0).Item("huso_utm"))
                        Me.txt_huso_UTM.Text = h_UTM
                    Catch ex As Exception
                        h_UTM = 0
                        Me.txt_huso_UTM.Text = ""
                    End Try
                    Try
                        x_UTM = Double.Parse(ds.Tables(0).Rows(0).Item("coordenada_x_utm"))
                        Me.txt_X_UTM.Text = x_UTM
                    Catch ex As Exception
                        x_UTM = 0.0
                        Me.txt_X_UTM.Text = ""
                    End Try
                    Try
                        y_UTM = Double.Parse(ds.Tables(0).Rows(0).Item("coordenada_y_utm"))
                        Me.txt_Y_UTM.Text = y_UTM
                    Catch ex As Exception
                        y_UTM = 0.0
                        Me.txt_Y_UTM.Text = ""
                    End Try
                    Try
                        x_mapa = Integer.Parse(ds.Tables(0).Rows(0).Item("coordenada_x"))
                    Catch ex As Exception
                        x_mapa = 100
                    End Try
                    Try
                        y_mapa = Integer.Parse(ds.Tables(0).Rows(0).Item("coordenada_y"))
                    Catch ex As Exception
                        y_mapa = 115
                    End Try
                End If
            End If

            ' The project row supplies the province name, used below to look up the province in
            ' the catastro data, and the municipio, which is selected at the end of this block
            ' once the combo holds that province's list.
            consulta_sql = "SELECT * FROM Datos_Proyecto"
            ds = db.ejecuta_consulta(consulta_sql, str_error)
            If str_error = "" Then
                If ds.Tables(0).Rows.Count > 0 Then
                    Me.txt_provincia.Text = ds.Tables(0).Rows(0).Item("provincia")

                    ''necesito el codigo provincia
                    'abro la base de datos de catastro
                    db_cat.conexion = conexion_CAT

                    ' Each single quote in the province name is doubled so the name stays inside
                    ' one SQL string literal.
                    consulta_cat = "SELECT * FROM Provincias WHERE Provincia = '" & Replace(Me.txt_provincia.Text, "'", "''") & "'"

                    ds_cat = db_cat.ejecuta_consulta(consulta_cat, str_error_cat)
                    If str_error_cat = "" Then
                        If ds_cat.Tables(0).Rows.Count > 0 Then
                            'cargo de la base de datos el campo del codigo provincia y el valor de zona termica provincial
                            _id_provincia = funciones.funciones.obten_entero(ds_cat.Tables(0).Rows(0).Item("CodigoProvincia"))
                            ' The province code and both thermal-zone values are stored in fields
                            ' before Calcular_zona_termica_CTE is called.
                            _ZonaTermicaMas800 = funciones.funciones.FixNull(ds_cat.Tables(0).Rows(0).Item("ZonaTermicaMas800"))
                            _ZonaTermicaMenos800 = funciones.funciones.FixNull(ds_cat.Tables(0).Rows(0).Item("ZonaTermicaMenos800"))

                            'Calcula la zona termica del CTE más adecuada
                            Me.Txt_zona_termica.Text = Calcular_zona_termica_CTE()
                        End If
                    End If

                    ' Runs on every path that reached the province query, whether or not the query
                    ' returned a row.
                    db_cat.cerrar_conexion()

                    ' The combo is filled for the province first. Setting SelectedItem afterwards
                    ' depends on that list already containing the stored municipio, which still
                    ' comes from the Datos_Proyecto row held in ds.
                    Call cargar_municipio(Me.cbx_municipio, Me.txt_provincia.Text)
                    Me.cbx_municipio.SelectedItem = ds.Tables(0).Rows(0).Item("municipio")
                End If
            End If

            ' When this query returns a row, the saved values overwrite what was computed above.
            ' For example, Txt_zona_termica, just set from the province, is replaced by the stored
            ' sZonaTermicaCTE.
            consulta_sql = "SELECT * FROM Datos_Localizacion"
            ds = db.ejecuta_consulta(consulta_sql, str_error)
            If str_error = "" Then
                If ds.Tables(0).Rows.Count > 0 Then
                    sZonaGradoDiaAnual = funciones.funciones.FixNull(ds.Tables(0).Rows(0).Item("zona_temp_grados_dia"))
                    sZonaTempMinMedia = funciones.funciones.FixNull(ds.Tables(0).Rows(0).Item("zona_temp_minima"))
                    sZonaEolica = funciones.funciones.FixNull(ds.Tables(0).Rows(0).Item("zona_eolica"))
                    sZonaSismica = funciones.funciones.FixNull(ds.Tables(0).Rows(0).Item("zona_sismica"))
                    sZonaEolicaCTE = funciones.funciones.FixNull(ds.Tables(0).Rows(0).Item("sZonaEolicaCTE"))
                    sZonaTermicaCTE = funciones.funciones.FixNull(ds.Tables(0).Rows(0).Item("sZonaTermicaCTE"))

                    Me.txt_valor_zona_temp_minima.Text = sZonaTempMinMedia
                    Me.txt_valor_zona_grados_dia.Text = sZonaGradoDiaAnual
                    Me.txt_valor_zona_eolica.Text = sZonaEolica
                    Me.txt_valor_zona_eolica_CTE.Text = sZonaEolicaCTE
                    Me.txt_valor_zona_sismica.Text = sZonaSismica
                    Me.Txt_zona_termica.Text = sZonaTermicaCTE
                    ' A conversion failure gives 0. The value is shown with "#.#", so 2.5 is
                    ' displayed as "2.5".
                    Try
                        dValorZonaRaios = funciones.funciones.FixNull(ds.Tables(0).Rows(0).Item("raios_por_km2"))
                    Catch ex As Exception
                        dValorZonaRaios = 0
                    End Try
                    Me.Txt_valor_zona_raios.Text = Format(dValorZonaRaios, "#.#")
                    Try
                        dValorZonaSismica = Double.Parse(ds.Tables(0).Rows(0).Item("valor_zona_sismica"))
                    Catch ex As Exception
                        dValorZonaSismica = 0
                    End Try
                    Try
                        ' The format "#######0.##" keeps at least one integer digit and at most
                        ' two decimals, so 612.5 shows as "612.5".
                        dValorAltura = funciones.funciones.obten_doble(ds.Tables(0).Rows(0).Item("dValorAltura"))
                        Me.Txt_altura.Text = Format(dValorAltura, "#######0.##")
                    Catch ex As Exception
                        dValorAltura = 0
                    End Try
                    Try
                        ' Both integer zone numbers fall back to 0 on a parse failure. They are
                        ' shown in Roman numerals through IntToRoman at the end of this block.
                        iValorZonaClimaticaCTE = Integer.Parse(ds.Tables(0).Rows(0).Item("valor_zona_climatica_CTE"))
                    Catch ex As Exception
                        iValorZonaClimaticaCTE = 0
                    End Try
                    Try
                        iValorZonaPluviometricaCTE = Integer.Parse(ds.Tables(0).Rows(0).Item("iValorZonaPluviometricaCTE"))
                    Catch ex As Exception
                        iValorZonaPluviometricaCTE = 0
                    End Try
                    Try
                        ' Any stored temperature that is not whole-number text lands in the Catch
                        ' and leaves its box empty.
                        Me.txt_minimas_media.Text = Integer.Parse(ds.Tables(0).Rows(0).Item("temp_minima"))
                    Catch ex As Exception
                        Me.txt_minimas_media.Text = ""
                    End Try
                    Try
                        Me.txt_valor_temp_terreno.Text = Integer.Parse(ds.Tables(0).Rows(0).Item("temp_terreno"))
                    Catch ex As Exception
                        Me.txt_valor_temp_terreno.Text = ""
                    End Try
                    Me.Txt_valor_zona_climatica_radiacion.Text = funciones.funciones.IntToRoman(iValorZonaClimaticaCTE)
                    Me.Txt_valor_zona_pluviometrica_CTE.Text = funciones.funciones.IntToRoman(iValorZonaPluviometricaCTE)
                    Me.txt_valor_zona_eolica_CTE.Text = sZonaEolicaCTE
                    ' CalcularZonaClimaticaCTE runs last, after every stored field from this row
                    ' has been loaded.
                    Me.Txt_valor_zona_climatica.Text = CalcularZonaClimaticaCTE()
                End If
            End If
            db.cerrar_conexion()
        End If

        ' If the loaded data fails the check, the zones are recomputed from the maps in utm mode,
        ' starting at x_mapa and y_mapa, and the point may move to a nearby one. Otherwise the
        ' stored point is drawn as visible without any recomputation.
        If comprobar_datos() = False Then
            calcular_datos(x_mapa, y_mapa, tipo_coordenada.utm)
        Else
            'visualizo el marcador
            visualizar_puntos(True, x_mapa, y_mapa)
        End If

    End Sub

    ''' <summary>
    ''' Samples every zone map at pixel (pos_x, pos_y), fills the form and sets x_mapa, y_mapa and
    ''' punto_visible. In utm mode it also converts to UTM and searches nearby points for one that
    ''' passes comprobar_datos. In xy mode it judges only the given point.
    ''' </summary>
    Private Sub calcular_datos(ByVal pos_x As Integer, ByVal pos_y As Integer, ByVal tipo_coordenada As tipo_coordenada)
        Dim nivel_punto As Integer
        Dim x As Integer, y As Integer

        ' x and y hold the current candidate. pos_x and pos_y stay fixed as the centre from which
        ' devolver_puntos_proximos picks further candidates at growing levels.
        nivel_punto = 0
        x = pos_x
        y = pos_y

        'calculo los valores de las distintas zonas
        If tipo_coordenada = form_mapa.tipo_coordenada.utm Then
            ' Each pass judges one candidate. nivel_punto counts rejections, so candidates are
            ' judged at levels 0 through 8: at most nine passes. A ninth rejection raises the
            ' level to 9 and ends the loop with punto_visible False.
            Do
                'calculo las coordenadas UTM según el punto seleccionado
                calcular_coordenadas_UTM(x, y)

                ' The three CTE sampling functions also store their results in fields, but these
                ' assignments set the same fields again from the returned values.
                sZonaTempMinMedia = calcular_temp_minima_media(x, y)
                sZonaGradoDiaAnual = calcular_grados_dia_anuales(x, y)
                sZonaEolica = calcular_zona_eolica(x, y)
                sZonaSismica = sZonaEolica
                dValorZonaRaios = calcular_impacto_de_raios_no_terreo(x, y)
                Me.iValorZonaClimaticaCTE = calcular_zona_climatica_CTE(x, y)
                Me.sZonaEolicaCTE = calcular_zona_eolica_CTE(x, y)
                ' Integer.Parse throws when calcular_zona_pluviometrica_CTE returns text that is
                ' not a whole number, such as an empty string, and nothing in this method catches
                ' it.
                Me.iValorZonaPluviometricaCTE = Integer.Parse(calcular_zona_pluviometrica_CTE(x, y))

                ' The three derived boxes are cleared before the check, so a rejected candidate
                ' shows none of them. This also discards the number calcular_temp_minima_media
                ' wrote into txt_minimas_media; the box is filled again only on acceptance.
                Me.Txt_valor_zona_raios.Text = ""
                Me.txt_minimas_media.Text = ""
                Me.txt_valor_temp_terreno.Text = ""

                Me.txt_valor_zona_temp_minima.Text = sZonaTempMinMedia
                Me.txt_valor_zona_grados_dia.Text = sZonaGradoDiaAnual
                Me.txt_valor_zona_eolica.Text = sZonaEolica
                Me.txt_valor_zona_sismica.Text = sZonaSismica
                Me.Txt_zona_termica.Text = sZonaTermicaCTE
                ' The province is recomputed and the municipio list reloaded for every candidate,
                ' so the combo ends up listing the province of the last candidate sampled.
                Me.txt_provincia.Text = calcular_provincia(x, y)

                Call cargar_municipio(Me.cbx_municipio, Me.txt_provincia.Text)
                ' Calcular_valor_zona_sismica runs only after sZonaSismica has been set for this
                ' candidate.
                Me.dValorZonaSismica = Calcular_valor_zona_sismica()
                Me.Txt_valor_zona_climatica_radiacion.Text = funciones.funciones.IntToRoman(Me.iValorZonaClimaticaCTE)
                Me.Txt_valor_zona_climatica.Text = Me.CalcularZonaClimaticaCTE()


                'comprobamos si nos quedamos con el punto
                If (comprobar_datos()) Then
                    'COORDENADAS UTM
                    'visualizo el marcador
                    Me.x_mapa = x
                    Me.y_mapa = y

                    Me.txt_minimas_media.Text = funciones.funciones.calcular_temperatura_minima_media(sZonaTempMinMedia)
                    Me.txt_valor_temp_terreno.Text = funciones.funciones.calcular_temperatura_terreo(sZonaTempMinMedia)
                    Me.Txt_valor_zona_raios.Text = dValorZonaRaios
                    punto_visible = True

                Else
                    'cambio el punto y vuelvo a buscar uno que contenga todos los datos
                    Me.x_mapa = x
                    Me.y_mapa = y
                    punto_visible = False
                    nivel_punto = nivel_punto + 1
                    Call devolver_puntos_proximos(pos_x, pos_y, nivel_punto, x, y)
                End If
            Loop While (Me.punto_visible = False And nivel_punto <= 8)

            ' After the loop, these two boxes show the values of the last candidate sampled,
            ' whether it was accepted or not.
            Me.Txt_valor_zona_pluviometrica_CTE.Text = funciones.funciones.IntToRoman(iValorZonaPluviometricaCTE)
            Me.txt_valor_zona_eolica_CTE.Text = sZonaEolicaCTE

            'visualizo el marcador en el nuevo punto
            Call visualizar_puntos(punto_visible, x, y)
        ElseIf tipo_coordenada = form_mapa.tipo_coordenada.xy Then
            ' Sampling is the same as one pass of the utm loop, but without UTM conversion,
            ' without setting Txt_zona_termica and dValorZonaSismica, and without any neighbour
            ' search. A rejected point is kept where it is, with punto_visible False.
            sZonaTempMinMedia = calcular_temp_minima_media(x, y)
            sZonaGradoDiaAnual = calcular_grados_dia_anuales(x, y)
            sZonaEolica = calcular_zona_eolica(x, y)
            sZonaSismica = sZonaEolica
            dValorZonaRaios = calcular_impacto_de_raios_no_terreo(x, y)
            Me.iValorZonaClimaticaCTE = calcular_zona_climatica_CTE(x, y)
            Me.sZonaEolicaCTE = calcular_zona_eolica_CTE(x, y)
            Me.iValorZonaPluviometricaCTE = Integer.Parse(calcular_zona_pluviometrica_CTE(x, y))

            Me.Txt_valor_zona_raios.Text = ""
            Me.txt_minimas_media.Text = ""
            Me.txt_valor_temp_terreno.Text = ""
            Me.txt_valor_zona_temp_minima.Text = sZonaTempMinMedia
            Me.txt_valor_zona_grados_dia.Text = sZonaGradoDiaAnual
            Me.txt_valor_zona_eolica.Text = sZonaEolica
            Me.txt_valor_zona_sismica.Text = sZonaSismica
            Me.txt_provincia.Text = calcular_provincia(x, y)

            Call cargar_municipio(Me.cbx_municipio, Me.txt_provincia.Text)
            Me.Txt_valor_zona_climatica_radiacion.Text = funciones.funciones.IntToRoman(Me.iValorZonaClimaticaCTE)
            Me.Txt_valor_zona_climatica.Text = Me.CalcularZonaClimaticaCTE()

            'comprobamos si nos quedamos con el punto
            If (comprobar_datos()) Then
                'COORDENADAS X,Y
                Me.punto_visible = True
                'visualizo el marcador
                Me.txt_minimas_media.Text = funciones.funciones.calcular_temperatura_minima_media(sZonaTempMinMedia)
                Me.txt_valor_temp_terreno.Text = funciones.funciones.calcular_temperatura_terreo(sZonaTempMinMedia)
                Me.Txt_valor_zona_raios.Text = dValorZonaRaios

                Me.x_mapa = x
                Me.y_mapa = y
            Else
                'cambio el punto y vuelvo a buscar uno que contenga todos los datos
                Me.punto_visible = False
                Me.x_mapa = x
                Me.y_mapa = y
            End If

            Me.Txt_valor_zona_pluviometrica_CTE.Text = funciones.funciones.IntToRoman(iValorZonaPluviometricaCTE)
            Me.txt_valor_zona_eolica_CTE.Text = sZonaEolicaCTE

            'visualizo el marcador en el nuevo punto
            Call visualizar_puntos(punto_visible, x, y)
        End If
    End Sub


    ''' <summary>
    ''' Returns a zone letter for the colour of pixel (x, y) in fich_mapa_zonas_climaticas and, as a
    ''' side effect, writes a matching number into txt_minimas_media. For example, RGB 255,164,164
    ''' returns "X" and writes "3". An unmatched colour returns "" and blanks the box.
    ''' </summary>
    Public Function calcular_temp_minima_media(ByVal x As Integer, ByVal y As Integer) As String
        'abrimos el mapa
        'cargamos en un array cada cifra ARGB
        'comprobamos con el color en el que nos encontramos
        Dim mapa_color As New Bitmap(fich_mapa_zonas_climaticas)
        Dim color_coordenadas As Color, c As Integer
        Dim cadena As String, cor As String
        Dim color(4) As String
        Dim m As Integer

        color_coordenadas = mapa_color.GetPixel(x, y)

        c = color_coordenadas.ToArgb
        cor = color_coordenadas.ToString

        ' For a pixel colour, ToString gives text such as "Color [A=255, R=255, G=164, B=164]".
        ' Removing the brackets, the equals signs and "Color" leaves "A255, R255, G164, B164".
        cadena = Trim(Replace(Replace(Replace(Replace(cor, "[", "", 1, -1, CompareMethod.Binary), "]", "", 1, -1, CompareMethod.Binary), "=", "", 1, -1, CompareMethod.Binary), "Color", "", 1, -1, CompareMethod.Binary))
        ' Splitting on commas gives four parts and replaces the declared array. The loop trims
        ' each part and drops its leading letter, so color(0) holds alpha and color(1) to color(3)
        ' hold red, green and blue as digit strings.
        color = cadena.Split(",")

        For m = 0 To 3
            color(m) = Trim(color(m))
            color(m) = Trim(color(m).Substring(1))
        Next

        ' Each test is an exact string match on red, green and blue, with alpha ignored. A pixel
        ' whose colour differs by even one unit from every listed triple falls through to Else.
        If color(1) = "255" And color(2) = "164" And color(3) = "164" Then
            Me.txt_minimas_media.Text = "3"
            Return "X"
        ElseIf color(1) = "255" And color(2) = "255" And color(3) = "196" Then
            Me.txt_minimas_media.Text = "0"
            Return "Y"
        ElseIf color(1) = "138" And color(2) = "197" And color(3) = "255" Then
            Me.txt_minimas_media.Text = "-2"
            Return "Z"
        ElseIf color(1) = "187" And color(2) = "255" And color(3) = "221" Then
            Me.txt_minimas_media.Text = "5"
            Return "W"
        ElseIf color(1) = "255" And color(2) = "205" And color(3) = "155" Then
            Me.txt_minimas_media.Text = "10"
            Return "V"
        Else
            Me.txt_minimas_media.Text = ""
            Return ""
        End If

    End Function

    ''' <summary>
    ''' Reads pixel (x, y) in fich_mapa_zonas_raios_CTE with the same parsing and maps nine exact
    ''' colours to 0.5, 1, 1.5, 2, 2.5, 3, 4, 5 or 6. The value is stored in dValorZonaRaios and
    ''' also returned; an unmatched colour gives 0.
    ''' </summary>
    Public Function calcular_impacto_de_raios_no_terreo(ByVal x As Integer, ByVal y As Integer) As Double
        'abrimos el mapa
        'cargamos en un array cada cifra ARGB
        'comprobamos con el color en el que nos encontramos
        Dim mapa_color As New Bitmap(fich_mapa_zonas_raios_CTE)
        Dim color_coordenadas As Color, c As Integer
        Dim cadena As String, cor As String
        Dim color(4) As String
        Dim r As Integer

        color_coordenadas = mapa_color.GetPixel(x, y)

        c = color_coordenadas.ToArgb
        cor = color_coordenadas.ToString

        cadena = Trim(Replace(Replace(Replace(Replace(cor, "[", "", 1, -1, CompareMethod.Binary), "]", "", 1, -1, CompareMethod.Binary), "=", "", 1, -1, CompareMethod.Binary), "Color", "", 1, -1, CompareMethod.Binary))
        color = cadena.Split(",")

        For r = 0 To 3
            color(r) = Trim(color(r))
            color(r) = Trim(color(r).Substring(1))
        Next

        ' For example, RGB 0,254,72 gives 0.5 and RGB 231,36,220 gives 4. Values rise in steps of
        ' 0.5 up to 3, then in steps of 1.
        If color(1) = "0" And color(2) = "254" And color(3) = "72" Then
            dValorZonaRaios = 0.5
            Return 0.5
        ElseIf color(1) = "254" And color(2) = "0" And color(3) = "6" Then
            dValorZonaRaios = 1
            Return 1
        ElseIf color(1) = "0" And color(2) = "12" And color(3) = "254" Then
            dValorZonaRaios = 1.5
            Return 1.5
        ElseIf color(1) = "254" And color(2) = "221" And color(3) = "0" Then
            dValorZonaRaios = 2
            Return 2
        ElseIf color(1) = "0" And color(2) = "254" And color(3) = "251" Then
            dValorZonaRaios = 2.5
            Return 2.5
        ElseIf color(1) = "10" And color(2) = "90" And color(3) = "89" Then
            dValorZonaRaios = 3
            Return 3
        ElseIf color(1) = "231" And color(2) = "36" And color(3) = "220" Then
            dValorZonaRaios = 4
            Return 4
        ElseIf color(1) = "221" And color(2) = "254" And color(3) = "0" Then
            dValorZonaRaios = 5
            Return 5
        ElseIf color(1) = "221" And color(2) = "155" And color(3) = "91" Then
            dValorZonaRaios = 6
            Return 6
        Else
            dValorZonaRaios = 0
            Return 0
        End If

    End Function

    ''' <summary>
    ''' Reads pixel (x, y) in fich_mapa_zonas_climaticas_CTE with the same parsing and maps five
    ''' exact colours to zones 1 to 5. The zone is stored in iValorZonaClimaticaCTE and also
    ''' returned; any other colour gives 0.
    ''' </summary>
    Public Function calcular_zona_climatica_CTE(ByVal x As Integer, ByVal y As Integer) As Integer

        'abrimos el mapa
        'cargamos en un array cada cifra ARGB
        'comprobamos con el color en el que nos encontramos
        Dim mapa_color As New Bitmap(fich_mapa_zonas_climaticas_CTE)
        Dim color_coordenadas As Color, c As Integer
        Dim cadena As String, cor As String
        Dim color(4) As String
        Dim r As Integer

        color_coordenadas = mapa_color.GetPixel(x, y)

        c = color_coordenadas.ToArgb
        cor = color_coordenadas.ToString

        cadena = Trim(Replace(Replace(Replace(Replace(cor, "[", "", 1, -1, CompareMethod.Binary), "]", "", 1, -1, CompareMethod.Binary), "=", "", 1, -1, CompareMethod.Binary), "Color", "", 1, -1, CompareMethod.Binary))
        color = cadena.Split(",")

        For r = 0 To 3
            color(r) = Trim(color(r))
            color(r) = Trim(color(r).Substring(1))
        Next

        ' For example, RGB 14,53,152 gives zone 1 and RGB 250,68,68 gives zone 5.
        If color(1) = "14" And color(2) = "53" And color(3) = "152" Then
            iValorZonaClimaticaCTE = 1
            Return 1
        ElseIf color(1) = "14" And color(2) = "152" And color(3) = "17" Then
            iValorZonaClimaticaCTE = 2
            Return 2
        ElseIf color(1) = "250" And color(2) = "222" And color(3) = "68" Then
            iValorZonaClimaticaCTE = 3
            Return 3
        ElseIf color(1) = "68" And color(2) = "239" And color(3) = "250" Then
            iValorZonaClimaticaCTE = 4
            Return 4
        ElseIf color(1) = "250" And color(2) = "68" And color(3) = "68" Then
            iValorZonaClimaticaCTE = 5
            Return 5
        Else
            iValorZonaClimaticaCTE = 0
            Return 0
        End If

    End Function


End Class
