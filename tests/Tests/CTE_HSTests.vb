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

    ''' <summary>Adds an element to a list control (facades, walls, rooms) and names it in its name box as the user types it.</summary>
    Private Shared Sub Engadir(ByVal lista As Control, ByVal nome As String, Optional ByVal caixa As String = "Txt_Nome_elemento")
        BD_temporal.Premer(lista, "Lkl_Engadir")
        lista.Controls.Find(caixa, True).Last().Text = nome
    End Sub

    ''' <summary>The texts of the boxes of a name in a control, in order.</summary>
    Private Shared Function Textos(ByVal c As Control, ByVal caixa As String) As String()
        Return c.Controls.Find(caixa, True).Select(Function(t) t.Text).ToArray()
    End Function

    <Fact>
    Public Sub O_HS1_garda_dúas_fachadas_e_un_muro_volve_con_eles_e_o_documento_os_ten()
        principal.Novo_proxecto("Obra HS")
        Dim f As Form = principal.Abrir("lb_proyecto_ejecucion", "Lkl_DB_HS_S1")
        CType(Programa.Control(f, "Radio_P03_01_Si"), RadioButton).Checked = True
        CType(Programa.Control(f, "Radio_01_asistencia"), RadioButton).Checked = True
        Engadir(Programa.Control(f, "control_fachadas"), "Fachada norte")
        Engadir(Programa.Control(f, "control_fachadas"), "Fachada sur")
        Engadir(Programa.Control(f, "Control_muros"), "Muro de soto")
        Dim muro As String() = {"ccf_tipo_muro", "Ccf_tipo_impermeabilizacion", "Ccf_presencia_auga", "Ccf_coef_permeabilidade"}.Select(Function(n) Programa.Control(Programa.Control(f, "Control_muros"), n).Text).ToArray()
        ' A floor of type II on a sub-base: its conditions C3+D1
        Engadir(Programa.Control(f, "Control_solos"), "Solera")
        CType(Programa.Control(Programa.Control(f, "Control_solos"), "Ccf_tipo_solo"), ComboBox).SelectedIndex = 1
        CType(Programa.Control(Programa.Control(f, "Control_solos"), "Ccf_tipo_de_intervencion"), ComboBox).SelectedIndex = 2
        ' Sump pumps: each sized for the total flow (3.3.1), the chamber's volume not met (3.3.2)
        ' and a flat roof with accesses in a vertical wall made with a 20 cm step, and no corners, whose waterproofing's tops are finished as 2.4.4.1.2 lists
        For Each r As String In {"Radio_P53_01_Si", "Radio_P53_01_Si_01_Si", "Radio_P53_01_Si_02_No", "Radio_P07_01_Si", "Radio_P36_01_No", "Radio_P36_02_Si", "Radio_P28_02_Si", "Radio_P73_03_Si", "Radio_P73_03_Si_01_Si", "Radio_P74_04_Si", "Radio_P54_02_Si", "Radio_P54_04_Si", "Radio_P18_01_Si", "Radio_P18_01_Si_01_Si"}
            CType(Programa.Control(f, r), RadioButton).Checked = True
        Next
        CType(Programa.Control(f, "Ckb_P12_01"), CheckBox).Checked = True
        CType(Programa.Control(f, "Ckb_P36_01"), CheckBox).Checked = True
        Assert.Empty(CTE_HETests.Avisos(Sub() CType(Programa.Control(f, "btn_Grabar"), Button).PerformClick()))

        Assert.Equal(2, BD_temporal.Ler(principal.P(), "SELECT * FROM DB_HS_fachadas").Rows.Count)
        Assert.Equal("Muro de soto", BD_temporal.Ler(principal.P(), "SELECT Nome_muro FROM DB_HS_Muros").Rows(0)(0))
        f = principal.Volver_abrir("lb_proyecto_ejecucion", "Lkl_DB_HS_S1")
        Assert.Equal({"Fachada norte", "Fachada sur"}, Textos(Programa.Control(f, "control_fachadas"), "Txt_Nome_elemento"))
        Dim condicions As String() = {Programa.Control(f, "Txt_condicions_muro_CTE").Text, Programa.Control(Programa.Control(f, "Control_solos"), "Txt_condicions_solo_CTE").Text}
        Assert.Equal({"I2+D1+D5", "C3+D1"}, condicions)
        CType(Programa.Control(f, "btn_Visualizar"), Button).PerformClick()
        CTE_HETests.Visualizado(principal, "DB_HS_S1")
        Dim documento As String = Programa.Documento(IO.Path.Combine(principal.ruta, "01 Memoria", "Justificativa", "DB_HS_S1_esp_gen.rtf"))
        ' The products' properties the sentences announce follow them
        Assert.Contains("siguientes propiedades: a) la absorci\'f3n de agua por capilaridad;", documento)
        Assert.Contains("k) resistencia a la tracci\'f3n (N/5cm) (apartado 4.1.1.4).", documento)
        ' A facade not selected again after reopening prints its cells
        Assert.Contains("Fachada sur\cell\pard\intbl Zona I cuando p > 2000 mm\cell\pard\intbl E0\cell\pard\intbl V3\cell\pard\intbl 1\cell", documento)
        ' The wall's values under the captions of its table; each section's heading before its text
        Assert.Contains("{\b Muro}\cell\pard\intbl {\b Tipo de muro}\cell\pard\intbl {\b Tipo de impermeabilizaci\'f3n}\cell\pard\intbl {\b Presencia del agua}\cell\pard\intbl {\b Coeficiente de permeabilidad del terreno (cm/s)}\cell", documento)
        Assert.Contains("Muro de soto\cell\pard\intbl " & String.Join("\cell\pard\intbl ", muro).Replace("ó", "\'f3") & "\cell", documento)
        ' The wall's and the floor's conditions as the window shows them
        Assert.Contains("\pard\intbl " & condicions(0) & "\cell\row", documento)
        Assert.Contains("\pard\intbl " & condicions(1) & "\cell\row", documento)
        Assert.InRange(documento.IndexOf("Mantenimiento y conservaci\'f3n"), 0, documento.IndexOf("Se realizar\'e1n las operaciones de mantenimiento"))
        Assert.InRange(documento.IndexOf("Control de la ejecuci\'f3n"), 0, documento.IndexOf("El control de la ejecuci\'f3n de las obras"))
        Assert.Contains("Cada una de las bombas de achique de una misma c\'e1mara", documento)
        Assert.DoesNotContain("El volumen de cada c\'e1mara de bombeo", documento)
        Assert.Contains("Disponiendo un desnivel de 20 cm de altura", documento)
        Assert.Contains("dichos remates se realizar\'e1n de alguna de las formas siguientes", documento)
        ' The ventilated air chamber's condition follows the sentence announcing it
        Assert.Contains("cumpla la siguiente condici\'f3n: 30 > Ss/Ac > 3", documento)
        ' The constructive solutions' heading, written twice by the window, prints once
        Assert.Equal(1, documento.Split({"Condiciones de las soluciones constructivas"}, StringSplitOptions.None).Length - 1)
        ' The construction heading, written by the registers' passages and by the works' control, prints once
        Assert.Equal(1, documento.Split({"{\b Construcci\'f3n}"}, StringSplitOptions.None).Length - 1)
        ' Saving HS1 rebuilds the DB-HS summary under its own name, holding the section's document once
        Dim resumo As String = Programa.Documento(IO.Path.Combine(principal.ruta, "01 Memoria", "Justificativa", "DB_HS_esp_gen.rtf"))
        Assert.Equal(1, resumo.Split({"Fachada sur"}, StringSplitOptions.None).Length - 1)
        ' The section loaded and the sections not written (HS2 to HS5) leave no empty line at its end
        Assert.DoesNotMatch("(\\par\s*){2}}\s*$", resumo)
        ' In Galician the walls' and floors' tables have Galician captions
        principal.Elemento("MenuItemFerramentasIdiomaGalego").PerformClick()
        f = principal.Volver_abrir("lb_proyecto_ejecucion", "Lkl_DB_HS_S1")
        CType(Programa.Control(f, "btn_Visualizar"), Button).PerformClick()
        documento = Programa.Documento(IO.Path.Combine(principal.ruta, "01 Memoria", "Justificativa", "DB_HS_S1_gal_gen.rtf"))
        Assert.Contains("{\b Muro}\cell\pard\intbl {\b Tipo de muro}\cell\pard\intbl {\b Tipo de impermeabilizaci\'f3n}\cell\pard\intbl {\b Presenza da auga}\cell\pard\intbl {\b Coeficiente de permeabilidade do terreo (cm/s)}\cell\pard\intbl {\b Grao de impermeabilidade do proxecto}\cell", documento)
        Assert.Contains("{\b Solo}\cell\pard\intbl {\b Tipo de muro}\cell\pard\intbl {\b Tipo de solo}\cell\pard\intbl {\b Tipo de intervenci\'f3n no terreo}\cell", documento)
        Assert.DoesNotContain("Presencia del agua", documento)
    End Sub

    <Fact>
    Public Sub As_preguntas_do_HS1_nomean_o_que_abren_e_non_repiten_propiedades()
        principal.Novo_proxecto("Obra HS1 textos")
        Dim f As Form = principal.Abrir("lb_proyecto_ejecucion", "Lkl_DB_HS_S1")
        ' The joints' question whose conditions are the silicone sealants' (5.1.1.5.2) asks about them
        Assert.Equal("¿Existen Masillas a base de siliconas?", Programa.Control(f, "Label_P64_03").Text.Trim())
        ' Item i) of the waterproofing products' properties is the dynamic load alone: b) is the roots'
        Assert.Equal("Resistencia a la carga dinámica (mm);", Programa.Control(f, "Label_P54_25").Text)
    End Sub

    ''' <summary>The windows whose answer decides their document: the answer saves their state and comes back on reopening.</summary>
    <Theory>
    <InlineData("Lkl_DB_HS", "Radio_P01_No", "btn_Grabar", 88)>
    <InlineData("Lkl_DB_HS_S3", "Radio_P01_01_No", "btn_grabar_datos", 102)>
    <InlineData("Lkl_DB_HS_S4", "Radio_P01_01_Si", "btn_grabar_datos", 103)>
    <InlineData("Lkl_DB_SE", "Radio_P01_No", "btn_Grabar", 89)>
    Public Sub Unha_seccion_garda_a_sua_resposta_e_o_seu_estado(ByVal ligazon As String, ByVal resposta As String, ByVal gardar As String, ByVal id_form As Integer)
        principal.Novo_proxecto("Obra " & ligazon)
        Dim f As Form = principal.Abrir("lb_proyecto_ejecucion", ligazon)
        CType(Programa.Control(f, resposta), RadioButton).Checked = True
        Assert.Empty(CTE_HETests.Avisos(Sub() CType(Programa.Control(f, gardar), Button).PerformClick()))
        Assert.Equal(1, BD_temporal.Ler(principal.P(), "SELECT * FROM estados WHERE ID_FORM = ? AND ESTADO = 1", id_form).Rows.Count)
        f = principal.Volver_abrir("lb_proyecto_ejecucion", ligazon)
        Assert.True(CType(Programa.Control(f, resposta), RadioButton).Checked)
        ' Visualizar shows the section's document
        CType(Programa.Control(f, "btn_visualizar"), Button).PerformClick()
        CTE_HETests.Visualizado(principal, ligazon.Substring(4))
        ' The other answer, closed without saving, comes back: the close saves it
        Dim outra As String = resposta.Substring(0, resposta.LastIndexOf("_") + 1) & If(resposta.EndsWith("Si"), "No", "Si")
        CType(Programa.Control(f, outra), RadioButton).Checked = True
        Assert.True(CType(Programa.Control(principal.Volver_abrir("lb_proyecto_ejecucion", ligazon), outra), RadioButton).Checked)
    End Sub

    <Fact>
    Public Sub O_DB_SE_asistido_pon_o_seu_titulo_e_cada_apartado_co_seu_texto()
        principal.Novo_proxecto("Obra SE")
        Dim f As Form = principal.Abrir("lb_proyecto_ejecucion", "Lkl_DB_SE")
        ' Foundations worked on, with no answer under them: their headings have no text
        For Each resposta As String In {"Radio_01_asistencia", "Radio_P01_Si", "Radio_P02_01_Si", "Radio_P02_01_Si_01_no", "Radio_P05_01_si", "Radio_P05_01_si_01_si"}
            CType(Programa.Control(f, resposta), RadioButton).Checked = True
        Next
        Assert.Empty(CTE_HETests.Avisos(Sub() CType(Programa.Control(f, "btn_Grabar"), Button).PerformClick()))
        Dim documento As String = Programa.Documento(IO.Path.Combine(principal.ruta, "01 Memoria", "Justificativa", "DB_SE_esp_gen.rtf"))
        ' The title; each heading with its text, the actions' too; no heading without text; no run of empty lines
        Assert.Contains("{\b DB SE Seguridad estructural}", documento)
        Assert.Matches("SE-AE\. Acciones en la edificaci\\'f3n}\\par [A-Z]", documento)
        Assert.Matches("SE-A\. Acero}\\par [A-Z]", documento)
        Assert.DoesNotContain("Cimientos", documento)
        Assert.DoesNotMatch("(\\par\s*){3}", documento)
        Assert.DoesNotContain("\trowd", documento)
        ' No heading repeats the title or the heading above it
        Assert.DoesNotContain("SEGURIDAD ESTRUCTURAL", documento)
        Assert.DoesNotContain("{\b Acciones en la edificaci\'f3n}", documento)
        ' Anchors met, soil reinforcement not: the anchors' text under the foundations' heading
        For Each resposta As String In {"Radio_P04_01_si", "Radio_P04_01_si_01_no", "Radio_P04_02_si"}
            CType(Programa.Control(f, resposta), RadioButton).Checked = True
        Next
        CType(Programa.Control(f, "btn_Grabar"), Button).PerformClick()
        documento = Programa.Documento(IO.Path.Combine(principal.ruta, "01 Memoria", "Justificativa", "DB_SE_esp_gen.rtf"))
        Assert.Contains("{\b DB SE-C. Cimientos}\par Anclajes al terreno", documento)
        Assert.DoesNotContain("{\b Cimientos}", documento)
    End Sub

    <Fact>
    Public Sub Gardar_e_rematar_o_DB_SE_sen_poder_escribir_o_documento_avisan()
        principal.Novo_proxecto("Obra SE erro")
        Dim f As Form = principal.Abrir("lb_proyecto_ejecucion", "Lkl_DB_SE")
        ' The documents' folder gone while the window is open: the document can't be written, and each button tells the user
        IO.Directory.Delete(IO.Path.Combine(principal.ruta, "01 Memoria", "Justificativa"), True)
        For Each boton As String In {"btn_Grabar", "btn_Rematar"}
            Assert.NotEmpty(CTE_HETests.Avisos(Sub() CType(Programa.Control(f, boton), Button).PerformClick()))
        Next
    End Sub

    <Fact>
    Public Sub Visualizar_o_DB_SE_sen_poder_escribir_o_documento_avisa()
        principal.Novo_proxecto("Obra SE visualizar erro")
        Dim f As Form = principal.Abrir("lb_proyecto_ejecucion", "Lkl_DB_SE")
        ' The documents' folder gone while the window is open: the document can't be made, and Visualizar tells the user
        IO.Directory.Delete(IO.Path.Combine(principal.ruta, "01 Memoria", "Justificativa"), True)
        Assert.NotEmpty(CTE_HETests.Avisos(Sub() CType(Programa.Control(f, "btn_Visualizar"), Button).PerformClick()))
    End Sub

    <Fact>
    Public Sub O_DB_SE_que_non_pode_substituir_o_seu_documento_avisa_e_non_se_da_por_gardado()
        principal.Novo_proxecto("Obra SE documento ocupado")
        Dim f As Form = principal.Abrir("lb_proyecto_ejecucion", "Lkl_DB_SE")
        CType(Programa.Control(f, "Radio_P01_No"), RadioButton).Checked = True
        ' A folder holds the document's name, so the new document can't take its place
        IO.Directory.CreateDirectory(IO.Path.Combine(principal.ruta, "01 Memoria", "Justificativa", "DB_SE_esp_gen.rtf"))
        Assert.NotEmpty(CTE_HETests.Avisos(Sub() CType(Programa.Control(f, "btn_Grabar"), Button).PerformClick()))
        Assert.Equal(0, BD_temporal.Ler(principal.P(), "SELECT * FROM estados WHERE ID_FORM = 89 AND ESTADO = 1").Rows.Count)
    End Sub

    <Fact>
    Public Sub Unha_fachada_toma_a_exposicion_ao_vento_e_o_grao_minimo_do_seu_sitio()
        Using c As New CTE.Control_fachadas
            c.Fachadas = New Tipos_de_datos.Estructuras.Item_fachadas
            BD_temporal.Premer(c, "Lkl_Engadir")
            CType(Programa.Control(c, "Ccf_tipo_terreo"), ComboBox).SelectedIndex = 4
            CType(Programa.Control(c, "Ccf_zona_eolica"), ComboBox).SelectedIndex = 2
            CType(Programa.Control(c, "Ccf_altura_edificio"), ComboBox).SelectedIndex = 1
            CType(Programa.Control(c, "Ccf_zona_pluviometrica_promedios"), ComboBox).SelectedIndex = 1
            Assert.Equal("V2", Programa.Control(c, "Txt_grado_de_exposicion_ao_vento").Text)
            Assert.Equal("4", c.Fachadas.Fachadas(0).sGrao_impermeabilidade_CTE)
        End Using
    End Sub

    <Fact>
    Public Sub Unha_fachada_non_garda_o_nome_doutra()
        Using c As New CTE.Control_fachadas
            c.Fachadas = New Tipos_de_datos.Estructuras.Item_fachadas
            Engadir(c, "Fachada norte")
            Engadir(c, "Fachada norte")
            Assert.Equal("Fachada norte", c.Fachadas.Fachadas(0).Nome_fachada)
            Assert.NotEqual("Fachada norte", c.Fachadas.Fachadas(1).Nome_fachada)
        End Using
    End Sub

    <Fact>
    Public Sub Unha_fraccion_cargada_conserva_os_seus_decimais()
        Using c As New CTE.Control_almacen_fraccion_item
            c.Fraccion = New Tipos_de_datos.Estructuras.Item_fraccion With {.sNome_fraccion = "Vidrio", .bCheckeado = True, .dTf = 1.23456, .dCf = 1, .dGf = 1.55, .dMf = 1}
            Assert.Equal(1.23456, c.Fraccion.dTf)
        End Using
    End Sub

    <Fact>
    Public Sub O_HS2_garda_o_almacen_e_as_fraccions_do_almacenamento_inmediato_da_ocupacion()
        principal.Novo_proxecto("Obra HS2")
        Dim f As Form = principal.Abrir("lb_proyecto_ejecucion", "Lkl_DB_HS_S2")
        ' Its first page's hint names the section Anterior goes to
        Assert.Equal("Anterior: sección HS 1", Programa.Control(f, "Lbl_info_sig_ant").Text)
        CType(Programa.Control(f, "Radio_P01_01_Si"), RadioButton).Checked = True
        CType(Programa.Control(f, "Radio_01_asistencia"), RadioButton).Checked = True
        Dim almacen As String()() = {({"Txt_ocupacion", "4"}), ({"Txt_Nome_almacen", "Cuarto común"}), ({"Txt_situacion_almacen", "Planta baixa"}), ({"Txt_SUt_P", "12,5"})}
        For Each caixa_valor As String() In almacen
            Programa.Control(f, caixa_valor(0)).Text = caixa_valor(1)
        Next
        ' Four occupants in the dwelling: the light packaging's required capacity is Pv CA = 4 x 7,8
        Programa.Control(f, "Txt_Pv").Text = "4"
        ' A reserve space, with the useful area of the project typed for it
        CType(Programa.Control(f, "Radio_P04B_01_Si"), RadioButton).Checked = True
        Programa.Control(f, "Txt_Sr_P").Text = "3,5"
        Programa.Control(Programa.Control(Programa.Control(f, "Ctrl_Espazos_de_reserva"), "Control_fraccion_item_02"), "Txt_F_Tf_01").Text = "4"
        ' The store's light packaging collected every 3 days; the store outside the building (No at first)
        CType(Programa.Control(Programa.Control(f, "Ctrl_almacens"), "Ccf_P_01"), ComboBox).SelectedIndex = 0
        Programa.Control(Programa.Control(Programa.Control(f, "Ctrl_almacens"), "Control_fraccion_item_02"), "Txt_F_Tf_01").Text = "3"
        Assert.Empty(CTE_HETests.Avisos(Sub() CType(Programa.Control(f, "btn_Grabar"), Button).PerformClick()))
        Assert.Equal(5, BD_temporal.Ler(principal.P(), "SELECT * FROM DB_HS_Fraccions_E_A_I").Rows.Count)
        Assert.Equal(31.2, CDbl(BD_temporal.Ler(principal.P(), "SELECT dC_HS FROM DB_HS_Fraccions_E_A_I WHERE iPosicion = 0").Rows(0)(0)), 6)
        Assert.Equal(1, BD_temporal.Ler(principal.P(), "SELECT * FROM estados WHERE ID_FORM = 101 AND ESTADO = 1").Rows.Count)
        ' HS2 applies: the DB-HS summary takes the sections as applying
        Assert.True(CType(Programa.Control(principal.Volver_abrir("lb_proyecto_ejecucion", "Lkl_DB_HS"), "Radio_P01_Si"), RadioButton).Checked)
        f = principal.Volver_abrir("lb_proyecto_ejecucion", "Lkl_DB_HS_S2")
        For Each caixa_valor As String() In almacen
            Assert.Equal(caixa_valor(1), Programa.Control(f, caixa_valor(0)).Text)
        Next
        Assert.Equal("3,5", Programa.Control(f, "Txt_Sr_P").Text)
        Assert.Equal("4", Programa.Control(Programa.Control(Programa.Control(f, "Ctrl_Espazos_de_reserva"), "Control_fraccion_item_02"), "Txt_F_Tf_01").Text)
        Assert.Equal("3", Programa.Control(Programa.Control(Programa.Control(f, "Ctrl_almacens"), "Control_fraccion_item_02"), "Txt_F_Tf_01").Text)
        Assert.Equal(0, CType(Programa.Control(Programa.Control(f, "Ctrl_almacens"), "Ccf_P_01"), ComboBox).SelectedIndex)
        CType(Programa.Control(f, "btn_Visualizar"), Button).PerformClick()
        CTE_HETests.Visualizado(principal, "DB_HS_S2")
        Dim documento As String = Programa.Documento(IO.Path.Combine(principal.ruta, "01 Memoria", "Justificativa", "DB_HS_S2_esp_gen.rtf"))
        ' The store is a row with its DB-HS minimum area, as the window shows it, and its useful area under the labels; each immediate storage fraction is a row of its own
        Assert.Contains("\intbl Almac\'e9n de contenedores\cell\pard\intbl Situaci\'f3n\cell\pard\intbl Superficie m\'ednima seg\'fan DB-HS (m" & ChrW(178) & ")\cell\pard\intbl Superficie \'fatil del almac\'e9n de proyecto (m" & ChrW(178) & ")\cell", documento)
        Assert.Contains("\intbl Cuarto com\'fan\cell\pard\intbl Planta baixa\cell\pard\intbl " & Programa.Control(Programa.Control(f, "Ctrl_almacens"), "Lbl_SUt_HS").Text & "\cell\pard\intbl 12,5\cell", documento)
        ' The reserve space is a row under its name, with its minimum area as the window shows it
        Assert.Contains("\intbl Espacio de reserva \'fanico\cell\pard\intbl " & Programa.Control(f, "Lbl_Sr_HS").Text & "\cell\pard\intbl 3,5\cell", documento)
        Assert.Contains("ocupantes habituales del edificio (P) 4\par", documento)
        Assert.Contains("\intbl Materia org\'e1nica\cell", documento)
        Assert.Contains("\intbl Envases ligeros\cell", documento)
        Assert.Contains("\intbl Envases ligeros\cell\pard\intbl 31,2\cell", documento)
        ' What the window doesn't write leaves no line: no run of empty paragraphs before or after HS2's values
        Assert.DoesNotMatch("(\\par\b\s*){3}", Text.RegularExpressions.Regex.Replace(documento, "\{\\\*[^{}]*\}", ""))
        ' With no reserve space in the project, the document has no reserve space's row
        CType(Programa.Control(f, "Radio_P04B_01_No"), RadioButton).Checked = True
        CType(Programa.Control(f, "btn_Visualizar"), Button).PerformClick()
        Assert.DoesNotContain("Espacio de reserva", Programa.Documento(IO.Path.Combine(principal.ruta, "01 Memoria", "Justificativa", "DB_HS_S2_esp_gen.rtf")))
    End Sub

    ''' <summary>Clicks Siguiente, as the user goes through the questionnaire, until the page holding a control is in front, and gives the control.</summary>
    Private Shared Function Ata(ByVal f As Form, ByVal nome As String) As Control
        Dim c As Control = Programa.Control(f, nome)
        Dim paxina As Control = c
        Do Until paxina.Parent Is f
            paxina = paxina.Parent
        Loop
        For i As Integer = 1 To 50
            If f.Controls.GetChildIndex(paxina) = 0 Then Return c
            BD_temporal.Premer(f, "Lkl_seguinte")
        Next
        Throw New Xunit.Sdk.XunitException(paxina.Name & " never comes")
    End Function

    <Fact>
    Public Sub Dous_conductos_hibridos_cargados_co_No_levan_os_dous_a_advertencia()
        Using formulario As New Form, c As New CTE.Control_cond_extraccion_hib_HS3
            formulario.Controls.Add(c)
            formulario.Show()
            Dim conducto As New Tipos_de_datos.Estructuras.Tipo_cond_extraccion_hib_HS3 With {.sNome = "Conducto", .sZona_Termica = "W", .sNumPlantas = "1", .sClasesDeTiro = "", .sSeccion_de_conds_extraccion_minima_DBHS3 = "", .sSeccion_de_conds_extraccion_minima_proyecto = "", .bRadio_01 = True, .bRadio_01_01 = False}
            c.Elementos = New Tipos_de_datos.Estructuras.Tipo_conds_extraccion_hib_HS3 With {.vConds_extraccion_hib = {conducto, conducto}}
            Assert.Equal({True, True}, Programa.Control(c, "pnl_principal").Controls.OfType(Of CTE.Control_cond_extraccion_hib_HS3_datos)().Select(Function(r) r.Mostrar_advertencia).ToArray())
        End Using
    End Sub

    <Fact>
    Public Sub O_HS3_garda_os_locais_de_aberturas_e_os_de_ventas_volve_con_eles_e_o_documento_os_ten()
        principal.Novo_proxecto("Obra HS3")
        Dim f As Form = principal.Abrir("lb_proyecto_ejecucion", "Lkl_DB_HS_S3")
        ' The section applies, justified by the program's assistance; dwellings ventilated mechanically, waste stores hybrid
        For Each resposta As String In {"Radio_P01_01_Si", "Radio_01_asistencia", "Radio_P04_01_Si", "Radio_P09_01_Si"}
            CType(Ata(f, resposta), RadioButton).Checked = True
        Next
        CType(Programa.Control(f, "Ckb_P04_02"), CheckBox).Checked = True
        CType(Programa.Control(f, "Ckb_P09_02"), CheckBox).Checked = True
        CType(Programa.Control(f, "Ckb_P09_03"), CheckBox).Checked = True
        CType(Ata(f, "Radio_P11_02_Si"), RadioButton).Checked = True
        ' With P11_02's first follow-up No, the waste stores' Si (P12_01) alone calls for the hybrid ducts' page
        CType(Programa.Control(f, "Radio_P11_02_Si_01_No"), RadioButton).Checked = True
        CType(Ata(f, "Radio_P12_01_Si"), RadioButton).Checked = True
        ' Waste stores also mechanical, with admission ducts not longer than 10 m (the follow-up's No, as at first); storage rooms
        ' mechanical, the common zone's admission ducts at most 10 m long (the follow-up's Si, as at first)
        CType(Ata(f, "Radio_P13_01_Si"), RadioButton).Checked = True
        CType(Ata(f, "Radio_P15_01_Si"), RadioButton).Checked = True
        CType(Programa.Control(f, "Ckb_P15_03"), CheckBox).Checked = True
        CType(Ata(f, "Radio_P19_02_Si"), RadioButton).Checked = True
        ' Garages ventilated mechanically
        CType(Ata(f, "Radio_P21_01_Si"), RadioButton).Checked = True
        CType(Programa.Control(f, "Ckb_P21_02"), CheckBox).Checked = True
        ' ventilated by depression, for the car park's own use, with mechanical extraction
        CType(Ata(f, "Radio_P23_01_Si"), RadioButton).Checked = True
        CType(Programa.Control(f, "Ckb_P23_01"), CheckBox).Checked = True
        ' Hybrid ventilation's exhaust outlets on the roof (3.2.1.6)
        CType(Ata(f, "Radio_P27_01_Si"), RadioButton).Checked = True
        ' Hybrid ducts practicable at their top and bottom (3.2.3.6), though not of a uniform section (3.2.3.4)
        CType(Ata(f, "Radio_P29_03_Si"), RadioButton).Checked = True
        CType(Programa.Control(f, "Radio_P29_03_Si_02_No"), RadioButton).Checked = True
        CType(Programa.Control(f, "Radio_P30_03_Si"), RadioButton).Checked = True
        ' A figure typed in each list's box before its first item is added
        Programa.Control(Ata(f, "Ctrl_locais_aberturas_ventilacion_HS3"), "Txt_01_01").Text = "10"
        Engadir(Ata(f, "Ctrl_locais_aberturas_ventilacion_HS3"), "Cociña", "Txt_01")
        Engadir(Programa.Control(f, "Ctrl_locais_aberturas_ventilacion_HS3"), "Aseo", "Txt_01")
        ' A hybrid duct's zone picked on the map opened from its page before its first stretch (the default for new ones); the stretch's project section typed
        Dim hibrido As Control = Ata(f, "Ctrl_cond_extraccion_hib_HS3")
        MapasTests.Lugo_no_mapa(Sub() Programa.Clic(Programa.Control(Programa.Control(hibrido, "Control_ir_a_01"), "Lbl_axuda")))
        Programa.Control(hibrido, "Txt_01").Text = "10"
        BD_temporal.Premer(hibrido, "Lkl_Engadir")
        Programa.Control(hibrido, "Txt_05").Text = "250"
        Dim seccion As String = Programa.Control(hibrido, "Txt_04").Text
        Assert.NotEqual("", Programa.Control(hibrido, "Txt_02").Text)
        ' A mechanical extraction duct's stretch with its project section, and another one
        Programa.Control(Ata(f, "Ctrl_cond_extraccion_mec_HS3"), "Txt_01").Text = "10"
        BD_temporal.Premer(Programa.Control(f, "Ctrl_cond_extraccion_mec_HS3"), "Lkl_Engadir")
        Programa.Control(Programa.Control(f, "Ctrl_cond_extraccion_mec_HS3"), "Txt_03").Text = "120"
        BD_temporal.Premer(Programa.Control(f, "Ctrl_cond_extraccion_mec_HS3"), "Lkl_Engadir")
        Engadir(Ata(f, "Ctrl_locais_ventas_portas_HS3"), "Trasteiro", "Txt_01")
        Engadir(Programa.Control(f, "Ctrl_locais_ventas_portas_HS3"), "Lavadoiro", "Txt_01")
        CType(Programa.Control(f, "Radio_P08_02_Si"), RadioButton).Checked = True
        ' The ducts' passage through the floors built with their trimmers and ties (6.1.2.1)
        CType(Programa.Control(f, "Radio_P44_01_Si"), RadioButton).Checked = True
        Programa.Control(f, "Txt_plazas_garage").Text = "4"
        Assert.Empty(CTE_HETests.Avisos(Sub() CType(Programa.Control(f, "btn_grabar_datos"), Button).PerformClick()))
        f = principal.Volver_abrir("lb_proyecto_ejecucion", "Lkl_DB_HS_S3")
        Assert.Equal({"Cociña", "Aseo"}, Textos(Programa.Control(f, "Ctrl_locais_aberturas_ventilacion_HS3"), "Txt_01"))
        Assert.Equal({"Trasteiro", "Lavadoiro"}, Textos(Programa.Control(f, "Ctrl_locais_ventas_portas_HS3"), "Txt_01"))
        Assert.Equal("120", Programa.Control(Programa.Control(f, "Ctrl_cond_extraccion_mec_HS3"), "Txt_03").Text)
        CType(Programa.Control(f, "Btn_visualizar"), Button).PerformClick()
        CTE_HETests.Visualizado(principal, "DB_HS_S3")
        ' Each room is a row of its table
        Dim documento As String = Programa.Documento(IO.Path.Combine(principal.ruta, "01 Memoria", "Justificativa", "DB_HS_S3_esp_gen.rtf"))
        Assert.Contains("\intbl Aseo\cell", documento)
        Assert.Contains("limpieza en la coronaci\'f3n y en el arranque (apartado 3.2.3.6 HS3)", documento)
        Assert.DoesNotContain("(apartado 3.2.3.4 HS3)", documento)
        Assert.Contains("Los conductos de admisi\'f3n no tendr\'e1n una longitud mayor que 10 m (apartado 3.1.2.2.1 del HS3)", documento)
        Assert.Contains("La longitud de los conductos de admisi\'f3n de la zona com\'fan ser\'e1 como m\'e1ximo 10 m (apartado 3.1.3.2.3 del HS3)", documento)
        ' The storage rooms' mechanical answers close with their own system, not the hybrid one
        Assert.DoesNotContain("H\'edbrida.", documento.Substring(documento.IndexOf("existen trasteros")))
        ' HS2's labels print only in HS2's document
        Assert.DoesNotContain("Almac\'e9n de contenedores", documento)
        ' The materials' conditions the sentence announces follow it, as do the setbacks' ones
        Assert.Contains("cumpla las siguientes condiciones: a) sea igual o mayor que 3 m", documento)
        Assert.Contains("cumplir\'e1n las siguientes condiciones: a) lo especificado en los apartados anteriores;", documento)
        Assert.Contains("\intbl Lavadoiro\cell", documento)
        Assert.Matches("\\intbl [0-9,]+\\cell\\pard\\intbl 120\\cell", documento)
        ' Each mechanical stretch's situation as the window shows it; the hybrid stretch's two sections
        Assert.Equal(2, documento.Split({"\intbl Contiguos a un local habitable\cell"}, StringSplitOptions.None).Length - 1)
        Assert.Contains("\intbl " & seccion & "\cell\pard\intbl 250\cell", documento)
        Assert.Equal(1, documento.Split({"existen Almacenes de residuos"}, StringSplitOptions.None).Length - 1)
        ' The mechanical system's name heads the waste stores' sentences and the storage rooms' once each
        Assert.Equal(2, documento.Substring(documento.IndexOf("existen Almacenes de residuos")).Split({"Mec\'e1nico."}, StringSplitOptions.None).Length - 1)
        ' The garages' mechanical system's name heads its sentences once, not twice in a row nor again after them
        Assert.DoesNotMatch("mec\\'e1nica\.\\par[^.]*Sistema de ventilaci\\'f3n mec\\'e1nica\.", documento)
        Assert.Equal(1, documento.Split({"Sistema de ventilaci\'f3n mec\'e1nica."}, StringSplitOptions.None).Length - 1)
        ' The hybrid outlets' sentence keeps its words apart
        Assert.Contains("En el caso de ventilaci\'f3n h\'edbrida, la boca de expulsi\'f3n", documento)
        ' So does the ducts' passage through the floors
        Assert.Contains("brochales y zunchos (apartado 6.1.2.1 del HS3)", documento)
        Assert.Contains("La ventilaci\'f3n se realizar\'e1 por depresi\'f3n y ser\'e1 para uso exclusivo del aparcamiento (apartado 3.1.4.2.1 del HS3).", documento)
        ' The kitchen's extractor paragraph prints once (the DB-HS summary holds this document)
        Assert.Equal(1, documento.Split({"Las cocinas deben disponer"}, StringSplitOptions.None).Length - 1)
        ' and goes on in lower case
        Assert.Contains("Para ello se dispondr\'e1 un extractor", documento)
        ' The mechanical extraction ducts' paragraphs under their own heading
        Assert.InRange(documento.IndexOf("{\b Conductos de extracci\'f3n para ventilaci\'f3n mec\'e1nica}"), 0, documento.IndexOf("Cada conducto de extracci\'f3n, salvo"))
        ' In Galician the rooms' tables have Galician captions
        principal.Elemento("MenuItemFerramentasIdiomaGalego").PerformClick()
        f = principal.Volver_abrir("lb_proyecto_ejecucion", "Lkl_DB_HS_S3")
        CType(Programa.Control(f, "Btn_visualizar"), Button).PerformClick()
        documento = Programa.Documento(IO.Path.Combine(principal.ruta, "01 Memoria", "Justificativa", "DB_HS_S3_gal_gen.rtf"))
        Assert.Contains("{\b Nome local}\cell\pard\intbl {\b Uso do local}\cell\pard\intbl {\b Admisi\'f3n: Qv (l/s)}\cell\pard\intbl {\b Admisi\'f3n: \'e1rea efectiva total segundo HS3 (cm" & ChrW(178) & ")}\cell", documento)
        Assert.Contains("{\b Superficie m\'ednima total practicable das xanelas e portas exteriores (segundo HS3 4.4.1) (m" & ChrW(178) & ")}", documento)
        Assert.DoesNotContain("Nombre local", documento)
        Assert.DoesNotContain("ventanas y puertas", documento)
        ' and a hybrid stretch's flow above 1000 l/s is warned of in Galician
        Assert.Equal({"O caudal non pode ser maior de 1000 l/s."}, CTE_HETests.Avisos(Sub() Programa.Control(Programa.Control(Programa.Control(f, "Ctrl_cond_extraccion_hib_HS3"), "TransPanel_02"), "Txt_01").Text = "2000"))
        ' and so have the ducts' tables and the garage's counts
        Assert.Contains("{\b Nome do tramo}\cell\pard\intbl {\b Zona t\'e9rmica}\cell\pard\intbl {\b N\'famero de plantas}\cell\pard\intbl {\b Clases de tiro}\cell\pard\intbl {\b Caudal de aire no tramo do conduto en l/s (Qvt)}\cell", documento)
        Assert.Contains("{\b Nome do tramo}\cell\pard\intbl {\b Situaci\'f3n}\cell\pard\intbl {\b Caudal de aire no tramo do conduto en l/s (Qvt)}\cell\pard\intbl {\b Secci\'f3n nominal m\'ednima segundo HS3 (cm" & ChrW(178) & ")}", documento)
        Assert.Contains("N\'famero de prazas do garaxe: 4\par", documento)
        Assert.DoesNotContain("Nombre del tramo", documento)
    End Sub

    <Fact>
    Public Sub As_listas_de_locais_do_HS3_engaden_os_do_programa_de_necesidades_e_o_documento_os_ten()
        principal.Novo_proxecto("Obra HS3 programa")
        Dim f As Form = principal.Abrir("lb_proyecto_basico", "LinkLabel14")
        Dim locais As Control() = ProyectoBasicoTests.Locais(f, 0)
        For i As Integer = 0 To 3
            locais(i).Text = {"Cociña", "12", "Baño", "5"}(i)
        Next
        Assert.Empty(CTE_HETests.Avisos(Sub() ProyectoBasicoTests.Premer(f, "btn_grabar_datos")))
        ' The section applies by the program's assistance, dwellings ventilated mechanically: both rooms' lists are asked
        f = principal.Volver_abrir("lb_proyecto_ejecucion", "Lkl_DB_HS_S3")
        For Each resposta As String In {"Radio_P01_01_Si", "Radio_01_asistencia", "Radio_P04_01_Si"}
            CType(Ata(f, resposta), RadioButton).Checked = True
        Next
        CType(Programa.Control(f, "Ckb_P04_02"), CheckBox).Checked = True
        ' Each list's link offers the programme's rooms in its dialog, where both are chosen
        For Each nome As String In {"Ctrl_locais_aberturas_ventilacion_HS3", "Ctrl_locais_ventas_portas_HS3"}
            Dim lista As Control = Ata(f, nome)
            Assert.Empty(CTE_HETests.Avisos(Sub() BD_temporal.Premer(lista, "Lkl_engadir_locais_existentes"), Sub(d)
                                                                                                             For Each c As CheckBox In d.Controls.Find("Ckb_01", True)
                                                                                                                 c.Checked = True
                                                                                                             Next
                                                                                                             CType(Programa.Control(d, "Btn_aceptar"), Button).PerformClick()
                                                                                                         End Sub))
        Next
        Assert.Empty(CTE_HETests.Avisos(Sub() CType(Programa.Control(f, "btn_grabar_datos"), Button).PerformClick()))
        f = principal.Volver_abrir("lb_proyecto_ejecucion", "Lkl_DB_HS_S3")
        Assert.Equal({"Cociña", "Baño"}, Textos(Programa.Control(f, "Ctrl_locais_aberturas_ventilacion_HS3"), "Txt_01"))
        Assert.Equal({"Cociña", "Baño"}, Textos(Programa.Control(f, "Ctrl_locais_ventas_portas_HS3"), "Txt_01"))
        CType(Programa.Control(f, "Btn_visualizar"), Button).PerformClick()
        CTE_HETests.Visualizado(principal, "DB_HS_S3")
        ' Each room is a row of both tables; the openings' one with the use its row shows, the windows' one with the room's area
        Dim documento As String = Programa.Documento(IO.Path.Combine(principal.ruta, "01 Memoria", "Justificativa", "DB_HS_S3_esp_gen.rtf"))
        Assert.Equal(2, documento.Split({"\intbl Coci\'f1a\cell"}, StringSplitOptions.None).Length - 1)
        Assert.Contains("\intbl Coci\'f1a\cell\pard\intbl Dormitorios\cell", documento)
        Assert.Contains("\intbl Ba\'f1o\cell\pard\intbl 5\cell", documento)
        ' In Galician, removing a room of the programme of needs from either list is refused in Galician
        principal.Elemento("MenuItemFerramentasIdiomaGalego").PerformClick()
        Dim aviso As String = "O local que desexa eliminar foi definido no programa de necesidades, polo que se desexa eliminalo terá que facelo no devandito documento."
        Assert.Equal({aviso, aviso}, {"Ctrl_locais_aberturas_ventilacion_HS3", "Ctrl_locais_ventas_portas_HS3"}.SelectMany(Function(n) CTE_HETests.Avisos(Sub() BD_temporal.Premer(Programa.Control(f, n), "Lkl_Eliminar"))))
    End Sub

    <Fact>
    Public Sub No_HS3_os_almacens_de_residuos_con_extraccion_mecanica_piden_os_seus_conductos()
        principal.Novo_proxecto("Obra HS3 mecanica")
        Dim f As Form = principal.Abrir("lb_proyecto_ejecucion", "Lkl_DB_HS_S3")
        For Each resposta As String In {"Radio_P01_01_Si", "Radio_01_asistencia", "Radio_P09_01_Si"}
            CType(Ata(f, resposta), RadioButton).Checked = True
        Next
        CType(Programa.Control(f, "Ckb_P09_03"), CheckBox).Checked = True
        ' The waste stores' Si (P14_01) alone calls for the mechanical ducts' page
        CType(Ata(f, "Radio_P14_01_Si"), RadioButton).Checked = True
        Ata(f, "Ctrl_cond_extraccion_mec_HS3")
    End Sub

    <Fact>
    Public Sub As_informacions_do_HS2_e_do_HS3_falan_a_lingua_da_obra()
        principal.Novo_proxecto("Obra HS linguas")
        ' The stores' and the rooms' and ducts' lists give their information windows the work's language
        Dim listas As New Dictionary(Of String, String()) From {{"Lkl_DB_HS_S2", {"Ctrl_almacens", "Ctrl_Capacidade_almacenamento", "Ctrl_Espazos_de_reserva"}},
            {"Lkl_DB_HS_S3", {"Ctrl_cond_extraccion_hib_HS3", "Ctrl_cond_extraccion_mec_HS3", "Ctrl_locais_aberturas_ventilacion_HS3", "Ctrl_locais_ventas_portas_HS3"}}}
        For Each lingua As String In {"Espanol", "Galego"}
            principal.Elemento("MenuItemFerramentasIdioma" & lingua).PerformClick()
            For Each ligazon_listas As KeyValuePair(Of String, String()) In listas
                Dim f As Form = principal.Volver_abrir("lb_proyecto_ejecucion", ligazon_listas.Key)
                Assert.Equal(ligazon_listas.Value.Select(Function(n) n & " " & lingua.ToLower()), ligazon_listas.Value.Select(Function(n) n & " " & CallByName(Programa.Control(f, n), "Idioma", CallType.Get).ToString()))
                ' and the HS3 lists' add links read its word
                If ligazon_listas.Key = "Lkl_DB_HS_S3" Then Assert.Equal(ligazon_listas.Value.Select(Function(n) n & If(lingua = "Galego", " Engadir", " Añadir")), ligazon_listas.Value.Select(Function(n) n & " " & Programa.Control(Programa.Control(f, n), "Lkl_Engadir").Text))
                If lingua = "Galego" AndAlso ligazon_listas.Key = "Lkl_DB_HS_S3" Then Assert.Equal("Engadir locais existentes", Programa.Control(Programa.Control(f, "Ctrl_locais_ventas_portas_HS3"), "Lkl_engadir_locais_existentes").Text)
            Next
        Next
    End Sub

    <Fact>
    Public Sub O_documento_do_HS4_ten_o_deseño_unha_vez_e_o_mantemento_baixo_o_seu_titulo()
        principal.Novo_proxecto("Obra HS4")
        Dim f As Form = principal.Abrir("lb_proyecto_ejecucion", "Lkl_DB_HS_S4")
        For Each resposta As String In {"Radio_P01_01_Si", "Radio_01_asistencia", "Radio_P13_01_Unica", "Radio_P13_01_Unica_01_Si", "Radio_P90_01_Si", "Radio_P59_01_Si", "Radio_P59_02_No", "Radio_P43_01_Si", "Radio_P14_01_Si", "Radio_P25_02_Si", "Radio_P41_02_Si", "Radio_P41_02_Si_01_No", "Radio_P80_02_Si", "Radio_P06_01_Si", "Radio_P09_01_Si"}
            CType(Programa.Control(f, resposta), RadioButton).Checked = True
        Next
        ' Pumps with protection devices, connected straight to the supply pipes
        CType(Programa.Control(f, "Ckb_P43_01"), CheckBox).Checked = True
        ' Both kinds of pressure group; collective branches of a single installation not connected straight to the public network
        CType(Programa.Control(f, "Ckb_P26_01"), CheckBox).Checked = True
        CType(Programa.Control(f, "Ckb_P26_02"), CheckBox).Checked = True
        Assert.Empty(CTE_HETests.Avisos(Sub() CType(Programa.Control(f, "btn_grabar_datos"), Button).PerformClick()))
        CType(Programa.Control(f, "btn_visualizar"), Button).PerformClick()
        CTE_HETests.Visualizado(principal, "DB_HS_S4")
        Dim documento As String = Programa.Documento(IO.Path.Combine(principal.ruta, "01 Memoria", "Justificativa", "DB_HS_S4_esp_gen.rtf"))
        Assert.Equal(1, documento.Split({"{\b Dise\'f1o}"}, StringSplitOptions.None).Length - 1)
        Assert.Equal(1, documento.Split({"compuesta de una acometida"}, StringSplitOptions.None).Length - 1)
        Assert.InRange(documento.IndexOf("{\b Mantenimiento y conservaci\'f3n}"), 0, documento.IndexOf("En cuanto al mantenimiento"))
        Assert.Contains("Las bombas se conectan directamente a las tuber\'edas de llegada del agua de suministro", documento)
        Assert.Contains("Grupo de presi\'f3n convencional y grupo de presi\'f3n de accionamiento regulable.", documento)
        Assert.Contains("no se conectan directamente a la red p\'fablica de distribuci\'f3n", documento)
        ' The adjustable pressure groups' alternative circuit, its sentence going on in lower case
        Assert.Contains("accionamiento regulable se instalar\'e1 alg\'fan tipo de circuito alternativo", documento)
        ' The non-return points and the minimum pressures the sentences announce follow them
        Assert.Contains("en la base de las ascendentes; antes del equipo de tratamiento de agua;", documento)
        Assert.Contains("la siguiente: 100 kPa para grifos comunes; 150 kPa para fluxores y calentadores (apartado 2.1.3.2 HS4)", documento)
        ' The condensations' paragraph once; the materials' one (5.1.1.3.2.3) when its own question is answered Sí
        Assert.Equal(1, documento.Split({"Tanto en tuber\'edas empotradas"}, StringSplitOptions.None).Length - 1)
        Assert.DoesNotContain("5.1.1.3.2.3", documento)
        CType(Programa.Control(f, "Radio_P59_02_Si"), RadioButton).Checked = True
        CType(Programa.Control(f, "btn_visualizar"), Button).PerformClick()
        Assert.Contains("norma UNE 100 171:1989 (apartado 5.1.1.3.2.3 HS4)", Programa.Documento(IO.Path.Combine(principal.ruta, "01 Memoria", "Justificativa", "DB_HS_S4_esp_gen.rtf")))
        ' The wells' equipment and the return collector's characteristics the sentences announce follow them
        For Each resposta As String In {"Radio_P15_02_Si", "Radio_P15_02_Si_si", "Radio_P32_01_Si", "Radio_P33_01_Si", "Radio_P33_01_Si_02_A"}
            CType(Programa.Control(f, resposta), RadioButton).Checked = True
        Next
        CType(Programa.Control(f, "btn_visualizar"), Button).PerformClick()
        documento = Programa.Documento(IO.Path.Combine(principal.ruta, "01 Memoria", "Justificativa", "DB_HS_S4_esp_gen.rtf"))
        Assert.Contains("ser\'e1n los siguientes: v\'e1lvula de pie, bomba", documento)
        Assert.Contains("con estas caracter\'edsticas: el colector debe tener canalizaci\'f3n", documento)
        ' In Galician the appendix heading is Galician
        principal.Elemento("MenuItemFerramentasIdiomaGalego").PerformClick()
        f = principal.Volver_abrir("lb_proyecto_ejecucion", "Lkl_DB_HS_S4")
        Assert.Equal("Apéndice Terminoloxía", Programa.Control(f, "groupb477").Text)
    End Sub

    <Fact>
    Public Sub O_HS5_garda_se_é_de_aplicacion_e_a_xanela_principal_leo()
        principal.Novo_proxecto("Obra HS5")
        Dim f As Form = principal.Abrir("lb_proyecto_ejecucion", "Lkl_DB_HS_S5")
        CType(Programa.Control(f, "Radio_P01_01_Si"), RadioButton).Checked = True
        CType(Programa.Control(f, "btn_grabar_datos"), Button).PerformClick()
        f = principal.Volver_abrir("lb_proyecto_ejecucion", "Lkl_DB_HS_S5")
        Assert.True(CType(Programa.Control(f, "Radio_P01_01_Si"), RadioButton).Checked)
        Assert.True(CType(f, CTE.Form_Codigo_Tecnico_DB_HS_S5).Es_de_aplicacion)
        ' In Galician its question is Galician
        principal.Elemento("MenuItemFerramentasIdiomaGalego").PerformClick()
        f = principal.Volver_abrir("lb_proyecto_ejecucion", "Lkl_DB_HS_S5")
        Assert.Equal("É de aplicación a sección HS 5 Evacuación de augas?", Programa.Control(f, "Label_P01_01").Text)
        Assert.Equal("Non", Programa.Control(f, "Radio_P01_01_No").Text)
    End Sub

    <Fact>
    Public Sub O_HS3_e_o_HS4_levan_ás_seccións_veciñas_e_din_ao_DB_HS_que_son_de_aplicacion()
        principal.Novo_proxecto("Obra HS seccións")
        ' HS1 opened and closed unanswered, then HS3 applies: the DB-HS summary takes the sections as applying, by the program's assistance
        principal.Abrir("lb_proyecto_ejecucion", "Lkl_DB_HS_S1")
        Dim f As Form = principal.Volver_abrir("lb_proyecto_ejecucion", "Lkl_DB_HS_S3")
        CType(Programa.Control(f, "Radio_P01_01_Si"), RadioButton).Checked = True
        CTE_HETests.Avisos(Sub() CType(Programa.Control(f, "btn_grabar_datos"), Button).PerformClick())
        f = principal.Volver_abrir("lb_proyecto_ejecucion", "Lkl_DB_HS")
        Assert.True(CType(Programa.Control(f, "Radio_P01_Si"), RadioButton).Checked)
        Assert.True(CType(Programa.Control(f, "Radio_01_asistencia"), RadioButton).Checked)
        ' Anterior on the first page and Siguiente past the last go to the section before and after
        For Each ligazon_boton_seccion As Object() In {({"Lkl_DB_HS_S3", "Lkl_anterior", GetType(CTE.Form_Codigo_Tecnico_DB_HS_S2)}), ({"Lkl_DB_HS_S3", "Lkl_seguinte", GetType(CTE.Form_Codigo_Tecnico_DB_HS_S4)}),
                                                       ({"Lkl_DB_HS_S4", "Lkl_anterior", GetType(CTE.Form_Codigo_Tecnico_DB_HS_S3)}), ({"Lkl_DB_HS_S4", "Lkl_seguinte", GetType(CTE.Form_Codigo_Tecnico_DB_HS_S5)})}
            f = principal.Volver_abrir("lb_proyecto_ejecucion", CStr(ligazon_boton_seccion(0)))
            For i As Integer = 1 To 100
                If principal.f.m_frm_actual IsNot f Then Exit For
                BD_temporal.Premer(f, CStr(ligazon_boton_seccion(1)))
            Next
            Assert.IsType(CType(ligazon_boton_seccion(2), Type), principal.f.m_frm_actual)
        Next
        ' HS1's index takes to each other section
        For Each etiqueta_seccion As Object() In {({"Label244", GetType(CTE.Form_Codigo_Tecnico_DB_HS_S2)}), ({"Label93", GetType(CTE.Form_Codigo_Tecnico_DB_HS_S3)}),
                                                  ({"Label87", GetType(CTE.Form_Codigo_Tecnico_DB_HS_S4)}), ({"Label82", GetType(CTE.Form_Codigo_Tecnico_DB_HS_S5)})}
            Programa.Clic(Programa.Control(principal.Volver_abrir("lb_proyecto_ejecucion", "Lkl_DB_HS_S1"), CStr(etiqueta_seccion(0))))
            Assert.IsType(CType(etiqueta_seccion(1), Type), principal.f.m_frm_actual)
        Next
    End Sub

    <Fact>
    Public Sub O_documento_do_HS1_ten_a_zona_a_exposicion_e_o_grao_de_cada_fachada()
        principal.Novo_proxecto("Obra HS fachadas")
        Dim f As Form = principal.Abrir("lb_proyecto_ejecucion", "Lkl_DB_HS_S1")
        CType(Programa.Control(f, "Radio_P03_01_Si"), RadioButton).Checked = True
        CType(Programa.Control(f, "Radio_01_asistencia"), RadioButton).Checked = True
        Dim c As Control = Programa.Control(f, "control_fachadas")
        ' In a Spanish work the facades', walls' and floors' lists speak Spanish from the start
        Assert.Equal({"Añadir", "Añadir", "Añadir"}, {c, Programa.Control(f, "Control_muros"), Programa.Control(f, "Control_solos")}.Select(Function(l) Programa.Control(l, "Lkl_Engadir").Text))
        Engadir(c, "Fachada norte")
        ' A new facade in the same setting as the one before it
        Engadir(c, "Fachada este")
        Engadir(c, "Fachada sur")
        ' The third facade: terrain IV (setting E1), wind zone C, 16-40 m high, rain zone II
        For Each lista_indice As Object() In {({"Ccf_tipo_terreo", 4}), ({"Ccf_zona_eolica", 2}), ({"Ccf_altura_edificio", 1}), ({"Ccf_zona_pluviometrica_promedios", 1}), ({"Ccf_grao_impermeabilidade", 3})}
            CType(Programa.Control(c, CStr(lista_indice(0))), ComboBox).SelectedIndex = CInt(lista_indice(1))
        Next
        Assert.Equal("V2", Programa.Control(c, "Txt_grado_de_exposicion_ao_vento").Text)
        ' Two walls below their site's grade (5): one of grade 4, which rejects its rigid wall with I2, and one left as added (grade 1, its I2+D1+D5 not ticked)
        Dim m As Control = Programa.Control(f, "Control_muros")
        Engadir(m, "Muro sur")
        CType(Programa.Control(m, "Ccf_grado_impermeabilidade"), ComboBox).SelectedIndex = 3
        Engadir(m, "Muro norte")
        ' The list warns of the degree below the site's minimum (5) of the first two, in the window's language
        Dim aviso As String = "Compruebe el grado de impermeabilidad de la fachada."
        Assert.Equal({aviso, aviso, ""}, c.Controls.Find("Control_advertencia", True).Select(Function(a) CType(a, controles.control_advertencia).mensaxe))
        Dim zona As String = Programa.Control(c, "Ccf_zona_pluviometrica_promedios").Text
        Assert.Empty(CTE_HETests.Avisos(Sub() CType(Programa.Control(f, "btn_Grabar"), Button).PerformClick()))
        Dim documento As String = Programa.Documento(IO.Path.Combine(principal.ruta, "01 Memoria", "Justificativa", "DB_HS_S1_esp_gen.rtf"))
        ' The facades' table has its column captions
        Assert.Contains("{\b Fachada}\cell\pard\intbl {\b \'cdndice pluviom\'e9trico anual}\cell\pard\intbl {\b Clase del entorno del edificio}\cell\pard\intbl {\b Grado de exposici\'f3n al viento}\cell", documento)
        Assert.Contains("Fachada este\cell\pard\intbl Zona I cuando p > 2000 mm\cell\pard\intbl E0\cell\pard\intbl V3\cell\pard\intbl 1\cell", documento)
        Assert.Equal("5", CType(c, CTE.Control_fachadas).Fachadas.Fachadas(1).sGrao_impermeabilidade_CTE)
        Assert.Contains("Fachada sur\cell\pard\intbl " & zona & "\cell\pard\intbl E1\cell\pard\intbl V2\cell\pard\intbl 4\cell", documento)
        Assert.DoesNotContain("mem_texto_rtf_mem", documento)
        ' In Galician the facades' table has Galician captions
        principal.Elemento("MenuItemFerramentasIdiomaGalego").PerformClick()
        aviso = "Comprobe o grao de impermeabilidade da fachada."
        Assert.Equal({aviso, aviso, ""}, c.Controls.Find("Control_advertencia", True).Select(Function(a) CType(a, controles.control_advertencia).mensaxe))
        ' and so do the walls' warnings in their list and the shown wall's in its panel
        Assert.Equal({"Faltan datos do muro." & Environment.NewLine & "Escolla o tipo de muro.", "Faltan datos do muro." & Environment.NewLine & "Encha todos os datos."}, m.Controls.Find("Control_advertencia", True).Select(Function(a) CType(a, controles.control_advertencia).mensaxe))
        Assert.Equal({"Comprobe o grao de impermeabilidade do muro.", "Comprobe as condicións da solución construtiva. I2 "}, {"Control_advertencia_grao_impermeabilidade", "Control_advertencia_I"}.Select(Function(n) CType(Programa.Control(m, n), controles.control_advertencia).mensaxe))
        f = principal.Volver_abrir("lb_proyecto_ejecucion", "Lkl_DB_HS_S1")
        ' and the facades' and floors' lists speak Galician: the add link, a floor's conditions, the facades' warnings
        Assert.Equal("Engadir", Programa.Control(Programa.Control(f, "control_fachadas"), "Lkl_Engadir").Text)
        Assert.Equal({aviso, aviso, ""}, Programa.Control(f, "control_fachadas").Controls.Find("Control_advertencia", True).Select(Function(a) CType(a, controles.control_advertencia).mensaxe))
        Engadir(Programa.Control(f, "Control_solos"), "Solo")
        CTE_HETests.Avisos(Sub() CType(Programa.Control(f, "btn_Grabar"), Button).PerformClick())
        CType(Programa.Control(f, "btn_Visualizar"), Button).PerformClick()
        documento = Programa.Documento(IO.Path.Combine(principal.ruta, "01 Memoria", "Justificativa", "DB_HS_S1_gal_gen.rtf"))
        Assert.Contains("Condici\'f3ns da soluci\'f3n construtiva do solo segundo a t\'e1boa 2.4 do DB HS 1.\cell", documento)
        Assert.Contains("{\b Fachada}\cell\pard\intbl {\b \'cdndice pluviom\'e9trico anual}\cell\pard\intbl {\b Clase do contorno do edificio}\cell\pard\intbl {\b Grao de exposici\'f3n ao vento}\cell\pard\intbl {\b Grao de impermeabilidade no proxecto}\cell\pard\intbl {\b Condici\'f3ns esixidas (segundo a t\'e1boa 2.2)}", documento)
        Assert.DoesNotContain("Clase del entorno", documento)
    End Sub

    <Fact>
    Public Sub O_aviso_de_seccion_anterior_e_seguinte_segue_a_lingua_coa_xanela_aberta()
        principal.Novo_proxecto("Obra HS aviso")
        ' Each section's hint on its first page, after switching to Galician with the window open, as the window opened in Galician shows it
        For Each ligazon As String In {"Lkl_DB_HS_S1", "Lkl_DB_HS_S2", "Lkl_DB_HS_S3", "Lkl_DB_HS_S4"}
            principal.Elemento("MenuItemFerramentasIdiomaEspanol").PerformClick()
            Dim f As Form = principal.Volver_abrir("lb_proyecto_ejecucion", ligazon)
            principal.Elemento("MenuItemFerramentasIdiomaGalego").PerformClick()
            Dim aviso As String = ligazon & " " & Programa.Control(f, "Lbl_info_sig_ant").Text
            Assert.Equal(ligazon & " " & Programa.Control(principal.Volver_abrir("lb_proyecto_ejecucion", ligazon), "Lbl_info_sig_ant").Text, aviso)
        Next
    End Sub

    <Fact>
    Public Sub Os_indices_do_DB_HS_e_do_HS1_nomean_o_HS2_coma_a_sua_xanela()
        principal.Novo_proxecto("Obra HS índice")
        For Each lingua As String In {"Espanol", "Galego"}
            principal.Elemento("MenuItemFerramentasIdioma" & lingua).PerformClick()
            Dim hs2 As String = Programa.Control(principal.Volver_abrir("lb_proyecto_ejecucion", "Lkl_DB_HS_S2"), "Lbl_P77_08").Text
            Assert.Equal({hs2, hs2}, {Programa.Control(principal.Volver_abrir("lb_proyecto_ejecucion", "Lkl_DB_HS"), "Lbl_HS2").Text, Programa.Control(principal.Volver_abrir("lb_proyecto_ejecucion", "Lkl_DB_HS_S1"), "Label244").Text})
        Next
    End Sub

    <Fact>
    Public Sub O_HS3_conta_as_redes_do_garaxe_por_parte_enteira_e_o_conducto_compartido_so_se_o_é()
        principal.Novo_proxecto("Obra HS3 garaxe")
        Dim f As Form = principal.Abrir("lb_proyecto_ejecucion", "Lkl_DB_HS_S3")
        For Each resposta As String In {"Radio_P01_01_Si", "Radio_01_asistencia"}
            CType(Ata(f, resposta), RadioButton).Checked = True
        Next
        CType(Programa.Control(f, "Radio_P08_02_Si"), RadioButton).Checked = True
        ' 100 places need 1 + the whole part of 100/40 = 3 networks (3.1.4.2.2)
        Programa.Control(f, "Txt_plazas_garage").Text = "100"
        Assert.Equal("3", Programa.Control(f, "Txt_P24_n_redes_DB_HS3").Text)
        ' The kitchen's extractor duct, not shared (the follow-up's No, as at first): no valve paragraph for shared ducts
        CType(Programa.Control(f, "Btn_visualizar"), Button).PerformClick()
        CTE_HETests.Visualizado(principal, "DB_HS_S3")
        Dim documento As String = Programa.Documento(IO.Path.Combine(principal.ruta, "01 Memoria", "Justificativa", "DB_HS_S3_esp_gen.rtf"))
        Assert.Contains("Para ello se dispondr\'e1 un extractor", documento)
        Assert.DoesNotContain("sea compartido por varios extractores", documento)
    End Sub

    <Fact>
    Public Sub O_HS4_escribe_o_antirretorno_das_duchas_so_se_as_hai_e_as_opcions_din_o_seu_texto()
        principal.Novo_proxecto("Obra HS4 duchas")
        Dim f As Form = principal.Abrir("lb_proyecto_ejecucion", "Lkl_DB_HS_S4")
        CType(Programa.Control(f, "Radio_P01_01_Si"), RadioButton).Checked = True
        CType(Programa.Control(f, "Radio_01_asistencia"), RadioButton).Checked = True
        ' No hand showers (P39_02's No, as at first): no non-return paragraph for them
        CType(Programa.Control(f, "btn_visualizar"), Button).PerformClick()
        CTE_HETests.Visualizado(principal, "DB_HS_S4")
        Assert.DoesNotContain("rociadores de ducha manual", Programa.Documento(IO.Path.Combine(principal.ruta, "01 Memoria", "Justificativa", "DB_HS_S4_esp_gen.rtf")))
        ' The items of a private installation in order, and the water to treat's three options each with its own text
        Assert.Equal({"a)", "b)", "c)", "d)"}, {"Label36", "Label34", "Label32", "Label24"}.Select(Function(n) Programa.Control(f, n).Text))
        For Each pregunta As String In {"Radio_P85_01_Si_02_", "Radio_P86_01_Si_02_"}
            Assert.Equal(3, {"A", "B", "C"}.Select(Function(o) Programa.Control(f, pregunta & o).Text).Distinct().Count())
        Next
    End Sub

    <Fact>
    Public Sub Un_muro_novo_non_garda_un_nome_repetido()
        principal.Novo_proxecto("Obra HS muros")
        Dim f As Form = principal.Abrir("lb_proyecto_ejecucion", "Lkl_DB_HS_S1")
        Dim m As CTE.Control_muros = CType(Programa.Control(f, "Control_muros"), CTE.Control_muros)
        Engadir(m, "Muro")
        Engadir(m, "Muro")
        Assert.NotEqual("Muro", m.Muros.Muros(1).Nome_muro)
        m.Controls.Find("Txt_Nome_elemento", True).Last().Text = "Muro 2"
    End Sub

    <Fact>
    Public Sub Un_solo_non_garda_un_nome_repetido_e_unha_placa_sen_intervencion_de_grao_3_pide_C3()
        principal.Novo_proxecto("Obra HS solos")
        Dim f As Form = principal.Abrir("lb_proyecto_ejecucion", "Lkl_DB_HS_S1")
        Dim s As CTE.Control_solos = CType(Programa.Control(f, "Control_solos"), CTE.Control_solos)
        Engadir(s, "Solo")
        Engadir(s, "Solo")
        Assert.NotEqual("Solo", s.solos.Solos(1).Nome_solo)
        s.Controls.Find("Txt_Nome_elemento", True).Last().Text = "Solo 2"
        ' Grade 3, wall type I, slab (soil type III), no intervention (III)
        For Each combo_indice As Object() In {({"Ccf_grado_impermeabilidade", 2}), ({"Ccf_tipo_muro", 0}), ({"Ccf_tipo_solo", 2}), ({"Ccf_tipo_de_intervencion", 2})}
            CType(Programa.Control(s, CStr(combo_indice(0))), ComboBox).SelectedIndex = CInt(combo_indice(1))
        Next
        Assert.Contains("C3+", Programa.Control(s, "Txt_condicions_solo_CTE").Text)
    End Sub

    <Fact>
    Public Sub O_HS4_escribe_o_distribuidor_en_anel_pola_sua_resposta()
        principal.Novo_proxecto("Obra HS4 distribuidor")
        Dim f As Form = principal.Abrir("lb_proyecto_ejecucion", "Lkl_DB_HS_S4")
        ' A recessed main distributor with registers (3.2.1.2.5.1), in a sanitary building with a ring distributor (3.2.1.2.5.2)
        For Each r As String In {"Radio_P01_01_Si", "Radio_01_asistencia", "Radio_P14_01_Si", "Radio_P21_02_Si", "Radio_P21_02_Si_01_Si", "Radio_P21_03_Si", "Radio_P21_03_Si_01_Si"}
            CType(Programa.Control(f, r), RadioButton).Checked = True
        Next
        CType(Programa.Control(f, "btn_visualizar"), Button).PerformClick()
        CTE_HETests.Visualizado(principal, "DB_HS_S4")
        Dim documento As String = Programa.Documento(IO.Path.Combine(principal.ruta, "01 Memoria", "Justificativa", "DB_HS_S4_esp_gen.rtf"))
        Assert.Equal(1, documento.Split({"fugas del Distribuidor principal"}, StringSplitOptions.None).Length - 1)
        Assert.Contains("distribuidor en anillo", documento)
    End Sub

    <Fact>
    Public Sub O_HS4_volve_do_texto_coa_paxina_que_abre_a_accesibilidade()
        principal.Novo_proxecto("Obra HS4 accesibilidade")
        Dim f As Form = principal.Abrir("lb_proyecto_ejecucion", "Lkl_DB_HS_S4")
        ' The accessibility's Si (P86_01) adds page 87; text mode and back to the assistance keep it
        For Each r As String In {"Radio_P01_01_Si", "Radio_01_asistencia", "Radio_P86_01_Si"}
            CType(Programa.Control(f, r), RadioButton).Checked = True
        Next
        Dim barra As Object = Programa.Control(f, "progressCaracteristicas")
        Dim pasos As Integer = barra.PasosTotales
        CType(Programa.Control(f, "Radio_01_texto"), RadioButton).Checked = True
        CType(Programa.Control(f, "Radio_01_asistencia"), RadioButton).Checked = True
        Assert.Equal(pasos, CInt(barra.PasosTotales))
    End Sub

    <Fact>
    Public Sub Gardar_e_rematar_o_HS1_sen_poder_escribir_o_documento_avisan()
        principal.Novo_proxecto("Obra HS1 erro")
        Dim f As Form = principal.Abrir("lb_proyecto_ejecucion", "Lkl_DB_HS_S1")
        ' The documents' folder gone while the window is open: the document can't be written, and each button tells the user
        IO.Directory.Delete(IO.Path.Combine(principal.ruta, "01 Memoria", "Justificativa"), True)
        For Each boton As String In {"btn_Grabar", "btn_Rematar"}
            Assert.NotEmpty(CTE_HETests.Avisos(Sub() CType(Programa.Control(f, boton), Button).PerformClick()))
        Next
    End Sub

    <Fact>
    Public Sub Un_solo_que_a_base_de_datos_non_garda_avisa()
        principal.Novo_proxecto("Obra HS1 solo")
        ' A work with no floors' table yet: saving makes it, keyed by the floor's name, which ignores case
        BD_temporal.Executar(principal.P(), "DROP TABLE DB_HS_Solos")
        Dim f As Form = principal.Abrir("lb_proyecto_ejecucion", "Lkl_DB_HS_S1")
        ' Two floors whose names differ only in case: the key takes the first only
        Engadir(Programa.Control(f, "Control_solos"), "Solera")
        Engadir(Programa.Control(f, "Control_solos"), "SOLERA")
        Assert.Contains("SOLERA: ", String.Join("", CTE_HETests.Avisos(Sub() CType(Programa.Control(f, "btn_Grabar"), Button).PerformClick())))
    End Sub

    <Fact>
    Public Sub O_HS1_escribe_o_sumidoiro_baixo_a_escorrentia_co_seu_so_si()
        principal.Novo_proxecto("Obra HS1 sumidoiro")
        Dim f As Form = principal.Abrir("lb_proyecto_ejecucion", "Lkl_DB_HS_S1")
        ' A flat roof with drains (P29_02) whose only Si among the follow-ups is the drain's top below the runoff level (P31_02)
        For Each r As String In {"Radio_P03_01_Si", "Radio_01_asistencia", "Radio_P07_01_Si", "Radio_P29_02_Si", "Radio_P29_02_Si_01_No", "Radio_P30_01_No", "Radio_P30_02_No", "Radio_P30_03_No", "Radio_P30_04_No", "Radio_P31_01_No", "Radio_P31_02_Si"}
            CType(Programa.Control(f, r), RadioButton).Checked = True
        Next
        CType(Programa.Control(f, "Ckb_P12_01"), CheckBox).Checked = True
        CType(Programa.Control(f, "btn_Visualizar"), Button).PerformClick()
        Assert.Contains("El borde superior del sumidero quedar\'e1 por debajo", Programa.Documento(IO.Path.Combine(principal.ruta, "01 Memoria", "Justificativa", "DB_HS_S1_esp_gen.rtf")))
    End Sub

    <Fact>
    Public Sub Gardar_o_HS1_despois_dun_erro_fai_o_documento()
        principal.Novo_proxecto("Obra HS1 de novo")
        Dim f As Form = principal.Abrir("lb_proyecto_ejecucion", "Lkl_DB_HS_S1")
        Dim carpeta As String = IO.Path.Combine(principal.ruta, "01 Memoria", "Justificativa")
        ' A save with the documents' folder away fails; once the folder is back, the next save makes the document
        IO.Directory.Move(carpeta, carpeta & "_fora")
        CTE_HETests.Avisos(Sub() CType(Programa.Control(f, "btn_Grabar"), Button).PerformClick())
        IO.Directory.Move(carpeta & "_fora", carpeta)
        CTE_HETests.Avisos(Sub() CType(Programa.Control(f, "btn_Grabar"), Button).PerformClick())
        Assert.True(IO.File.Exists(IO.Path.Combine(carpeta, "DB_HS_S1_esp_gen.rtf")))
    End Sub

    <Fact>
    Public Sub O_HS1_escribe_a_ancoraxe_sobre_un_paramento_co_seu_so_si()
        principal.Novo_proxecto("Obra HS1 ancoraxe")
        Dim f As Form = principal.Abrir("lb_proyecto_ejecucion", "Lkl_DB_HS_S1")
        ' A flat roof whose elements are anchored (P35_02) on a vertical wall (Ckb_P35_01), P35_01 left at No
        For Each r As String In {"Radio_P03_01_Si", "Radio_01_asistencia", "Radio_P07_01_Si", "Radio_P35_02_Si"}
            CType(Programa.Control(f, r), RadioButton).Checked = True
        Next
        CType(Programa.Control(f, "Ckb_P12_01"), CheckBox).Checked = True
        CType(Programa.Control(f, "Ckb_P35_01"), CheckBox).Checked = True
        CType(Programa.Control(f, "btn_Visualizar"), Button).PerformClick()
        Assert.Contains("Sobre un paramento vertical por encima del remate de la impermeabilizaci\'f3n", Programa.Documento(IO.Path.Combine(principal.ruta, "01 Memoria", "Justificativa", "DB_HS_S1_esp_gen.rtf")))
    End Sub

    <Fact>
    Public Sub O_HS1_que_non_pode_substituir_os_seus_documentos_avisa_e_non_se_da_por_gardado()
        principal.Novo_proxecto("Obra HS1 documento ocupado")
        Dim f As Form = principal.Abrir("lb_proyecto_ejecucion", "Lkl_DB_HS_S1")
        ' A folder holds the name of the section's document, then of the DB-HS document it makes again: the new one can't take its place
        For Each documento As String In {"DB_HS_S1_esp_gen.rtf", "DB_HS_esp_gen.rtf"}
            Dim ocupado As String = IO.Path.Combine(principal.ruta, "01 Memoria", "Justificativa", documento)
            IO.File.Delete(ocupado)
            IO.Directory.CreateDirectory(ocupado)
            For Each boton As String In {"btn_Grabar", "btn_Visualizar"}
                Assert.NotEmpty(CTE_HETests.Avisos(Sub() CType(Programa.Control(f, boton), Button).PerformClick()))
            Next
            IO.Directory.Delete(ocupado)
        Next
        Assert.Equal(0, BD_temporal.Ler(principal.P(), "SELECT * FROM estados WHERE ID_FORM = 88 AND ESTADO = 1").Rows.Count)
    End Sub
End Class
