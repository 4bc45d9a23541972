Imports Tipos_de_datos
Imports System.Data
Imports System.Data.Odbc
Imports OleDb
Imports System.Drawing
Imports System.IO
Imports System.Windows.Forms
Imports VB = Microsoft.VisualBasic
Imports System.Xml
Imports System.Net
Imports Acceso_datos.Acceso_datos


Partial Public Class funciones

    ''' <summary>
    ''' Values run from 0 to 3 in declared order, so AA_CORRECTO is 0 and is also the default value
    ''' of a variable of this type.
    ''' </summary>
    Enum Estado_ruta_proxecto
        AA_CORRECTO
        AB_NON_EXISTE_A_RUTA
        AC_RUTA_DE_REDE
        AD_RUTA_NON_VALIDA
    End Enum

    ''' <summary>
    ''' The three control fields hold references, so copying this structure gives a copy that still
    ''' points at the same controls.
    ''' </summary>
    Structure desc_aparatos
        Dim aparato As TextBox
        Dim ubicacion As controles.control_combo_flat
        Dim caudal As controles.Textbox_num
        Dim id_local As Integer
    End Structure

    ''' <summary>
    ''' Indicala que item estan activados no proxecto
    ''' </summary>
    ''' <returns>Devolve true se o item está activado e existe no colexio</returns>
    Public Shared Function ComprobaPermisoProxecto(ByVal PassColexio As String, ByVal opcionProxecto As Tipos_de_datos.Enumerados.Colegios_arquitectos) As Boolean

        ' The pass is expanded by H2B and read from its last character backwards, so the last
        ' character decides college code 1, the one before it code 2, and so on; for example, a
        ' binary string ending in "01" allows code 1 and refuses code 2.
        Dim permisos As Boolean = False
        Dim opcionColexioProxecto As Enumerados.Colegios_arquitectos
        Dim items_colexio(31) As Estructuras.item_colexio

        ' An empty pass is replaced by a fixed default pass before decoding.
        If PassColexio = "" Then
            PassColexio = "00000003"
        End If
        ' An option of 0 is treated as Arquitectos_Coruna, so callers that pass no college still
        ' get an answer.
        If opcionProxecto = 0 Then
            opcionColexioProxecto = Enumerados.Colegios_arquitectos.Arquitectos_Coruna
        Else
            opcionColexioProxecto = opcionProxecto
        End If

        Dim i As Integer
        Dim PassBinary As String = H2B(PassColexio)
        Dim k As Integer = 0
        ' k counts from 0 as i moves left, and the k < Length guard drops any characters beyond
        ' the 32 slots of the array instead of indexing past its end.
        For i = PassBinary.Length - 1 To 0 Step -1
            If (Microsoft.VisualBasic.Mid(PassBinary, i + 1, 1) = "1") And (k < items_colexio.Length) Then
                items_colexio(k).valor = True
            End If
            k = k + 1
        Next i

        ' Entry k is given code k + 1 for k from 0 to 27, so position k of the reversed binary
        ' string is the flag for code k + 1.
        items_colexio(0).tipo_colexio = 1
        items_colexio(1).tipo_colexio = 2
        items_colexio(2).tipo_colexio = 3
        items_colexio(3).tipo_colexio = 4
        items_colexio(4).tipo_colexio = 5
        items_colexio(5).tipo_colexio = 6
        items_colexio(6).tipo_colexio = 7
        items_colexio(7).tipo_colexio = 8
        items_colexio(8).tipo_colexio = 9
        items_colexio(9).tipo_colexio = 10
        items_colexio(10).tipo_colexio = 11
        items_colexio(11).tipo_colexio = 12
        items_colexio(12).tipo_colexio = 13
        items_colexio(13).tipo_colexio = 14
        items_colexio(14).tipo_colexio = 15
        items_colexio(15).tipo_colexio = 16
        items_colexio(16).tipo_colexio = 17
        items_colexio(17).tipo_colexio = 18
        items_colexio(18).tipo_colexio = 19
        items_colexio(19).tipo_colexio = 20
        items_colexio(20).tipo_colexio = 21
        items_colexio(21).tipo_colexio = 22
        items_colexio(22).tipo_colexio = 23
        items_colexio(23).tipo_colexio = 24
        items_colexio(24).tipo_colexio = 25
        items_colexio(25).tipo_colexio = 26
        items_colexio(26).tipo_colexio = 27
        items_colexio(27).tipo_colexio = 28

        ' The result is True when any entry carries the requested code and its flag is set; a code
        ' with no matching entry gives False.
        For i = 0 To items_colexio.Length - 1
            If items_colexio(i).tipo_colexio = opcionColexioProxecto Then
                If items_colexio(i).valor = True Then
                    permisos = True
                End If
            End If
        Next

        Return permisos
    End Function

