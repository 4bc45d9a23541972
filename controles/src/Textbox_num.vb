Imports System.Windows.Forms
''' <summary>
''' Textbox que solo admite números. 
''' admite signo + y -
''' tamaño configurable
''' </summary>
Public Class Textbox_num

    Public Sub New()
        MyBase.New()

        'El Diseñador de componentes requiere esta llamada.
        InitializeComponent()

        'Agregue cualquier inicialización después de la llamada a InitializeComponent()

    End Sub

    ''' <summary>
    ''' Zero or less means no limit; when positive, a text without separator takes that many
    ''' digits and one with a separator one character more, separator included.
    ''' </summary>
    Public numero_digitos As Integer = 0 ' digitos enteros que admite solo es mayor de 0 + la parte decimal

    ''' <summary>
    ''' Accepts digits, Backspace and one decimal separator, either '.' or ','; Enter moves focus to
    ''' the next control instead of being typed.
    ''' </summary>
    Private Sub TextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MyBase.KeyPress
        Const VK_Back As Short = 8
        If Not System.Char.IsDigit(e.KeyChar) Then
            If e.KeyChar <> Microsoft.VisualBasic.ChrW(VK_Back) And CStr(e.KeyChar) <> "," And CStr(e.KeyChar) <> "." And e.KeyChar <> Microsoft.VisualBasic.ChrW(Keys.Enter) Then
                e.Handled = True
            Else
                If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Enter) Then
                    e.Handled = True
                    Me.SelectNextControl(CType(sender, Control), True, False, True, True)
                End If
                ' hacemos que si hay punto no deje poner la coma
                If CStr(e.KeyChar) = "." Or CStr(e.KeyChar) = "," Then
                    ' Once either separator is present, both are rejected, so "1.5" cannot get a
                    ' ',' as well.
                    If Me.Text.IndexOf(".") >= 0 Or Me.Text.IndexOf(",") >= 0 Then
                        e.Handled = True
                    End If
                End If
            End If
        Else
            ' comprobar que no sobrepone el número de digitos
            If numero_digitos > 0 Then
                If Me.Text.Length - Me.SelectionLength > Me.numero_digitos Or (Me.Text.Length - Me.SelectionLength = Me.numero_digitos And Me.Text.IndexOf(",") < 0 And Me.Text.IndexOf(".") < 0) Then
                    e.Handled = True
                Else

                End If
            Else

            End If
        End If
    End Sub

End Class
