Imports System.Windows.Forms
Imports Xunit

''' <summary>
''' The execution project's chapters (030), opened from its menu on a new work: each saves what is typed, gives it back on
''' reopening and writes it into its document.
''' </summary>
Public Class ProyectoejecucionTests
    Implements IDisposable

    Private ReadOnly principal As New Programa

    Public Sub Dispose() Implements IDisposable.Dispose
        principal.Dispose()
    End Sub

    Private Shared Function Texto(ByVal f As Form) As RichTextBox
        Return CType(Programa.Control(f, "TextControl_011"), controles.TextControl_01).TextControl
    End Function

    Private Function Documento(ByVal nome As String) As String
        Return Programa.Documento(IO.Path.Combine(principal.ruta, "01 Memoria", "Expositiva y descriptiva", nome & "_esp_gen.rtf"))
    End Function

    Private Shared Function Opcion(ByVal panel As Control, ByVal tag As String) As RadioButton
        Return panel.Controls.OfType(Of RadioButton)().First(Function(r) CStr(r.Tag) = tag)
    End Function

    ''' <summary>The chapter pattern (general template, the typed text at mem_texto_rtf_mem), on the CTE structure's chapter.</summary>
    <Fact>
    Public Sub Un_capitulo_garda_o_texto_volve_con_el_e_o_documento_o_ten()
        principal.Novo_proxecto("Obra estrutura CTE")
        Dim f As Form = principal.Abrir("lb_proyecto_ejecucion", "Lkl_xustificacion_estructura")
        Texto(f).Text = "Formigon armado HA-25"
        CType(Programa.Control(f, "btn_grabar_datos"), Button).PerformClick()

        f = principal.Volver_abrir("lb_proyecto_ejecucion", "Lkl_xustificacion_estructura")
        Assert.Contains("Formigon armado HA-25", Texto(f).Text)
        CType(Programa.Control(f, "Btn_visualizar"), Button).PerformClick()
        Assert.Contains("Formigon armado HA-25", Documento("Proy_Ejecucion_sistema_estructural_CTE"))
    End Sub

    <Fact>
    Public Sub O_sistema_estrutural_garda_a_cimentacion_e_a_complementaria_e_o_documento_as_nomea()
        principal.Novo_proxecto("Obra estrutura")
        Dim f As Form = principal.Abrir("lb_proyecto_ejecucion", "Lkl_Sistema_estructural_derogado")
        CType(Programa.Control(f, "Quavirix_01_asistencia"), RadioButton).Checked = True
        Opcion(Programa.Control(f, "Panel_cimentacion"), "1").Checked = True
        CType(Programa.Control(f, "Panel_ciment_complementaria").Controls(0), CheckBox).Checked = True
        Opcion(Programa.Control(f, "Panel_ciment_complementaria_Tip"), "4").Checked = True
        CType(Programa.Control(f, "Btn_grabar_datos"), Button).PerformClick()

        f = principal.Volver_abrir("lb_proyecto_ejecucion", "Lkl_Sistema_estructural_derogado")
        Assert.True(Opcion(Programa.Control(f, "Panel_cimentacion"), "1").Checked)
        Assert.True(CType(Programa.Control(f, "Panel_ciment_complementaria").Controls(0), CheckBox).Checked)
        Assert.True(Opcion(Programa.Control(f, "Panel_ciment_complementaria_Tip"), "4").Checked)
        CType(Programa.Control(f, "Brn_visualizar"), Button).PerformClick()
        Dim memoria As String = Documento("Proy_Ejecucion_sistema_estructural")
        Assert.Contains("Zapatas aisladas", memoria)
        Assert.Contains("complementaria se ha realizado mediante pilotes", memoria)
    End Sub

    <Fact>
    Public Sub O_prego_do_CTE_garda_o_texto_volve_con_el_e_o_documento_o_ten()
        principal.Novo_proxecto("Obra prego")
        Dim f As Form = principal.Abrir("lb_proyecto_ejecucion", "Lkl_PGCTE")
        CType(Programa.Control(f, "Quavirix_01_texto"), RadioButton).Checked = True
        Texto(f).Text = "Recepcion dos produtos en obra"
        CType(Programa.Control(f, "btn_grabar_datos"), Button).PerformClick()

        f = principal.Volver_abrir("lb_proyecto_ejecucion", "Lkl_PGCTE")
        Assert.Contains("Recepcion dos produtos en obra", Texto(f).Text)
        CType(Programa.Control(f, "btn_visualizar"), Button).PerformClick()
        Assert.Contains("Recepcion dos produtos en obra", Documento("proy_ejec_PGCTE"))
    End Sub

    <Fact>
    Public Sub A_calefaccion_NBE_CT_79_garda_o_volume_dun_local_e_o_texto()
        principal.Novo_proxecto("Obra calefaccion CT-79")
        BD_temporal.Executar(principal.P(), "INSERT INTO Pro_Nec_Niv_Loc_Tab (id_nivel, nombre_local, superficie_local) VALUES (0, ?, '20')", "Salon")
        Dim f As Form = principal.Abrir("lb_proyecto_ejecucion", "Lkl_instal_calefaccion_CT79")
        Dim salon As controles.control_locales_calefaccion = CType(Programa.Control(f, "panel_locales").Controls(0), controles.control_locales_calefaccion)
        salon.ck.Checked = True
        salon.tb_volumen.Text = "50"
        Texto(f).Text = "Radiadores de aluminio"
        CType(Programa.Control(f, "WinButton1"), Button).PerformClick()

        f = principal.Volver_abrir("lb_proyecto_ejecucion", "Lkl_instal_calefaccion_CT79")
        salon = CType(Programa.Control(f, "panel_locales").Controls(0), controles.control_locales_calefaccion)
        Assert.True(salon.ck.Checked)
        Assert.Equal("50", salon.tb_volumen.Text)
        CType(Programa.Control(f, "WinButton2"), Button).PerformClick()
        Assert.Contains("Radiadores de aluminio", Documento("instal_calefaccion_CT79"))
    End Sub

    <Fact>
    Public Sub O_sistema_estrutural_garda_os_porticos_o_formigon_e_o_forxado_escollidos_e_o_documento_os_nomea()
        principal.Novo_proxecto("Obra porticos")
        Dim f As Form = principal.Abrir("lb_proyecto_ejecucion", "Lkl_Sistema_estructural_derogado")
        CType(Programa.Control(f, "Quavirix_01_asistencia"), RadioButton).Checked = True
        CType(Programa.Control(f, "radioEstructura_1"), RadioButton).Checked = True
        CType(Programa.Control(f, "cb_resis_car_Formigon"), ComboBox).SelectedIndex = 2
        CType(Programa.Control(f, "combo_forjado1"), ComboBox).SelectedIndex = 4
        CType(Programa.Control(f, "comboForj3_dato12"), ComboBox).SelectedIndex = 0
        Programa.Control(f, "tbForj3_dato11").Text = "7"
        CType(Programa.Control(f, "Btn_grabar_datos"), Button).PerformClick()

        f = principal.Volver_abrir("lb_proyecto_ejecucion", "Lkl_Sistema_estructural_derogado")
        Assert.True(CType(Programa.Control(f, "radioEstructura_1"), RadioButton).Checked)
        Assert.Equal("35", Programa.Control(f, "cb_resis_car_Formigon").Text)
        Assert.Equal("bidirec. de HA (F. reticulares)", Programa.Control(f, "combo_forjado1").Text)
        CType(Programa.Control(f, "Brn_visualizar"), Button).PerformClick()
        Dim memoria As String = Documento("Proy_Ejecucion_sistema_estructural")
        Assert.Contains("p\'f3rticos de hormig\'f3n armado", memoria)
        Assert.Contains("35\par", memoria)
        Assert.Contains("Forjado bidirec. de HA (F. reticulares)Espesor de la losa superior: 7cm", memoria)
    End Sub
End Class
