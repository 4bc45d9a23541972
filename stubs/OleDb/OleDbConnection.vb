' Stand-in for System.Data.OleDb.OleDbConnection with the Jet 4.0 provider, which Mono does not have.
' The "Data Source" .mdb file is an SQLite database under the same name, opened through Mono.Data.Sqlite.
' Only the members the program calls are here.
Imports System.Data.Common
Imports System.IO
Imports Mono.Data.Sqlite

Public Class OleDbConnection

    Private ReadOnly cadena As String
    Friend Sqlite As SqliteConnection

    Public Sub New(ByVal connectionString As String)
        cadena = connectionString
    End Sub

    Public ReadOnly Property State() As ConnectionState
        Get
            If Sqlite Is Nothing Then Return ConnectionState.Closed
            Return Sqlite.State
        End Get
    End Property

    ''' <summary>
    ''' Like Jet, fails when the file does not exist (SQLite would create it) and when the connection is already open.
    ''' Jet finds the file whatever the case of its name and the separators of its path, so the path is resolved the same way.
    ''' </summary>
    Public Sub Open()
        If State <> ConnectionState.Closed Then Throw New InvalidOperationException("The connection was not closed. The connection's current state is open.")
        Dim partes As New DbConnectionStringBuilder()
        partes.ConnectionString = cadena
        Dim origen As Object = Nothing
        If Not partes.TryGetValue("Data Source", origen) OrElse CStr(origen).Trim() = "" Then
            Throw New OleDbException("No Data Source given in the connection string.", Nothing)
        End If
        Dim ruta As String = RutaReal(CStr(origen).Trim())
        If Not File.Exists(ruta) Then
            Throw New OleDbException("Could not find file '" & ruta & "'.", Nothing)
        End If
        Dim conexion As New SqliteConnection(New SqliteConnectionStringBuilder() With {.DataSource = ruta}.ToString())
        Try
            conexion.Open()
        Catch ex As SqliteException
            Throw New OleDbException(ex.Message, ex)
        End Try
        Sqlite = conexion
    End Sub

    Public Sub Close()
        If Sqlite IsNot Nothing Then
            Sqlite.Close()
            Sqlite.Dispose()
            Sqlite = Nothing
        End If
    End Sub

    Public Function BeginTransaction() As OleDbTransaction
        If State <> ConnectionState.Open Then Throw New InvalidOperationException("BeginTransaction requires an open connection.")
        Return New OleDbTransaction(Sqlite.BeginTransaction())
    End Function

    ''' <summary>Full path of the file, with "\" as separator too and each part matched without regard to case.</summary>
    Friend Shared Function RutaReal(ByVal ruta As String) As String
        ruta = Path.GetFullPath(ruta.Replace("\"c, Path.DirectorySeparatorChar))
        If File.Exists(ruta) Then Return ruta
        Dim actual As String = Path.GetPathRoot(ruta)
        For Each parte As String In ruta.Substring(actual.Length).Split(Path.DirectorySeparatorChar)
            Dim siguiente As String = Path.Combine(actual, parte)
            If Not File.Exists(siguiente) AndAlso Not Directory.Exists(siguiente) AndAlso Directory.Exists(actual) Then
                For Each entrada As String In Directory.GetFileSystemEntries(actual)
                    If String.Equals(Path.GetFileName(entrada), parte, StringComparison.OrdinalIgnoreCase) Then
                        siguiente = entrada
                        Exit For
                    End If
                Next
            End If
            actual = siguiente
        Next
        Return actual
    End Function
End Class
