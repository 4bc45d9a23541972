Option Strict Off

''' <summary>
''' Both public fields must be assigned before any method is called, because every method uses them.
''' </summary>
Public Class ToolbarHandler

	Public MainForm As Form_Visualizador_RTF_TXC
	Public MainFormToolbar As System.Windows.Forms.ToolBar

	Public Sub EnableToolbarButtons()
		'******************************************************************************
		'Enable buttons depending on the current state
		'******************************************************************************
		Dim ChildOpen As Boolean

		'Is an MDI child open?
		ChildOpen = IsNothing(MainForm.ActiveMdiChild)

		' ChildOpen is True when no MDI child is active, so these buttons are enabled only while a
		' document is open.
		MainFormToolbar.Buttons(2).Enabled = Not ChildOpen
		MainFormToolbar.Buttons(4).Enabled = Not ChildOpen
		MainFormToolbar.Buttons(5).Enabled = Not ChildOpen
		MainFormToolbar.Buttons(13).Enabled = Not ChildOpen
		' With no document, every state-dependent button is disabled, including the header and
		' footer buttons 15 to 18.
		If ChildOpen Then
			MainFormToolbar.Buttons(7).Enabled = False
			MainFormToolbar.Buttons(8).Enabled = False
			MainFormToolbar.Buttons(9).Enabled = False
			MainFormToolbar.Buttons(11).Enabled = False
			MainFormToolbar.Buttons(12).Enabled = False
			MainFormToolbar.Buttons(15).Enabled = False
			MainFormToolbar.Buttons(16).Enabled = False
			MainFormToolbar.Buttons(17).Enabled = False
			MainFormToolbar.Buttons(18).Enabled = False
		Else
			' Buttons 15 to 18 keep their current state here; HeaderFooterButtonEnable sets them.
			Dim CurrentChild As frmMDIChild
			CurrentChild = CType(MainForm.ActiveMdiChild, frmMDIChild)
			' Buttons 7 and 8 both follow CanCopy.
			MainFormToolbar.Buttons(7).Enabled = CurrentChild.CanCopy
			MainFormToolbar.Buttons(8).Enabled = CurrentChild.CanCopy
			MainFormToolbar.Buttons(9).Enabled = CurrentChild.CanPaste
			MainFormToolbar.Buttons(11).Enabled = CurrentChild.CanUndo
			MainFormToolbar.Buttons(12).Enabled = CurrentChild.CanRedo
		End If

	End Sub

	Public Sub ToolbarClickEventHandler(ByVal Index As Integer)
		'******************************************************************************
		'Handle Button clicks in the toolbar
		'******************************************************************************

		'Which button has been clicked?
		If Index = 0 Or Index = 1 Then
			'Create or open a document
			Select Case Index
				Case 0
					MainForm.FileNew()
				Case 1
					MainForm.FileOpen()
			End Select
		Else
			' Indices 2 to 14 need an active frmMDIChild. With none, CurrentChild is Nothing and
			' the call fails, and another form type makes CType throw.
			Dim CurrentChild As frmMDIChild
			CurrentChild = CType(MainForm.ActiveMdiChild, frmMDIChild)
			' Indices above 14 match no case and do nothing.
			Select Case Index
				Case 2
					'Save current document
					CurrentChild.FileSave()
				Case 3
					'Print preview
					CurrentChild.PrintPreview()
				Case 4
					'Print current document
					CurrentChild.Print()
				Case 5
					'Cut selected text
					CurrentChild.Cut()
				Case 6
					'Copy selected text
					CurrentChild.Copy()
				Case 7
					'Paste text from clipboard
					CurrentChild.Paste()
				Case 8
					'Undo last edit
					CurrentChild.Undo()
				Case 9
					'Redo last edit
					CurrentChild.Redo()
				Case 10
					CurrentChild.Find()
				Case 11
					'Show header and footer dialog
					CurrentChild.HeaderAttributes()
				Case 12
					CurrentChild.SwitchBetweenHeaderAndFooter()
				Case 13
					CurrentChild.GoToFirstPage()
				Case 14
					CurrentChild.GoToDefault()
			End Select

		End If

	End Sub

	Public Sub HeaderFooterButtonEnable(ByVal Enable As Boolean)
		'******************************************************************************
		'Enable header and footer buttons in the toolbar
		'******************************************************************************
		MainFormToolbar.Buttons(15).Enabled = Enable
		MainFormToolbar.Buttons(16).Enabled = Enable
		MainFormToolbar.Buttons(17).Enabled = Enable
		MainFormToolbar.Buttons(18).Enabled = Enable
	End Sub

End Class
