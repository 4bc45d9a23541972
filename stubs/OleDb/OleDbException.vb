' Stand-in for System.Data.OleDb.OleDbException: the error the Jet stand-in raises when SQLite refuses a statement or a file.
Imports System.Data.Common

<Serializable()> _
Public Class OleDbException
    Inherits DbException

    Public Sub New(ByVal message As String, ByVal inner As Exception)
        MyBase.New(message, inner)
    End Sub
End Class
