' Stand-in for System.Data.OleDb.OleDbTransaction: an SQLite transaction on the stand-in connection.
Imports Mono.Data.Sqlite

Public Class OleDbTransaction
    Implements IDisposable

    Friend ReadOnly Conexion As OleDbConnection
    Friend ReadOnly Sqlite As SqliteTransaction

    Friend Sub New(ByVal con As OleDbConnection, ByVal trans As SqliteTransaction)
        Conexion = con
        Sqlite = trans
    End Sub

    Public Sub Commit()
        Sqlite.Commit()
    End Sub

    Public Sub Rollback()
        Sqlite.Rollback()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Sqlite.Dispose()
    End Sub
End Class