#Region "Web"

    ''' <summary>
    ''' Descarga da web o arquivo de versión
    ''' </summary>
    Public Shared Function Comprobar_se_hai_unha_actualizacion_off_line(ByVal dir_url As String, ByVal arquivo As String) As String()


        ' The file name is joined to the URL with the platform's directory separator; any failure
        ' to create the request or get a response makes the function return Nothing.
        Dim uri As New Uri(dir_url + IO.Path.DirectorySeparatorChar + arquivo)
        Dim pet As HttpWebRequest
        Dim RespDir_url As HttpWebResponse
        Dim str_actualizacion() As String
        Dim doc As New XmlDocument
        Dim root As XmlElement
        Dim suma As Integer

        ' Three slots, indexes 0 to 2, receive the InnerText of the root's first three child
        ' elements.
        ReDim str_actualizacion(2)
        suma = 0

        Try
            pet = DirectCast(WebRequest.Create(uri), HttpWebRequest)
            RespDir_url = DirectCast(pet.GetResponse, HttpWebResponse)
        Catch ex As Exception
            Return Nothing
        End Try

        Dim s As Stream
        s = RespDir_url.GetResponseStream
        Dim reader As StreamReader = New StreamReader(s)
        Dim sw As StreamWriter


        Try
            ' With no resolver, Load does not fetch external resources such as a DTD the document
            ' refers to.
            doc.XmlResolver = Nothing
            doc.Load(s)
        Catch ex As Exception
            ' An XML that cannot be loaded returns the three-slot array with every entry still
            ' Nothing, so callers can tell it apart from a failed download, which returns Nothing.
            Return str_actualizacion
        End Try

        ' The root element is taken past any leading XML declaration or comment; it must hold
        ' only element children.
        root = doc.DocumentElement
        ' Children after the third are skipped; with fewer than three children, the remaining
        ' slots stay Nothing.
        For Each xelemento As XmlElement In root
            If suma < 3 Then
                str_actualizacion(suma) = xelemento.InnerText
                suma = suma + 1
            End If
        Next

        Return str_actualizacion
    End Function

#End Region

#Region "Controis"
    ''' <summary>
    ''' Cálcula o ancho total de combinación flat:
    '''     -ancho do campo
    '''     -ancho da lista
    ''' </summary>
    ''' <param name="ccf">Combinación flat</param>
    Public Shared Function Calcular_ancho_do_control_combo_flat(ByVal ccf As controles.control_combo_flat) As Integer

        Dim gr As Graphics

        ' The width starts at DropDownWidth and only grows, so the result is never narrower than
        ' the current drop-down; for example, with DropDownWidth 120 and items measuring 90 and
        ' 150, it returns 150.
        Dim ancho_control As Integer = 0
        Dim texto_a_comprobar As String
        gr = ccf.CreateGraphics
        texto_a_comprobar = ""
        Dim ancho_total As Integer = ccf.DropDownWidth
        For i As Integer = 0 To ccf.Items.Count() - 1
            texto_a_comprobar = CStr(ccf.Items(i))

            ' Each item is measured as text in the control's own font, and the width is rounded by
            ' CInt.
            Dim MeasuredBounds As SizeF = gr.MeasureString(texto_a_comprobar, ccf.Font)

            ' compare against current maximum
            ancho_control = CInt(MeasuredBounds.Width)

            ' An item counts only if it is wider than both the drop-down and the widest item found
            ' so far.
            If (ancho_control > ccf.DropDownWidth) And (ancho_control > ancho_total) Then
                ancho_total = ancho_control
            End If
        Next

        Return (ancho_total)
    End Function




#End Region


#Region "Calefacción"

    ''' <summary>
    ''' Asigna á altura da obra a zona climática correcta
    ''' </summary>
    Public Shared Function calculaZonaClimaticaAltura(ByVal oconn_CAT As OleDb.OleDbConnection, ByVal provincia As String, ByVal municipio As String, ByVal altura As Integer, ByVal altura_capital As Integer) As String

        Dim acceso_P As New Acceso_datos.Acceso_datos
        Dim diferencia As Integer
        Dim ds_1 As DataSet
        Dim Error_1 As String
        Dim i As Integer
        Dim zonaSeleccionada As String = ""
        Dim cons_1 As String

        ' The height above the provincial capital is put into 200 m bands, and any negative
        ' difference falls in band 0; for example, 750 m against a 300 m capital gives 450, band
        ' 2, read from column Desnivel_2.
        diferencia = altura - altura_capital
        If diferencia < 200 Then
            i = 0
        ElseIf diferencia < 400 Then
            i = 1
        ElseIf diferencia < 600 Then
            i = 2
        ElseIf diferencia < 800 Then
            i = 3
        ElseIf diferencia < 1000 Then
            i = 4
        Else
            i = 5
        End If

        acceso_P.conexion = oconn_CAT
        ' The climate zone row is found by province name only, and only the first row returned is
        ' used.
        cons_1 = " SELECT DB_HE_Tabla_zona_climatica_localidad.*, Provincias.Provincia FROM DB_HE_Tabla_zona_climatica_localidad INNER JOIN Provincias ON DB_HE_Tabla_zona_climatica_localidad.id_Provincia = Provincias.CodigoProvincia"
        cons_1 = cons_1 & " where (((Provincias.Provincia)='" & VB.Replace(provincia, "'", "''") & "'))"

        ds_1 = acceso_P.ejecuta_consulta(cons_1, Error_1)

        ' A query error or an empty result leaves the returned zone as "".
        If Error_1 = "" Then
            If ds_1.Tables(0).Rows.Count > 0 Then
                With ds_1.Tables(0).Rows(0)
                    Select Case i
                        Case 0
                            zonaSeleccionada = funciones.FixNull(.Item("Zona_capital"))
                        Case 1
                            zonaSeleccionada = funciones.FixNull(.Item("Desnivel_1"))
                        Case 2
                            zonaSeleccionada = funciones.FixNull(.Item("Desnivel_2"))
                        Case 3
                            zonaSeleccionada = funciones.FixNull(.Item("Desnivel_3"))
                        Case 4
                            zonaSeleccionada = funciones.FixNull(.Item("Desnivel_4"))
                        Case 5
                            zonaSeleccionada = funciones.FixNull(.Item("Desnivel_5"))
                    End Select
                End With
            End If
        End If

        Return zonaSeleccionada
    End Function

    ''' <summary>
    ''' Devolve a altura da capital de provincia de referencia para a localidade
    ''' </summary>
    Public Shared Function calculaAlturaCapital(ByVal oconn_CAT As OleDb.OleDbConnection, ByVal provincia As String, ByVal municipio As String)
        Dim acceso_P As New Acceso_datos.Acceso_datos
        Dim ds_1 As DataSet
        Dim Error_1 As String = ""
        Dim cons_1 As String = ""
        Dim alturaCapital As Integer = 0

        ' A missing connection, a query error or no matching province all return 0.
        If Not oconn_CAT Is Nothing Then
            acceso_P.conexion = oconn_CAT
            cons_1 = "SELECT * FROM provincias inner JOIN DB_HE_Tabla_zona_climatica_localidad ON [provincias].[CodigoProvincia]=[DB_HE_Tabla_zona_climatica_localidad].[id_Provincia] WHERE [provincias].[Provincia]='" & VB.Replace(provincia, "'", "''") & "'"
            ds_1 = acceso_P.ejecuta_consulta(cons_1, Error_1)

            If Error_1 = "" Then
                If ds_1.Tables(0).Rows.Count > 0 Then
                    alturaCapital = ds_1.Tables(0).Rows(0).Item("Altura_referencia")
                End If
            End If
        End If

        Return alturaCapital
    End Function


    ''' <summary>
    ''' Calcula a temperatura de referencia da altura da localidade.
    ''' A diferenza vanse 1ºC por cada 100 m de diferencia
    ''' </summary>
    ''' <param name="Temperatura_y_Presion">Estructura que contén:
    ''' -Altura da capital
    ''' -Temperatura da capital
    ''' -Altura da localidade</param>
    Public Shared Sub calcula_temperatura_localidad(ByRef Temperatura_y_Presion As Estructuras.temperatura_presion_localidad)
        'Cálculo da temperatura da localidade
        'A diferenza de 1ºC vala cada 100 metros de diferencia 
        Dim Diferencia As Integer
        Dim sumandoA_T As Integer

        ' A locality less than 100 m above the capital, or below it, keeps the capital
        ' temperature; otherwise whole hundreds of metres are subtracted by integer division, so
        ' 280 m above a 12 °C capital gives 2 and 10 °C.
        Diferencia = Temperatura_y_Presion.Altura_localidade - Temperatura_y_Presion.Altura_capital

        If Diferencia < 100 Then
            Temperatura_y_Presion.T_localidad = Temperatura_y_Presion.T_capital
        Else
            sumandoA_T = Diferencia \ 100
            Temperatura_y_Presion.T_localidad = Temperatura_y_Presion.T_capital - sumandoA_T
        End If

    End Sub

    ''' <summary>
    ''' Calcula temperatura, altura e humedade relativa da capital
    ''' </summary>
    ''' <param name="provincia">Provincia na que está representada o capital</param>
    Public Shared Sub calcula_datos_capital(ByVal provincia As String, ByVal oconn_CAT As OleDb.OleDbConnection, ByRef Temperatura_y_Presion As Estructuras.temperatura_presion_localidad)

        Dim acceso_P As New Acceso_datos.Acceso_datos
        Dim ds_1 As DataSet
        Dim Error_1 As String
        Dim cons_1 As String

        ' Reads the capital's mean temperature, mean relative humidity and reference height from
        ' the first matching row; nothing is changed on error or when no row matches.
        cons_1 = "SELECT * FROM provincias inner JOIN DB_HE_Tabla_zona_climatica_localidad ON [provincias].[CodigoProvincia]=[DB_HE_Tabla_zona_climatica_localidad].[id_Provincia] WHERE [provincias].[Provincia]='" & VB.Replace(provincia, "'", "''") & "'"
        acceso_P.conexion = oconn_CAT
        ds_1 = acceso_P.ejecuta_consulta(cons_1, Error_1)

        If Error_1 = "" Then
            If ds_1.Tables(0).Rows.Count > 0 Then
                Temperatura_y_Presion.T_capital = ds_1.Tables(0).Rows(0).Item("Tmed")
                Temperatura_y_Presion.Hr_capital = ds_1.Tables(0).Rows(0).Item("HRmed")
                Temperatura_y_Presion.Altura_capital = ds_1.Tables(0).Rows(0).Item("Altura_referencia")
                ' The locality height is reset to the capital height, so it must be set again
                ' after this call and before calcula_temperatura_localidad, or the height
                ' difference is 0.
                Temperatura_y_Presion.Altura_localidade = Temperatura_y_Presion.Altura_capital
            End If
        End If

    End Sub

    ''' <summary>
    ''' Calcula a humedade relativa da localidade
    ''' </summary>
    Public Shared Sub calcula_humedad_relativa_localidad(ByRef Temperatura_y_Presion As Estructuras.temperatura_presion_localidad)

        ' The vapour pressure of the capital air is kept and divided by the saturation pressure at
        ' the locality temperature, so T_localidad must already be computed. For example, 10 °C at
        ' 80 % gives about 1227 × 0.8 ≈ 982, and at 8 °C that is about 982 / 1072 ≈ 91.6 %; the
        ' result is not capped at 100.
        Temperatura_y_Presion.P_Sat_capital = pasar_Temp_a_presionSat(Temperatura_y_Presion.T_capital)
        Temperatura_y_Presion.P_capital = (Temperatura_y_Presion.Hr_capital / 100) * Temperatura_y_Presion.P_Sat_capital
        Temperatura_y_Presion.P_Sat_localidad = pasar_Temp_a_presionSat(Temperatura_y_Presion.T_localidad)
        Temperatura_y_Presion.Hr_localidad = (Temperatura_y_Presion.P_capital / Temperatura_y_Presion.P_Sat_localidad) * 100

    End Sub

    ''' <summary>
    ''' Al pasarlle unha temperatura devulle a presión de saturación a esa temperatura
    ''' </summary>
    ''' <returns>Presión de saturación Psat</returns>
    Public Shared Function pasar_Temp_a_presionSat(ByVal temperatura As Double) As Double
        Dim presion_saturacion As Double

        ' At exactly 0 °C both expressions have an exponent of 0 and give 610.5, so the choice of
        ' branch does not make the result jump at zero.
        If temperatura < 0 Then
            'Según HE1 p.105 (textos lexislativos)
            'Pson(t) = 610,5 * EXP(21,875 * t / (265,5 + t))
            presion_saturacion = 610.5 * Math.Exp(21.875 * (temperatura) / (265.5 + temperatura))

        Else
            'SE > ou = 0ºC
            'Según HE1 p.105 (textos lexislativos)
            'Pson(t) = 610,5 * EXP(17,269 * t / (237,3 + t))
            presion_saturacion = 610.5 * Math.Exp(17.269 * (temperatura) / (237.3 + temperatura))
        End If

        pasar_Temp_a_presionSat = presion_saturacion

    End Function

    Public Shared Sub Insertar_Texto_en_etiqueta(ByVal arquivo_rtf As String, ByVal etiqueta As String, ByVal texto As String)
        ' A missing file is left alone; otherwise the whole file is read and written back in the
        ' system default encoding.
        If System.IO.File.Exists(arquivo_rtf) Then
            Dim posicion As Integer
            Dim RTF As RichTextBox
            RTF = New RichTextBox
            RTF.Text = IO.File.ReadAllText(arquivo_rtf, System.Text.Encoding.Default)
            ' String.Replace changes every occurrence of the tag, not just the first; the file is
            ' still rewritten when the tag is empty or absent.
            If (etiqueta <> "") Then
                posicion = RTF.Text.IndexOf(etiqueta)
                If posicion > -1 Then
                    RTF.Text = RTF.Text.Replace(etiqueta, texto)
                End If
            End If
            IO.File.WriteAllText(arquivo_rtf, RTF.Text, System.Text.Encoding.Default)
        End If
    End Sub

