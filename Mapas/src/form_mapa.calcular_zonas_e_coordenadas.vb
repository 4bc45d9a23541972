Imports funciones.funciones

Partial Public Class form_mapa
    Inherits formulario_resx.form_resx


    'Esta función permite calcular la zona de grados-dia a partir de las coordenadas del pixel de la imagen
    Public Function calcular_grados_dia_anuales(ByVal x As Integer, ByVal y As Integer) As String

        ' The map file is read again on every call. x and y must lie inside the image or GetPixel
        ' throws.
        Dim im As New System.Drawing.Bitmap(fich_mapa_grados_dia)
        Dim pixel_color As System.Drawing.Color
        Dim codigo As Integer
        Dim color As String
        Dim color_trim As String
        Dim partes(4) As String
        pixel_color = im.GetPixel(x, y)

        codigo = pixel_color.ToArgb
        color = pixel_color.ToString
        ' For a pixel, Color.ToString gives "Color [A=255, R=164, G=255, B=165]". After stripping
        ' it is "A255, R164, G255, B165", so the split yields alpha, then R, G and B.
        color_trim = Trim(Replace(Replace(Replace(Replace(color, "[", ""), "]", ""), "=", ""), "Color", ""))
        partes = color_trim.Split(",")

        Dim indice As Integer
        For indice = 0 To 3
            ' Drops the leading letter of each part and keeps only the number, e.g. " R164"
            ' becomes "164".
            partes(indice) = Trim(Trim(partes(indice)).Substring(1))
        Next

        ' Colours are matched as exact strings on R, G and B only. Alpha is ignored, and any shade
        ' not listed, such as a border or blended pixel, returns "".
        If partes(1) = "164" And partes(2) = "255" And partes(3) = "165" Then
            Return "C"
        ElseIf partes(1) = "255" And partes(2) = "255" And partes(3) = "128" Then
            Return "D"
        ElseIf partes(1) = "254" And partes(2) = "171" And partes(3) = "255" Then
            Return "E"
        ElseIf partes(1) = "129" And partes(2) = "194" And partes(3) = "250" Then
            Return "B"
        ElseIf partes(1) = "254" And partes(2) = "129" And partes(3) = "66" Then
            Return "A"
        Else
            Return ""
        End If


    End Function

    'Esta función permite calcular la zona eólica en el mapa puesto que ya no existe el mapa de zonas eólicas
    'En el mapa aparecen unas zonas sombreadas que representan las diferentes zonas eólicas(provincias completas)
    Public Function calcular_zona_eolica(ByVal x As Integer, ByVal y As Integer) As String

        Dim im As New System.Drawing.Bitmap(fich_mapa_zonas_eolicas)
        Dim pixel_color As System.Drawing.Color
        Dim codigo As Integer
        Dim color As String
        Dim color_trim As String
        Dim partes(4) As String
        pixel_color = im.GetPixel(x, y)

        codigo = pixel_color.ToArgb
        color = pixel_color.ToString
        color_trim = Trim(Replace(Replace(Replace(Replace(color, "[", ""), "]", ""), "=", ""), "Color", ""))
        partes = color_trim.Split(",")

        Dim indice As Integer
        For indice = 0 To 3
            partes(indice) = Trim(Trim(partes(indice)).Substring(1))
        Next

        ' Same exact R-G-B match as the degree-day map. An unlisted colour returns "".
        If partes(1) = "85" And partes(2) = "255" And partes(3) = "0" Then
            Return "Z"
        ElseIf partes(1) = "250" And partes(2) = "250" And partes(3) = "50" Then
            Return "Y"
        ElseIf partes(1) = "255" And partes(2) = "0" And partes(3) = "42" Then
            Return "W"
        ElseIf partes(1) = "42" And partes(2) = "0" And partes(3) = "255" Then
            Return "X"
        Else
            Return ""
        End If

    End Function

    'Esta función permite calcular la zona eólica del CTE en el mapa puesto que se dispone de un mapa con 3 zonas eólicas
    Public Function calcular_zona_eolica_CTE(ByVal x As Integer, ByVal y As Integer) As String

        Dim im As New System.Drawing.Bitmap(fich_mapa_zonas_eolicas_CTE)
        Dim pixel_color As System.Drawing.Color
        Dim codigo As Integer
        Dim color As String
        Dim color_trim As String
        Dim partes(4) As String
        pixel_color = im.GetPixel(x, y)

        codigo = pixel_color.ToArgb
        color = pixel_color.ToString
        color_trim = Trim(Replace(Replace(Replace(Replace(color, "[", ""), "]", ""), "=", ""), "Color", ""))
        partes = color_trim.Split(",")

        Dim indice As Integer
        For indice = 0 To 3
            partes(indice) = Trim(Trim(partes(indice)).Substring(1))
        Next

        'El color verde "0-255-0" es de la zona eólica C
        'El color rojo "255-0-0" es de la zona eólica A
        'El color azul "0-0-255" es de la zona eólica B
        If partes(1) = "0" And partes(2) = "255" And partes(3) = "0" Then
            Return "C"
        ElseIf partes(1) = "255" And partes(2) = "0" And partes(3) = "0" Then
            Return "A"
        ElseIf partes(1) = "0" And partes(2) = "0" And partes(3) = "255" Then
            Return "B"
        Else
            Return ""
        End If

    End Function

    'Esta función permite calcular la zona pluviométrica del CTE en el mapa puesto que se dispone de un mapa con 5 zonas pluviométricas
    Public Function calcular_zona_pluviometrica_CTE(ByVal x As Integer, ByVal y As Integer) As String

        Dim im As New System.Drawing.Bitmap(fich_mapa_zonas_pluviometricas_CTE)
        Dim pixel_color As System.Drawing.Color
        Dim codigo As Integer
        Dim color As String
        Dim color_trim As String
        Dim partes(4) As String
        pixel_color = im.GetPixel(x, y)

        codigo = pixel_color.ToArgb
        color = pixel_color.ToString
        color_trim = Trim(Replace(Replace(Replace(Replace(color, "[", ""), "]", ""), "=", ""), "Color", ""))
        partes = color_trim.Split(",")

        Dim indice As Integer
        For indice = 0 To 3
            partes(indice) = Trim(Trim(partes(indice)).Substring(1))
        Next

        'El color verde "0-255-0" es de la zona pluviométrica 3
        'El color amarillo "255-255-0" es de la zona pluviométrica 1
        'El color rojo "255-0-0" es de la zona pluviométrica 4
        'El color azul "0-0-255" es de la zona pluviométrica 2
        'El color violeta "255-0-255" es de la zona pluviométrica 5

        If partes(1) = "0" And partes(2) = "255" And partes(3) = "0" Then
            Return "3"
        ElseIf partes(1) = "255" And partes(2) = "255" And partes(3) = "0" Then
            Return "1"
        ElseIf partes(1) = "255" And partes(2) = "0" And partes(3) = "0" Then
            Return "4"
        ElseIf partes(1) = "0" And partes(2) = "0" And partes(3) = "255" Then
            Return "2"
        ElseIf partes(1) = "255" And partes(2) = "0" And partes(3) = "255" Then
            Return "5"

        Else
            ' Unlike the other maps, an unmatched colour falls back to zone "1", so a point
            ' outside every coloured area cannot be told apart from zone 1.
            Return "1"

        End If

    End Function

    'Esta función permite obtener la aceleración sísmica del municipio seleccionado
    Private Function Calcular_valor_zona_sismica() As Double

        Dim acceso_bd As New Acceso_datos.Acceso_datos
        Dim ds As DataSet
        Dim resultado As Double = 0

        Dim municipio As String
        Dim sql As String
        Dim error_firebird As String

        municipio = cbx_municipio.Text

        If municipio <> "" Then

            acceso_bd.conexion = conexion_CAT

            ' Double quotes inside the name are doubled so the whole name stays inside the quoted
            ' literal.
            sql = "SELECT * FROM Municipios WHERE municipio = """ & Replace(municipio, """", """""") & """"

            ' error_firebird is filled by the call. An error, an empty name or no matching row
            ' leaves the result at 0. Only the first matching row is read.
            ds = acceso_bd.ejecuta_consulta(sql, error_firebird)

            If error_firebird = "" Then
                If ds.Tables(0).Rows.Count > 0 Then
                    resultado = obten_doble(ds.Tables(0).Rows(0)("Aceleracion_sismica"))
                End If
            End If

        End If

        Return resultado
    End Function

    Private Function Calcular_zona_termica_CTE() As String

        ' Se comprueba que el punto se encuentra en el interior del mapa
        If _id_provincia > 0 Then

            ' Exactly 800 counts as the lower band. Both zone strings come from
            ' calcular_provincia, so that must run first, and dValorAltura must already hold the
            ' height.
            If dValorAltura > 800 Then
                Return _ZonaTermicaMas800
            Else
                Return _ZonaTermicaMenos800
            End If

        Else
            Return ""

        End If

    End Function

    'Esta función permite calcular las coordenadas en el sistema UTM, a partir de las coordenadas de un pixel.
    Private Sub calcular_coordenadas_UTM(ByVal x As Integer, ByVal y As Integer)

        'Para la provincia de Avila 
        '   Punto superior 477,73
        '   Punto inferior 465,442
        '   Punto derecho 562,239
        '   Punto izquierdo 426,274

        Dim huso As Integer = 31
        Dim x_origen As Double
        Dim y_huso31 As Double
        Dim utm_x As Double
        Dim utm_y As Double

        '   Usando primero 4 puntos: Dos en la zona de Avila y dos datos con el punto 489000, 4749600
        '       Punto Av1 >> pixel = 477,73     >> Cartografía = 487299, 4805949
        '       Punto Av2 >> pixel = 465,442    >> Cartografía = 487043, 4455598
        '       Punto Por1 >> pixel = 239,84    >> Cartografía = 445519, 4750622
        '       Punto Por2 >> pixel = 420,444   >> Cartografía = 484524, 4454278
        '   Calculando a = 1962 m
        '   Calculando b = 329.266, c = 0.07859163784973279

        If x > 445 And y > 418 Then
            'Hay que estar en el huso 28 puesto que y > 418 y el huso 28 es el que excede a 4802481
            huso = 28
            'Hay que estar en el huso 28 y por tanto la fórmula implementada no se puede aplicar.
            'Se ha optado por calcular interpolando los pixeles 
            '   477,465 = 221600, 3150898
            '   589,69 = 330015, 4802000
            utm_x = 221600 + (x - 477) * 1962
            ' The huso 28 area uses its own linear fit at 1962 m per pixel, anchored at pixel
            ' (477,465) = (221600, 3150898). Northing falls as y grows. Example: pixel (480,470)
            ' gives X = 227486 and Y = 3141088.
            utm_y = 3150898 - (y - 465) * 1962
            txt_X_UTM.Text = Format(utm_x, "###0.00")
            x_UTM = utm_x
            txt_Y_UTM.Text = Format(utm_y, "###0.00")
            y_UTM = utm_y
            txt_huso_UTM.Text = huso
            h_UTM = huso
        Else
            ' Zone width in metres for this row. It is 490000 at row 73 and rises 50 m over 369
            ' rows, so it is about 490050 at row 442.
            y_huso31 = 50 * (y - 73) / 369 + 490000
            ' Pixel column where the zone 31 easting is 0 for this row. The line tilts slightly
            ' with y: at y = 73 it is about 335.0.
            x_origen = 0.07859163784973279 * y + 329.266
            utm_x = ((x - x_origen) * 1962)
            ' Row 73 maps to northing 4802481, and each row below it subtracts 1962 m.
            utm_y = 4802481 - (1962 * (y - 73))
            ' The easting is wrapped into the range 0 to the zone width, moving one huso per wrap.
            ' Example: pixel (300,73) gives about -68676, which wraps once to about 421324 in huso
            ' 30.
            If utm_x < 0 Then
                Do While utm_x < 0
                    utm_x = utm_x + y_huso31
                    huso = huso - 1
                Loop
            Else
                ' The test is strictly greater-than, so an easting exactly equal to the width
                ' stays in the current huso.
                Do While utm_x > y_huso31
                    utm_x = utm_x - y_huso31
                    huso = huso + 1
                Loop
            End If
            txt_X_UTM.Text = Format(utm_x, "###0.00")
            x_UTM = utm_x
            txt_Y_UTM.Text = Format(utm_y, "###0.00")
            y_UTM = utm_y
            txt_huso_UTM.Text = huso
            h_UTM = huso
        End If

    End Sub

    'Esta funcion permite obtener la provincia (pueblo) del mapa de provincias de CTE a partir de las coordenadas del pixel de la imagen
    'Entre la información de la imagen también obtendremos info sobre la zona térmica de CTE
    Private Function calcular_provincia(ByVal x As Integer, ByVal y As Integer) As String

        Dim im As New System.Drawing.Bitmap(fich_mapa_provincias_cor)
        Dim pixel_color As System.Drawing.Color
        Dim partes(2) As String

        ' Determinar el color del pixel seleccionado
        pixel_color = im.GetPixel(x, y)

        ' Convertir el color en el formato R-G-B
        partes(0) = pixel_color.R.ToString()
        partes(1) = pixel_color.G.ToString()
        partes(2) = pixel_color.B.ToString()

        ' Añadir "0" si el número rgb < 100
        Dim indice As Integer
        ' Each channel is padded to three digits, so the key is always nine characters long, e.g.
        ' R=5, G=64, B=200 gives "005064200". This must match the format stored in the color
        ' column of Provincias.
        For indice = 0 To 2
            If partes(indice).Length = 1 Then
                partes(indice) = "00" & partes(indice)
            ElseIf partes(indice).Length = 2 Then
                partes(indice) = "0" & partes(indice)
            End If
        Next

        Dim sql As String
        Dim err_firebird As String
        sql = "SELECT * FROM " & _
        " Provincias WHERE color = """ & partes(0) & partes(1) & partes(2) & """"

        Dim acceso_bd As New Acceso_datos.Acceso_datos
        Dim ds As DataSet

        ' Se comprueba que el punto se encuentra en el interior del mapa
        If conexion_CAT IsNot Nothing Then

            acceso_bd.conexion = conexion_CAT

            ds = acceso_bd.ejecuta_consulta(sql, err_firebird)

            If err_firebird = "" Then
                If ds.Tables(0).Rows.Count > 0 Then

                    ' These three fields must be set before Calcular_zona_termica_CTE runs, since
                    ' it reads them. Only the first matching row is used.
                    _id_provincia = obten_entero(ds.Tables(0).Rows(0)("CodigoProvincia"))

                    _ZonaTermicaMas800 = FixNull(ds.Tables(0).Rows.Item(0).Item("ZonaTermicaMas800"))
                    _ZonaTermicaMenos800 = FixNull(ds.Tables(0).Rows.Item(0).Item("ZonaTermicaMenos800"))

                    Txt_zona_termica.Text = Calcular_zona_termica_CTE()

                    Return ds.Tables(0).Rows(0)("Provincia")

                End If

            End If

        End If

        Return ""

    End Function

    'Esta función permite calcular las coordenadas XY a partir del sistema UTM de conversión.
    Private Function calcular_coordenadas_XY(ByVal x As Double, ByVal y As Double, ByVal huso As Integer) As Point

        ' Only husos 28 to 31 are mapped. For any other huso the point is outside the map, which the
        ' caller refuses with its message.
        If huso >= 28 And huso <= 31 Then
            Dim y_huso31 As Double
            Dim x_dat As Double
            Dim y_dat As Double
            Dim punto As Point
            If huso = 28 Then
                ' This is the inverse of the huso 28 fit in calcular_coordenadas_UTM. The two must
                ' keep the same anchor and scale.
                x_dat = ((x - 221600) / 1962) + 477
                y_dat = ((3150898 - y) / 1962) + 465
                punto = New Point(x_dat, y_dat)
                calcular_coordenadas_XY = punto
            Else
                ' This is the inverse of the general branch. The row is worked out from the
                ' northing first, because both the zone width and the origin column depend on it.
                y_dat = ((4802481 - y) / 1962) + 73
                y_huso31 = 50 * (y_dat - 73) / 369 + 490000
                Dim x_origen As Double
                x_origen = 0.07859163784973279 * y_dat + 329.266
                If huso < 31 Then
                    ' Each huso west of 31 shifts the column left by one zone width in pixels,
                    ' about 250 pixels at 1962 m each.
                    x_dat = x_origen - (31 - huso) * y_huso31 / 1962
                    x_dat = x_dat + (x / 1962)
                Else
                    x_dat = x_origen + (huso - 31) * y_huso31 / 1962
                    x_dat = x_dat + (x / 1962)
                End If
                ' Point takes Integers, so the Double coordinates are rounded to the nearest pixel
                ' here.
                punto = New Point(x_dat, y_dat)
                calcular_coordenadas_XY = punto
            End If
        Else
            calcular_coordenadas_XY = New Point(-1, -1)
        End If
    End Function

    'Esta función permite visualizar si todos los datos requeridos para una zona han sido rellenado
    'Si devuelve true significa que se han rellenado todos los datos, de lo contrario retorna False
    Private Function comprobar_datos() As Boolean

        ' Checking stops at the first empty field. A numeric value of 0 counts as not filled in.
        If txt_X_UTM.Text = "" Then
            Return False
        ElseIf txt_Y_UTM.Text = "" Then
            Return False
        ElseIf txt_huso_UTM.Text = "" Then
            Return False
        ElseIf txt_provincia.Text = "" Then
            Return False
        ElseIf sZonaGradoDiaAnual = "" Then
            Return False
        ElseIf sZonaEolica = "" Then
            Return False
        ElseIf sZonaTempMinMedia = "" Then
            Return False
        ElseIf cbx_municipio.Text = "" Then
            Return False
        ElseIf iValorZonaClimaticaCTE = 0 Then
            Return False
        ElseIf dValorZonaRaios = 0 Then
            Return False
        ElseIf Txt_valor_zona_climatica.Text = "" Then
            Return False
        ElseIf Txt_valor_zona_climatica_radiacion.Text = "" Then
            Return False
        Else
            Return True
        End If

    End Function

    'Esta función devuelve las coordenadas de un punto próximo al punto indicado
    Private Sub devolver_puntos_proximos(ByVal x_old As Integer, ByVal y_old As Integer, ByVal contador As Integer, _
                                        ByRef x_new As Integer, ByRef y_new As Integer)

        ' Se asigna arreglo a las coordenadas para la búsqueda de una provincia
        ' La variable "contador" contiene el número de área en la que se va a buscar
        'Buscar puntos en la zona próxima
        Select Case contador

            ' Cases 1 to 8 walk the ring one pixel away, clockwise from the top-left corner. Cases
            ' 9 to 24 walk the ring two pixels away, clockwise from the bottom-left corner up the
            ' left side. Any other value leaves x_new and y_new unchanged. There is no clamping,
            ' so near the image edge the result can fall outside it.
            Case 1
                x_new = x_old - 1
                y_new = y_old - 1
            Case 2
                x_new = x_old
                y_new = y_old - 1
            Case 3
                x_new = x_old + 1
                y_new = y_old - 1
            Case 4
                x_new = x_old + 1
                y_new = y_old
            Case 5
                x_new = x_old + 1
                y_new = y_old + 1
            Case 6
                x_new = x_old
                y_new = y_old + 1
            Case 7
                x_new = x_old - 1
                y_new = y_old + 1
            Case 8
                x_new = x_old - 1
                y_new = y_old

                'Buscar puntos en una zona más alejada
            Case 9
                x_new = x_old - 2
                y_new = y_old + 2
            Case 10
                x_new = x_old - 2
                y_new = y_old + 1
            Case 11
                x_new = x_old - 2
                y_new = y_old
            Case 12
                x_new = x_old - 2
                y_new = y_old - 1
            Case 13
                x_new = x_old - 2
                y_new = y_old - 2
            Case 14
                x_new = x_old - 1
                y_new = y_old - 2
            Case 15
                x_new = x_old
                y_new = y_old - 2
            Case 16
                x_new = x_old + 1
                y_new = y_old - 2
            Case 17
                x_new = x_old + 2
                y_new = y_old - 2
            Case 18
                x_new = x_old + 2
                y_new = y_old - 1
            Case 19
                x_new = x_old + 2
                y_new = y_old
            Case 20
                x_new = x_old + 2
                y_new = y_old + 1
            Case 21
                x_new = x_old + 2
                y_new = y_old + 2
            Case 22
                x_new = x_old + 1
                y_new = y_old + 2
            Case 23
                x_new = x_old
                y_new = y_old + 2
            Case 24
                x_new = x_old - 1
                y_new = y_old + 2
        End Select

    End Sub

    Private Sub txt_Y_UTM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_Y_UTM.LostFocus

        Dim double_dato As Double
        ' On a parse failure the text is restored to y_UTM, but double_dato stays 0. Unless y_UTM
        ' is 0, actualizar_coordenadas still runs and reads the restored text.
        Try
            'Control para verificar que el datos es del formato correcto.
            double_dato = Double.Parse(txt_Y_UTM.Text)
        Catch ex As Exception
            'No es del formato adecuado y por tanto se deshecha.
            txt_Y_UTM.Text = y_UTM
        End Try

        'Es igual al que se conoce y por tanto no tiene sentido hacer nada que implique un cambio.
        If double_dato = y_UTM OrElse txt_Y_UTM.Text = Format(y_UTM, "###0.00") Then
            Exit Sub
        End If

        'Como todos los datos son correctos y el valor es distinto se actualiza el punto UTM del formulario
        actualizar_coordenadas()

    End Sub

    Private Sub txt_huso_UTM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_huso_UTM.LostFocus

        Dim int_dato As Integer
        ' On a parse failure the text is restored to h_UTM, but int_dato stays 0, so
        ' actualizar_coordenadas still runs on the restored text.
        Try
            'Control para verificar que el datos es del formato correcto.
            int_dato = Int32.Parse(txt_huso_UTM.Text)
        Catch ex As Exception
            'No es del formato adecuado y por tanto se deshecha.
            txt_huso_UTM.Text = h_UTM
        End Try

        'Es igual al que se conoce y por tanto no tiene sentido hacer nada que implique un cambio.
        If int_dato = h_UTM Then
            Exit Sub
        End If

        'Como todos los datos son correctos y el valor es distinto se actualiza el punto UTM del formulario
        actualizar_coordenadas()

    End Sub

    Private Sub txt_X_UTM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_X_UTM.LostFocus

        Dim double_dato As Double
        ' On a parse failure the text is restored to x_UTM, but double_dato stays 0. Unless x_UTM
        ' is 0, actualizar_coordenadas still runs and reads the restored text.
        Try
            'Control para verificar que el datos es del formato correcto.
            double_dato = Double.Parse(txt_X_UTM.Text)
        Catch ex As Exception
            'No es del formato adecuado y por tanto se deshecha.
            txt_X_UTM.Text = x_UTM
        End Try

        'Es igual al que se conoce y por tanto no tiene sentido hacer nada que implique un cambio.
        If double_dato = x_UTM OrElse txt_X_UTM.Text = Format(x_UTM, "###0.00") Then
            Exit Sub
        End If

        'Como todos los datos son correctos y el valor es distinto se actualiza el punto UTM del formulario
        actualizar_coordenadas()

    End Sub

    Private Sub actualizar_coordenadas()

        Dim punto_actualizar As Point
        Dim huso As Integer
        Dim X As Double
        Dim Y As Double
        'Control par verificar que el datos es del formato correcto del huso
        Try
            ' Each box is parsed separately. If any of the three fails, the method returns without
            ' changing anything, and the boxes keep what was typed.
            huso = Int32.Parse(txt_huso_UTM.Text)
        Catch ex As Exception
            Exit Sub
        End Try
        'Control par verificar que el datos es del formato correcto de la X UTM
        Try
            X = Double.Parse(txt_X_UTM.Text)
        Catch ex As Exception
            Exit Sub
        End Try
        'Control par verificar que el datos es del formato correcto de la Y UTM
        Try
            Y = Double.Parse(txt_Y_UTM.Text)
        Catch ex As Exception
            Exit Sub
        End Try

        'Se calcula el punto de pantalla correspondiente
        punto_actualizar = calcular_coordenadas_XY(X, Y, huso)

        'Se establece el tamaño del puntero de búsqueda
        Dim im As New System.Drawing.Bitmap(fich_mapa_provincias)

        'Control que verifica que el punto pertenezca a un punto incluído dentro de la imagen
        If (punto_actualizar.X >= 0 And punto_actualizar.X < im.Width And punto_actualizar.Y >= 0 And punto_actualizar.Y < im.Height) Then

            'Es necesario actualizar los datos del formulario y forzar su visualización.
            calcular_datos(punto_actualizar.X, punto_actualizar.Y, tipo_coordenada.xy)
            ' The bounds test uses the size of the provinces map, whose last pixel is Width - 1,
            ' Height - 1. The stored pixel and UTM values are committed only for an in-range
            ' point, and only after calcular_datos has run.
            x_mapa = punto_actualizar.X
            y_mapa = punto_actualizar.Y
            x_UTM = X
            y_UTM = Y
            h_UTM = huso

        Else
            'Si no pertenece a la imagen se avisa al usuario esta situación mediante un mensaje.
            ' Out-of-range input reverts all three boxes to the last accepted point, as a click writes it.
            txt_X_UTM.Text = Format(x_UTM, "###0.00")
            txt_Y_UTM.Text = Format(y_UTM, "###0.00")
            txt_huso_UTM.Text = h_UTM

            mostrar_mensaje(112, True, MsgBoxStyle.Information, "")

        End If

    End Sub

    Private Sub btn_Cancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Cancelar.Click

        Me.Close()

    End Sub

    Private Sub btn_Aceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Aceptar.Click

        guardar_datos_mapa()
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()

    End Sub

    Private Sub limpiar_datos_formulario()

        txt_provincia.Text = ""
        cbx_municipio.Items.Clear()
        cbx_municipio.Text = ""

        txt_huso_UTM.Text = ""
        txt_valor_temp_terreno.Text = ""
        txt_valor_zona_eolica.Text = ""
        txt_valor_zona_grados_dia.Text = ""
        txt_valor_zona_sismica.Text = ""
        txt_valor_zona_temp_minima.Text = ""
        Txt_valor_zona_raios.Text = ""
        txt_X_UTM.Text = ""
        txt_Y_UTM.Text = ""
        Txt_valor_zona_climatica_radiacion.Text = ""
        Txt_valor_zona_climatica.Text = ""
        Txt_valor_zona_pluviometrica_CTE.Text = ""
        txt_valor_zona_eolica_CTE.Text = ""

        ' After clearing, the marker returns to pixel (100,115).
        x_mapa = 100
        y_mapa = 115

        sZonaEolica = ""
        sZonaGradoDiaAnual = ""
        sZonaSismica = ""
        sZonaTempMinMedia = ""

        sZonaEolicaCTE = ""
        iValorZonaPluviometricaCTE = 0

        Txt_zona_termica.Text = ""
        Txt_altura.Text = ""

        visualizar_puntos(True, x_mapa, y_mapa)

    End Sub

    Private Sub form_mapa_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Inicializar_mapa()
    End Sub
End Class
