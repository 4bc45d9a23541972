' Stand-in for the Internet Explorer browser ActiveX control (AxSHDocVw / SHDocVw interop), which can't be had here.
' The program only navigates it to the RTF documents it writes, to show them read-only: the stand-in shows the
' document read-only in the TXTextControl stand-in's editor, a RichTextBox that keeps aside the pictures Mono's
' RichTextBox can't load; a table's cells are shown apart by tabs. Only the members the program calls (VisualizadorRTF).

Namespace SHDocVw

    Public Enum OLECMDID
        OLECMDID_HIDETOOLBARS
    End Enum

    Public Enum OLECMDEXECOPT
        OLECMDEXECOPT_PROMPTUSER
    End Enum

End Namespace

Namespace AxSHDocVw

    Public Class DWebBrowserEvents2_NavigateComplete2Event
        Public pDisp As Object
        Public uRL As Object

        Public Sub New(ByVal pDisp As Object, ByVal uRL As Object)
            Me.pDisp = pDisp
            Me.uRL = uRL
        End Sub
    End Class

    Public Delegate Sub DWebBrowserEvents2_NavigateComplete2EventHandler(ByVal sender As Object, ByVal e As DWebBrowserEvents2_NavigateComplete2Event)

    ''' <summary>Shows the document it is navigated to: RTF as formatted text, any other file as plain text.</summary>
    Public Class AxWebBrowser
        Inherits Control
        Implements ISupportInitialize

        Private ReadOnly documento As New TXTextControl.TextControl

        Public Event NavigateComplete2 As DWebBrowserEvents2_NavigateComplete2EventHandler

        ''' <summary>The ActiveX control's saved state from the designer; the stand-in has none to restore.</summary>
        Public Property OcxState As AxHost.State

        Public Sub New()
            documento.ReadOnly = True
            documento.Dock = DockStyle.Fill
            Me.Controls.Add(documento)
        End Sub

        ''' <summary>
        ''' May be called from any thread, like the ActiveX control: the document is loaded on the window's thread.
        ''' NavigateComplete2 is raised when it was loaded; otherwise the error is shown in its place.
        ''' </summary>
        Public Sub Navigate(ByVal URL As String)
            If Me.InvokeRequired Then
                Me.BeginInvoke(New Action(Of String)(AddressOf Navigate), URL)
                Return
            End If
            Try
                Dim ruta As String = URL
                If URL.StartsWith("file:", StringComparison.OrdinalIgnoreCase) Then ruta = New Uri(URL).LocalPath
                Dim contido As String = System.IO.File.ReadAllText(ruta, System.Text.Encoding.GetEncoding(1252))
                If contido.StartsWith("{\rtf") Then
                    documento.Load(contido, TXTextControl.StringStreamType.RichTextFormat)
                    ' Only shown, never saved: a table's cells stand apart by a tab, without the editor's row, cell and picture markers; read
                    ' back as the editor writes it, so that a character beyond one byte (the sum sign) stays whole.
                    documento.Rtf = Regex.Replace(documento.Rtf_escrito(), "\[fila_\d+\]|\[/fila\]|\[imaxe_\d+\]", "").Replace("[cela]", "\tab ")
                Else
                    documento.Text = contido
                End If
            Catch ex As Exception
                documento.Text = ex.Message
                Return
            End Try
            RaiseEvent NavigateComplete2(Me, New DWebBrowserEvents2_NavigateComplete2Event(Nothing, URL))
        End Sub

        ''' <summary>Runs a browser command; the stand-in shows no toolbars, so hiding them leaves nothing to do.</summary>
        Public Sub ExecWB(ByVal cmdID As SHDocVw.OLECMDID, ByVal cmdexecopt As SHDocVw.OLECMDEXECOPT, ByRef pvaIn As Object, ByRef pvaOut As Object)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
