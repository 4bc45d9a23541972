Option Strict Off
Option Explicit On
Imports TXTextControl

''' <summary>
''' A document window of Form_Visualizador_RTF_TXC: a TextControl filling the window. The parent sets the shared bars
''' and the toolbar handler before Show; with LoadFileOnCreate the document is loaded when the window is first shown,
''' and DocumentFileName is left empty when no file was loaded, so the parent closes the window.
''' </summary>
Public Class frmMDIChild
    Inherits System.Windows.Forms.Form

    Friend WithEvents tx As New TextControl

    Public Toolbar As System.Windows.Forms.ToolBar
    Public ButtonBar As TXTextControl.ButtonBar
    Public StatusBar As TXTextControl.StatusBar
    Public MainToolbarHandler As ToolbarHandler
    Public LoadFileOnCreate As Boolean
    Public DocumentFileName As String = ""

    Public Sub New()
        MyBase.New()
        tx.Dock = DockStyle.Fill
        Me.Controls.Add(tx)
    End Sub

    Private Sub frmMDIChild_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If Not LoadFileOnCreate Then Return
        If DocumentFileName = "" Then
            Using dialogo As New OpenFileDialog
                dialogo.Filter = "RTF (*.rtf)|*.rtf|Texto (*.txt;*.htm;*.html;*.xml)|*.txt;*.htm;*.html;*.xml"
                If dialogo.ShowDialog() <> DialogResult.OK Then Return
                DocumentFileName = dialogo.FileName
            End Using
        End If
        Try
            If DocumentFileName.ToLower.EndsWith(".rtf") Then
                tx.Load(DocumentFileName, StreamType.RichTextFormat)
            Else
                tx.Load(File.ReadAllText(DocumentFileName), StringStreamType.PlainTextUnicode)
            End If
            Me.Text = Path.GetFileName(DocumentFileName)
        Catch ex As Exception
            DocumentFileName = ""
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub frmMDIChild_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        ' The stand-in editor holds no headers or footers.
        MainToolbarHandler.HeaderFooterButtonEnable(False)
    End Sub

    Private Sub tx_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tx.SelectionChanged
        If MainToolbarHandler IsNot Nothing AndAlso MainToolbarHandler.MainForm IsNot Nothing Then MainToolbarHandler.EnableToolbarButtons()
    End Sub

    Public ReadOnly Property CanCopy() As Boolean
        Get
            Return tx.SelectionLength > 0
        End Get
    End Property

    Public ReadOnly Property CanPaste() As Boolean
        Get
            Return Clipboard.ContainsText()
        End Get
    End Property

    Public ReadOnly Property CanUndo() As Boolean
        Get
            Return tx.CanUndo
        End Get
    End Property

    Public ReadOnly Property CanRedo() As Boolean
        Get
            Return tx.CanRedo
        End Get
    End Property

    ''' <summary>Saves to the document's file (asking for one when it has none): RTF for .rtf files, plain text otherwise.</summary>
    Public Sub FileSave()
        If DocumentFileName = "" Then
            Using dialogo As New SaveFileDialog
                dialogo.Filter = "RTF (*.rtf)|*.rtf"
                If dialogo.ShowDialog() <> DialogResult.OK Then Return
                DocumentFileName = dialogo.FileName
            End Using
        End If
        If DocumentFileName.ToLower.EndsWith(".rtf") Then
            tx.Save(DocumentFileName, StreamType.RichTextFormat)
        Else
            File.WriteAllText(DocumentFileName, tx.Text)
        End If
        Me.Text = Path.GetFileName(DocumentFileName)
    End Sub

    Public Sub PrintPreview()
        tx.PrintPreview()
    End Sub

    Public Sub Print()
        tx.Print()
    End Sub

    Public Sub Cut()
        tx.Cut()
    End Sub

    Public Sub Copy()
        tx.Copy()
    End Sub

    Public Sub Paste()
        tx.Paste()
    End Sub

    Public Sub Undo()
        tx.Undo()
    End Sub

    Public Sub Redo()
        tx.Redo()
    End Sub

    Public Sub Find()
        Dim texto As String = InputBox("", Me.Text)
        If texto <> "" AndAlso Not tx.Find(texto) Then MsgBox(texto)
    End Sub

    ' Header and footer commands: the stand-in editor holds no headers or footers, and their buttons stay disabled.
    Public Sub HeaderAttributes()
    End Sub

    Public Sub SwitchBetweenHeaderAndFooter()
    End Sub

    Public Sub GoToFirstPage()
    End Sub

    Public Sub GoToDefault()
    End Sub
End Class
