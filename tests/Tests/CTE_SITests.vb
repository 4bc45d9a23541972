Imports System.Windows.Forms
Imports Xunit

''' <summary>
''' The fire-safety document (DB-SI), from the basic-project menu of the main window on a new work.
''' </summary>
Public Class CTE_SITests
    Implements IDisposable

    Private ReadOnly principal As New Programa
    Private ReadOnly cultura As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture

    Public Sub New()
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("es-ES")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        principal.Dispose()
        Threading.Thread.CurrentThread.CurrentCulture = cultura
    End Sub

    ''' <summary>Adds a row to a list control with its link and types the texts into its new row's boxes.</summary>
    Private Shared Sub Engadir(ByVal lista As Control, ByVal ligazon As String, ByVal ParamArray caixas_e_textos() As String)
        BD_temporal.Premer(lista, ligazon)
        For i As Integer = 0 To caixas_e_textos.Length - 1 Step 2
            lista.Controls.Find(caixas_e_textos(i), True).Last().Text = caixas_e_textos(i + 1)
        Next
    End Sub

    Private Shared Sub Escoller(ByVal f As Control, ByVal lista As String, ByVal i As Integer)
        CType(Programa.Control(f, lista), ComboBox).SelectedIndex = i
    End Sub

    Private Sub Gardar(ByVal f As Form)
        Assert.Empty(CTE_HETests.Avisos(Sub() CType(Programa.Control(f, "btn_grabar_datos"), Button).PerformClick()))
    End Sub

    <Fact>
    Public Sub O_DB_SI_garda_dous_sectores_dúas_saídas_e_o_tempo_de_exposicion_e_o_documento_os_ten()
        principal.Novo_proxecto("Obra SI")
        Dim f As Form = principal.Abrir("lb_proyecto_basico", "LinkLabel3")
        Assert.IsType(Of CTE.Form_Codigo_Tecnico_DB_SI)(f)
        CType(Programa.Control(f, "Quavirix_P01_Si"), RadioButton).Checked = True
        Engadir(Programa.Control(f, "Ctrl_sectores"), "Lkl_engadir", "Txt_01", "Vivendas", "Txt_02", "250")
        Engadir(Programa.Control(f, "Ctrl_sectores"), "Lkl_engadir", "Txt_01", "Garaxe", "Txt_02", "80")
        Engadir(Programa.Control(f, "Ctrl_recintos"), "Lkl_engadir_recinto", "Txt_nome_recinto", "Salón", "Txt_recinto_superficie", "40")
        Engadir(Programa.Control(f, "Ctrl_saidas_recintos"), "Lkl_engadir", "Txt_nome_saida", "Porta principal")
        Engadir(Programa.Control(f, "Ctrl_saidas_recintos"), "Lkl_engadir", "Txt_nome_saida", "Porta do patio")
        Gardar(f)
        Assert.Equal(2, BD_temporal.Ler(principal.P(), "SELECT * FROM DB_SI_Saidas_dos_recintos").Rows.Count)

        ' Reopened, the first sector is the one panel 28 edits: its fire data give the equivalent exposure time.
        f = principal.Volver_abrir("lb_proyecto_basico", "LinkLabel3")
        Assert.Equal(0, CType(Programa.Control(f, "Ctrl_listado_sectores"), CTE.Control_listado_sectores).posicion_sector_seleccionado)
        For Each caixa_valor As String() In {({"Txt_P28_01_Coe_conversion", "0,07"}), ({"Txt_P28_02_Sup_Abe_fachada", "10"}), ({"Txt_P28_04_Sup_Con_solo", "100"}),
                                              ({"Txt_P28_05_Alt_H", "3"}), ({"Txt_P28_06_Sup_Tot_envolvente", "400"}), ({"Txt_P28_08_Den_Car_lume", "650"})}
            Programa.Control(f, caixa_valor(0)).Text = caixa_valor(1)
        Next
        Escoller(f, "Ccf_P28_04_Mat_sec_transversal", 0)
        Escoller(f, "Ccf_P28_05_Mat_incendiado", 1)
        Escoller(f, "Ccf_P28_07_Actividade", 1)
        Escoller(f, "Ccf_P28_09_Alt_evacuacion", 0)
        Escoller(f, "Ccf_P28_03_Resistencia_03", 1)
        ' te = kb wf kc qf,d = 0,07 x 1,66 x 1 x 650 x 1 x 1,23 (Af 100 m2) x 1 x 1 x 1
        Assert.Equal("93", Programa.Control(f, "Txt_P28_09_Tem_Equ_Exp_lume_DB_SI").Text)
        Gardar(f)

        f = principal.Volver_abrir("lb_proyecto_basico", "LinkLabel3")
        Assert.Equal("93", Programa.Control(f, "Txt_P28_09_Tem_Equ_Exp_lume_DB_SI").Text)
        Assert.Equal("R 60", Programa.Control(f, "Ccf_P28_03_Resistencia_03").Text)
        Gardar(f)
        Dim documento As String = Programa.Documento(IO.Path.Combine(principal.ruta, "01 Memoria", "Justificativa", "DB_SI_esp_gen.rtf"))
        For Each texto As String In {"Vivendas", "Garaxe", "Porta principal", "Porta do patio"}
            Assert.Contains(texto, documento)
        Next
    End Sub
End Class
