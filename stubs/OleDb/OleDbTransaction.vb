' Stand-in for System.Data.OleDb.OleDbTransaction: an SQLite transaction on the stand-in connection.
Imports Mono.Data.Sqlite

Public Class OleDbTransaction

    Friend ReadOnly Sqlite As SqliteTransaction

    Friend Sub New(ByVal trans As SqliteTransaction)
        Sqlite = trans
    End Sub

    Public Sub Commit()
        Sqlite.Commit()
    End Sub

    Public Sub Rollback()
        Sqlite.Rollback()
    End Sub
End Class
