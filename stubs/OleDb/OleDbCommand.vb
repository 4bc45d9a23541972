' Stand-in for System.Data.OleDb.OleDbCommand: runs the command's Jet SQL, translated by Jet.Traducir, on the SQLite
' connection of the stand-in OleDbConnection. Parameters are positional ("?"), as in OleDb.
Imports Mono.Data.Sqlite

Public Class OleDbCommand
    Implements IDisposable

    Friend ReadOnly CommandText As String
    Friend ReadOnly Connection As OleDbConnection
    Public Property Transaction As OleDbTransaction
    Public ReadOnly Property Parameters As New OleDbParameterCollection

    Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
        CommandText = cmdText
        Me.Connection = connection
    End Sub

    Public Function ExecuteNonQuery() As Integer
        Using comando As SqliteCommand = CrearSqlite("ExecuteNonQuery")
            Try
                Dim filas As Integer = comando.ExecuteNonQuery()
                Jet.ConvertirTexto(CommandText, comando)
                Return filas
            Catch ex As SqliteException
                Throw New OleDbException(ex.Message, ex)
            End Try
        End Using
    End Function

    ''' <summary>The SQLite command for this one, on its open connection, in its transaction, with its parameters in order.</summary>
    Friend Function CrearSqlite(ByVal metodo As String) As SqliteCommand
        If Connection Is Nothing OrElse Connection.State <> ConnectionState.Open Then
            Throw New InvalidOperationException(metodo & " requires an open and available Connection.")
        End If
        Dim comando As New SqliteCommand(Jet.Traducir(CommandText, Connection.Sqlite), Connection.Sqlite)
        If Transaction IsNot Nothing Then comando.Transaction = Transaction.Sqlite
        For Each valor As Object In Parameters.Valores
            Dim parametro As New SqliteParameter()
            ' Jet stores True as -1.
            If TypeOf valor Is Boolean Then valor = CInt(valor)
            parametro.Value = valor
            comando.Parameters.Add(parametro)
        Next
        Return comando
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
    End Sub
End Class

''' <summary>The positional parameters of an OleDbCommand; OleDb ignores their names.</summary>
Public Class OleDbParameterCollection
    Friend ReadOnly Valores As New List(Of Object)

    Public Sub AddWithValue(ByVal parameterName As String, ByVal value As Object)
        Valores.Add(value)
    End Sub
End Class
