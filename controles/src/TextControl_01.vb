Imports Idiomas.IdiomasUtilidades

''' <summary>
''' Wrapper around a TX Text Control editor with its own context menu for cut, copy, paste and
''' select all.
''' </summary>
Public Class TextControl_01
    Inherits System.Windows.Forms.UserControl

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        TextControl.ContextMenu = Archivo

    End Sub

#Region "Declaración dos delegados que definen eventos"

    'Declaracion do delegado
    'para o evento que muestra cando se modifica o documento
    Public Event TextoModificado(ByVal sender As TextControl_01)

#End Region

#Region "Métodos menú contextual"
    Private Sub MenuItem_cortar_Click(ByVal sender As Object, _
    ByVal e As System.EventArgs) Handles MenuItem_cortar.Click

        ' Cut is a copy followed by clearing the selected text. It does not raise TextoModificado.
        copiar()
        Me.TextControl.Selection.Text = ""

    End Sub
    '
    Private Sub MenuItem_copiar_Click(ByVal sender As Object, _
        ByVal e As System.EventArgs) Handles MenuItem_copiar.Click
        'copiamoa o texto con estilo
        copiar()
    End Sub
    '
    Private Sub MenuItem_pegar_Click(ByVal sender As Object, _
        ByVal e As System.EventArgs) Handles MenuItem_pegar.Click
        pegar()
    End Sub

    Private Sub MenuItem_SeleccionarTodo_Click(ByVal sender As Object, _
        ByVal e As System.EventArgs) Handles MenuItem_SeleccionarTodo.Click
        SeleccionarTodo()
    End Sub
    Private Sub copiar()
        Me.TextControl.Copy()
    End Sub
    Private Sub pegar()
        ' Any exception from Paste is reported as an oversized object. The change event is raised
        ' only when the paste completes.
        Try
            Me.TextControl.Paste()
            RaiseEvent TextoModificado(Me)
        Catch ex As Exception
            mostrar_mensaxe("El objeto a pegar es demasiado grande, copielo por trozos mas pequeños", MsgBoxStyle.OkOnly, False)
            Exit Sub
        End Try
    End Sub
    Private Sub SeleccionarTodo()
        Me.TextControl.SelectAll()
    End Sub
#End Region


    ''' <summary>
    ''' TextoModificado fires on every key press, including navigation and copy keys, so listeners
    ''' receive more events than real edits.
    ''' </summary>
    Private Sub TextControl_KeyDown(ByVal sender As Object, _
        ByVal e As System.Windows.Forms.KeyEventArgs) _
        Handles TextControl.KeyDown
        'lanzamos o evento de 
        'modificación do texto
        RaiseEvent TextoModificado(Me)
        ' se lanza o evento de modificación o control sabera que tocas
        ' con todo se algun texto ten sido tocado dalgan xeito
        Select Case e.KeyData

                'Copiar
            Case System.Windows.Forms.Keys.Control + Keys.C, System.Windows.Forms.Keys.Control + Keys.Insert
                ' Copy and paste shortcuts get no extra handling here. Only Ctrl+E is mapped, to
                ' select all.
                Exit Sub
                'Pegar
            Case System.Windows.Forms.Keys.Shift + Keys.Insert, System.Windows.Forms.Keys.Control + Keys.V
                Exit Sub
                'Seleccionar Todo
            Case System.Windows.Forms.Keys.Control + Keys.E
                Me.SeleccionarTodo()
                Exit Sub
        End Select
    End Sub
End Class
