' Appends timestamped lines to a text log file, by default log.log in the working directory that
' is current when the object is created.
Imports System.IO

Public Class Log
    Property Arquivo_Log As String = Directory.GetCurrentDirectory & Path.DirectorySeparatorChar & "log.log"

    Public Sub New()

    End Sub

    Public Sub New(ByVal nome_arquivo_log As String)
        Arquivo_Log = nome_arquivo_log
    End Sub

    Public Function grabar_mensaxe(ByVal mensaxe As String) As Boolean
        Dim correcto As Boolean = True
        Try
            Dim flw As StreamWriter
            If File.Exists(Arquivo_Log) Then
                flw = New StreamWriter(Arquivo_Log, True)
                ' The timestamp and message are joined with no separator, so "inicio" is logged as
                ' the date text followed directly by "inicio".
                flw.WriteLine(DateTime.Now.ToString & mensaxe)
                flw.Close()
            Else
                flw = New StreamWriter(File.Create(Arquivo_Log))
                flw.WriteLine(DateTime.Now.ToString & mensaxe)
                flw.Close()
            End If
        Catch ex As Exception
            ' Any failure to open or write the file is reported only through the False result.
            correcto = False
        End Try
        Return correcto
    End Function

End Class