#End Region

#Region "Libro de Edificio"
    Public Shared Sub ComprobaCarpetaDocumentosLE(ByVal rutaP)
        Dim carpetaImaxes As String
        ' Builds rutaP followed by 00 Documentos, Libro Edificio and Docs, and creates the whole
        ' path with crea_ruta only when it is missing.
        carpetaImaxes = rutaP & Path.DirectorySeparatorChar & Path.Combine("00 Documentos", "Libro Edificio", "Docs")
        If Directory.Exists(carpetaImaxes) = False Then
            crea_ruta(carpetaImaxes)
        End If
    End Sub

    Public Shared Function DevuelveCarpetaDocumentosLE(ByVal rutaP) As String
        ' Gives the same path as ComprobaCarpetaDocumentosLE without creating it; the two path
        ' expressions must stay identical.
        Return rutaP & Path.DirectorySeparatorChar & Path.Combine("00 Documentos", "Libro Edificio", "Docs")
    End Function

    Public Shared Sub garda_listaImaxes(ByVal lista As ListBox, ByVal nome_lista As String, ByVal nome_taboa As String, ByVal oConn As OleDb.OleDbConnection)
        Dim SQL(0) As String
        Dim acceso_P As New Acceso_datos.Acceso_datos
        Dim i As Integer

        acceso_P.conexion = oConn
        ' Statement 0 deletes every stored row of this list name, so saving replaces the list
        ' rather than appending to it.
        SQL(0) = "delete * from " & nome_taboa & " where nomeLista='" & VB.Replace(nome_lista, "'", "''") & "'"
        ' The table definition here must match the one in carga_listaImaxes, since either method
        ' may be the first to create the table.
        compruebaExisteTabla(nome_taboa, oConn, "(nomeLista text(255) NOT NULL , nomeImaxe text)")
        ' An empty list runs the DELETE alone, so a list emptied by the user stays empty.
        If lista.Items.Count > 0 Then
            For i = 0 To lista.Items.Count - 1
                ' The array grows by one per item, so item i goes to slot i + 1 after the DELETE;
                ' a list "A" holding x and y gives one DELETE and two INSERTs.
                ReDim Preserve SQL(SQL.Length())
                SQL(i + 1) = "INSERT INTO " & nome_taboa & " (nomeLista, nomeImaxe) "
                SQL(i + 1) &= " VALUES ('" & VB.Replace(nome_lista, "'", "''") & "','" & VB.Replace(FixNull(lista.Items(i)), "'", "''") & "')"
            Next
        End If
        ' The DELETE and all the INSERTs are handed over together in one call to
        ' ejecuta_multiples_actualizaciones.
        acceso_P.ejecuta_multiples_actualizaciones(SQL)
    End Sub

    Public Shared Sub carga_listaImaxes(ByRef lista As ListBox, ByVal nome_lista As String, ByVal nome_taboa As String, ByVal oConn As OleDb.OleDbConnection)

        Dim acceso_P As New Acceso_datos.Acceso_datos
        Dim ds_1 As DataSet
        Dim cons As String
        Dim error_datos As String
        Dim i, j As Integer

        acceso_P.conexion = oConn

        ' Ensures the table exists before querying, so a project that never saved a list reads no
        ' rows instead of failing on a missing table.
        compruebaExisteTabla(nome_taboa, oConn, "(nomeLista text(255) NOT NULL , nomeImaxe text)")
        cons = "select * from " & nome_taboa & " where nomeLista='" & VB.Replace(nome_lista, "'", "''") & "'"
        ds_1 = acceso_P.ejecuta_consulta(cons, error_datos)
        If error_datos = "" Then
            ' The ListBox is cleared only when the query succeeds, so on an error it keeps
            ' whatever it already showed.
            lista.Items.Clear()
            For i = 0 To ds_1.Tables(0).Rows.Count - 1
                ' Rows with an empty or null image name are skipped; the others are added in the
                ' order the query returns them.
                If FixNull(ds_1.Tables(0).Rows(i).Item("nomeImaxe")) <> "" Then
                    lista.Items.Add(FixNull(ds_1.Tables(0).Rows(i).Item("nomeImaxe")))
                End If
            Next
        End If

    End Sub
