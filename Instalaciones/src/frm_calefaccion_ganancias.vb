' Collects the occupancy and lighting heat gains for a space and shows their sum. Occupancy gain
' is the number of people times a per-person value picked by activity level and activity. Lighting
' gain is the surface times a factor picked by the positions selected in two lists. The caller
' sets the public fields before showing the window, and reads them back after an OK result. Each
' change to a result label recomputes the total.
Imports Acceso_datos.FuncionesBD
Imports funciones.Funciones
Imports forms_comunes.Frms_Comunes
Public Class frm_calefaccion_ganancias
    Inherits formulario_resx.form_resx

    ''' <summary>
    ''' Calcula_gan_ocupacion matches ComboBox2's text against these items, so any edit here changes
    ''' which per-person value is picked.
    ''' </summary>
    Dim ligero As String() = New String(2) {"Durmiendo", "Sentado", "Oficina"}
    Dim moderado As String() = New String(1) {"Conducción", "De pie, trabajo ligero"}
    ''' <summary>
    ''' Lets only digits and Backspace through. Enter is swallowed and moves focus to the next
    ''' control.
    ''' </summary>
    Private Sub control_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tb_num_personas.KeyPress
        If Char.IsDigit(e.KeyChar) = False Then
            If e.KeyChar <> Convert.ToChar(Keys.Back) And e.KeyChar <> Convert.ToChar(Keys.Enter) Then
                e.Handled = True
            Else
                If e.KeyChar = Convert.ToChar(Keys.Enter) Then
                    e.Handled = True
                    Me.SelectNextControl(CType(sender, Control), True, False, True, True)
                End If
            End If
        End If
    End Sub
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        If ComboBox1.Text <> "" Then
            Label6.Visible = True
            ComboBox2.Visible = True
            ' The category is lowercased before matching, so "Ligero" and "ligero" both pick the
            ' light list. Text that matches no category leaves ComboBox2 with its previous items.
            Select Case LCase(ComboBox1.Text)
                Case "ligero"
                    ' The data source is cleared before each new array is bound. Rebinding can
                    ' raise ComboBox2's change event, which recalculates the occupancy gain.
                    ComboBox2.DataSource = Nothing
                    ComboBox2.DataSource = ligero
                Case "moderado"
                    ComboBox2.DataSource = Nothing
                    ComboBox2.DataSource = moderado
                Case "pesado"
                    ComboBox2.DataSource = Nothing
                    ComboBox2.DataSource = pesado
            End Select
        End If
        calcula_gan_ocupacion()
    End Sub
    Private pesado As String() = New String(1) {"Trabajo de pico y pala", "Trabajo muy pesado y sostenido"}
    Private Sub calcula_gan_ocupacion()

        ' Both lists must show text, otherwise the label is blanked. If the activity matches no
        ' case, W stays 0 and the gain is 0.
        If ComboBox1.Text <> "" And ComboBox2.Text <> "" Then
            Dim W As Integer
            Dim valor As Double
            Select Case LCase(ComboBox1.Text)
                Case "ligero"
                    Select Case ComboBox2.Text
                        Case ligero(0)
                            W = 73
                        Case ligero(1)
                            W = 116
                        Case ligero(2)
                            W = 161
                    End Select
                Case "moderado"
                    Select Case ComboBox2.Text
                        Case moderado(0)
                            W = 176
                        Case moderado(1)
                            W = 176
                    End Select
                Case "pesado"
                    Select Case ComboBox2.Text
                        Case pesado(0)
                            W = 513
                        Case pesado(1)
                            W = 640
                    End Select
            End Select
            ' Worked example: 3 people, "ligero" with "Sentado" gives W = 116, so valor = 348.
            valor = num_personas * W
            ' The value is kept apart from the label text so calcula_ganancia can add numbers
            ' without parsing them.
            dGan_ocup = valor
            lb_gan_ocupacion.Text = valor.ToString
        Else
            lb_gan_ocupacion.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Number of people, set by the caller and shown in tb_num_personas on load. The text box keeps
    ''' it up to date afterwards.
    ''' </summary>
    Public num_personas As Integer = 0
    Public dSuperficie As Double
    Public tipo_trabajo As String
    Public actividad As String
    Public tipo_ilum As String
    Public uso_local As String

    Private Sub tb_num_personas_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_num_personas.TextChanged
        Dim n As Integer
        ' An empty or non-numeric entry keeps the previous count and skips the recalculation.
        If tb_num_personas.Text <> "" AndAlso Integer.TryParse(tb_num_personas.Text, n) Then
            num_personas = n
            calcula_gan_ocupacion()
        End If
    End Sub

    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        calcula_gan_ocupacion()
    End Sub

    Private Sub ComboBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox3.SelectedIndexChanged

        calcula_gan_iluminacion()
    End Sub

    Private Sub ComboBox4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox4.SelectedIndexChanged
        calcula_gan_iluminacion()
    End Sub
    Private Sub calcula_gan_iluminacion()
        If ComboBox3.Text <> "" And ComboBox4.Text <> "" Then
            Dim nPot As Integer
            Dim valor As Double
            ' The factor depends on the list positions, not their text, so the two lists keep
            ' working when their items are translated on load. Any index outside 0–1 leaves nPot
            ' at 0.
            Select Case ComboBox3.SelectedIndex
                Case 0
                    Select Case ComboBox4.SelectedIndex
                        Case 0
                            nPot = 2
                        Case 1
                            nPot = 4
                    End Select
                Case 1
                    Select Case ComboBox4.SelectedIndex
                        Case 0
                            nPot = 4
                        Case 1
                            nPot = 10
                    End Select
            End Select
            ' Worked example: dSuperficie 20 with both lists at index 1 gives nPot = 10, so valor
            ' = 200.
            valor = dSuperficie * nPot
            dGan_ilum = valor
            lb_gan_iluminacion.Text = valor.ToString
        Else
            lb_gan_iluminacion.Text = ""
        End If

    End Sub
    Public ganancia As Double
    ''' <summary>
    ''' The total is refreshed from the result labels' change events, so it follows every
    ''' recalculation that alters their text.
    ''' </summary>
    Private Sub lb_gan_ocupacion_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb_gan_ocupacion.TextChanged
        calcula_ganancia()
    End Sub
    Private Sub lb_gan_iluminacion_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb_gan_iluminacion.TextChanged
        calcula_ganancia()
    End Sub
    Private dGan_ocup, dGan_ilum As Double
    Private Sub calcula_ganancia()
        ' Example: 348 + 200 = 548.
        ganancia = dGan_ocup + dGan_ilum
        Lb_ganancias.Text = ganancia.ToString
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Selections are stored as index strings; a list with nothing selected yields "-1". The
        ' load handler turns these strings back into selections when the window is shown again.
        tipo_trabajo = ComboBox1.SelectedIndex.ToString
        actividad = ComboBox2.SelectedIndex.ToString
        tipo_ilum = ComboBox3.SelectedIndex.ToString
        uso_local = ComboBox4.SelectedIndex.ToString

        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Private Sub frm_calefaccion_ganancias_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.AcceptButton = Button1

        ' Setting the text raises TextChanged, which copies the value back into num_personas and
        ' computes the occupancy gain.
        tb_num_personas.Text = num_personas.ToString
        ' The lighting and use lists are matched by index, so their items speak the window's language.
        For i As Integer = 0 To 1
            ComboBox3.Items(i) = mostrar_mensaje("ganancias_iluminacion_" & i, False)
            ComboBox4.Items(i) = mostrar_mensaje("ganancias_uso_" & i, False)
        Next
        ' In VB an empty string equals Nothing, so both unset and empty values skip the restore.
        ' ComboBox1 is restored before ComboBox2 because its change event reloads ComboBox2's
        ' items.
        If tipo_trabajo <> Nothing Then
            ComboBox1.SelectedIndex = CType(tipo_trabajo, Integer)
        End If
        If actividad <> Nothing Then
            ComboBox2.SelectedIndex = CType(actividad, Integer)
        End If

        If tipo_ilum <> Nothing Then
            ComboBox3.SelectedIndex = CType(tipo_ilum, Integer)
        End If
        If uso_local <> Nothing Then
            ComboBox4.SelectedIndex = CType(uso_local, Integer)
        End If

    End Sub
End Class
