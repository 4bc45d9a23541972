Imports System.Windows.Forms
Imports Xunit

''' <summary>
''' The health and hygiene document (DB-HS), from the main window on a new work.
''' </summary>
Public Class CTE_HSTests
    Implements IDisposable

    Private ReadOnly principal As New Programa

    Public Sub Dispose() Implements IDisposable.Dispose
        principal.Dispose()
    End Sub

    ''' <summary>Adds an element to a list control (facades, walls) and names it as the user types it.</summary>
    Private Shared Sub Engadir(ByVal lista As Control, ByVal nome As String)
        BD_temporal.Premer(lista, "Lkl_Engadir")
        lista.Controls.Find("Txt_Nome_elemento", True).Last().Text = nome
    End Sub

    <Fact>
    Public Sub O_HS1_garda_dúas_fachadas_e_un_muro_volve_con_eles_e_o_documento_os_ten()
        principal.Novo_proxecto("Obra HS")
        Dim f As Form = principal.Abrir("lb_proyecto_ejecucion", "Lkl_DB_HS_S1")
        CType(Programa.Control(f, "Quavirix_P03_01_Si"), RadioButton).Checked = True
        CType(Programa.Control(f, "Quavirix_01_asistencia"), RadioButton).Checked = True
        Engadir(Programa.Control(f, "control_fachadas"), "Fachada norte")
        Engadir(Programa.Control(f, "control_fachadas"), "Fachada sur")
        Engadir(Programa.Control(f, "Control_muros"), "Muro de soto")
        Assert.Empty(CTE_HETests.Avisos(Sub() CType(Programa.Control(f, "btn_Grabar"), Button).PerformClick()))

        Assert.Equal(2, BD_temporal.Ler(principal.P(), "SELECT * FROM DB_HS_fachadas").Rows.Count)
        Assert.Equal("Muro de soto", BD_temporal.Ler(principal.P(), "SELECT Nome_muro FROM DB_HS_Muros").Rows(0)(0))
        f = principal.Volver_abrir("lb_proyecto_ejecucion", "Lkl_DB_HS_S1")
        Dim fachadas As Control() = Programa.Control(f, "control_fachadas").Controls.Find("Txt_Nome_elemento", True)
        Assert.Equal({"Fachada norte", "Fachada sur"}, fachadas.Select(Function(c) c.Text).ToArray())
        CType(Programa.Control(f, "btn_Visualizar"), Button).PerformClick()
        Dim documento As String = Programa.Documento(IO.Path.Combine(principal.ruta, "01 Memoria", "Justificativa", "DB_HS_S1_esp_gen.rtf"))
        Assert.Contains("Fachada sur", documento)
        Assert.Contains("Muro de soto", documento)
    End Sub
End Class
