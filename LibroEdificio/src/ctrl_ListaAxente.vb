''' <summary>
''' The building book's list of agents of one role: the names shown in Lista and, in the same
''' order, the agents behind them in AxentesLOE, which the form saves and writes to the document.
''' </summary>
Public Class ctrl_ListaAxente
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents ListBox1 As New ListBox
    Public AxentesLOE() As Agentes.Clase_estructuras_axente.Estructura_axente = New Agentes.Clase_estructuras_axente.Estructura_axente() {}
    Dim _rutaDocumentos As String

    Public Sub New()
        MyBase.New()
        ListBox1.Dock = DockStyle.Fill
        ListBox1.IntegralHeight = False
        Me.Controls.Add(ListBox1)
    End Sub

    Public Property RutaDocumentos() As String
        Get
            Return _rutaDocumentos
        End Get
        Set(ByVal Value As String)
            _rutaDocumentos = Value
        End Set
    End Property

    Public Property Lista() As ListBox
        Get
            Return Me.ListBox1
        End Get
        Set(ByVal Value As ListBox)
            Me.ListBox1 = Value
        End Set
    End Property

    ''' <summary>
    ''' Shows texto for the agent. An agent whose id is already in AxentesLOE (a slot the form
    ''' reserved while loading) takes that slot; any other is appended.
    ''' </summary>
    Public Sub engadirElementoLista(ByVal texto As String, ByVal axente As Agentes.Agente)
        Me.ListBox1.Items.Add(texto)
        For i As Integer = 0 To AxentesLOE.Length - 1
            If Not AxentesLOE(i).axente Is Nothing AndAlso AxentesLOE(i).axente.id = axente.id Then
                AxentesLOE(i).axente = axente
                Exit Sub
            End If
        Next
        ReDim Preserve AxentesLOE(AxentesLOE.Length)
        AxentesLOE(AxentesLOE.Length - 1).axente = axente
    End Sub

    ''' <summary>
    ''' Removes the selected agent from the list and from AxentesLOE.
    ''' </summary>
    Public Sub Eliminar_elemento()
        Dim indice As Integer = Me.ListBox1.SelectedIndex
        If indice < 0 Then Exit Sub
        Me.ListBox1.Items.RemoveAt(indice)
        If indice < AxentesLOE.Length Then
            For i As Integer = indice To AxentesLOE.Length - 2
                AxentesLOE(i) = AxentesLOE(i + 1)
            Next
            ReDim Preserve AxentesLOE(AxentesLOE.Length - 2)
        End If
    End Sub

    ''' <summary>
    ''' The form sets Lista to OwnerDrawFixed, so the names are drawn here.
    ''' </summary>
    Private Sub ListBox1_DrawItem(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawItemEventArgs) Handles ListBox1.DrawItem
        If e.Index < 0 Then Exit Sub
        e.DrawBackground()
        Using pincel As New SolidBrush(e.ForeColor)
            e.Graphics.DrawString(Me.ListBox1.Items(e.Index).ToString, e.Font, pincel, e.Bounds.X, e.Bounds.Y)
        End Using
        e.DrawFocusRectangle()
    End Sub
End Class
