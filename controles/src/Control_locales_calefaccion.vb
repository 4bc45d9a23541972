Imports Idiomas.IdiomasUtilidades
Public Class control_locales_calefaccion
    Inherits System.Windows.Forms.UserControl


    Public id As Integer       '*** Propiedades deste obxecto que desaparecen co tema
    'dos tipos en idiomas     '*** das grid-vista e que se pasan os idiomas de forma doutro xeito
    Private _bool_carga As Boolean

    ''' <summary>
    ''' While True, leaving the volume box with no text shows no warning.
    ''' </summary>
    Public Property carga_valores() As Boolean
        'Propiedade que se usa para indicar se os datos que se establecen son
        'cos que carga inicial o programa ao leer a BD ou son cambios que xera un usuario
        Get
            Return _bool_carga
        End Get
        Set(ByVal Value As Boolean)
            _bool_carga = Value
        End Set
    End Property

    ''' <summary>
    ''' Checking the row with an empty volume moves focus to the box. Leaving the box then triggers
    ''' the empty-value warning.
    ''' </summary>
    Private Sub ck_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ck.CheckedChanged
        'Segundo o estado do checkbox df pode ser editable ou non
        If ck.Checked = True Then
            Me.tb_volumen.Enabled = True
            Me.lb_nombre.Enabled = True
            Me.lb_superficie.Enabled = True
            Me.lb_nombre.BackColor = Color.White
            Me.lb_superficie.BackColor = Color.White
            Me.tb_volumen.BackColor = Color.White
            If Me.tb_volumen.Text = "" Then
                Me.tb_volumen.Focus()
            End If
        Else
            Me.lb_nombre.Enabled = False
            Me.lb_superficie.Enabled = False
            Me.tb_volumen.Enabled = False
            Me.lb_nombre.BackColor = Color.Gainsboro
            Me.lb_superficie.BackColor = Color.Gainsboro
            Me.tb_volumen.BackColor = Color.Gainsboro
        End If
    End Sub


    ''' <summary>
    ''' Only digits, Backspace, one decimal separator and Enter get through.
    ''' </summary>
    Private Sub TextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tb_volumen.KeyPress
        If Char.IsDigit(e.KeyChar) = False Then
            If e.KeyChar <> Convert.ToChar(Keys.Back) And e.KeyChar <> "," And e.KeyChar <> "." And e.KeyChar <> Convert.ToChar(Keys.Enter) Then
                e.Handled = True
            Else
                ' Enter is swallowed because the box is Multiline and would otherwise take a new
                ' line. Instead it moves focus to the next control.
                If e.KeyChar = Convert.ToChar(Keys.Enter) Then
                    e.Handled = True
                    Me.SelectNextControl(CType(sender, Control), True, False, True, True)
                End If
                If e.KeyChar = "."c Or e.KeyChar = ","c Then
                    ' A separator is refused if the text already holds either a '.' or a ','.
                    If (Me.tb_volumen.Text.IndexOf(".") >= 0 Or Me.tb_volumen.Text.IndexOf(",") >= 0) Then
                        e.Handled = True
                    End If
                    ' A '.' is replaced by a sent ',', so "12" followed by '.' becomes "12,". The
                    ' sent ',' passes through this handler again, so the duplicate check still
                    ' applies.
                    If e.KeyChar = "."c Then
                        e.Handled = True
                        SendKeys.Send(",")
                    End If

                End If
            End If

        End If
    End Sub

    Private Sub tb_volumen_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_volumen.LostFocus
        If carga_valores = False Then   ' Se est{a cargao primeiro ignoramolo

            ' An empty box warns and takes the focus back, so the user cannot leave it until
            ' something is typed.
            If Me.tb_volumen.Text = "" Then
                CType(Me.FindForm(), formulario_resx.form_resx).mostrar_mensaje("38", True, MsgBoxStyle.Exclamation)
                Me.tb_volumen.Focus()
            End If
        End If
    End Sub
End Class
