' Dialog that computes a volume in litres from a flow in dm³/s and a time in minutes. Each edit to
' the flow or time box parses the text, stores it in Q or t, and recomputes V, which the caller
' can read after the dialog closes.
Imports formulario_resx.Idiomas.Idioma


Partial Public Class Form_calc_deps_auxi_alim

  Public Sub New()
    MyBase.New()

    'This call is required by the Windows Form Designer.
    InitializeComponent()

    'Add any initialization after the InitializeComponent() call
  End Sub

  Public V As Double = 0 '[l]
  Public Q As Double = 0 ' [dm³/s]
  Public t As Double = 0 '[min]
  Private Sub btn_salir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Salir.Click
    Me.DialogResult = Windows.Forms.DialogResult.Cancel
  End Sub

  Private Sub Txt_Q_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_Q.TextChanged
    Dim s As Double = 0
    Try
      ' Dots and commas become the current culture's decimal separator before parsing.
      s = Double.Parse(Me.Txt_Q.Text.Replace(".", ",").Replace(",", System.Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator))
      ' Q changes only after a successful parse, so it always holds the last valid flow.
      Q = s
      Call calcular_V()
    Catch ex As Exception
      ' Resetting Text refires TextChanged, which then parses this last valid value.
      Txt_Q.Text = CStr(Q)
    End Try
  End Sub

  Private Sub Txt_t_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_t.TextChanged
    Dim s As Double = 0
    Try
      s = Double.Parse(Me.Txt_t.Text.Replace(".", ",").Replace(",", System.Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator))
      t = s
      Call calcular_V()
    Catch ex As Exception
      Txt_t.Text = CStr(t)
    End Try
  End Sub

  Private Sub calcular_V()

    Try
      ' One dm³ is one litre, and 60 turns minutes into seconds; Q = 2 and t = 3 give V = 360.
      V = Q * t * 60
      ' Shows at least one integer digit and up to eight decimals.
      Txt_V.Text = Format(V, "###########0.########")
    Catch ex As Exception
    End Try
  End Sub

  Private Sub btn_aceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_aceptar.Click
    Me.DialogResult = Windows.Forms.DialogResult.OK

  End Sub

End Class
