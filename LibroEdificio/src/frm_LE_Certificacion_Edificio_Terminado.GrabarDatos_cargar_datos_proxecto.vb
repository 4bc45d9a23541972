' Saves and loads this form's data. GrabarDatos writes the form's controls and two agent lists
' through _conexionP and then calls CreaRTF, and both grabar_estado variants run it before
' recording a status code and raising evento_estado. cargaInfos fills the information controls
' from embedded RTF resources chosen by the current language. cargar_datos_proxecto reads project,
' location and climate-zone rows and derives Tipo_edif and Num_tabla from the building type and
' zone. ObtenZonaClimatica derives Num_tabla again through ObtenerNumeroTabla and hands Tipo_edif,
' Num_tabla and Compacidad to cargaValoresTablaLE, which fills label arrays from the catalogue on
' _conexionCat.
Imports funciones.funciones
Imports funciones.Clase_paneis_estaticos
Imports Agentes.Clase_estructuras_axente
Imports Idiomas

Partial Public Class frm_LE_Certificacion_Edificio_Terminado
    Inherits formulario_resx.form_resx

    ' Variables de tipo string para cargar el nombre de los RTF
    Private Const RTF_01 As String = "LE_certificacion_titulo"
    ''' <summary>
    ''' Each base name gets the language-specific RTF extension appended in cargaInfos, and the
    ''' result names an embedded resource to load.
    ''' </summary>
    Private Const RTF_02 As String = "LE_certificacion_ambito"
    Private Const RTF_03 As String = "LE_certificacion_definicion_si"
    Private Const RTF_04 As String = "LE_certificacion_definicion_general"
    Private Const RTF_05 As String = "LE_certificacion_definicion_simplificada"
    Private Const RTF_06 As String = "LE_certificacion_infoC1yC2"
    Private Const RTF_12 As String = "EE_info_guion"

    '---------------------------------------------------------------------
    ' Accesos a datos
    '-------------------------------------------------------------------

    Private Sub GrabarDatos()
        Dim nombre_tabla As String
        ' The storage table is named after the form, so a form named X keeps its control values in
        ' "X_controis".
        nombre_tabla = Me.Name & "_controis"
        Gardar_valores_na_taboa_dun_formulario(Me, _conexionP, nombre_tabla)
        ' Gardamos datos dos axentes
        Gardar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_arquitecto.Name, Me.Name, Control_lista_axentes_arquitecto.Elementos, _conexionP)
        ' Both agent lists are written to the same table and told apart by the list control's name
        ' plus the form's name.
        Gardar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_cliente.Name, Me.Name, Control_lista_axentes_cliente.Elementos, _conexionP)
        CreaRTF(False)
        ' The modified flags are cleared only after every write and CreaRTF have returned, so an
        ' exception partway through leaves the form still marked as modified.
        modificado = False
        Control_lista_axentes_arquitecto.Modificado = False : Control_lista_axentes_cliente.Modificado = False
    End Sub
    ''' <summary>
    ''' Finishing saves everything and records status 2, where grabar_estado records status 1.
    ''' </summary>
    Private Sub btn_Rematar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Rematar.Click
        grabar_estado_finalizar()

    End Sub
    ''' <summary>
    ''' Saves all data, then records status 1 for this form and the current language, and raises
    ''' evento_estado with "memoria" so listeners can react to the change.
    ''' </summary>
    Private Sub grabar_estado()
        GrabarDatos()
        funciones.funciones.grabar_estado(Id_Form, idiomaToInt, 1, _conexionP)
        RaiseEvent evento_estado("memoria")
        modificado = False
    End Sub
    Private Sub grabar_estado_finalizar()
        GrabarDatos()
        funciones.funciones.grabar_estado(Id_Form, idiomaToInt, 2, _conexionP)
        RaiseEvent evento_estado("memoria")
        modificado = False
    End Sub
    ''' <summary>
    ''' For each information control, appends the current language's RTF extension to the matching
    ''' base name, opens that embedded stream and passes it to Cargar_RTF in ata_que_se_peche mode.
    ''' </summary>
    Private Sub cargaInfos()
        Dim fuente As String
        Dim fuentep As String
        Dim fuentes As String
        Dim mystream As System.IO.Stream
        ' For example, RTF_01 plus the extension returned for the current language gives the
        ' resource name "LE_certificacion_titulo" followed by that extension.
        mystream = IdiomasUtilidades.Get_Stream_Recurso_Incrustado(RTF_01 & IdiomasUtilidades.get_extenxion_rtf_del_idioma(CType(idiomaToInt, IdiomasUtilidades.Idiomas)))
        fuente = ""
        fuentep = ""
        fuentes = ""

        Control_informacion1.Cargar_RTF(mystream, RichTextBoxStreamType.RichText, fuente, fuentep, fuentes, controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)

        mystream = IdiomasUtilidades.Get_Stream_Recurso_Incrustado(RTF_02 & IdiomasUtilidades.get_extenxion_rtf_del_idioma(CType(idiomaToInt, IdiomasUtilidades.Idiomas)))
        Control_informacion2.Cargar_RTF(mystream, RichTextBoxStreamType.RichText, fuente, fuentep, fuentes, controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)

        mystream = IdiomasUtilidades.Get_Stream_Recurso_Incrustado(RTF_03 & IdiomasUtilidades.get_extenxion_rtf_del_idioma(CType(idiomaToInt, IdiomasUtilidades.Idiomas)))
        Control_informacion3.Cargar_RTF(mystream, RichTextBoxStreamType.RichText, fuente, fuentep, fuentes, controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)

        mystream = IdiomasUtilidades.Get_Stream_Recurso_Incrustado(RTF_04 & IdiomasUtilidades.get_extenxion_rtf_del_idioma(CType(idiomaToInt, IdiomasUtilidades.Idiomas)))
        Control_informacion4.Cargar_RTF(mystream, RichTextBoxStreamType.RichText, fuente, fuentep, fuentes, controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)

        mystream = IdiomasUtilidades.Get_Stream_Recurso_Incrustado(RTF_05 & IdiomasUtilidades.get_extenxion_rtf_del_idioma(CType(idiomaToInt, IdiomasUtilidades.Idiomas)))
        Control_informacion5.Cargar_RTF(mystream, RichTextBoxStreamType.RichText, fuente, fuentep, fuentes, controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)

        mystream = IdiomasUtilidades.Get_Stream_Recurso_Incrustado(RTF_06 & IdiomasUtilidades.get_extenxion_rtf_del_idioma(CType(idiomaToInt, IdiomasUtilidades.Idiomas)))
        ' The three font strings are set back to empty before this load and the next one, while
        ' the first five loads use them as they stand after the assignments at the top.
        fuente = ""
        fuentep = ""
        fuentes = ""
        Control_informacion6.Cargar_RTF(mystream, RichTextBoxStreamType.RichText, fuente, fuentep, fuentes, controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)

        mystream = IdiomasUtilidades.Get_Stream_Recurso_Incrustado(RTF_12 & IdiomasUtilidades.get_extenxion_rtf_del_idioma(CType(idiomaToInt, IdiomasUtilidades.Idiomas)))
        fuente = ""
        fuentep = ""
        fuentes = ""
        Control_informacion_guion.Cargar_RTF(mystream, RichTextBoxStreamType.RichText, fuente, fuentep, fuentes, controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)


    End Sub
    ''' <summary>
    ''' Reads the first row of the project, location and climate tables into form fields, then
    ''' chooses Tipo_edif and Num_tabla from the building type and the climate zone, and finally
    ''' calls PonherValoresEtiqueta.
    ''' </summary>
    Private Sub cargar_datos_proxecto()
        Dim sError As String
        Dim ds As DataSet
        Dim sSQL As String
        Dim tipo_edificio As Integer = 0




        ' Nothing is read and PonherValoresEtiqueta is not called unless both connections exist,
        ' although every query here goes through _conexionP.
        If (_conexionG IsNot Nothing) And (_conexionP IsNot Nothing) Then
            acceso_bd.conexion = _conexionP
            sSQL = "SELECT * FROM Datos_Proyecto"
            ds = acceso_bd.ejecuta_consulta(sSQL, sError)


            ' Each result is used only when sError comes back empty and at least one row exists,
            ' and only the first row is read, so a failed or empty query leaves the earlier field
            ' values in place.
            If sError = "" Then
                If ds.Tables(0).Rows.Count > 0 Then
                    ' The building type is kept in a local for the mapping below and is also
                    ' stored, unconverted, in _ProyectoTipoEdificio.
                    tipo_edificio = CInt(FixNull(ds.Tables(0).Rows(0).Item("tipo_edificio")))
                    _ProyectoNombre = FixNull(ds.Tables(0).Rows(0).Item("nombre_proy"))
                    _ProyectoDescripcion = FixNull(ds.Tables(0).Rows(0).Item("descripcion"))
                    _ProyectoDireccion = FixNull(ds.Tables(0).Rows(0).Item("direccion"))
                    _ProyectoNumDireccion = FixNull(ds.Tables(0).Rows(0).Item("numero_direccion"))
                    _ProyectoMunicipio = FixNull(ds.Tables(0).Rows(0).Item("municipio"))
                    _ProyectoProvincia = FixNull(ds.Tables(0).Rows(0).Item("provincia"))
                    _ProyectoTipoEdificio = FixNull(ds.Tables(0).Rows(0).Item("tipo_edificio"))
                End If
            End If
            acceso_bd.conexion = _conexionP
            sSQL = "SELECT * FROM Datos_Localizacion"
            ds = acceso_bd.ejecuta_consulta(sSQL, sError)


            If sError = "" Then
                If ds.Tables(0).Rows.Count > 0 Then
                    _ProyectoTipoAltura = FixNull(ds.Tables(0).Rows(0).Item("dValorAltura"))
                End If
            End If
            sSQL = "SELECT * FROM DB_HE_Valores"
            ds = acceso_bd.ejecuta_consulta(sSQL, sError)


            If sError = "" Then
                If ds.Tables(0).Rows.Count > 0 Then

                    _ZonaClimatica = FixNull(ds.Tables(0).Rows(0).Item("zona_climatica"))
                    lb_ZonaClimatica.Text = _ZonaClimatica

                End If
            End If

            ' The connection is closed before the mapping, which uses only values that have
            ' already been read.
            Me.acceso_bd.cerrar_conexion()
            ' Types 1 to 3 give Tipo_edif 0, types 4 and 5 give Tipo_edif 1, and anything else,
            ' including the default 0 when no project row was read, gives Tipo_edif 2.
            Select Case tipo_edificio
                Case 1, 2, 3
                    Me.Tipo_edif = 0
                    ' The zone is upper-cased so lower-case data still matches. For example, type
                    ' 2 with zone "c1" gives Tipo_edif 0 and Num_tabla 5, and a zone not listed
                    ' leaves Num_tabla at its previous value.
                    Select Case UCase(_ZonaClimatica)
                        Case "A3", "A4", "B4", "C3", "C4"
                            Me.Num_tabla = 1

                        Case "B3", "D3"
                            Me.Num_tabla = 2
                        Case "D1", "E1"
                            Me.Num_tabla = 3
                        Case "D2"
                            Me.Num_tabla = 4
                        Case "C1"
                            Me.Num_tabla = 5
                        Case "C2"
                            Me.Num_tabla = 6

                    End Select
                Case 4, 5
                    Me.Tipo_edif = 1
                    ' The same zones map to different tables for Tipo_edif 1. For example, "C1"
                    ' gives 6 here but 5 for Tipo_edif 0, and "A3" gives 2 here but 1 there.
                    Select Case UCase(_ZonaClimatica)
                        Case "A4", "B3", "B4", "C3", "C4"
                            Me.Num_tabla = 1

                        Case "A3"
                            Me.Num_tabla = 2
                        Case "C2"
                            Me.Num_tabla = 3
                        Case "D2", "D3"
                            Me.Num_tabla = 4
                        Case "D1", "E1"
                            Me.Num_tabla = 5
                        Case "C1"
                            Me.Num_tabla = 6

                    End Select

                ' No table number is chosen for this type, so Num_tabla keeps whatever value it
                ' had.
                Case Else
                    Me.Tipo_edif = 2

            End Select
            PonherValoresEtiqueta()
        End If
    End Sub
    ''' <summary>
    ''' Reads the climate zone again, sets Num_tabla from it and the current _tipo_edif, loads the
    ''' matching catalogue values and shows the zone.
    ''' </summary>
    Private Sub ObtenZonaClimatica()
        Dim ds As DataSet
        Dim sError As String
        Dim sSQL As String
        Me.acceso_bd.conexion = _conexionP
        sSQL = "SELECT * FROM DB_HE_Valores"
        ds = acceso_bd.ejecuta_consulta(sSQL, sError)

        If sError = "" Then
            If ds.Tables(0).Rows.Count > 0 Then

                _ZonaClimatica = FixNull(ds.Tables(0).Rows(0).Item("zona_climatica"))
                ' Num_tabla has to be set before cargaValoresTablaLE, because that call reads it
                ' back as its table argument.
                Me.Num_tabla = ObtenerNumeroTabla(_ZonaClimatica)
                cargaValoresTablaLE(Me.Tipo_edif, Me.Num_tabla, Me.Compacidad)
                lb_ZonaClimatica.Text = _ZonaClimatica
            End If
        End If
    End Sub
    ''' <summary>
    ''' Uses the same zone-to-table mapping as cargar_datos_proxecto, but compares zona exactly as
    ''' given, without upper-casing, so "c1" returns 0. A _tipo_edif other than 0 or 1, or an
    ''' unlisted zone, also returns 0.
    ''' </summary>
    Private Function ObtenerNumeroTabla(ByVal zona As String) As Integer
        Dim resultado As Integer = 0
        Select Case _tipo_edif
            Case 0
                Select Case zona
                    Case "A3", "A4", "B4", "C3", "C4"
                        resultado = 1
                    Case "B3", "D3"
                        resultado = 2
                    Case "D1", "E1"
                        resultado = 3
                    Case "D2"
                        resultado = 4
                    Case "C1"
                        resultado = 5
                    Case "C2"
                        resultado = 6

                End Select

            Case 1
                Select Case zona
                    Case "A4", "B3", "B4", "C3", "C4"
                        resultado = 1
                    Case "A3"
                        resultado = 2
                    Case "C2"
                        resultado = 3
                    Case "D2", "D3"
                        resultado = 4
                    Case "D1", "E1"
                        resultado = 5
                    Case "C1"
                        resultado = 6

                End Select


        End Select
        Return resultado
    End Function
    ''' <summary>
    ''' Queries the catalogue rows for one building type, table and compactness, ordered by opcion.
    ''' It writes each row's values into one of three label arrays chosen by opcion, lays out the
    ''' matching option panel, and then sets the zone heading and the dependent checks, combos and
    ''' condition.
    ''' </summary>
    Private Sub cargaValoresTablaLE(ByVal tipo_edif As Integer, ByVal num_tabla As Integer, ByVal compacidad As Boolean)
        Dim sSQL As String
        Dim sError As String
        Dim ds As DataSet
        Dim opcion As Integer
        Dim longTabla As Integer = 0
        Dim i As Integer
        Dim txtZonaClimatica As String
        Dim lb As Label() = New Label(13) {}

        If _conexionCat IsNot Nothing Then

            Me.acceso_bd.conexion = _conexionCat
            ' compacidad.ToString puts "True" or "False" into the SQL text, and ordering by opcion
            ' makes rows be processed option 1 first.
            sSQL = "SELECT * FROM LibroEdificioEficiencia_Tablas where tipo_edificio=" & tipo_edif & " and num_tabla=" & num_tabla & " and compacidad=" & compacidad.ToString & " order by opcion"
            ds = Me.acceso_bd.ejecuta_consulta(sSQL, sError)
            If sError = "" Then
                ' longTabla is the total row count, and that same number is passed to every panel
                ' layout call, whichever option the row belongs to.
                longTabla = ds.Tables(0).Rows.Count
                If ds.Tables(0).Rows.Count > 0 Then
                    ' The zone heading comes from the first row only; later rows are assumed to
                    ' share it.
                    txtZonaClimatica = CType(ds.Tables(0).Rows(0).Item("texto_tabla_zona"), String)
                    For i = 0 To ds.Tables(0).Rows.Count - 1
                        opcion = CType(ds.Tables(0).Rows(i).Item("opcion"), Integer)
                        ' Only tipo_edif 1 takes this path, with the building panel shown and 17
                        ' labels filled. Any other value, including 2, takes the vivienda path
                        ' with 14 labels.
                        If tipo_edif = 1 Then
                            ' cargamos las tablas para los edificios
                            lb = New Label(16) {}
                            Panel1_vivienda.Visible = False
                            Panel1_edificio.Visible = True
                            ' opcion 1, 2 and 3 select the form's lbPanel4, lbPanel5 and lbPanel6
                            ' arrays, so the writes below change labels already on the form.
                            Select Case opcion
                                Case 1
                                    lb = lbPanel4
                                Case 2
                                    lb = lbPanel5
                                Case 3
                                    lb = lbPanel6
                            End Select

                            ' Index layout for this path: 0 holds texto_compacidad, 1 to 9 hold
                            ' calefaccion1 to 9, 10 to 12 hold refrigeracion1 to 3, and 13 to 16
                            ' hold acs1 to 4.
                            lb(0).Text = FixNull(ds.Tables(0).Rows(i).Item("texto_compacidad"))
                            lb(1).Text = FixNull(ds.Tables(0).Rows(i).Item("calefaccion1"))
                            lb(2).Text = FixNull(ds.Tables(0).Rows(i).Item("calefaccion2"))
                            lb(3).Text = FixNull(ds.Tables(0).Rows(i).Item("calefaccion3"))
                            lb(4).Text = FixNull(ds.Tables(0).Rows(i).Item("calefaccion4"))
                            lb(5).Text = FixNull(ds.Tables(0).Rows(i).Item("calefaccion5"))
                            lb(6).Text = FixNull(ds.Tables(0).Rows(i).Item("calefaccion6"))
                            lb(7).Text = FixNull(ds.Tables(0).Rows(i).Item("calefaccion7"))
                            lb(8).Text = FixNull(ds.Tables(0).Rows(i).Item("calefaccion8"))
                            lb(9).Text = FixNull(ds.Tables(0).Rows(i).Item("calefaccion9"))
                            lb(10).Text = FixNull(ds.Tables(0).Rows(i).Item("refrigeracion1"))
                            lb(11).Text = FixNull(ds.Tables(0).Rows(i).Item("refrigeracion2"))
                            lb(12).Text = FixNull(ds.Tables(0).Rows(i).Item("refrigeracion3"))
                            lb(13).Text = FixNull(ds.Tables(0).Rows(i).Item("acs1"))
                            lb(14).Text = FixNull(ds.Tables(0).Rows(i).Item("acs2"))
                            lb(15).Text = FixNull(ds.Tables(0).Rows(i).Item("acs3"))
                            lb(16).Text = FixNull(ds.Tables(0).Rows(i).Item("acs4"))

                            ' Once its labels are filled, each option's panel is laid out using
                            ' the row count read above.
                            Select Case opcion
                                Case 1
                                    ColocaLabelsPAnel_edif(Panel1_opcion1_edif, longTabla)
                                Case 2
                                    ColocaLabelsPAnel_edif(Panel1_opcion2_edif, longTabla)
                                Case 3
                                    ColocaLabelsPAnel_edif(Panel1_opcion3_edif, longTabla)

                            End Select
                        Else

                            lb = New Label(13) {}
                            Panel1_vivienda.Visible = True
                            Panel1_edificio.Visible = False


                            ' opcion 1, 2 and 3 select lbPanel1, lbPanel2 and lbPanel3.
                            Select Case opcion
                                Case 1
                                    lb = lbPanel1
                                Case 2
                                    lb = lbPanel2
                                Case 3
                                    lb = lbPanel3
                            End Select

                            ' Index layout for this path: 0 holds texto_compacidad, 1 to 7 hold
                            ' calefaccion1 to 7, 8 to 10 hold refrigeracion1 to 3, and 11 to 13
                            ' hold acs1 to 3.
                            lb(0).Text = FixNull(ds.Tables(0).Rows(i).Item("texto_compacidad"))
                            lb(1).Text = FixNull(ds.Tables(0).Rows(i).Item("calefaccion1"))
                            lb(2).Text = FixNull(ds.Tables(0).Rows(i).Item("calefaccion2"))
                            lb(3).Text = FixNull(ds.Tables(0).Rows(i).Item("calefaccion3"))
                            lb(4).Text = FixNull(ds.Tables(0).Rows(i).Item("calefaccion4"))
                            lb(5).Text = FixNull(ds.Tables(0).Rows(i).Item("calefaccion5"))
                            lb(6).Text = FixNull(ds.Tables(0).Rows(i).Item("calefaccion6"))
                            lb(7).Text = FixNull(ds.Tables(0).Rows(i).Item("calefaccion7"))
                            lb(8).Text = FixNull(ds.Tables(0).Rows(i).Item("refrigeracion1"))
                            lb(9).Text = FixNull(ds.Tables(0).Rows(i).Item("refrigeracion2"))
                            lb(10).Text = FixNull(ds.Tables(0).Rows(i).Item("refrigeracion3"))
                            lb(11).Text = FixNull(ds.Tables(0).Rows(i).Item("acs1"))
                            lb(12).Text = FixNull(ds.Tables(0).Rows(i).Item("acs2"))
                            lb(13).Text = FixNull(ds.Tables(0).Rows(i).Item("acs3"))

                            Select Case opcion
                                Case 1
                                    ColocaLabelsPAnel_viv(Panel1_opcion1, longTabla)
                                Case 2
                                    ColocaLabelsPAnel_viv(Panel1_opcion2, longTabla)
                                Case 3
                                    ColocaLabelsPAnel_viv(Panel1_opcion3, longTabla)
                            End Select
                        End If


                    Next
                    ' Runs once after every row is loaded, and only for types 0 and 1. Checks and
                    ' combos are placed before the condition check that follows them, and type 2
                    ' fills labels but skips this step.
                    Select Case tipo_edif
                        Case 0
                            Label1_zona_vivienda.Text = txtZonaClimatica
                            ColocaChecksViviendas()
                            ColocaCombosViviendas()
                            compruebaCondicion_vivienda()

                        Case 1
                            Label1_zona_edificio.Text = txtZonaClimatica
                            ColocaChecksEdificios()
                            ColocaCombosEdificios()
                            compruebaCondicion_edificio()

                    End Select

                End If
            End If
        End If

    End Sub
#Region "eventos"
    ''' <summary>
    ''' Closes the form with no save, so any unsaved changes are not written by this handler.
    ''' </summary>
    Private Sub lb_cierra_form_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lb_cierra_form.Click
        Me.Close()
    End Sub
#End Region
End Class
