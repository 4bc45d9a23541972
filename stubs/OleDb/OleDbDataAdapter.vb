' Stand-in for System.Data.OleDb.OleDbDataAdapter: fills a DataSet from the SQLite database behind the stand-in connection.
' As in ADO.NET, a closed connection is opened for the Fill and closed again afterwards. As in Jet, the columns of a
' SELECT * over a join that share a name are named Table.column.
Imports Mono.Data.Sqlite

Public Class OleDbDataAdapter
    Implements IDisposable

    Private ReadOnly SelectCommand As OleDbCommand

    Public Sub New(ByVal selectCommand As OleDbCommand)
        Me.SelectCommand = selectCommand
    End Sub

    Public Sub New(ByVal selectCommandText As String, ByVal selectConnection As OleDbConnection)
        SelectCommand = New OleDbCommand(selectCommandText, selectConnection)
    End Sub

    Public Function Fill(ByVal dataSet As DataSet) As Integer
        Return Fill(dataSet, "Table")
    End Function

    Public Function Fill(ByVal dataSet As DataSet, ByVal srcTable As String) As Integer
        Dim conexion As OleDbConnection = SelectCommand.Connection
        Dim abrir As Boolean = conexion IsNot Nothing AndAlso conexion.State = ConnectionState.Closed
        If abrir Then conexion.Open()
        Try
            Using comando As SqliteCommand = SelectCommand.CrearSqlite("Fill")
                Using lector As SqliteDataReader = comando.ExecuteReader()
                    Dim nomes() As String = Jet.NomesDeColumnas(lector)
                    Dim filas As Integer = New Lectura().Encher(dataSet, srcTable, lector)
                    Dim tabla As DataTable = dataSet.Tables(srcTable)
                    If tabla IsNot Nothing AndAlso tabla.Columns.Count = nomes.Length Then
                        For i As Integer = 0 To nomes.Length - 1
                            tabla.Columns(i).ColumnName = nomes(i)
                        Next
                    End If
                    Return filas
                End Using
            End Using
        Catch ex As SqliteException
            Throw New OleDbException(ex.Message, ex)
        Finally
            If abrir Then conexion.Close()
        End Try
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
    End Sub

    ''' <summary>ADO.NET's own filling of a DataSet from a reader, as SqliteDataAdapter does it.</summary>
    Private Class Lectura
        Inherits Common.DataAdapter

        Public Function Encher(ByVal dataSet As DataSet, ByVal srcTable As String, ByVal lector As IDataReader) As Integer
            Return Fill(dataSet, srcTable, lector, 0, 0)
        End Function
    End Class
End Class
