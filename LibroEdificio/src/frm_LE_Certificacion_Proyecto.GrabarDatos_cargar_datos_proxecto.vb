' Saves this form's control values to database tables and loads the project data used to pick a
' table of values. GrabarDatos saves each tagged control's value twice. It goes once through the
' helper in funciones under this form's own table, and once through the local copy under the
' finished-building certificate table. It then stores the two agent lists and clears the modified
' flags. The local copy walks the control tree with
' Xerar_sentencias_de_actualizacion_dun_formulario, empties the table and reinserts one row per
' value. cargar_datos_proxecto reads the project, location and climate rows, then maps building
' type and climate zone to Tipo_edif and Num_tabla.
Option Strict Off
Option Explicit On

Imports formulario_resx.form_resx
Imports Acceso_Datos.Tipos_Datos
Imports Acceso_Datos
Imports funciones
Imports controles
Imports Idiomas.IdiomasUtilidades
Imports Agentes.Clase_estructuras_axente
Imports Agentes.Control_lista_axentes.listaAgentes

Partial Public Class frm_LE_Certificacion_Proyecto
    Inherits formulario_resx.form_resx



    Private Sub GrabarDatos()
        ' The qualified call runs the helper in funciones.Clase_paneis_estaticos. The unqualified
        ' call on the next line resolves to this class's own shared method of the same name, which
        ' also rewrites the form name inside the generated statements.
        funciones.Clase_paneis_estaticos.Gardar_valores_na_taboa_dun_formulario(Me, Me._conexionP, Me.Name + "_controis")
        Gardar_valores_na_taboa_dun_formulario(Me, Me._conexionP, "frm_LE_Certificacion_Edificio_Terminado_controis")
        Gardar_datos_lista_axentes("Agentes_documentos_LOE", Me.Control_lista_axentes_arquitecto.Name, Me.Name, Me.Control_lista_axentes_arquitecto.Elementos, Me._conexionP)
        Gardar_datos_lista_axentes("Agentes_documentos_LOE", Me.Control_lista_axentes_cliente.Name, Me.Name, Me.Control_lista_axentes_cliente.Elementos, Me._conexionP)
        ' The flags are cleared only after all four saves have returned. If any save throws, the
        ' form and both lists stay marked as modified.
        modificado = False
        Control_lista_axentes_arquitecto.Modificado = False : Control_lista_axentes_cliente.Modificado = False
    End Sub

    ''' <summary>
    ''' Replaces the whole contents of nome_taboa with one row per saved control value under c.
    ''' Nothing is done when c is Nothing.
    ''' </summary>
    Public Shared Sub Gardar_valores_na_taboa_dun_formulario(ByVal c As Control, ByVal conexion_BD As OleDb.OleDbConnection, ByVal nome_taboa As String)
        If Not (c Is Nothing) Then
            Dim sentencias_sql(0) As String
            Dim sentencias_formulario() As String
            sentencias_formulario = Xerar_sentencias_de_actualizacion_dun_formulario(c, nome_taboa)

            Dim acceso_bd As New Acceso_datos.Acceso_datos

            If Not sentencias_formulario Is Nothing Then
                Dim i As Integer
                For i = 0 To sentencias_formulario.Length - 1
                    ' Replace is case-sensitive here. Any control path that starts with the text
                    ' frm_LE_Certificacion_Proyecto is stored under
                    ' frm_LE_Certificacion_Edificio_Terminado, so the rows are keyed as if they
                    ' came from that other form.
                    sentencias_formulario(i) = Replace(sentencias_formulario(i), "frm_LE_Certificacion_Proyecto", "frm_LE_Certificacion_Edificio_Terminado")
                Next i
            End If

            ' This is called before the DELETE, with the same control and table name that the
            ' DELETE and the INSERTs use.
            funciones.Clase_paneis_estaticos.Crear_taboa_valores_dun_formulario(c, conexion_BD, nome_taboa)

            Dim resultado As String

            ' Every existing row is removed, so after the inserts the table holds only the values
            ' from this save. Controls that now produce no statement leave no row behind.
            sentencias_sql(0) = "DELETE * FROM " + nome_taboa
            acceso_bd.conexion = conexion_BD
            resultado = acceso_bd.ejecuta_actualizacion(sentencias_sql(0))

            If Not sentencias_formulario Is Nothing Then
                ReDim Preserve sentencias_sql(sentencias_formulario.Length)
                Dim j As Integer
                For j = 0 To sentencias_formulario.Length - 1

                    ' Each INSERT runs on its own. One that throws stops the save and the
                    ' error is passed on to the caller.
                    Try
                        ' The DELETE has already run by this point. After a failure the table
                        ' keeps only the rows inserted before the failing statement.
                        resultado = acceso_bd.ejecuta_actualizacion(sentencias_formulario(j))
                    Catch ex As Exception
                        Throw
                    End Try

                Next
            End If
        End If
    End Sub

    ''' <summary>
    ''' Devolve unha cadea con cada unha das sentencias de actualizacion 
    ''' necesarias para gardar nesta mesma estructura os valores dos control
    ''' dun formulario (e dos seus controles fillos, realy)
    ''' o único que queda noso caso é facer de alguna maneira que parametrizemos 
    ''' o nome da taboa, e metela tamén como parámetro.
    ''' </summary>
    ''' <param name="c"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function Xerar_sentencias_de_actualizacion_dun_formulario(ByVal c As Control, ByVal nome_taboa As String, Optional ByVal nome_control_pai As String = "") As String()
        ' Stays Nothing when neither c nor any descendant yields a statement. Callers test for
        ' Nothing rather than for an empty array.
        Dim sentencias_sql() As String = Nothing
        Dim sentencias_sql2() As String = Nothing

        If nome_control_pai <> "" Then
            ' Builds the dotted path stored in NOME_CONTROL. For a form F holding panel P with
            ' textbox T, the calls pass "", then "F", then "F.P", so T is stored as "F.P.T".
            nome_control_pai = nome_control_pai & "."
        End If

        If Not c Is Nothing Then

            Dim tipo As String

            ' The full type name, namespace included, is lowercased. That is why every Case label
            ' is lowercase and why mixed-case literals below are passed through LCase before
            ' comparing.
            tipo = c.GetType.ToString.ToLower


            If Not c.Tag Is Nothing Then
                Dim tag_control As String
                ' An empty Tag means the control's value is not saved. A control of a value type
                ' with an empty Tag yields nothing, and its children are not searched either.
                tag_control = CType(c.Tag, String)

                Select Case tipo
                    Case "system.windows.forms.textbox", "controles.textbox_int", "controles.textbox_num"

                        If tag_control <> "" Then
                            ReDim sentencias_sql(0)
                            ' Single quotes in the text are doubled so the literal stays valid
                            ' SQL. For example, O'Neil is written as O''Neil.
                            sentencias_sql(0) = "INSERT INTO " & nome_taboa & " (NOME_CONTROL, TAG, VALOR) VALUES ('" & nome_control_pai & c.Name & "', '" & c.Tag & "', '" & Replace(c.Text, "'", "''") & "')"
                        End If
                    Case "system.windows.forms.checkbox"

                        Dim elemento As System.Windows.Forms.CheckBox
                        elemento = c

                        If tag_control <> "" Then
                            ReDim sentencias_sql(0)
                            ' Both states are saved, as the strings "True" or "False".
                            sentencias_sql(0) = "INSERT INTO " & nome_taboa & " (NOME_CONTROL, TAG, VALOR) VALUES ('" & nome_control_pai & elemento.Name & "', '" & c.Tag & "', '" & elemento.Checked.ToString & "')"
                        End If


                    Case "system.windows.forms.radiobutton"

                        Dim elemento As System.Windows.Forms.RadioButton
                        elemento = c

                        ' Unchecked radio buttons write no row. The choice in a group is therefore
                        ' recorded by which button's name appears, and its value is always "True".
                        If elemento.Checked And tag_control <> "" Then
                            ReDim sentencias_sql(0)
                            sentencias_sql(0) = "INSERT INTO " & nome_taboa & " (NOME_CONTROL, TAG, VALOR) VALUES ('" & nome_control_pai & elemento.Name & "', '" & c.Tag & "', '" & elemento.Checked.ToString & "')"
                        End If



                    Case "controles.control_combo_flat"

                        Dim elemento As controles.control_combo_flat
                        elemento = c

                        ' The stored value is the item's index, not its text. No selection (-1)
                        ' writes no row.
                        If elemento.SelectedIndex > -1 And tag_control <> "" Then
                            ReDim sentencias_sql(0)
                            sentencias_sql(0) = "INSERT INTO " & nome_taboa & " (NOME_CONTROL, TAG, VALOR) VALUES ('" & nome_control_pai & elemento.Name & "', '" & c.Tag & "', '" & elemento.SelectedIndex.ToString & "')"
                        End If

                    Case "controles.control_radio_flat"

                        Dim elemento As controles.control_radio_flat
                        elemento = c

                        If elemento.Checked And tag_control <> "" Then
                            ReDim sentencias_sql(0)
                            sentencias_sql(0) = "INSERT INTO " & nome_taboa & " (NOME_CONTROL, TAG, VALOR) VALUES ('" & nome_control_pai & elemento.Name & "', '" & c.Tag & "', '" & elemento.Checked.ToString & "')"
                        End If


                    Case "system.windows.forms.richtextbox"


                        Dim elemento As System.Windows.Forms.RichTextBox
                        elemento = c

                        If tag_control <> "" Then
                            ReDim sentencias_sql(0)
                            sentencias_sql(0) = "INSERT INTO " & nome_taboa & " (NOME_CONTROL, TAG, VALOR) VALUES ('" & nome_control_pai & elemento.Name & "', '" & c.Tag & "', '" & Replace(elemento.Text, "'", "''") & "')"
                        End If

                    Case Else


                        ' Children are searched for any type outside the controles namespace
                        ' (labels, tab controls and forms included), but only for the listed
                        ' controles types. This list is longer than the one used for controls with
                        ' no Tag.
                        If Not c.Controls Is Nothing Then

                            ' Mirando si el control tiene hijos
                            If Not tipo.StartsWith("controles") Or tipo = "controles.groupb" Or tipo = "controles.transpanel" Or tipo = "controles.control_risco_propagacion_por_cuberta" Or tipo = "controles.control_riscos_propagacion_horizontal" Or tipo = "controles.control_riscos_propagacion_vertical" Or tipo = "system.windows.forms.panel" Or tipo = LCase("system.windows.forms.groupbox") Or tipo = LCase("controles.Ctrl_Elem_lista_pliego_cte") Or tipo = LCase("controles.Ctrl_Xestion_Residuos_Elemento_MAM") Or tipo = LCase("controles.Ctrl_XestionResiduos_ElementoSeleccionado") Then ' Si el control padre es un groupbox o un tabcontrol obtenemos sus hijos

                                Dim i As Integer
                                i = 0

                                Dim elemento As Control

                                For Each elemento In c.Controls

                                    ' Each child gets the parent's path plus this control's name.
                                    ' The recursive call adds the separating dot.
                                    sentencias_sql2 = Xerar_sentencias_de_actualizacion_dun_formulario(elemento, nome_taboa, nome_control_pai + c.Name)

                                    If sentencias_sql2 Is Nothing Then

                                    Else
                                        If sentencias_sql Is Nothing Then
                                            sentencias_sql = sentencias_sql2
                                        Else

                                            Dim o As Integer
                                            ' Appends the child's statements to those gathered so
                                            ' far. With 3 existing and 2 new, o = 3 + 2 - 1 = 4,
                                            ' the array grows to indices 0..4, and the new ones go
                                            ' to indices 3 and 4.
                                            o = sentencias_sql.Length + sentencias_sql2.Length - 1
                                            Dim cntlen As Integer
                                            cntlen = sentencias_sql.Length
                                            i = 0
                                            ReDim Preserve sentencias_sql(o)
                                            Dim jj As Integer
                                            For jj = cntlen To o
                                                sentencias_sql(jj) = sentencias_sql2(i)
                                                i = i + 1
                                            Next
                                            'análogo a un redim preserve

                                        End If
                                    End If
                                Next


                            End If

                        End If
                End Select

            Else

                ' Mirando si el control tiene hijos
                If Not c.Controls Is Nothing Then

                    ' Reached when Tag is Nothing. The last three custom types in the tagged
                    ' branch are not listed here, so an untagged control of those types has its
                    ' children skipped.
                    If Not tipo.StartsWith("controles") Or tipo = "controles.groupb" Or tipo = "controles.transpanel" Or tipo = "controles.control_risco_propagacion_por_cuberta" Or tipo = "controles.control_riscos_propagacion_horizontal" Or tipo = "controles.control_riscos_propagacion_vertical" Or tipo = "system.windows.forms.panel" Or tipo = LCase("system.windows.forms.groupbox") Then ' Si el control padre es un groupbox, un panel o un tabcontrol obtenemos sus hijos


                        Dim i As Integer
                        i = 0

                        Dim elemento As Control

                        For Each elemento In c.Controls

                            sentencias_sql2 = Xerar_sentencias_de_actualizacion_dun_formulario(elemento, nome_taboa, nome_control_pai + c.Name)

                            If sentencias_sql2 Is Nothing Then

                            Else
                                If sentencias_sql Is Nothing Then
                                    sentencias_sql = sentencias_sql2
                                Else

                                    Dim o As Integer
                                    o = sentencias_sql.Length + sentencias_sql2.Length - 1
                                    Dim cntlen As Integer
                                    cntlen = sentencias_sql.Length
                                    i = 0
                                    ReDim Preserve sentencias_sql(o)
                                    Dim jj As Integer
                                    For jj = cntlen To o
                                        sentencias_sql(jj) = sentencias_sql2(i)
                                        i = i + 1
                                    Next
                                    'análogo a un redim preserve

                                End If
                            End If
                        Next

                    End If
                End If
            End If

        End If

        ' Statements come out in control-tree order: depth-first, following each Controls
        ' collection.
        Return sentencias_sql

    End Function


    ''' <summary>
    ''' The finish button saves through the variant that records status 2.
    ''' </summary>
    Private Sub btn_Rematar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_Rematar.Click
        grabar_estado_finalizar()
    End Sub

    ''' <summary>
    ''' Same sequence as grabar_estado_finalizar except that status 1 is passed to
    ''' funciones.grabar_estado. Data is saved before CreaRTF and the status write, and the
    ''' "memoria" event is raised last.
    ''' </summary>
    Private Sub grabar_estado()
        GrabarDatos()
        CreaRTF(False)
        funciones.funciones.grabar_estado(Me.Id_Form, Me.idiomaToInt, 1, Me._conexionP)
        RaiseEvent evento_estado("memoria")

        modificado = False
    End Sub

    Private Sub grabar_estado_finalizar()
        ' GrabarDatos already clears modificado. It is cleared again below, after the event
        ' handlers have run.
        GrabarDatos()
        CreaRTF(False)
        funciones.funciones.grabar_estado(Me.Id_Form, Me.idiomaToInt, 2, Me._conexionP)
        RaiseEvent evento_estado("memoria")

        modificado = False
    End Sub


    ''' <summary>
    ''' Fills each information control from an embedded RTF resource chosen by the current language.
    ''' </summary>
    Private Sub cargaInfos()


        Dim stream As System.IO.Stream
        Dim cadena_temp As String

        ' The resource name is the base name in RTF_01 followed by the RTF extension returned for
        ' the current language, so each language has its own resource.
        stream = Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(Me.RTF_01 + Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(Me.idiomaToInt))
        cadena_temp = ""
        Me.Control_informacion1.Cargar_RTF(stream, RichTextBoxStreamType.RichText, cadena_temp, , cadena_temp, )

        stream = Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(Me.RTF_02 + Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(Me.idiomaToInt))
        Me.Control_informacion2.Cargar_RTF(stream, RichTextBoxStreamType.RichText, cadena_temp, , cadena_temp, )

        stream = Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(Me.RTF_03 + Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(Me.idiomaToInt))

        Me.Control_informacion3.Cargar_RTF(stream, RichTextBoxStreamType.RichText, cadena_temp, , cadena_temp, )

        stream = Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(Me.RTF_04 + Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(Me.idiomaToInt))
        Me.Control_informacion4.Cargar_RTF(stream, RichTextBoxStreamType.RichText, cadena_temp, , cadena_temp, )

        stream = Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(Me.RTF_05 + Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(Me.idiomaToInt))
        Me.Control_informacion5.Cargar_RTF(stream, RichTextBoxStreamType.RichText, cadena_temp, , cadena_temp, )

        stream = Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(Me.RTF_06 + Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(Me.idiomaToInt))
        cadena_temp = ""
        Me.Control_informacion6.Cargar_RTF(stream, RichTextBoxStreamType.RichText, cadena_temp, , cadena_temp, )


        stream = Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(Me.RTF_12 + Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(Me.idiomaToInt))
        cadena_temp = ""
        Me.Control_informacion_guion.Cargar_RTF(stream, RichTextBoxStreamType.RichText, cadena_temp, , cadena_temp, )


    End Sub

    ''' <summary>
    ''' Loads project fields into the form's members, then chooses Tipo_edif and Num_tabla from the
    ''' building type and climate zone before PonherValoresEtiqueta runs.
    ''' </summary>
    Private Sub cargar_datos_proxecto()

        Dim error_bd As String
        Dim resultado As System.Data.DataSet
        Dim sentencia_sql As String

        Tipo_edif() = 0
        ' Nothing is read or changed beyond the reset above unless both connections are set,
        ' although the queries use only _conexionP.
        If Not Me._conexionG Is Nothing And Not Me._conexionP Is Nothing Then
            acceso_bd.conexion = Me._conexionP

            sentencia_sql = "SELECT * FROM Datos_Proyecto"
            ' An empty error_bd is taken as success. Only then is the result read, and only its
            ' first row is used.
            resultado = acceso_bd.ejecuta_consulta(sentencia_sql, error_bd)

            Dim EdTipo As Integer = 0

            If error_bd = "" Then
                If resultado.Tables(0).Rows.Count > 0 Then

                    ' EdTipo stays 0 when the query fails or returns no rows, which leads to the
                    ' Case Else branch below.
                    EdTipo = CType(funciones.funciones.FixNull(resultado.Tables(0).Rows(0).Item("tipo_edificio")), Integer)

                    Me._ProyectoNombre = funciones.funciones.FixNull(resultado.Tables(0).Rows(0).Item("nombre_proy"))
                    Me._ProyectoDescripcion = funciones.funciones.FixNull(resultado.Tables(0).Rows(0).Item("descripcion"))
                    Me._ProyectoDireccion = funciones.funciones.FixNull(resultado.Tables(0).Rows(0).Item("direccion"))
                    Me._ProyectoNumDireccion = funciones.funciones.FixNull(resultado.Tables(0).Rows(0).Item("numero_direccion"))
                    Me._ProyectoMunicipio = funciones.funciones.FixNull(resultado.Tables(0).Rows(0).Item("municipio"))
                    Me._ProyectoProvincia = funciones.funciones.FixNull(resultado.Tables(0).Rows(0).Item("provincia"))
                    Me._ProyectoTipoEdificio = funciones.funciones.FixNull(resultado.Tables(0).Rows(0).Item("tipo_edificio"))

                End If
            End If


            acceso_bd.conexion = Me._conexionP
            sentencia_sql = "SELECT * FROM Datos_Localizacion"
            resultado = acceso_bd.ejecuta_consulta(sentencia_sql, error_bd)
            If error_bd = "" Then
                If resultado.Tables(0).Rows.Count > 0 Then
                    Me._ProyectoTipoAltura = funciones.funciones.FixNull(resultado.Tables(0).Rows(0).Item("dValorAltura"))
                End If
            End If

            sentencia_sql = "SELECT * FROM DB_HE_Valores"
            resultado = acceso_bd.ejecuta_consulta(sentencia_sql, error_bd)
            If error_bd = "" Then
                If resultado.Tables(0).Rows.Count > 0 Then
                    Me._ZonaClimatica = funciones.funciones.FixNull(resultado.Tables(0).Rows(0).Item("zona_climatica"))
                    Me.lb_ZonaClimatica.Text = Me._ZonaClimatica
                End If
            End If

            ' The connection is closed once all three reads are done. The mapping below uses only
            ' values already held in members.
            Me.acceso_bd.cerrar_conexion()

            ' 1: Edificación Garaje Oficina
            ' 2: Edificación Industrial
            ' 3: Edificación Residencial
            ' 4:	Urbanización
            '5:	Obras Export
            '6	Otro


            Dim zona_climatica As String
            ' Zones are compared in upper case, so a stored "c3" matches "C3". A zone not listed
            ' leaves Num_tabla unchanged.
            Select Case EdTipo
                Case 1, 2, 3
                    Tipo_edif = 0
                    Select Case UCase(Me._ZonaClimatica)
                        Case "A3", "A4", "B4", "C3", "C4"

                            Num_tabla = 1

                        Case "B3", "D3"
                            Num_tabla = 2

                        Case "D1", "E1"
                            Num_tabla = 3

                        Case "D2"

                            Num_tabla = 4

                        Case "C1"
                            Num_tabla = 5

                        Case "C2"
                            Num_tabla = 6


                    End Select

                ' These types use a different zone mapping. For example, "A3" gives table 2 here
                ' but table 1 for types 1 to 3, and "C2" gives table 3 here but 6 there.
                Case 4, 5
                    Tipo_edif = 1
                    zona_climatica = UCase(Me._ZonaClimatica)

                    If zona_climatica = "A4" Or zona_climatica = "B3" Or zona_climatica = "B4" Or zona_climatica = "C3" Or zona_climatica = "C4" Then
                        Num_tabla = 1
                    ElseIf zona_climatica = "A3" Then
                        Num_tabla = 2
                    ElseIf zona_climatica = "C2" Then
                        Num_tabla = 3
                    ElseIf zona_climatica = "D2" Or zona_climatica = "D3" Then
                        Num_tabla = 4
                    ElseIf zona_climatica = "D1" Or zona_climatica = "E1" Then
                        Num_tabla = 5
                    ElseIf zona_climatica = "C1" Then
                        Num_tabla = 6
                    End If

                ' Tipo_edif 2 sets no Num_tabla, so the table number keeps its previous value.
                Case Else
                    Tipo_edif = 2
            End Select

            PonherValoresEtiqueta()


        End If


    End Sub

    ''' <summary>
    ''' Reloads the climate zone and refills the table values. This is the only place here that
    ''' calls cargaValoresTablaLE.
    ''' </summary>
    Private Sub ObtenZonaClimatica()


        Dim error_bd As String
        Dim resultado As System.Data.DataSet
        Dim sentencia_sql As String
        acceso_bd.conexion = Me._conexionP
        sentencia_sql = "SELECT * FROM DB_HE_Valores"
        resultado = acceso_bd.ejecuta_consulta(sentencia_sql, error_bd)
        If error_bd = "" Then
            If resultado.Tables(0).Rows.Count > 0 Then
                Me._ZonaClimatica = funciones.funciones.FixNull(resultado.Tables(0).Rows(0).Item("zona_climatica"))
                ' The table number comes from ObtenerNumeroTabla with the zone alone, not from the
                ' type-dependent mapping in cargar_datos_proxecto.
                Me.Num_tabla = ObtenerNumeroTabla(Me._ZonaClimatica)
                ' Uses whatever Tipo_edif currently holds. In the code shown, Tipo_edif is set
                ' only by cargar_datos_proxecto. The third argument is True whenever Compacidad is
                ' non-zero.
                cargaValoresTablaLE(Me.Tipo_edif, Me.Num_tabla, Me.Compacidad <> 0)

                Me.lb_ZonaClimatica.Text = Me._ZonaClimatica
            End If
        End If
    End Sub


End Class
