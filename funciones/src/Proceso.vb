''' <summary>
''' Launches the file whose path is given at construction through Process.Start. Executar starts it
''' without waiting, only when the path is non-empty and the file exists, and swallows any launch
''' exception, so callers get no failure signal.
''' </summary>
Public Class Proceso
    Private pathProceso As String = ""
    Private procesoEjecutado As Process
    Public Sub New(ByVal path_proceso As String)
        Me.pathProceso = path_proceso
    End Sub
    Public Sub Executar()
        If Not Me.pathProceso = "" Then
            If System.IO.File.Exists(Me.pathProceso) Then
                Try
                    Process.Start(Me.pathProceso)

                Catch ex As Exception

                End Try
            End If
        End If
    End Sub

    Private Sub executarArquivo()
        Try
            ' Keeps the started process in the field so the lines below can wait on it and kill
            ' it.
            Me.procesoEjecutado = Process.Start(Me.pathProceso)
            Me.procesoEjecutado.WaitForExit()
            Try

                Me.procesoEjecutado.Kill()
            Catch ex As Exception

            End Try

        Catch ex As Exception
            Try
                Me.procesoEjecutado.Kill()
            Catch ex1 As Exception

            End Try
        End Try

    End Sub

End Class
