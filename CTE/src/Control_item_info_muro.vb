' An empty user control that adds no members of its own to UserControl.
Imports System.Windows.Forms

Public Class Control_item_info_muro
    Inherits System.Windows.Forms.UserControl

End Class
