Imports System.Reflection
Imports System.Windows.Forms
Imports Xunit

''' <summary>
''' The energy-saving document (DB-HE) and the CTE closures, from the main window on a new work.
''' </summary>
Public Class CTE_HETests
    Implements IDisposable

    Private ReadOnly principal As New Programa
    Private ReadOnly cultura As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture

    ' The program reads decimals with a comma (obten_doble), as in its Spanish and Galician setting.
    Public Sub New()
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("es-ES")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        principal.Dispose()
        Threading.Thread.CurrentThread.CurrentCulture = cultura
    End Sub

    ''' <summary>Answers every message box the program shows while accion runs; gives their texts.</summary>
    Friend Shared Function Avisos(ByVal accion As Action) As List(Of String)
        Dim textos As New List(Of String)
        Dim reloxo As New Timer With {.Interval = 200}
        AddHandler reloxo.Tick, Sub()
                                    For Each x As Form In Application.OpenForms.Cast(Of Form)().ToArray()
                                        If x.Modal Then
                                            Dim texto As FieldInfo = x.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                                            textos.Add(If(texto Is Nothing, x.Text, CStr(texto.GetValue(x))))
                                            x.Close()
                                        End If
                                    Next
                                End Sub
        reloxo.Start()
        Try
            accion()
        Finally
            reloxo.Stop()
        End Try
        Return textos
    End Function

    ''' <summary>A row of an envelope card takes the focus and gets its name, as when the user types it.</summary>
    Private Shared Sub Fila(ByVal ficha As Control, ByVal i As Integer, ByVal nome As String)
        Dim caixa As Control = ficha.Controls.Find("peche" & i, True)(0).Controls.Find("TextBox1", True)(0)
        GetType(Control).GetMethod("OnGotFocus", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(caixa, New Object() {EventArgs.Empty})
        caixa.Text = nome
    End Sub

    <Fact>
    Public Sub O_DB_HE_garda_dous_muros_e_un_local_volve_con_eles_e_o_documento_os_ten()
        principal.Novo_proxecto("Obra HE")
        BD_temporal.Executar(principal.P(), "INSERT INTO Pro_Nec_Niv_Loc_Tab (id_nivel, nombre_local, superficie_local) VALUES (?, ?, ?)", 1, "Oficina", "50")
        Dim f As Form = principal.Abrir("lb_proyecto_ejecucion", "Lkl_DB_HE")
        Assert.IsType(Of CTE.Form_DB_HE)(f)
        Dim ficha As Control = Programa.Control(f, "Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga1")
        Fila(ficha, 0, "Muro norte")
        Programa.Control(f, "tbArea").Text = "12,5"
        Programa.Control(f, "tbTransmitancia").Text = "0,61"
        Fila(ficha, 1, "Muro patio")
        Programa.Control(f, "tbArea").Text = "7,25"
        Programa.Control(f, "tbTransmitancia").Text = "0,43"
        CType(Programa.Control(f, "quavirix_aplicacion_limitacion_demanda_energetica_si"), RadioButton).Checked = True
        CType(Programa.Control(f, "quavirix_aplicacion_limitacion_eficiencia_iluminacion_si"), RadioButton).Checked = True
        Programa.Control(f, "tb_Lonxitude").Text = "10"
        Programa.Control(f, "tb_Anchura").Text = "5"
        Programa.Control(f, "tb_distanciaLuminarias").Text = "2"
        Programa.Control(f, "tb_Em").Text = "500"
        Programa.Control(f, "tb_Potencia_total").Text = "250"
        Assert.Equal("1,00", Programa.Control(f, "lb_VEEI").Text)
        Assert.Empty(Avisos(Sub() CType(Programa.Control(f, "btn_Grabar"), Button).PerformClick()))

        f = principal.Volver_abrir("lb_proyecto_ejecucion", "Lkl_DB_HE")
        ficha = Programa.Control(f, "Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga1")
        Fila(ficha, 1, "Muro patio")
        Assert.Equal("7,25", Programa.Control(f, "tbArea").Text)
        Assert.Equal("0,43", Programa.Control(f, "tbTransmitancia").Text)
        Assert.Equal("10", Programa.Control(f, "tb_Lonxitude").Text)
        Assert.Equal("Oficina", BD_temporal.Ler(principal.P(), "SELECT sNome FROM DB_HE_Estructuras_locales").Rows(0)(0))
        CType(Programa.Control(f, "btn_Visualizar"), Button).PerformClick()
        Dim documento As String = Programa.Documento(IO.Path.Combine(principal.ruta, "01 Memoria", "Justificativa", "DB_HE_esp_gen.rtf"))
        Assert.Contains("12,50", documento)
        Assert.Contains("0,43", documento)
        Assert.Contains("Oficina", documento)
    End Sub
End Class
