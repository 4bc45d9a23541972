' Stand-in for the TX Text Control editor's button bar and status bar (namespace TXTextControl), which can't be had
' here: plain Windows Forms bars; the program only places them on its viewer's window.

Public Class ButtonBar
    Inherits System.Windows.Forms.ToolBar
End Class

Public Class StatusBar
    Inherits System.Windows.Forms.StatusBar
End Class
