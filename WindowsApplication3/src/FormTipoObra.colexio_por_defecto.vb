' Keeps the form's default colexio in step with the single-row Opciones_ayuda table and finds
' embedded resource streams by name suffix. Ticking ck_colexio_por_defecto writes the colexio
' selected in ccf_colexios to the table and caches it in _opcion_colexio_por_defecto.
' carga_colexio_por_defecto reads the stored value back and selects it in the combo. Both use the
' shared connection oConexion_G after calling trocos_BD.
Imports Acceso_datos
Imports funciones
Imports formulario_resx
Imports Tipos_de_datos.Estructuras

Partial Public Class FormTipoObra
    Inherits form_resx

    Public Delegate Sub lanza_eventoEventHandler(ByVal texto As String)

    ''' <summary>
    ''' Takes the first manifest name ending with nome_recurso, so "logo.png" matches
    ''' "App.Recursos.logo.png"; any exception from opening the stream returns Nothing.
    ''' </summary>
    Public Shared Function Get_Stream_Recurso_Incrustado(ByVal nome_recurso As String) As System.IO.Stream
        Dim oEnsamblado As Reflection.Assembly = Reflection.Assembly.GetExecutingAssembly()
        Dim aNomesRecursos() As String = oEnsamblado.GetManifestResourceNames()
        Dim nombre_recurso_encontrado As String = ""
        Dim i As Integer
        Dim oStream As System.IO.Stream
        If Not aNomesRecursos Is Nothing Then
            For i = 0 To aNomesRecursos.Length - 1
                If aNomesRecursos(i).EndsWith(nome_recurso) Then
                    nombre_recurso_encontrado = aNomesRecursos(i)
                    Exit For
                End If
            Next
        End If
        Try
            oStream = oEnsamblado.GetManifestResourceStream(nombre_recurso_encontrado)
        Catch ex As Exception
            oStream = Nothing
        End Try
        Return oStream
    End Function


    Private Sub CheckBox1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ck_colexio_por_defecto.CheckedChanged
        trocos_BD()

        ' Only ticking the box writes; unticking leaves the stored default unchanged.
        If sender.checked Then
            If Not _cambio_combo_colexios Then
                acceso_bd.conexion = oConexion_G
                Dim ind As Integer = CType(Me.ccf_colexios, ComboBox).SelectedIndex
                If ind >= 0 Then

                    ' The combo index is used directly on item_colegio, so both must list the
                    ' colexios in the same order; the update has no WHERE and changes every row.
                    Dim consulta As String = " update Opciones_ayuda set colexio_por_defecto= " & item_colegio(ind).tipo_colexio
                    _opcion_colexio_por_defecto = item_colegio(ind).tipo_colexio
                    acceso_bd.ejecuta_actualizacion(consulta)
                End If

            End If

        End If
    End Sub

    Private Sub carga_colexio_por_defecto()
        trocos_BD()
        Dim consulta As String = "select * from Opciones_ayuda "
        acceso_bd.conexion = oConexion_G
        Dim ds As DataSet = acceso_bd.ejecuta_consulta(consulta, error_txt)
        If error_txt = "" Then
            If ds.Tables(0).Rows.Count > 0 Then
                ' Only the first row is read.
                Dim tipo_colexio As Integer = funciones.obten_entero(ds.Tables(0).Rows(0).Item("colexio_por_defecto"))
                For i As Integer = 0 To item_colegio.Length - 1
                    If item_colegio(i).tipo_colexio = tipo_colexio Then
                        CType(Me.ccf_colexios, ComboBox).SelectedIndex = i
                        ' Ticking here can raise CheckedChanged, and the handler above writes the
                        ' value back unless _cambio_combo_colexios is set.
                        Me.ck_colexio_por_defecto.Checked = True
                        Exit Sub
                    End If
                Next
            End If
        End If
        ' Reached when the query fails, returns no rows or matches no colexio.
        CType(Me.ccf_colexios, ComboBox).SelectedIndex = 0

    End Sub

End Class
