Imports System.IO
''' <summary>
''' Escribe mensaxes en arquivos de log. 
''' Writes messages in log files
''' </summary>
Public Class LogClase
    ''' <summary>
    ''' With the default empty path, gardar_log raises ExcepcionGardandoMensaxe until ArquivoLog is
    ''' set.
    ''' </summary>
    Public Sub New(Optional ByVal arquivo_log As String = "")
        _arquivo_log = arquivo_log
    End Sub


    Private _arquivo_log As String
    Public Property ArquivoLog() As String
        Get
            Return _arquivo_log
        End Get
        Set(ByVal value As String)
            _arquivo_log = value
        End Set
    End Property

    ''' <summary>
    ''' Engade unha mensaxe no arquivo de log. Se o arquivo non existe úsaa para crealo.
    ''' Aggregates a message in the log files. If it doesn't exist it creates it.
    ''' </summary>
    ''' <param name="mensaxe">Mensaxe a gardar</param>
    Public Sub gardar_log(ByVal mensaxe As String)

        Try
            If File.Exists(_arquivo_log) Then
                Using elog As New StreamWriter(_arquivo_log, True)
                    ' The timestamp follows the message with no separator, in the current culture's
                    ' DateTime format, so log lines differ between machines.
                    elog.WriteLine(mensaxe & DateTime.Now.ToString)
                End Using
            Else
                Using elog As New StreamWriter(File.Create(_arquivo_log))
                    elog.WriteLine(mensaxe & DateTime.Now.ToString)
                End Using
            End If
        Catch ex As Exception
            ' Only the message text and file path survive; the original exception is not kept as
            ' InnerException.
            Throw New ExcepcionGardandoMensaxe("Erro gardando o mensaxe """ & mensaxe & """ no arquivo Log " & _arquivo_log)
        End Try
    End Sub

    ''' <summary>
    ''' Elimina un arquivo de log
    ''' Deletes a log file
    ''' </summary>
    Public Sub Eliminar_Log()
        ' A missing file is not an error; nothing is thrown.
        If File.Exists(_arquivo_log) Then
            Try
                File.Delete(_arquivo_log)
            Catch ex As Exception
                Throw New ExcepcionEliminandoLog("Erro eliminando o arquivo Log: " & _arquivo_log)
            End Try
        End If
    End Sub

    Public Class ExcepcionGardandoMensaxe
        Inherits Exception

        Private _descricion As String = ""
        ''' <summary>
        ''' Message returns only the text given to the constructor.
        ''' </summary>
        Public Overrides ReadOnly Property Message() As String
            Get
                Return _descricion
            End Get
        End Property
        Public Sub New(ByVal descricion As String)
            _descricion = descricion
        End Sub
    End Class

    Public Class ExcepcionEliminandoLog
        Inherits Exception

        Private _descricion As String = ""
        Public Overrides ReadOnly Property Message() As String
            Get
                Return _descricion
            End Get
        End Property
        Public Sub New(ByVal descricion As String)
            _descricion = descricion
        End Sub
    End Class

End Class
