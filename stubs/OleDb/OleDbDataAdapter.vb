' Stand-in for System.Data.OleDb.OleDbDataAdapter: fills a DataSet from the SQLite database behind the stand-in connection.
' As in ADO.NET, a closed connection is opened for the Fill and closed again afterwards.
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
                Using adaptador As New SqliteDataAdapter(comando)
                    Return adaptador.Fill(dataSet, srcTable)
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
End Class
