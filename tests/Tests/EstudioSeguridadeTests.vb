Imports System.Reflection

''' <summary>
''' The basic health-and-safety study (WindowsApplication3's Form_estudio_bas_seguridad_salud, id 43) opened from the execution project's
''' menu of a new work: its boxes saved apart by their CAT rows (Est_Bas_Seg_Sal_Jus_/Fas_idioma).
''' </summary>
Public Class EstudioSeguridadeTests
    Implements IDisposable

    Private ReadOnly principal As New Programa
    Private ReadOnly reloxo As New Timer With {.Interval = 100}

    Public Sub New()
        ' A message box (a document not written) is closed, so the test fails rather than hangs.
        AddHandler reloxo.Tick, Sub()
                                    For Each x As Form In Application.OpenForms.Cast(Of Form)().ToArray()
                                        If x.Modal AndAlso x.GetType().Name.Contains("MessageBox") Then x.Close()
                                    Next
                                End Sub
        reloxo.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        reloxo.Stop()
        principal.Dispose()
    End Sub

    <Fact>
    Public Sub O_estudo_garda_cada_caixa_no_seu_sitio_e_as_pon_no_documento()
        Dim ruta As String = principal.Novo_proxecto("Obra segura")
        BD_temporal.Executar(principal.P(), "UPDATE Datos_Proyecto SET direccion = ?", "Rúa Nova & Sol <2>")
        BD_temporal.Executar(principal.P(), "INSERT INTO Agentes_LOE (AgenteLOE_1, Nombre, Apellido) VALUES (True, 'Ana', 'Souto & Fillos <SL>')")
        Dim f As Form = principal.Abrir("lb_proyecto_ejecucion", "LinkLabel16")
        Assert.IsType(Of WindowsApplication3.Form_estudio_bas_seguridad_salud)(f)
        CType(Programa.Control(f, "Radio_01_asistencia"), RadioButton).Checked = True
        Programa.Control(f, "tb_coordinador").Text = "Ánxela Souto"
        Programa.Control(f, "TextBox8").Text = "120"
        Programa.Control(f, "TextBox7").Text = "6"
        ' The budget: PEM, % general expenses, % industrial profit and % VAT give the amounts and the PEC.
        For Each caixa As String() In {New String() {"TextBox1", "100000"}, New String() {"TextBox2", "13"}, New String() {"TextBox3", "6"}, New String() {"TextBox4", "21"}}
            Programa.Control(f, caixa(0)).Text = caixa(1)
        Next
        CType(Programa.Control(f, "CheckBox2"), CheckBox).Checked = True
        CType(Programa.Control(f, "CheckBox3"), CheckBox).Checked = True
        ' Items of the risk panels (CAT's Est_Bas_Seg_Sal_*_idioma): one that always prints, two of a ticked phase.
        Dim marcas As String()() = {New String() {"Panel_riesgos_evitables", "1"}, New String() {"Panel_movimientos_tierras_riesgos", "1"}, New String() {"Panel_movimientos_tierras_riesgos", "2"}}
        For Each m As String() In marcas
            Item(f, m).Checked = True
        Next
        ' Walking the pages with "Siguiente" reaches the whole work's page (risks, measures and equipment of all the work).
        Dim seguinte As LinkLabel = CType(Programa.Control(f, "Lkl_seguinte"), LinkLabel)
        Dim paxinas As New List(Of String)
        Do While seguinte.Visible
            GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(seguinte, New Object() {New LinkLabelLinkClickedEventArgs(seguinte.Links(0))})
            paxinas.Add(Enumerable.Range(0, 15).Select(Function(n) Programa.Control(f, "Panel" & n)).Where(Function(c) c.Visible).OrderBy(Function(c) c.Parent.Controls.GetChildIndex(c)).First().Name)
        Loop
        Assert.Equal({"Panel1", "Panel2", "Panel3", "Panel4", "Panel5", "Panel13", "Panel7", "Panel8", "Panel14"}, paxinas)
        CType(Programa.Control(f, "btn_grabar_datos"), Button).PerformClick()

        f = principal.Volver_abrir("lb_proyecto_ejecucion", "LinkLabel16")
        Assert.Equal("Ánxela Souto", Programa.Control(f, "tb_coordinador").Text)
        Assert.Equal("120", Programa.Control(f, "TextBox8").Text)
        Assert.Equal("13000", Programa.Control(f, "TextBox10").Text)
        Assert.Equal("143990", Programa.Control(f, "TextBox9").Text)
        Assert.True(CType(Programa.Control(f, "CheckBox2"), CheckBox).Checked)
        Assert.False(CType(Programa.Control(f, "CheckBox1"), CheckBox).Checked)
        Assert.True(marcas.All(Function(m) Item(f, m).Checked))
        Assert.Equal("Trabajos con riesgos especiales", Programa.Control(f, "Label53").Text)
        ' The overheads' percentage is captioned as the budget window and the document name it.
        Assert.Equal("% Gastos generales", Programa.Control(f, "Label3").Text)
        Dim documento As String = Programa.Documento(IO.Path.Combine(ruta, "01 Memoria", "Justificativa", "estudio_bas_seguridad_salud_esp_gen.rtf"))
        ' Each value under its label, the title, and the two phases marked in the phases' rows.
        Assert.Contains("{\b ESTUDIO B\'c1SICO DE SEGURIDAD Y SALUD}", documento)
        Assert.Contains("Coordinador de seguridad y salud: \'c1nxela Souto\par", documento)
        Assert.Equal(documento.IndexOf("Coordinador de seguridad"), documento.LastIndexOf("Coordinador de seguridad"))
        Assert.Contains("Situaci\'f3n: R\'faa Nova & Sol <2>\par", documento)
        ' A promoter's "&" or "<" reaches the document too.
        Assert.Contains("Promotor: Ana Souto & Fillos <SL>\par", documento)
        ' With no architect in the work, the architect's label is not printed.
        Assert.DoesNotContain("Arquitecto:", documento)
        ' Nor is the approximate number of working days, left empty.
        Assert.DoesNotContain("jornadas:", documento)
        Assert.Contains("Plazo de ejecuci\'f3n previsto: 120 d\'edas\par", documento)
        Assert.Contains("Duraci\'f3n de la obra: 120 d\'edas\par", documento)
        Assert.Contains("simult\'e1neamente: 6\par", documento)
        Assert.Contains("Gastos generales: 13000 \'80\par", documento)
        Assert.Contains("I.V.A.: 24990 \'80\par", documento)
        Assert.Contains("(PEC): 143990 \'80\par", documento)
        Assert.Contains("Demoliciones\cell\pard\intbl \cell", documento)
        Assert.Contains("Movimiento de tierras\cell\pard\intbl X\cell", documento)
        Assert.Contains("Cimentaci\'f3n y estructuras\cell\pard\intbl X\cell", documento)
        ' The ticked items, a row each under their panel's heading; the ticked phase's items in its table (Est_Bas_Seg_Sal_fas_tabla).
        ' A panel with nothing ticked prints no heading.
        Assert.Contains("{\b Riesgos evitables}\cell\row }{\*\grupo \row }{\trowd\cellx8504\pard\intbl Rotura de instalaciones existentes\cell\row }", documento)
        Assert.DoesNotContain("{\b Maquinaria pesada}", documento)
        ' Each ticked phase's name heads its items; an unticked phase's name is not there.
        Assert.Contains("\pard\intbl {\b Movimiento de tierras}\cell\row }{\trowd\cellx8504\pard\intbl Desprendimiento de tierras en la excavaci\'f3n\cell\row }{\trowd\cellx8504\pard\intbl Atropellos por la maquinaria de excavaci\'f3n\cell\row }", documento)
        Assert.DoesNotContain("{\b Demoliciones}", documento)
        Assert.DoesNotContain("escombros durante la demolici", documento)
        Assert.Contains("protecci\'f3n de las fases marcadas}", documento)
        ' A ticked phase with none of its items ticked prints no heading.
        Assert.DoesNotContain("{\b Cimentaci\'f3n y estructuras}", documento)
        ' No thin spacer rows between the phases.
        Assert.DoesNotContain("\trrh-10", documento)
        ' The typed text's mark belongs to the text mode's template.
        Assert.DoesNotContain("mem_texto_rtf_mem", documento)
        Assert.DoesNotMatch("[@#]\w+!", documento)
        ' In Galician the budget's hint is Galician.
        principal.Elemento("MenuItemFerramentasIdiomaGalego").PerformClick()
        f = principal.Volver_abrir("lb_proyecto_ejecucion", "LinkLabel16")
        Assert.StartsWith("Os datos do orzamento", Programa.Control(f, "lbl_info").Text)
        ' Its image opens the work's budget, whose amounts come back when it closes.
        Programa.Clic(Programa.Control(Programa.Control(f, "Control_ir_a_01"), "Lbl_axuda"))
        Dim orzamento As Form = principal.f.MdiChildren.OfType(Of Proyecto_Basico.Form_Proyecto_Basico_presupuesto)().Single()
        Programa.Control(orzamento, "tb1").Text = "2000"
        CType(Programa.Control(orzamento, "btn_grabar_datos"), Button).PerformClick()
        orzamento.Close()
        Assert.Equal("2000", Programa.Control(f, "TextBox11").Text)
        ' The special-risk works' list is captioned as such, not as the avoidable risks' list above it.
        Assert.Equal("Traballos con riscos especiais", Programa.Control(f, "Label53").Text)
        Programa.Control(f, "tb_coordinador").Text = "Souto & Pena <SL>"
        ' Over 30 days (the 120 typed) and over 20 workers at once: the warning tells it so.
        Assert.Equal({"Máis de 30 días de traballo e máis de 20 traballadores á vez: é necesario un estudo de seguridade e saúde."}, CTE_HETests.Avisos(Sub() Programa.Control(f, "TextBox7").Text = "25"))
        ' The contract budget is in euros and cents, as the other amounts.
        For Each caixa As String() In {New String() {"TextBox1", "123456,78"}, New String() {"TextBox2", "13"}, New String() {"TextBox3", "6"}, New String() {"TextBox4", "21"}}
            Programa.Control(f, caixa(0)).Text = caixa(1)
        Next
        Assert.Equal("177765,42", Programa.Control(f, "TextBox9").Text)
        ' With no phase's item ticked, the phases' risks heading is not printed.
        CType(Programa.Control(f, "CheckBox2"), CheckBox).Checked = False
        Programa.Control(f, "TextBox12").Text = "400"
        CType(Programa.Control(f, "Btn_visualizar"), Button).PerformClick()
        Assert.DoesNotContain("das fases marcadas", Programa.Documento(IO.Path.Combine(ruta, "01 Memoria", "Justificativa", "estudio_bas_seguridad_salud_gal_gen.rtf")))
        ' A typed "&" or "<" reaches the document.
        Assert.Contains("Souto & Pena <SL>\par", Programa.Documento(IO.Path.Combine(ruta, "01 Memoria", "Justificativa", "estudio_bas_seguridad_salud_gal_gen.rtf")))
        Assert.Contains("(PEC): 177765,42 \'80\par", Programa.Documento(IO.Path.Combine(ruta, "01 Memoria", "Justificativa", "estudio_bas_seguridad_salud_gal_gen.rtf")))
        Assert.Contains("N\'famero aproximado de xornadas: 400\par", Programa.Documento(IO.Path.Combine(ruta, "01 Memoria", "Justificativa", "estudio_bas_seguridad_salud_gal_gen.rtf")))
        ' With no term and no workers typed, their labels (and the duration's) are not printed.
        Programa.Control(f, "TextBox8").Text = ""
        Programa.Control(f, "TextBox7").Text = ""
        CType(Programa.Control(f, "Btn_visualizar"), Button).PerformClick()
        Assert.DoesNotMatch("Duraci|previsto:|simultaneamente:", Programa.Documento(IO.Path.Combine(ruta, "01 Memoria", "Justificativa", "estudio_bas_seguridad_salud_gal_gen.rtf")))
        ' A contract budget over 450.759,08 euros is told once on opening the study, not again after its boxes are filled.
        Programa.Clic(Programa.Control(Programa.Control(f, "Control_ir_a_01"), "Lbl_axuda"))
        orzamento = principal.f.MdiChildren.OfType(Of Proyecto_Basico.Form_Proyecto_Basico_presupuesto)().Single()
        Programa.Control(orzamento, "tb1").Text = "500000"
        Programa.Control(orzamento, "tb_gg").Text = "17"
        Programa.Control(orzamento, "tb_iva").Text = "21"
        CType(Programa.Control(orzamento, "btn_grabar_datos"), Button).PerformClick()
        CTE_HETests.Avisos(Sub() orzamento.Close())
        ' The VAT's amount follows the overheads' new percentage: 21 % of 500000 + 85000 + 30000.
        Assert.Equal("129150", Programa.Control(f, "TextBox5").Text)
        Assert.Equal({"O orzamento de execución por contrata supera 450.759,08 euros: é necesario un estudo de seguridade e saúde."}, CTE_HETests.Avisos(Sub() principal.Volver_abrir("lb_proyecto_ejecucion", "LinkLabel16")))
    End Sub

    ''' <summary>A dynamic panel's item by its catalogue id (Tag).</summary>
    Private Shared Function Item(ByVal f As Form, ByVal panel_id As String()) As CheckBox
        Return Programa.Control(f, panel_id(0)).Controls.OfType(Of CheckBox)().First(Function(c) CStr(c.Tag) = panel_id(1))
    End Function
End Class
