Public Class control_DB_HE_ficha_paramentos_peches_lucernarios

    Public Event focus_peche(ByVal menu As Integer)

    Private _identificador As Integer
    'constructor del control con el id del posible componente'
    Public Sub New(ByVal id As Integer)
        'inicializacion del elemento de masa al que pertenece'
        Me._identificador = id


        ' Llamada necesaria al diseñador.
        InitializeComponent()
        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
    End Sub
    ''' <summary>
    ''' Only the name box reports focus. The argument is this row's id.
    ''' </summary>
    Private Sub TextBox1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.GotFocus
        RaiseEvent focus_peche(Me._identificador)
    End Sub
    ''' <summary>
    ''' The type is fixed text, so there is no list to fill.
    ''' </summary>
    Public Sub cargaLabel(ByVal tipo_peche As String)
        Me.Label1.Text = tipo_peche
    End Sub
End Class
