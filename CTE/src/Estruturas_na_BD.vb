''' <summary>
''' Lists of structures in a table of the work's database, one row per structure and a column per field
''' (the DB-SI rooms and sectors, the HS2 stores, the HS3 rooms).
''' </summary>
Friend Module Estruturas_na_BD

    ''' <summary>
    ''' Writes one row per element into taboa, replacing what it held: each public field of the
    ''' structure goes into the column of the same name, where the table has one. Values go as
    ''' parameters.
    ''' </summary>
    Friend Sub Gardar_estruturas_na_BD(ByVal conexion As OleDb.OleDbConnection, ByVal taboa As String, ByVal elementos As IList)
        Dim acceso As New Acceso_datos.Acceso_datos
        Dim sError As String = ""
        acceso.conexion = conexion
        Dim ds As DataSet = acceso.ejecuta_consulta("SELECT * FROM " & taboa, sError)
        If sError <> "" Then Exit Sub
        Dim columnas As DataColumnCollection = ds.Tables(0).Columns
        Dim abrir As Boolean = conexion.State <> ConnectionState.Open
        If abrir Then conexion.Open()
        Try
            Dim borrar As New OleDb.OleDbCommand("DELETE FROM " & taboa, conexion)
            borrar.ExecuteNonQuery()
            If elementos Is Nothing Then Exit Sub
            For Each e As Object In elementos
                Dim nomes As New List(Of String)
                Dim insercion As New OleDb.OleDbCommand("", conexion)
                Dim valores As New List(Of Object)
                For Each f As Reflection.FieldInfo In e.GetType().GetFields()
                    If columnas.Contains(f.Name) AndAlso (f.FieldType.IsPrimitive Or f.FieldType.IsEnum Or f.FieldType Is GetType(String)) Then
                        nomes.Add(f.Name)
                        Dim v As Object = f.GetValue(e)
                        If v Is Nothing Then v = ""
                        If f.FieldType.IsEnum Then v = Convert.ToInt32(v)
                        valores.Add(v)
                    End If
                Next
                Dim comando As New OleDb.OleDbCommand("INSERT INTO " & taboa & " (" & String.Join(", ", nomes.ToArray()) & ") VALUES (" & _
                                                      String.Join(", ", Array.ConvertAll(nomes.ToArray(), Function(n As String) "?")) & ")", conexion)
                For i As Integer = 0 To nomes.Count - 1
                    comando.Parameters.AddWithValue(nomes(i), valores(i))
                Next
                comando.ExecuteNonQuery()
            Next
        Finally
            If abrir Then conexion.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Reads taboa in the order of columna_orde into structures of type tipo, each field from the
    ''' column of the same name. Nothing when the table is missing or empty.
    ''' </summary>
    Friend Function Cargar_estruturas_da_BD(ByVal conexion As OleDb.OleDbConnection, ByVal taboa As String, ByVal columna_orde As String, ByVal tipo As Type) As Array
        Dim acceso As New Acceso_datos.Acceso_datos
        Dim sError As String = ""
        acceso.conexion = conexion
        Dim ds As DataSet = acceso.ejecuta_consulta("SELECT * FROM " & taboa & " ORDER BY " & columna_orde, sError)
        If sError <> "" OrElse ds.Tables(0).Rows.Count = 0 Then Return Nothing
        Dim elementos As Array = Array.CreateInstance(tipo, ds.Tables(0).Rows.Count)
        For i As Integer = 0 To ds.Tables(0).Rows.Count - 1
            Dim dr As DataRow = ds.Tables(0).Rows(i)
            Dim e As ValueType = CType(Activator.CreateInstance(tipo), ValueType)
            For Each f As Reflection.FieldInfo In tipo.GetFields()
                If ds.Tables(0).Columns.Contains(f.Name) AndAlso Not IsDBNull(dr(f.Name)) Then
                    Dim v As Object = dr(f.Name)
                    If f.FieldType.IsEnum Then
                        v = [Enum].ToObject(f.FieldType, Convert.ToInt32(v))
                    ElseIf f.FieldType Is GetType(Boolean) Then
                        v = CBool(v)
                    ElseIf f.FieldType.IsPrimitive Or f.FieldType Is GetType(String) Then
                        v = Convert.ChangeType(v, f.FieldType)
                    Else
                        Continue For
                    End If
                    f.SetValue(e, v)
                End If
            Next
            elementos.SetValue(e, i)
        Next
        Return elementos
    End Function

End Module
