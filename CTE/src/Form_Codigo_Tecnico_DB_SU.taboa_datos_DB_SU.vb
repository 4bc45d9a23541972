' Saves and restores one row of calculation inputs for this form, and fills flat combo boxes with
' translated texts. The row lives in a table named after the form with "_datos" appended, reached
' through the shared connection _conexionP. Saving empties that table and inserts the current
' field values in one batch. Loading reads the first row back into the same fields, copies some of
' them to text boxes and the situation combo, and then calls Calcular_Ne and Calcular_Na.
Partial Public Class Form_Codigo_Tecnico_DB_SU
    Inherits formulario_resx.form_resx


    Private Sub Gardar_taboa_datos_DB_SU()
        Dim acceso_datos_cte As Acceso_datos.Acceso_datos = New Acceso_datos.Acceso_datos
        Dim dr_aux As DataSet
        Dim mensaxe_error As String

        acceso_datos_cte.conexion = _conexionP


        Dim consultas(1) As String

        ' Emptying the table first keeps it at a single row, which is the only row loading reads
        ' back.
        consultas(0) = "DELETE * FROM " & Me.Name & "_datos"
        ' Numeric values go inside quotes, while the combo positions go bare as integers; each
        ' value is concatenated through its string conversion.
        consultas(1) = "INSERT INTO " & Me.Name & "_datos (Ne, Ae, Posicion_situacion, C1, Ng, Posicion_cuberta, Posicion_estructura, C2, Posicion_contido_edificio, C3, Posicion_uso_do_edificio, C4, Posicion_actividades_no_edificio, C5, Na) VALUES ('" & _
                        _Ne & "', '" & _
                        _Ae & "', " & _
                        _situacion_do_edificio & ", '" & _
                        _C1 & "', '" & _
                        _Ng & "', " & _
                        _tipo_cuberta & ", " & _
                        _tipo_estructura & ", '" & _
                        _C2 & "', " & _
                        _contido_do_edificio & ", '" & _
                        _C3 & "', " & _
                        _uso_do_edificio & ", '" & _
                        _C4 & "'," & _
                        _actividade_do_edificio & ", '" & _
                        _C5 & "', '" & _
                        _Na & "')"

        ' Both statements are sent as one batch; a non-empty returned string signals failure and
        ' is shown to the user.
        mensaxe_error = acceso_datos_cte.ejecuta_multiples_actualizaciones(consultas)
        If mensaxe_error <> "" Then MessageBox.Show(mensaxe_error)

    End Sub


    Private Sub Cargar_taboa_datos_DB_SU()
        Dim acceso_datos_cte As Acceso_datos.Acceso_datos = New Acceso_datos.Acceso_datos
        Dim dr_aux As DataSet
        Dim mensaxe_error As String

        acceso_datos_cte.conexion = _conexionP

        ' _Ng comes from Cargar_raios_por_Km2 rather than from the stored row, so the saved Ng
        ' column is never read back.
        _Ng = Cargar_raios_por_Km2()

        dr_aux = acceso_datos_cte.ejecuta_consulta("SELECT * FROM " & Me.Name & "_datos", mensaxe_error)
        If mensaxe_error = "" Then
            ' If the query fails or the table is empty, every field keeps its current value.
            If dr_aux.Tables(0).Rows.Count > 0 Then
                Try
                    ' If a parse fails, the fields assigned before it keep their new values, the
                    ' later ones keep their old values, and no message is shown.
                    _actividade_do_edificio = Integer.Parse(dr_aux.Tables(0).Rows(0).Item("Posicion_actividades_no_edificio"))
                    _Ae = Double.Parse(dr_aux.Tables(0).Rows(0).Item("Ae"))
                    _C1 = Double.Parse(dr_aux.Tables(0).Rows(0).Item("C1"))
                    _C2 = Double.Parse(dr_aux.Tables(0).Rows(0).Item("C2"))
                    _C3 = Double.Parse(dr_aux.Tables(0).Rows(0).Item("C3"))
                    _C4 = Double.Parse(dr_aux.Tables(0).Rows(0).Item("C4"))
                    _C5 = Double.Parse(dr_aux.Tables(0).Rows(0).Item("C5"))
                    _contido_do_edificio = Integer.Parse(dr_aux.Tables(0).Rows(0).Item("Posicion_contido_edificio"))
                    _Na = Double.Parse(dr_aux.Tables(0).Rows(0).Item("Na"))
                    _Ne = Double.Parse(dr_aux.Tables(0).Rows(0).Item("Ne"))
                    _situacion_do_edificio = Integer.Parse(dr_aux.Tables(0).Rows(0).Item("Posicion_situacion"))
                    _tipo_cuberta = Integer.Parse(dr_aux.Tables(0).Rows(0).Item("Posicion_cuberta"))
                    _tipo_estructura = Integer.Parse(dr_aux.Tables(0).Rows(0).Item("Posicion_estructura"))
                    _uso_do_edificio = Integer.Parse(dr_aux.Tables(0).Rows(0).Item("Posicion_uso_do_edificio"))
                Catch ex As Exception

                End Try
            End If
        End If

        Txt_P35_Ng.Text = _Ng
        Txt_P35_C1.Text = _C1
        Txt_P35_Ae.Text = _Ae

        ' A value of -1 means no situation is stored, so the combo keeps its current selection.
        If _situacion_do_edificio > -1 Then
            Ccf_P35_01.SelectedIndex = _situacion_do_edificio
        End If


        ' Called last, once the fields and the controls hold the loaded values.
        Calcular_Ne()
        Calcular_Na()

    End Sub

    ''' <summary>
    ''' Each entry in indices is a message key translated for the current language. If indices is
    ''' Nothing, the combo is left empty.
    ''' </summary>
    Private Sub cargar_combo_box(ByRef ccf As controles.control_combo_flat, ByVal indices() As String)
        Dim gra As System.Drawing.Graphics
        gra = ccf.CreateGraphics
        Dim ancho As System.Drawing.SizeF
        Dim mensaxe_cargada As String
        Dim max_length As Integer

        ccf.Items.Clear()
        ccf.Text = ""

        If Not indices Is Nothing Then
            For Each campo As String In indices
                mensaxe_cargada = Idiomas.IdiomasUtilidades.cargar_mensaxe(campo, idiomaToInt)
                ccf.Items.Add(mensaxe_cargada)
                ancho = gra.MeasureString(mensaxe_cargada, ccf.Font)
                max_length = ancho.Width
                ' The width only ever grows. For example, with a width of 120, a text measuring
                ' 150.4 raises it to 150, while a text measuring 90 leaves it at 120.
                If ccf.DropDownWidth < max_length Then ccf.DropDownWidth = max_length
            Next
        End If
        ' Releases the Graphics object obtained from CreateGraphics.
        gra.Dispose()
    End Sub

End Class
