Imports Acceso_datos.Acc_datos
Imports System.Windows.Forms
Imports OleDb
Imports System.Drawing.Color
Partial Public Class polgarinho

    Public Sub New()
        MyBase.New()

        'El Diseñador de Windows Forms requiere esta llamada.
        InitializeComponent()

        'Agregar cualquier inicialización después de la llamada a InitializeComponent()

    End Sub

    ' Variables privadas
    Private iItemCount As Integer
    Private iIncrementoLongitud As Integer
    Private fila As Integer = 0


    'Crear evento Eventhandler
    Public Event ItemClicked(ByVal sender As Object, ByVal e As ItemClickedEventArgs)

    Private Sub myLinkLabel_Click(ByVal sender As Object, ByVal e As EventArgs)
        ' Generar el evento ItemCliked
        ' pasando lo nombre deste linklabel
        ' e informacion Tag sobre o item seleccionado se é sub-item de sub-item
        RaiseEvent ItemClicked(Me, New ItemClickedEventArgs(sender.name, sender.indiceArray))
        ' Eliminar elementos de menu de niveis inferiores ao actual.
        RemoveLaterMenuItems(sender)
    End Sub

    Private Sub RemoveLaterMenuItems(ByVal sender)
        Dim i As Integer
        ' ClearMenuItems removes at most one link per call, because removing from Controls inside
        ' its own For Each would break the enumeration. It is called again until it reports that
        ' nothing is left, and each removed link lowers the count.
        While Not ClearMenuItems(sender)
            i = i + 1
            iItemCount = iItemCount - 1
        End While
    End Sub

    ''' <summary>
    ''' Returns False after removing one link whose Tag is greater than the sender's. Returns True
    ''' when none are left, and then places the next link just after the sender.
    ''' </summary>
    Private Function ClearMenuItems(ByVal sender) As Boolean
        ' Encontrar os elementos de nivel inferior ao trigger
        ' menu item e borrar deles.
        Dim iStartTag As Integer = sender.tag
        Dim lblTemp As Control
        Dim bReturn As Boolean = False  ' Borrando debe ocurer
        Dim iTemp As Integer
        ' Mouse nos elementos de control, controlando as petestanas
        ' (Perdon pola escrita doutra maneira)
        For Each lblTemp In Me.Controls
            iTemp = lblTemp.Tag
            If iTemp > iStartTag Then
                ' This only roughly tracks the row; the final position is recomputed from the
                ' sender once no links remain.
                iIncrementoLongitud -= lblTemp.Width + 4
                If iIncrementoLongitud <= 0 Then
                    fila -= 1
                    iIncrementoLongitud = Me.Width
                End If
                Me.Controls.Remove(lblTemp)
                lblTemp.Dispose()
                Return bReturn
            End If
        Next

        ' Example: Top 32 and Height 16 give row 2 (integer division); Left 100 and Width 60 put
        ' the next link at 164.
        fila = sender.Top \ sender.Height
        iIncrementoLongitud = sender.Left + sender.Width + 4
        bReturn = True
        Return bReturn
    End Function

    Public Function AddPolgarinhoLink(ByVal strNewLinkLabel As String, ByVal indice As Object) As Object

        iItemCount += 1
        Dim lblNewLink As New ctrl_Elem_estructura_menu()

        lblNewLink.Top = 0
        lblNewLink.Name = strNewLinkLabel
        lblNewLink.Left = iIncrementoLongitud
        lblNewLink.Texto = strNewLinkLabel
        lblNewLink.Text = strNewLinkLabel
        lblNewLink.indiceArray = indice

        'Corrixir o salto de liña para permitir
        ' que menu item da seguinte liña remate completament
        ' Se o label é moi lonxe ó final.
        If Me.Width < iIncrementoLongitud + lblNewLink.Width + 4 Then
            fila += 1
            iIncrementoLongitud = 0
        End If

        lblNewLink.Left = iIncrementoLongitud
        lblNewLink.Top = fila * lblNewLink.Height
        ' Tags rise in the order links are added, and ClearMenuItems uses this to find the links
        ' after the clicked one. LimpaControl does not reset iItemCount, so tags continue from the
        ' previous count.
        lblNewLink.Tag = iItemCount
        iIncrementoLongitud = iIncrementoLongitud + lblNewLink.Width + 4
        Me.Controls.Add(lblNewLink)

        AddHandler lblNewLink.evento_link, AddressOf myLinkLabel_Click

    End Function
    Public Sub LimpaControl()
        Dim controlesVellos(Me.Controls.Count - 1) As Control
        Me.Controls.CopyTo(controlesVellos, 0)
        Me.Controls.Clear()
        For Each ctrlVello As Control In controlesVellos
            ctrlVello.Dispose()
        Next
        iIncrementoLongitud = 0
        fila = 0
    End Sub
    ' ItemClickedEventArgs
    ' Clase que define o que o evento ItemClicked envia
    Public Class ItemClickedEventArgs : Inherits EventArgs
        Public ItemText As String
        Public ItemPosicion As Object
        Public Sub New(ByVal Text As String, ByVal Tag As Object)
            'Initialize item properties.
            ItemText = Text
            ItemPosicion = Tag
        End Sub
    End Class

End Class
