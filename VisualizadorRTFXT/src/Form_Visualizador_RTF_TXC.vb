Option Strict Off
Option Explicit On
Imports System
Imports System.Drawing
Imports System.Windows.Forms
Imports Microsoft.VisualBasic
Imports TXTextControl

Public Class Form_Visualizador_RTF_TXC

    Private theToolBarHandler As New ToolbarHandler
    Public Sub New()
        MyBase.New()

        'Cette methode est requise pour la prise en charge du concepteur.
        InitializeComponent()

        'Ajoutez le code du constructeur après l'appel à InitializeComponent 

    End Sub

#Region "Gestion du formulaire principal"

    ''' <summary>
    ''' Gestion du chargement du formulaire principal
    ''' </summary>
    Private Sub frmMDIParent_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim _fichero_a_cargar As String
        ' Command returns the whole argument string, so a path with spaces arrives wrapped in
        ' quotes. Replace strips every quote in the string, not only the outer pair.
        _fichero_a_cargar = Command()
        ' The handler is wired before FileNew or FileOpen, because FileNew calls
        ' EnableToolbarButtons.
        theToolBarHandler.MainForm = Me
        theToolBarHandler.MainFormToolbar = toolBar1
        If _fichero_a_cargar = "" Then
            Me.FileNew()
        Else
            If _fichero_a_cargar.StartsWith("""") Then
                _fichero_a_cargar = _fichero_a_cargar.Replace("""", "")
            End If

            If _fichero_a_cargar.EndsWith("""") Then
                _fichero_a_cargar = _fichero_a_cargar.Replace("""", "")
            End If

            Me.FileOpen(_fichero_a_cargar)
        End If
    End Sub


    'fichero
    Public WriteOnly Property Fichero() As String
        Set(ByVal Value As String)
            ' Each assignment opens another child window.
            Me.FileOpen(Value)

        End Set
        'Fin Set

    End Property
    'Fin fichero

    ''' <summary>
    ''' Handles the File->New menu click to create a new child window
    ''' </summary>
    Private Sub mnuFile_New_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.FileNew()
    End Sub


    ''' <summary>
    ''' Handles the File->Open menu click to create a new child window
    ''' with an open file
    ''' </summary>
    Private Sub mnuFile_Open_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.FileOpen()
    End Sub


    ''' <summary>
    ''' Handles the File->Exit menu
    ''' </summary>
    Private Sub mnuFile_Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub


    ''' <summary>
    ''' Creates a new child window
    ''' </summary>
    Public Sub FileNew()
        Dim frmChild As frmMDIChild

        frmChild = CType(CreateDocumentWindow(), frmMDIChild)
        frmChild.Show()

        theToolBarHandler.EnableToolbarButtons()

    End Sub

    ''' <summary>
    ''' Creates a new child window and opens a file into this
    ''' window.
    ''' </summary>
    Public Sub FileOpen()
        Try
            Dim frmChild As frmMDIChild
            frmChild = CType(CreateDocumentWindow(), frmMDIChild)
            ' This flag is set before Show, so it is in place when the child is first shown.
            frmChild.LoadFileOnCreate = True

            frmChild.Show()

            ' When no file name was set, the empty child is closed and no window is left open.
            If frmChild.DocumentFileName = "" Then
                frmChild.Close()
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Creates a new child window and opens a file into this
    ''' window.
    ''' </summary>
    Public Sub FileOpen(ByVal FileName As String)
        Try
            Dim frmChild As frmMDIChild
            frmChild = CType(CreateDocumentWindow(), frmMDIChild)
            frmChild.LoadFileOnCreate = True

            frmChild.DocumentFileName = FileName

            frmChild.Show()

            ' When the file name was cleared during Show, the child is closed.
            If frmChild.DocumentFileName = "" Then
                frmChild.Close()
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Creates a new child window and sets some required properties
    ''' </summary>
    Private Function CreateDocumentWindow() As System.Windows.Forms.Form
        ' Every child shares the parent's toolbar, bars and toolbar handler.
        Dim frmResult As New frmMDIChild
        frmResult.MdiParent = Me
        frmResult.Toolbar = toolBar1
        frmResult.ButtonBar = TxButtonBar1
        frmResult.StatusBar = TxStatusBar1
        frmResult.MainToolbarHandler = theToolBarHandler
        Return frmResult
    End Function
#End Region


#Region "Gestion d'événèment Toolbar"

    ''' <summary>
    ''' Handles button clicks, this is a very easy to handle with than
    ''' button controls
    ''' </summary>
    Private Sub toolBar1_ButtonClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles toolBar1.ButtonClick
        ' Commands are dispatched by the button's ImageIndex, so the designer's image indices
        ' double as command ids. Reordering the images changes which action a button runs.
        theToolBarHandler.ToolbarClickEventHandler(e.Button.ImageIndex)
    End Sub


    Private Sub frmMDIParent_MdiChildActivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.MdiChildActivate
        ' This refreshes the button states for the newly active child.
        theToolBarHandler.EnableToolbarButtons()
    End Sub

#End Region

#Region "Gestion d'événèment de glisser et poser d'un fichiers"
    Private Sub frmMDIParent_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles MyBase.DragEnter
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            Dim FileNames As Object
            Dim sFilename As String

            FileNames = e.Data.GetData(DataFormats.FileDrop)
            ' Only the first dropped file is checked. ToLower makes the extension test
            ' case-insensitive.
            sFilename = FileNames(0)
            sFilename = sFilename.ToLower
            If sFilename.EndsWith(".rtf") _
            Or sFilename.EndsWith(".doc") _
            Or sFilename.EndsWith(".txt") _
            Or sFilename.EndsWith(".htm") _
            Or sFilename.EndsWith(".html") _
            Or sFilename.EndsWith(".xml") Then
                ' For other files the effect stays None, so the drop is refused.
                e.Effect = DragDropEffects.All
            End If
        End If
    End Sub

    Private Sub frmMDIParent_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles MyBase.DragDrop
        ' retrieve the files list
        Dim FileNames As Object
        Dim sFileNamae As String
        FileNames = e.Data.GetData(DataFormats.FileDrop)
        ' Only the first file of a multi-file drop is opened.
        sFileNamae = CType(FileNames(0), String)
        Me.FileOpen(sFileNamae)
    End Sub
#End Region

    Private Sub lb_cierra_form_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub
End Class
