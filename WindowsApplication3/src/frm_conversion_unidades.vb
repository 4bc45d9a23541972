' Drives a unit conversion form backed by the unit tables of the shared catalogue connection. Load
' fills the first combo with the unit types for the current language, and choosing a type refills
' the source and target combos with that type's units. Whenever the amount or either unit changes,
' the value is converted into Label5. Temperature types go through the fixed formulas in
' conversion, and every other type goes through per-unit factors read from the database. The
' temperatura field, set when the type is chosen, decides which path all three converting handlers
' take.
Imports funciones_addon
Public Class frm_conversion_unidades
    Inherits formulario_resx.form_resx
    ''' <summary>
    ''' Receives error text from each ejecuta_consulta call on the form.
    ''' </summary>
    Dim error_txt As String
    Dim acceso_bd As New Acceso_datos.Acceso_datos
    ''' <summary>
    ''' Set only by the type combo's handler and read by the three converting handlers, so it must
    ''' be set before either unit combo is filled.
    ''' </summary>
    Dim temperatura As Boolean
    Dim oConexion As OleDb.OleDbConnection


    Private Sub frm_conversion_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Each handler points acceso_bd at the shared catalogue connection again before it
        ' queries.
        oConexion = oConexion_CAT
        acceso_bd.conexion = oConexion_CAT
        Dim consulta As String
        ' The language filter keeps the type names in the current language, and the type handler
        ' looks each name up again by its text.
        consulta = "Select * from unidades_tipo where id_idioma = " & idiomaToInt()

        Dim ds As DataSet
        ds = acceso_bd.ejecuta_consulta(consulta, error_txt)
        Dim i As Integer
        For i = 0 To ds.Tables(0).Rows.Count - 1
            Control_combo_flat1.Items.Add(ds.Tables(0).Rows(i).Item("tipo"))

        Next

    End Sub

    ''' <summary>
    ''' Turns a chosen type name into its id and loads that type's units into both unit combos,
    ''' clearing any earlier selection and result.
    ''' </summary>
    Private Sub WinComboBox1_SelectedIndexChanged_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles Control_combo_flat1.SelectedIndexChanged

        ' Clearing the box raises TextChanged, which runs before the unit lists below are rebuilt.
        TextBox1.Text = ""
        Label5.Text = ""

        Dim consulta As String
        Dim consult As String


        Dim id_tipo_selec As String = Control_combo_flat1.Text
        ' Only the exact text "Temperatura" selects the formula path; every other type uses
        ' database factors.
        If id_tipo_selec = "Temperatura" Then
            temperatura = True
        Else
            temperatura = False
        End If
        oConexion = oConexion_CAT
        acceso_bd.conexion = oConexion_CAT

        ' The name is put inside double quotes, and any double quote in it is doubled so it stays
        ' part of the literal.
        consulta = "Select id From unidades_tipo where tipo =" & Chr(34) & id_tipo_selec.Trim.Replace(Chr(34), Chr(34) & Chr(34)) & Chr(34)
        Dim ds As DataSet
        ds = acceso_bd.ejecuta_consulta(consulta, error_txt)

        If ds.Tables(0).Rows.Count > 0 Then
            ' On a match the text variable now holds the numeric id; with no match it still holds
            ' the type name, and Val of that name gives 0.
            id_tipo_selec = ds.Tables(0).Rows(0).Item("id")
        End If

        consult = "Select unidad From Unidades where id_tipo =" & Val(id_tipo_selec.Trim) & " and id_idioma = " & idiomaToInt()

        ds = acceso_bd.ejecuta_consulta(consult, error_txt)

        Control_combo_flat2.Items.Clear()
        Control_combo_flat3.Items.Clear()

        Control_combo_flat2.Text = ""
        Control_combo_flat3.Text = ""

        Dim i As Integer
        For i = 0 To ds.Tables(0).Rows.Count - 1
            Control_combo_flat2.Items.Add(ds.Tables(0).Rows(i).Item("unidad"))
            Control_combo_flat3.Items.Add(ds.Tables(0).Rows(i).Item("unidad"))
        Next

    End Sub

    ''' <summary>
    ''' Converts again when the target unit changes, using the amount already typed; unlike the text
    ''' handler, it stays silent when a unit is missing.
    ''' </summary>
    Private Sub WinComboBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Control_combo_flat3.SelectedIndexChanged
        Dim conv1 As Double
        Dim conv2 As Double
        Dim medida As String
        ' Both '.' and ',' become the current culture's decimal separator, which Double.Parse
        ' reads.
        medida = TextBox1.Text.Replace(".", ",").Replace(",", System.Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator)
        ' Assigning 0 to the string makes it "0", so an empty box converts as zero.
        If medida = "" Then
            medida = 0
        End If

        Dim medi As Double

        Dim oConexion2 As OleDb.OleDbConnection
        oConexion2 = oConexion_CAT

        Dim consulta As String
        Dim consulta2 As String


        ' Both factor queries are built before the amount is parsed, but they run only on the
        ' non-temperature path.
        consulta = "Select conversion From unidades where unidad =" & Chr(34) & Control_combo_flat2.Text.Trim.Replace(Chr(34), Chr(34) & Chr(34)) & Chr(34) & " and id_idioma = " & idiomaToInt()
        consulta2 = "Select conversion From unidades where unidad =" & Chr(34) & Control_combo_flat3.Text.Trim.Replace(Chr(34), Chr(34) & Chr(34)) & Chr(34) & " and id_idioma = " & idiomaToInt()

        acceso_bd.conexion = oConexion2

        Try
            medi = Double.Parse(medida)
        Catch ex As Exception
            ' A bad amount also clears the target unit text, so the user has to pick it again
            ' after correcting the box.
            Label5.Text = "Formato de medida erroneo"
            Control_combo_flat3.Text = ""
            TextBox1.Focus()
            Exit Sub
        End Try

        ' Both unit texts must be non-empty; otherwise Label5 keeps its last text.
        If Control_combo_flat2.Text <> "" And Control_combo_flat3.Text <> "" Then
            If temperatura = True Then
                medi = conversion(Control_combo_flat2.Text.Trim, Control_combo_flat3.Text.Trim, medi)
            Else
                Dim ds As DataSet
                ds = acceso_bd.ejecuta_consulta(consulta, error_txt)
                If ds.Tables(0).Rows.Count > 0 Then
                    conv1 = ds.Tables(0).Rows(0).Item("conversion")
                End If
                ds = acceso_bd.ejecuta_consulta(consulta2, error_txt)
                If ds.Tables(0).Rows.Count > 0 Then
                    conv2 = ds.Tables(0).Rows(0).Item("conversion")
                End If
                ' The amount goes through the source factor and then the target factor, so with
                ' factors 1000 and 1, an input of 2.5 gives 2500.
                medi = medi * conv1
                medi = medi / conv2
            End If

            Label5.Text = medi.ToString
            ' The pattern shows at least two and at most twelve decimals with group separators
            ' from the current culture, so 2500 shows as 2,500.00 under an English culture.
            Label5.Text = Format(medi, "##,##0.00##########")
        End If
        oConexion2.Close()
    End Sub


    ''' <summary>
    ''' Converts on every edit of the amount, reports the first missing input in Label5, and moves
    ''' focus to that control.
    ''' </summary>
    Private Sub WinTextBox1_TextChanged1(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        Dim conv1 As Double
        Dim conv2 As Double
        Dim consulta As String
        Dim consulta2 As String
        Dim ds As DataSet

        Dim medida As String = TextBox1.Text.Replace(".", ",").Replace(",", System.Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator)
        Dim medi As Double

        Dim oConexion As OleDb.OleDbConnection
        oConexion = var_global.oConexion_CAT

        acceso_bd.conexion = oConexion

        consulta = "Select conversion From unidades where unidad =" & Chr(34) & Control_combo_flat2.Text.Trim.Replace(Chr(34), Chr(34) & Chr(34)) & Chr(34) & " and id_idioma = " & idiomaToInt()
        consulta2 = "Select conversion From unidades where unidad =" & Chr(34) & Control_combo_flat3.Text.Trim.Replace(Chr(34), Chr(34) & Chr(34)) & Chr(34) & " and id_idioma = " & idiomaToInt()

        ' Repaints the box before the queries and parsing below.
        TextBox1.Update()

        ' A lone sign, the start of a negative value, converts as zero like an empty box.
        If medida = "" Or medida = "-" Then
            medida = 0
        End If

        Try
            medi = Double.Parse(medida)
        Catch ex As Exception
            Label5.Text = "Formato de medida erróneo"
            ' Puts back the text saved by the KeyPress handler before the rejected edit;
            ' reassigning the box raises TextChanged again with that earlier text.
            TextBox1.Text = val_ant_txtbox1
            TextBox1.Focus()
            Exit Sub
        End Try

        ' The source unit is checked before the target unit, so with neither chosen only the
        ' source message appears.
        If Control_combo_flat2.Text = "" Then
            Label5.Text = "Seleccione medida inicial"
            Control_combo_flat2.Focus()
            Exit Sub
        End If

        If Control_combo_flat3.Text = "" Then
            Label5.Text = "Seleccione medida final"
            Control_combo_flat3.Focus()
            Exit Sub
        End If

        If temperatura = True Then
            medi = conversion(Control_combo_flat2.Text.Trim, Control_combo_flat3.Text.Trim, medi)
        Else
            ds = acceso_bd.ejecuta_consulta(consulta, error_txt)
            If ds.Tables(0).Rows.Count > 0 Then
                conv1 = ds.Tables(0).Rows(0).Item("conversion")
            End If
            ds = acceso_bd.ejecuta_consulta(consulta2, error_txt)
            If ds.Tables(0).Rows.Count > 0 Then
                conv2 = ds.Tables(0).Rows(0).Item("conversion")
            End If
            medi = medi * conv1
            medi = medi / conv2

        End If

        Label5.Text = Format(medi, "##,##0.00##########")

        oConexion.Close()

    End Sub

    ''' <summary>
    ''' Converts between Celsius, Fahrenheit, Kelvin and Rankine by exact name match on the trimmed
    ''' combo texts. A unit name not listed on either side matches no branch, so the function
    ''' returns its default of 0.
    ''' </summary>
    Private Function conversion(ByVal conv1 As String, ByVal conv2 As String, ByVal medida As Double) As Double

        Select Case conv1
            Case "Celsius"
                Select Case conv2
                    Case "Celsius"
                        conversion = medida
                    Case "Fahrenheit"
                        ' For example, 100 Celsius gives 100 * 1.8 + 32 = 212.
                        conversion = medida * 1.8 + 32
                    Case "Kelvin"
                        conversion = medida + 273.15
                    Case "Rankine"
                        conversion = medida * 1.8 + 491.67
                    Case Else
                End Select
            Case "Fahrenheit"
                Select Case conv2
                    Case "Celsius"
                        conversion = (medida - 32) / 1.8
                    Case "Fahrenheit"
                        conversion = medida
                    Case "Kelvin"
                        ' Shifting to the Rankine zero before dividing gives Kelvin, so 32
                        ' Fahrenheit gives (32 + 459.67) / 1.8 = 273.15.
                        conversion = (medida + 459.67) / 1.8
                    Case "Rankine"
                        conversion = medida + 459.67
                    Case Else
                End Select

            Case "Kelvin"
                Select Case conv2
                    Case "Celsius"
                        conversion = medida - 273.15
                    Case "Fahrenheit"
                        ' For example, 300 Kelvin gives 300 * 1.8 - 459.67 = 80.33.
                        conversion = medida * 1.8 - 459.67
                    Case "Kelvin"
                        conversion = medida
                    Case "Rankine"
                        conversion = medida * 1.8
                    Case Else
                End Select

            Case "Rankine"
                Select Case conv2
                    Case "Celsius"
                        ' For example, 491.67 Rankine gives (491.67 - 491.67) / 1.8 = 0 Celsius.
                        conversion = (medida - 491.67) / 1.8
                    Case "Fahrenheit"
                        conversion = medida - 459.67
                    Case "Kelvin"
                        conversion = medida / 1.8
                    Case "Rankine"
                        conversion = medida
                    Case Else
                End Select

            Case Else
        End Select

    End Function

    ''' <summary>
    ''' Converts again when the source unit changes, with the same steps as the target combo's
    ''' handler except for how an empty amount is handled.
    ''' </summary>
    Private Sub WinComboBox2_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Control_combo_flat2.SelectedIndexChanged
        Dim conv1 As Double
        Dim conv2 As Double
        Dim medida As String
        medida = TextBox1.Text.Replace(".", ",").Replace(",", System.Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator)
        If medida = "" Then
            medida = 0
            ' Writing "0.00" into the box raises TextChanged, which runs its own conversion and
            ' may ask for the target unit before this handler finishes.
            TextBox1.Text = "0.00"
        End If

        Dim medi As Double

        Dim dsmargen As DataSet

        Dim oConexion2 As OleDb.OleDbConnection
        oConexion2 = oConexion_CAT

        Dim consulta As String
        Dim consulta2 As String

        acceso_bd.conexion = oConexion2

        consulta = "Select conversion From unidades where unidad =" & Chr(34) & Control_combo_flat2.Text.Trim.Replace(Chr(34), Chr(34) & Chr(34)) & Chr(34) & " and id_idioma = " & idiomaToInt()
        consulta2 = "Select conversion From unidades where unidad =" & Chr(34) & Control_combo_flat3.Text.Trim.Replace(Chr(34), Chr(34) & Chr(34)) & Chr(34) & " and id_idioma = " & idiomaToInt()

        Try
            medi = Double.Parse(medida)
        Catch ex As Exception
            Label5.Text = "Formato de medida erroneo"
            Control_combo_flat3.Text = ""
            TextBox1.Focus()
            Exit Sub
        End Try

        If Control_combo_flat2.Text <> "" And Control_combo_flat3.Text <> "" Then
            If temperatura = True Then
                medi = conversion(Control_combo_flat2.Text.Trim, Control_combo_flat3.Text.Trim, medi)
            Else
                dsmargen = acceso_bd.ejecuta_consulta(consulta, error_txt)
                If dsmargen.Tables(0).Rows.Count > 0 Then
                    conv1 = dsmargen.Tables(0).Rows(0).Item("conversion")
                End If
                dsmargen = acceso_bd.ejecuta_consulta(consulta2, error_txt)
                If dsmargen.Tables(0).Rows.Count > 0 Then
                    conv2 = dsmargen.Tables(0).Rows(0).Item("conversion")
                End If
                medi = medi * conv1
                medi = medi / conv2
            End If

            Label5.Text = medi.ToString
            Label5.Text = Format(medi, "##,##0.00##########")
        End If
        oConexion2.Close()
    End Sub

    Private Sub lb_cierra_form_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lb_cierra_form.Click
        Me.Close()
    End Sub

    Dim val_ant_txtbox1 As String
    ''' <summary>
    ''' KeyPress fires before the typed character reaches the text, so this keeps the text as it was
    ''' before the edit for the TextChanged handler to restore.
    ''' </summary>
    Private Sub textbox1_keypress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress
        'texto anterior al cambio
        Dim elTexto As System.Windows.Forms.TextBox = sender
        val_ant_txtbox1 = elTexto.Text
    End Sub
End Class