#End Region

#Region "Funcions Mixtas"

    ''' <summary>Busca un arquivo coas extensión fixadas</summary>
    ''' <param name="extensions">Extensión do arquivo 
    ''' "Arquivos PDF (*.pdf)|*.pdf|Arquivos Word (*.doc)|*.doc|Todos los arquivos (*.*)|*.*"</param>
    ''' <returns>Nome do arquivo</returns>   
    Public Shared Function BuscarArquivo(Optional ByVal extensions As String = "") As String
        Dim fd As OpenFileDialog
        Dim Arquivo As String

        Arquivo = ""
        fd = New OpenFileDialog()

        ' An empty argument leaves the dialog's default filter in place.
        If Not extensions = "" Then
            fd.Filter = extensions
        End If
        fd.ShowReadOnly = False
        fd.RestoreDirectory = True

        ' Cancelling the dialog returns "".
        If fd.ShowDialog = DialogResult.OK Then
            If fd.FileName.Length > 0 Then
                Arquivo = fd.FileName
            End If
        End If

        Return Arquivo
    End Function


    ''' <summary>
    ''' Obten o código do colexio do proxecto
    ''' </summary>
    ''' <returns>Devolve o código do colexio, ou 0 se non se atopa</returns>
    Public Overloads Shared Function ObtenColexiodoProxecto(ByVal conexion As OleDb.OleDbConnection) As Integer
        Dim codigo_colexio As Integer = 0
        Dim acceso_P As New Acceso_datos.Acceso_datos
        Dim ds_D As DataSet
        Dim Error_datos As String

        acceso_P.conexion = conexion
        ds_D = acceso_P.ejecuta_consulta("SELECT * FROM Datos_Proyecto ", Error_datos)
        ' The connection is closed straight after the query; the DataSet is already filled, so
        ' reading it afterwards does not need the connection.
        acceso_P.cerrar_conexion()

        If Error_datos = "" Then
            If ds_D.Tables(0).Rows.Count > 0 Then
                ' The college code comes from the first row of Datos_Proyecto through
                ' obten_entero; an error or an empty table gives 0.
                codigo_colexio = funciones.obten_entero(ds_D.Tables(0).Rows(0).Item("colexio"))
            End If
        End If
        Return codigo_colexio
    End Function


    ''' <summary>
    ''' Obten o identificador da provincia na base de datos
    ''' </summary>
    ''' <param name="conexion_P">conexion a base de datos do Proxecto</param>
    ''' <param name="conexion_cat">conexion a base de datos de CTE o HE1</param>
    ''' <returns>a id da provincia</returns>
    Public Overloads Shared Function ObtenIdProvinciaProxecto(ByVal conexion_P As OleDb.OleDbConnection, _
                                        ByVal conexion_cat As OleDb.OleDbConnection) As Integer

        Dim id_provincia_proxecto As Integer = 0
        Dim acceso_P As New Acceso_datos.Acceso_datos
        Dim Error_datos As String
        Dim ds_D As DataSet
        Dim consulta As String

        consulta = ""
        Error_datos = ""
        Dim nome_provincia As String = ""

        ' Two lookups in turn: the province name from the project database, then its
        ' CodigoProvincia from the Provincias table in the catalogue database, reusing one
        ' Acceso_datos by switching its connection.
        If Not conexion_P Is Nothing Then
            acceso_P.conexion = conexion_P
            consulta = "SELECT * FROM Datos_Proyecto"
            ds_D = acceso_P.ejecuta_consulta(consulta, Error_datos)
            If Error_datos = "" Then
                If ds_D.Tables(0).Rows.Count > 0 Then
                    nome_provincia = FixNull(ds_D.Tables(0).Rows(0).Item("provincia"))
                    If Not conexion_cat Is Nothing Then
                        acceso_P.conexion = conexion_cat
                        ' The match is on the exact province name text; a missing catalogue
                        ' connection, an error or no match leaves the result at 0.
                        consulta = "SELECT * FROM Provincias WHERE Provincia = '" & VB.Replace(nome_provincia, "'", "''") & "'"
                        ds_D = acceso_P.ejecuta_consulta(consulta, Error_datos)
                        If Error_datos = "" Then
                            If ds_D.Tables(0).Rows.Count > 0 Then
                                id_provincia_proxecto = funciones.obten_entero(ds_D.Tables(0).Rows(0).Item("CodigoProvincia"))
                            End If
                        End If
                    End If
                End If
            End If
        End If

        Return id_provincia_proxecto
    End Function


#End Region


End Class
