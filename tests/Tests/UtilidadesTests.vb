' Tests for the utility calculators and their menu items, run under the es-ES culture so decimals
' use the comma. xUnit builds a new instance per test, so the constructor sets the culture and
' Dispose puts back the one captured before. Menu tests open dialogs with Menu_modal and a
' callback that skips forms of other types, fills controls, records texts and closes the form.
' Calculator tests build the forms directly, type into boxes reached through Caixa and read the
' results back from properties and boxes.
Imports System.Threading

Public Class UtilidadesTests
    Implements IDisposable

    ''' <summary>
    ''' Captured before the constructor changes the culture, so Dispose also undoes a test that
    ''' switches to another culture of its own.
    ''' </summary>
    Private ReadOnly cultura_anterior As CultureInfo = Thread.CurrentThread.CurrentCulture

    ' The calculators read numbers the way a Galician or Spanish machine writes them.
    Public Sub New()
        Thread.CurrentThread.CurrentCulture = New CultureInfo("es-ES")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Thread.CurrentThread.CurrentCulture = cultura_anterior
    End Sub

    ''' <summary>
    ''' The search includes nested containers; it throws if no control has that name or if the
    ''' control is not a TextBox.
    ''' </summary>
    Private Shared Function Caixa(ByVal f As Form, ByVal nome As String) As TextBox
        Return CType(f.Controls.Find(nome, True)(0), TextBox)
    End Function

    <Fact>
    Public Sub A_conversion_de_unidades_converte_lonxitudes_e_temperaturas()
        Dim resultados As New List(Of String)
        Using principal As New Programa
            principal.Menu_modal("MenuItemUtilidadesConversionUnidades",
                Sub(x As Form)
                    If Not TypeOf x Is WindowsApplication3.frm_conversion_unidades Then Return
                    ' Worked cases: 2 m gives "200,00" cm, 100 Celsius gives "212,00" Fahrenheit,
                    ' and 491,67 Rankine gives "0,00" Celsius. Label5 is read straight after the
                    ' text is set, so the result must be updated as the text changes.
                    For Each conversion As String() In {New String() {"Longitud", "m", "cm", "2"}, New String() {"Temperatura", "Celsius", "Fahrenheit", "100"}, New String() {"Temperatura", "Rankine", "Celsius", "491,67"}}
                        CType(Programa.Control(x, "Control_combo_flat1"), ComboBox).SelectedItem = conversion(0)
                        CType(Programa.Control(x, "Control_combo_flat2"), ComboBox).SelectedItem = conversion(1)
                        CType(Programa.Control(x, "Control_combo_flat3"), ComboBox).SelectedItem = conversion(2)
                        Programa.Control(x, "TextBox1").Text = conversion(3)
                        resultados.Add(Programa.Control(x, "Label5").Text)
                    Next
                    ' A negative temperature is typed from its sign: the sign alone stays in the box.
                    Programa.Control(x, "TextBox1").Text = "-"
                    resultados.Add(Programa.Control(x, "TextBox1").Text)
                    x.Close()
                End Sub)
            ' In Galician the pressure tank calculator speaks Galician under its own title.
            principal.Elemento("MenuItemFerramentasIdiomaGalego").PerformClick()
            principal.Menu_modal("MenuItemUtilidadesCalcGrpPresion_02",
                Sub(x As Form)
                    If Not TypeOf x Is Utilidades.Form_calc_deps_pres Then Return
                    resultados.Add(x.Text)
                    ' The two absolute pressures are given in bar, not in the auxiliary tank's flow and time units.
                    resultados.Add(Programa.Control(x, "Label4").Text & Programa.Control(x, "Label2").Text)
                    x.Close()
                End Sub)
        End Using
        ' The expected order follows the order of the Add calls: three conversions, the lone sign,
        ' the title, then both unit labels joined.
        Assert.Equal({"200,00", "212,00", "0,00", "-", "Cálculo do depósito de presión", "[bar][bar]"}, resultados)
    End Sub

    <Fact>
    Public Sub A_conversion_de_unidades_le_o_punto_dunha_maquina_que_o_usa_como_decimal()
        ' On a machine whose decimal mark is the point, 2.5 m are 250 cm.
        Thread.CurrentThread.CurrentCulture = New CultureInfo("en-US")
        Dim resultado As String = Nothing
        Using principal As New Programa
            principal.Menu_modal("MenuItemUtilidadesConversionUnidades",
                Sub(x As Form)
                    If Not TypeOf x Is WindowsApplication3.frm_conversion_unidades Then Return
                    CType(Programa.Control(x, "Control_combo_flat1"), ComboBox).SelectedItem = "Longitud"
                    CType(Programa.Control(x, "Control_combo_flat2"), ComboBox).SelectedItem = "m"
                    CType(Programa.Control(x, "Control_combo_flat3"), ComboBox).SelectedItem = "cm"
                    Programa.Control(x, "TextBox1").Text = "2.5"
                    resultado = Programa.Control(x, "Label5").Text
                    x.Close()
                End Sub)
        End Using
        Assert.Equal("250.00", resultado)
    End Sub

    <Fact>
    Public Sub Os_documentos_e_paxinas_das_utilidades_danse_ao_sistema()
        ' The search path holds no program here, so nothing is launched: each item tells what it couldn't open.
        Dim camino As String = Environment.GetEnvironmentVariable("PATH")
        ' A new empty temporary folder becomes the only search path, and Finally restores the old
        ' PATH even if a callback throws.
        Environment.SetEnvironmentVariable("PATH", Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName)
        Dim mensaxes As New Dictionary(Of Form, String)
        Try
            Using principal As New Programa
                For Each elemento As String In {"DiccionarioVisualConstruccion", "BusquedaNormativa", "InformacionUrbanistica", "InformacionCatastral", "FollaValoracion"}
                    principal.Menu_modal("MenuItemUtilidades" & elemento,
                        Sub(x As Form)
                            If Not TypeOf x Is Idiomas.Form_mensaxe Then Return
                            mensaxes(x) = CType(x, Idiomas.Form_mensaxe).lbl_mensaxe.Text
                            x.Close()
                        End Sub)
                Next
            End Using
        Finally
            Environment.SetEnvironmentVariable("PATH", camino)
        End Try
        Dim destinos() As String = {"\documentacion\DICCIONARIO VISUAL DE LA CONSTRUCCION.pdf", "http://www.normativa.example", "http://www.urbanismo.example", "http://www.catastro.example", "\documentacion\FOLLA DE VALORACION.pdf"}
        ' Five messages are expected for the five menu items.
        Assert.Equal(destinos.Length, mensaxes.Count)
        For i As Integer = 0 To destinos.Length - 1
            ' ElementAt matches each message to the destination at the same position, which relies
            ' on the dictionary returning its values in the order they were added. EndsWith is
            ' used because the message ends with the target, after other text.
            Assert.EndsWith(destinos(i), mensaxes.Values.ElementAt(i))
        Next
    End Sub

    <Fact>
    Public Sub Deposito_auxiliar_de_alimentacion_da_o_volume_en_litros()
        Using f As New Utilidades.Form_calc_deps_auxi_alim
            Caixa(f, "Txt_Q").Text = "0.5"
            Caixa(f, "Txt_t").Text = "15"
            ' 450 is 60 times 0.5 × 15; the point is taken as the decimal mark even under es-ES.
            Assert.Equal(450.0, f.V)
            Assert.Equal("450", Caixa(f, "Txt_V").Text)
        End Using
    End Sub

    <Fact>
    Public Sub Deposito_de_presion_da_o_volume_util()
        Using f As New Utilidades.Form_calc_deps_pres
            Caixa(f, "Txt_Pb").Text = "2"
            Caixa(f, "Txt_Va").Text = "100"
            Caixa(f, "Txt_Pa").Text = "4"
            ' 50 equals 100 × (4 − 2) / 4.
            Assert.Equal(50.0, f.Vn)
            Assert.Equal("50", Caixa(f, "Txt_Vn").Text)
        End Using
    End Sub

    <Fact>
    Public Sub Un_dato_que_non_e_un_numero_volve_ao_ultimo_valido()
        Using f As New Utilidades.Form_calc_deps_auxi_alim
            Caixa(f, "Txt_Q").Text = "0,5"
            ' Text that is not a number brings back the last valid entry, and Q keeps 0.5 from the
            ' comma form.
            Caixa(f, "Txt_Q").Text = "abc"
            Assert.Equal("0,5", Caixa(f, "Txt_Q").Text)
            Assert.Equal(0.5, f.Q)
        End Using
    End Sub
End Class
