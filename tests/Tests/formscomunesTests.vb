Imports System.Globalization
Imports System.Threading
Imports System.Windows.Forms
Imports Xunit

Public Class formscomunesTests

    Public Sub New()
        ' The forms read and write numbers the way a Galician or Spanish machine writes them.
        Thread.CurrentThread.CurrentCulture = New CultureInfo("es-ES")
    End Sub

    Private Shared Function Buscar(Of T As Control)(ByVal f As Control, ByVal nome As String) As T
        Return CType(f.Controls.Find(nome, True)(0), T)
    End Function

    <Fact>
    Public Sub O_calculo_termico_da_o_K_do_peche_e_gardao()
        Dim g As OleDb.OleDbConnection = BD_temporal.Copia("General.mdb")
        Dim p As OleDb.OleDbConnection = BD_temporal.Copia("P_000001.mdb")
        Dim antes As String = Environment.CurrentDirectory
        Try
            Using f As New forms_comunes.Form_Calculo_Termico_Dos_Peches(g, p, Tipos_de_datos.Enumerados.tipo_conexion.Estudio_actual, Tipos_de_datos.Enumerados.tipo_acceso.nuevo)
                f.Show()
                ' One layer: 10 cm of conductivity 0,1 between Hi 0,11 and He 0,06.
                Buscar(Of ComboBox)(f, "Control_combo_flat1").SelectedIndex = 0
                Assert.Equal(1 / 1.17, f.Kc, 6)
                ' A wall inside instead of outside: He 0,11.
                Buscar(Of RadioButton)(f, "Control_radio_flat5").Checked = True
                Assert.Equal(1 / 1.22, f.Kc, 6)
                Buscar(Of TextBox)(f, "txt_espesor").Text = "20"
                Assert.Equal(1 / 2.22, f.Kc, 6)

                Buscar(Of TextBox)(f, "lbl_nome_peche").Text = "Muro de proba"
                Dim capa As TextBox = Buscar(Of TextBox)(f, "txt_nom_mat")
                capa.Text = "Ladrillo"
                capa.Focus()
                Buscar(Of Button)(f, "btn_gardar_peche").Focus()
                Buscar(Of Button)(f, "btn_gardar_peche").PerformClick()
            End Using
        Finally
            Environment.CurrentDirectory = antes
        End Try
        Dim c As DataTable = BD_temporal.Ler(g, "SELECT nombre, num_materiales, Kc FROM cerramiento")
        Assert.Equal(1, c.Rows.Count)
        Assert.Equal("Muro de proba", c.Rows(0)("nombre"))
        Assert.Equal(1 / 2.22, Double.Parse(CStr(c.Rows(0)("Kc"))), 6)
        Dim capas As DataTable = BD_temporal.Ler(g, "SELECT nombre_material, espesor FROM Cerramientos_Materiales")
        Assert.Equal("Ladrillo", capas.Rows(0)("nombre_material"))
        Assert.Equal(20.0, CDbl(capas.Rows(0)("espesor")))
    End Sub
    <Fact>
    Public Sub A_xestion_de_materiais_garda_un_material_novo_e_borra_un_sen_uso()
        Dim p As OleDb.OleDbConnection = BD_temporal.Copia("P_000001.mdb",
            "INSERT INTO material (nombre, conductividad, en_norma) VALUES ('Area', 0.5, 0)")
        Using f As New forms_comunes.frm_xestion_materiais(Nothing, p, Tipos_de_datos.Enumerados.tipo_conexion.Proxecto)
            f.Show()
            Dim lista As ListBox = Buscar(Of ListBox)(f, "lst_materiales")
            Assert.Equal("Area", lista.Text)
            Assert.Equal("0,5", Buscar(Of TextBox)(f, "txt_coef_conductividad").Text)

            Buscar(Of Button)(f, "btn_nuevo").PerformClick()
            Buscar(Of TextBox)(f, "txt_nombre_material").Text = "Corcho"
            Buscar(Of TextBox)(f, "txt_coef_conductividad").Text = "0,04"
            Buscar(Of Button)(f, "btn_guardar").PerformClick()
            Assert.Equal(2, lista.Items.Count)
            Assert.Equal("Corcho", lista.Text)

            lista.SelectedItem = "Area"
            Buscar(Of Button)(f, "btn_eliminar").PerformClick()
            f.Close()
        End Using
        Dim m As DataTable = BD_temporal.Ler(p, "SELECT nombre FROM material")
        Assert.Equal(1, m.Rows.Count)
        Assert.Equal("Corcho", m.Rows(0)("nombre"))
    End Sub
End Class
