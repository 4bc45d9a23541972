Imports System.Runtime.InteropServices
Module Module2
    Declare Function ShellExecute Lib "shell32.dll" Alias "ShellExecuteA" _
       (ByVal hWnd As Integer, ByVal lpOperation As String, ByVal lpFile As String, _
       ByVal lpParameters As String, ByVal lpDirectory As String, ByVal nShowCmd As Integer) _
       As Integer
    Declare Function GetDesktopWindow Lib "USER32" () As Integer
    ''' <summary>
    ''' Returns ShellExecute's result: above 32 means the document was opened, 32 or below is an
    ''' error code.
    ''' </summary>
    Function StartDoc(ByRef DocName As String) As Integer

        Dim Scr_hDC As Integer


        'Retrieve the handle of the desktop.
        Scr_hDC = GetDesktopWindow()

        'Open the Word document.
        StartDoc = ShellExecute(Scr_hDC, "Open", DocName$, _
                                "", "", 1)
    End Function
    ''' <summary>
    ''' Same as StartDoc, but the launched program gets c:\ as working directory.
    ''' </summary>
    Function StartDocLocal(ByRef DocName As String) As Integer
        Dim Scr_hDC As Integer
        'Retrieve the handle of the desktop.
        Scr_hDC = GetDesktopWindow()
        'Open the Word document.
        StartDocLocal = ShellExecute(Scr_hDC, "Open", DocName$, _
                                "", "c:\", 1)
    End Function

End Module
