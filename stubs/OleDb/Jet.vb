' Part of the Jet stand-in: turns the Jet SQL the program writes into SQLite SQL. The program's SQL stays as it is.
Imports System.Globalization
Imports System.Text
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Friend Module Jet

    Private Const Marca As Char = ChrW(1)

    ''' <summary>
    ''' String literals ('...' and Jet's "...") are set aside first, so that the rules touch only the SQL around them;
    ''' [bracketed] names are valid SQLite as they are. Only the Jet forms that the program's SQL uses are translated.
    ''' </summary>
    Friend Function Traducir(ByVal sql As String, ByVal conexion As SqliteConnection) As String
        Dim literales As New List(Of String)
        Dim codigo As New StringBuilder()
        Dim i As Integer = 0
        While i < sql.Length
            Dim c As Char = sql(i)
            If c = "'"c OrElse c = """"c Then
                Dim texto As New StringBuilder()
                i += 1
                While i < sql.Length
                    If sql(i) = c Then
                        If i + 1 < sql.Length AndAlso sql(i + 1) = c Then
                            texto.Append(c)
                            i += 1
                        Else
                            Exit While
                        End If
                    Else
                        texto.Append(sql(i))
                    End If
                    i += 1
                End While
                i += 1
                literales.Add("'" & texto.ToString().Replace("'", "''") & "'")
                codigo.Append(Marca & (literales.Count - 1).ToString() & Marca)
            ElseIf c = "["c Then
                Dim fin As Integer = sql.IndexOf("]"c, i)
                If fin < 0 Then fin = sql.Length - 1
                codigo.Append(sql, i, fin - i + 1)
                i = fin + 1
            Else
                codigo.Append(c)
                i += 1
            End If
        End While

        Dim s As String = CopiarTabla(codigo.ToString(), conexion)
        If s Is Nothing Then s = AlterarColumna(Reglas(codigo.ToString()), conexion)

        Return Regex.Replace(s, Marca & "(\d+)" & Marca, Function(m As Match) literales(CInt(m.Groups(1).Value)))
    End Function

    Private Function Reglas(ByVal s As String) As String
        Const Op As RegexOptions = RegexOptions.IgnoreCase
        ' DELETE * FROM t
        s = Regex.Replace(s, "^\s*DELETE\s+\*\s+FROM\b", "DELETE FROM", Op)
        ' Jet's True is -1.
        s = Regex.Replace(s, "\bTRUE\b", "-1", Op)
        s = Regex.Replace(s, "\bFALSE\b", "0", Op)
        ' Jet column types in CREATE TABLE and ALTER TABLE, named as Mono.Data.Sqlite reads them into the same .NET types.
        If Regex.IsMatch(s, "^\s*(CREATE|ALTER)\s+TABLE\b", Op) Then
            s = Regex.Replace(s, "\b(INTEGER|LONG)\b", "INT", Op)
            ' Jet's counter numbers the rows it adds: SQLite's autoincrement key does the same.
            s = Regex.Replace(s, "\bCOUNTER\b(\s*\(\s*\d+\s*,\s*\d+\s*\))?", "INTEGER PRIMARY KEY AUTOINCREMENT", Op)
            ' Jet compares text without regard to case.
            s = Regex.Replace(s, "([\w\]]\s+)(TEXT|MEMO|CHAR|VARCHAR|LONGTEXT)\b(\s*\(\s*\d+\s*\))?", "$1$2$3 COLLATE NOCASE ", Op)
        End If
        Return s
    End Function

    ''' <summary>
    ''' Jet's SELECT * INTO new FROM old gives the new table the columns of the old one, types and counter included: the new
    ''' table is made from the old one's CREATE statement and the rows are copied. Nothing when the SQL is another.
    ''' </summary>
    Private Function CopiarTabla(ByVal s As String, ByVal conexion As SqliteConnection) As String
        Dim copia As Match = Regex.Match(s, "^\s*SELECT\s+\*\s+INTO\s+\[?(\w+)\]?\s+FROM\s+\[?(\w+)\]?\s*;?\s*$", RegexOptions.IgnoreCase)
        If Not copia.Success Then Return Nothing
        Dim creacion As String = CreacionTabla(copia.Groups(2).Value, conexion)
        If creacion Is Nothing Then Return Nothing
        Return RenombrarCreacion(creacion, copia.Groups(1).Value) & "; INSERT INTO [" & copia.Groups(1).Value & "] SELECT * FROM [" & copia.Groups(2).Value & "]"
    End Function

    Private Function CreacionTabla(ByVal tabla As String, ByVal conexion As SqliteConnection) As String
        Using lectura As New SqliteCommand("SELECT sql FROM sqlite_master WHERE type = 'table' AND name = ? COLLATE NOCASE", conexion)
            lectura.Parameters.Add(New SqliteParameter() With {.Value = tabla})
            Return TryCast(lectura.ExecuteScalar(), String)
        End Using
    End Function

    Private Function RenombrarCreacion(ByVal creacion As String, ByVal nombre As String) As String
        Return Regex.Replace(creacion, "^\s*CREATE\s+TABLE\s+(IF\s+NOT\s+EXISTS\s+)?(\[[^\]]+\]|""[^""]+""|\w+)", "CREATE TABLE [" & nombre & "]", RegexOptions.IgnoreCase)
    End Function

    ''' <summary>
    ''' SQLite has no ALTER TABLE ... ALTER COLUMN: the table is made again from its CREATE statement with the column's new
    ''' definition, and its rows are copied over, in one savepoint.
    ''' </summary>
    Private Function AlterarColumna(ByVal s As String, ByVal conexion As SqliteConnection) As String
        Dim alterar As Match = Regex.Match(s, "^\s*ALTER\s+TABLE\s+\[?(\w+)\]?\s+ALTER\s+COLUMN\s+\[?(\w+)\]?\s+(.*?)\s*;?\s*$", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
        If Not alterar.Success Then Return s
        Dim tabla As String = alterar.Groups(1).Value
        Dim creacion As String = CreacionTabla(tabla, conexion)
        If creacion Is Nothing Then Throw New OleDbException("The Microsoft Jet database engine cannot find the input table or query '" & tabla & "'.", Nothing)
        Dim columna As New Regex("([(,]\s*)(\[?" & Regex.Escape(alterar.Groups(2).Value) & "\]?|""" & Regex.Escape(alterar.Groups(2).Value) & """)\s+(?:[^,()]|\([^()]*\))*", RegexOptions.IgnoreCase)
        If Not columna.IsMatch(creacion) Then Throw New OleDbException("Column '" & alterar.Groups(2).Value & "' not found in table '" & tabla & "'.", Nothing)
        Dim nueva As String = columna.Replace(creacion, "$1$2 " & alterar.Groups(3).Value.Replace("$", "$$") & " ", 1)
        nueva = RenombrarCreacion(nueva, tabla & "_jet_nueva")
        Return "SAVEPOINT jet_alterar; " & nueva & "; INSERT INTO [" & tabla & "_jet_nueva] SELECT * FROM [" & tabla & "]; DROP TABLE [" & tabla & "]; " & _
            "ALTER TABLE [" & tabla & "_jet_nueva] RENAME TO [" & tabla & "]; RELEASE jet_alterar"
    End Function

    ''' <summary>
    ''' The names Jet gives the columns of a result: a name that more than one column has (a SELECT * over a join) is
    ''' qualified by the column's table, as Table.column.
    ''' </summary>
    Friend Function NomesDeColumnas(ByVal lector As SqliteDataReader) As String()
        Dim nomes(lector.FieldCount - 1) As String
        For i As Integer = 0 To nomes.Length - 1
            nomes(i) = lector.GetName(i)
        Next
        Dim esquema As DataTable = Nothing
        Dim qualificados(nomes.Length - 1) As String
        For i As Integer = 0 To nomes.Length - 1
            Dim nome As String = nomes(i)
            qualificados(i) = nome
            If Array.FindAll(nomes, Function(n As String) String.Equals(n, nome, StringComparison.OrdinalIgnoreCase)).Length > 1 Then
                If esquema Is Nothing Then esquema = lector.GetSchemaTable()
                Dim tabla As String = esquema.Rows(i)("BaseTableName").ToString()
                If tabla <> "" Then qualificados(i) = tabla & "." & nome
            End If
        Next
        Return qualificados
    End Function

    ''' <summary>
    ''' Jet reads text written into a number or date column by the locale's formats ('0,55' is 0.55 and '14/12/2026' the
    ''' 14th of December under a Spanish locale); SQLite keeps such text as it is, and the reader reads it back as 0 or fails on
    ''' the date. After an INSERT or UPDATE, such text in the table's number and date columns is read by the current culture
    ''' and stored as the number or date (a date as the ISO text that Mono.Data.Sqlite reads back).
    ''' </summary>
    Friend Sub ConvertirTexto(ByVal sql As String, ByVal comando As SqliteCommand)
        Dim escritura As Match = Regex.Match(sql, "^\s*(?:INSERT\s+INTO|UPDATE)\s+(?:\[([^\]]+)\]|(\w+))", RegexOptions.IgnoreCase)
        If Not escritura.Success Then Return
        Dim tabla As String = "[" & escritura.Groups(1).Value & escritura.Groups(2).Value & "]"
        Dim columnas As New List(Of String)
        Dim fechas As New List(Of Boolean)
        Using info As New SqliteCommand("PRAGMA table_info(" & tabla & ")", comando.Connection, comando.Transaction)
            Using lector As SqliteDataReader = info.ExecuteReader()
                While lector.Read()
                    Dim tipo As String = lector("type").ToString()
                    If Regex.IsMatch(tipo, "INT|REAL|FLOA|DOUB|DATE|TIME", RegexOptions.IgnoreCase) Then
                        columnas.Add("[" & lector("name").ToString() & "]")
                        fechas.Add(Regex.IsMatch(tipo, "DATE|TIME", RegexOptions.IgnoreCase))
                    End If
                End While
            End Using
        End Using
        If columnas.Count = 0 Then Return
        Dim cambios As New List(Of Object())
        ' Read through an expression, which has no declared type, so the reader hands the text on as it is.
        Dim textos As New List(Of String)
        For Each columna As String In columnas
            textos.Add("CASE WHEN typeof(" & columna & ") = 'text' THEN " & columna & " END")
        Next
        Using lectura As New SqliteCommand("SELECT rowid, " & String.Join(", ", textos) & " FROM " & tabla & " WHERE typeof(" & _
                                           String.Join(") = 'text' OR typeof(", columnas) & ") = 'text'", comando.Connection, comando.Transaction)
            Using lector As SqliteDataReader = lectura.ExecuteReader()
                While lector.Read()
                    For i As Integer = 1 To columnas.Count
                        If lector.IsDBNull(i) Then Continue For
                        Dim texto As String = lector.GetValue(i).ToString()
                        Dim numero As Double
                        Dim fecha As Date
                        If Not fechas(i - 1) AndAlso Double.TryParse(texto, NumberStyles.Float, CultureInfo.CurrentCulture, numero) Then
                            cambios.Add(New Object() {columnas(i - 1), numero, lector.GetInt64(0)})
                        ElseIf fechas(i - 1) AndAlso Not Regex.IsMatch(texto, "^\d{4}-\d\d-\d\d") AndAlso Date.TryParse(texto, CultureInfo.CurrentCulture, DateTimeStyles.None, fecha) Then
                            cambios.Add(New Object() {columnas(i - 1), fecha, lector.GetInt64(0)})
                        End If
                    Next
                End While
            End Using
        End Using
        For Each cambio As Object() In cambios
            Using valor As New SqliteCommand("UPDATE " & tabla & " SET " & CStr(cambio(0)) & " = ? WHERE rowid = ?", comando.Connection, comando.Transaction)
                valor.Parameters.Add(New SqliteParameter() With {.Value = cambio(1)})
                valor.Parameters.Add(New SqliteParameter() With {.Value = cambio(2)})
                valor.ExecuteNonQuery()
            End Using
        Next
    End Sub

End Module
