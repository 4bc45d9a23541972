''' <summary>
''' Displays the file whose path is in fichero inside the browser control wb. Loading the form
''' starts a worker thread that passes the Navigate call back to the UI thread through Invoke. Each
''' completed navigation hides the browser toolbars and resets the wait cursor set in the
''' constructor. Closing disposes wb and aborts the worker if it is still running. Set fichero
''' before the form loads.
''' </summary>
Public Class visualizadorRTF

    Public Sub New()
        MyBase.New()

        Cursor = Cursors.WaitCursor
        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Public fichero As String
    Dim fio As System.Threading.Thread

    Private Sub visualizadorRTF_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        fio = New System.Threading.Thread(AddressOf Me.lanza_rtf)
        fio.Start()
    End Sub

    Private Sub lanza_rtf()
        Try
            ' Invoke runs the lambda on the thread that owns wb. Exceptions are swallowed, so a
            ' failed call never reaches NavigateComplete2 and leaves the wait cursor showing.
            Me.Invoke(New MethodInvoker(Sub() wb.Navigate(fichero)))
        Catch er As Exception

        End Try
    End Sub

    Private Sub visualizadorRTF_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.GotFocus
        Me.mdiparent.refresh()
    End Sub

    Private Sub visualizadorRTF_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        Try
            wb.Dispose()
            If fio.IsAlive = True Then
                fio.Abort()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub lb_cierra_form_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles lb_cierra_form.Click
        Me.Close()
    End Sub

    Private Sub wb_NavigateComplete2(ByVal sender As Object, ByVal e As AxSHDocVw.DWebBrowserEvents2_NavigateComplete2Event) Handles wb.NavigateComplete2
        wb.ExecWB(SHDocVw.OLECMDID.OLECMDID_HIDETOOLBARS, SHDocVw.OLECMDEXECOPT.OLECMDEXECOPT_PROMPTUSER, Nothing, Nothing)
        Cursor = Cursors.Default
    End Sub
End Class
