' Wraps a month calendar with a close label: choosing a date raises eventData with the selection
' start, then pechaData with an empty string, while clicking the label raises only pechaData.
Imports System.ComponentModel.Design

Public Class controlData
    Inherits System.Windows.Forms.UserControl

    Public Event eventData(ByVal a As Date)
    Public Event pechaData(ByVal a As String)

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub lb_cierra_form_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lb_cierra_form.Click
        RaiseEvent pechaData("")

    End Sub

    Private Sub MonthCalendar1_DateSelected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DateRangeEventArgs) Handles MonthCalendar1.DateSelected
        RaiseEvent eventData(MonthCalendar1.SelectionStart)
        RaiseEvent pechaData("")
    End Sub
End Class
