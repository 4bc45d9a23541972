Imports System.ComponentModel
Imports System.Windows.Forms
''' <summary>
''' textbox que admite solo numeros
''' </summary>
Public Class TextBox_Int

    Public Sub New(ByVal Container As System.ComponentModel.IContainer)
        MyClass.New()

        'Requerido para dar soporte al Diseñador de componentes de Windows.Forms
        Container.Add(Me)
    End Sub

    Public Sub New()
        MyBase.New()

        'El Diseñador de componentes requiere esta llamada.
        InitializeComponent()

        'Agregue cualquier inicialización después de la llamada a InitializeComponent()

    End Sub

    ' campos de la clase
    Public numero_digitos As Integer = 3 'por defecto 3 cifras en el entero

    ''' <summary>
    ''' Only digits and Backspace get through; Enter is swallowed and moves focus to the next
    ''' control, and every other key is discarded.
    ''' </summary>
    Private Sub TextBox_Int_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MyBase.KeyPress
        ' Character code 8 is Backspace, let through so digits can still be deleted.
        Const VK_Back As Short = 8

        If Not System.Char.IsDigit(e.KeyChar) Then
            If e.KeyChar <> Microsoft.VisualBasic.ChrW(VK_Back) And e.KeyChar <> Microsoft.VisualBasic.ChrW(Keys.Enter) Then
                e.Handled = True
            Else
                If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Enter) Then
                    e.Handled = True
                    Me.SelectNextControl(CType(sender, Control), True, False, True, True)
                End If

            End If
        Else
            ' A limit of zero or less turns the digit check off.
            If numero_digitos > 0 Then
                If Me.Text.Length > Me.numero_digitos Then
                    e.Handled = True
                Else

                End If
            Else

            End If
        End If
    End Sub
End Class
