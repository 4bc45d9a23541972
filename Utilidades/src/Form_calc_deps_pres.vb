' Computes Vn = Pb × Va / Pa as the user edits three text boxes. Each TextChanged handler parses
' its box, stores the value in the matching public field, and recomputes Vn into Txt_Vn. Text that
' cannot be parsed is replaced with the last accepted value. The two buttons only set
' DialogResult, so the caller reads the public fields after the dialog closes.
Imports System.Math
Imports Utilidades.Errores


Public Class Form_calc_deps_pres

    Public Vn As Double = 0
    Public Pb As Double = 0
    Public Va As Double = 0
    ''' <summary>
    ''' Pa starts at 1, so Vn is 0 rather than NaN (0/0) before any input arrives.
    ''' </summary>
    Public Pa As Double = 1

    Public Sub New()
        MyBase.New()

        'El Diseñador de Windows Forms requiere esta llamada.
        InitializeComponent()

    End Sub


    Private Sub btn_cancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Salir.Click
        Me.DialogResult = DialogResult.Cancel
    End Sub


    Private Sub Txt_Pb_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_Pb.TextChanged
        Dim val_numerico As Double = 0

        Try
            ' Dots and commas become the current culture's decimal separator before parsing. Empty or invalid text
            ' throws, and the last accepted value is written back, which raises TextChanged again.
            val_numerico = Double.Parse(Me.Txt_Pb.Text.Replace(".", ",").Replace(",", System.Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator))
            Pb = val_numerico
            Calcular_Vn()
        Catch ex As Exception
            Me.Txt_Pb.Text = Pb
        End Try
    End Sub

    Private Sub Txt_Va_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_Va.TextChanged
        Dim val_numerico As Double = 0

        Try
            val_numerico = Double.Parse(Me.Txt_Va.Text.Replace(".", ",").Replace(",", System.Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator))
            Va = val_numerico
            Calcular_Vn()
        Catch ex As Exception
            Me.Txt_Va.Text = Va
        End Try
    End Sub

    Private Sub Calcular_Vn()
        Try
            ' Double division does not throw, so Pa = 0 gives Infinity or NaN, which is then
            ' formatted into Txt_Vn. Example: Pb = 2, Va = 3, Pa = 4 gives Vn = 1.5.
            Vn = Pb * Va / Pa
            ' The format always shows at least one integer digit and up to eight decimals, with
            ' trailing zeros dropped.
            Txt_Vn.Text = Format(Vn, "###########0.########")
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Txt_Pa_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_Pa.TextChanged
        Dim val_numerico As Double = 0

        Try
            val_numerico = Double.Parse(Me.Txt_Pa.Text.Replace(".", ",").Replace(",", System.Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator))
            Pa = val_numerico
            Calcular_Vn()
        Catch ex As Exception
            Me.Txt_Pa.Text = Pa
        End Try
    End Sub

    Private Sub btn_aceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_aceptar.Click
        Me.DialogResult = DialogResult.OK
    End Sub

End Class
