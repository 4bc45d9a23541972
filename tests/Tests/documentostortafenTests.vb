''' <summary>
''' The college's documents (documentostortafen) opened from the main window's menus on a new work: typed values are saved, come back
''' on reopening and stand in the document written from the shipped template.
''' </summary>
Public Class documentostortafenTests
    Implements IDisposable

    Private ReadOnly principal As New Programa
    Private ReadOnly reloxo As New Timer With {.Interval = 100}

    Public Sub New()
        ' The windows warn of empty agent lists before saving: the warning is accepted.
        AddHandler reloxo.Tick, Sub()
                                    For Each x As Form In Application.OpenForms.Cast(Of Form)().ToArray()
                                        If TypeOf x Is Idiomas.Form_mensaxe Then CType(x, Idiomas.Form_mensaxe).btn_aceptar.PerformClick()
                                        ' A parse error's message box would leave the test waiting: it is closed, and the document's reading fails.
                                        If x.Modal AndAlso x.GetType().Name.Contains("MessageBox") Then x.Close()
                                    Next
                                End Sub
        reloxo.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        reloxo.Stop()
        principal.Dispose()
    End Sub

    Private Shared Sub Escribir(ByVal f As Form, ByVal nome As String, ByVal valor As String)
        Programa.Control(f, nome).Text = valor
    End Sub

    Private Shared Sub Premer(ByVal f As Form, ByVal boton As String)
        CType(Programa.Control(f, boton), Button).PerformClick()
    End Sub

    ''' <summary>A work's agent, put in a window's list as the list saves the one the user picks.</summary>
    Private Sub Axente(ByVal documento As String, ByVal lista As String, ByVal nome As String, ByVal apelidos As String, ByVal colexiado As String, ByVal nif As String)
        BD_temporal.Executar(principal.P(), "INSERT INTO Agentes_LOE (Nombre, Apellido, NIF, Colegiado_Cod) VALUES (?, ?, ?, ?)", nome, apelidos, nif, colexiado)
        BD_temporal.Executar(principal.P(), "INSERT INTO Agentes_Documentos_LOE (id_agente, nom_control, nom_documento) SELECT MAX(id), ?, ? FROM Agentes_LOE", lista, documento)
    End Sub

    Private Sub Dous_arquitectos(ByVal documento As String)
        Axente(documento, "Control_lista_axentes_arquitecto", "Uxía", "Castro Rei", "COAG-2211", "33445566K")
        Axente(documento, "Control_lista_axentes_arquitecto", "Brais", "Lema Souto", "COAG-3080", "44556677L")
    End Sub

    Private Function Xerado(ByVal nome As String, Optional ByVal lingua As String = "esp") As String
        Return Programa.Documento(IO.Path.Combine(principal.ruta, "00 Documentos", "Otros", nome & "_" & lingua & "_gen.rtf"))
    End Function

    <Fact>
    Public Sub O_contrato_garda_e_volve_cargar_os_seus_datos_e_o_documento_os_leva()
        principal.Novo_proxecto("Obra contratada")
        Axente("contrato_pres_serv", "Control_lista_axentes_arquitecto", "Uxía", "Castro Rei", "COAG-2211", "33445566K")
        Axente("contrato_pres_serv", "Control_lista_axentes_arquitecto", "Brais", "Lema Souto", "COAG-3080", "44556677L")
        Axente("contrato_pres_serv", "Control_lista_axentes_sociedad", "Estudio Ría", "SL", "COAG-S12", "B15000001")
        Axente("contrato_pres_serv", "Control_lista_axentes_sociedad", "Taller Norte", "SCP", "COAG-S13", "J15000002 & <2>")
        Axente("contrato_pres_serv", "Control_lista_axentes_cliente", "Xoan", "Pena Sar", "", "11111111H")
        Dim f As Form = principal.Abrir("lb_documentacion", "LinkLb_doc_1")
        Assert.IsType(Of documentos_tortafen.contrato_pres_serv)(f)
        Escribir(f, "tb_honorarios", "3000 euros")
        Escribir(f, "tb_forma_pago", "Dous prazos")
        Escribir(f, "tb_otras_condiciones", "Prazo & multa <10%>")
        CType(Programa.Control(f, "ck_proyecto_basico"), CheckBox).Checked = True
        Premer(f, "btn_grabar")

        f = principal.Volver_abrir("lb_documentacion", "LinkLb_doc_1")
        Assert.Equal("3000 euros", Programa.Control(f, "tb_honorarios").Text)
        Assert.Equal("Dous prazos", Programa.Control(f, "tb_forma_pago").Text)
        Assert.True(CType(Programa.Control(f, "ck_proyecto_basico"), CheckBox).Checked)
        Assert.False(CType(Programa.Control(f, "ck_direccion_obra"), CheckBox).Checked)
        Dim documento As String = Xerado("contrato_pres_serv")
        ' A row per architect and per society, each value in its own cell under its label
        For Each texto As String In {"Arquitecto\cell N\'ba colegiado\cell NIF\cell", "Ux\'eda Castro Rei\cell COAG-2211\cell 33445566K\cell", "Brais Lema Souto\cell COAG-3080\cell 44556677L\cell",
                                     "En nombre de la sociedad\cell N\'ba colegiado\cell CIF\cell", "Estudio R\'eda SL\cell COAG-S12\cell B15000001\cell", "Taller Norte SCP\cell COAG-S13\cell J15000002 & <2>\cell",
                                     "Honorarios: 3000 euros\par", "Forma de pago: Dous prazos\par", "Otras condiciones particulares: Prazo & multa <10%>\par", "Fases: Proyecto b\'e1sico\par", "Clase de trabajo: Vivenda unifamiliar\par"}
            Assert.Contains(texto, documento)
        Next
        ' Where the client collects the work, chosen alone, is saved on closing and printed.
        CType(Programa.Control(f, "r_cli_ret_tra_est_arq"), RadioButton).Checked = True
        Assert.True(CType(Programa.Control(principal.Volver_abrir("lb_documentacion", "LinkLb_doc_1"), "r_cli_ret_tra_est_arq"), RadioButton).Checked)
        Assert.Contains("profesional: en las oficinas colegiales , en el estudio del arquitecto X\par", Xerado("contrato_pres_serv"))
        ' Other conditions typed in two lines print in two.
        f = principal.Volver_abrir("lb_documentacion", "LinkLb_doc_1")
        Escribir(f, "tb_otras_condiciones", "Prazo & multa <10%>" & vbCrLf & "Entrega en maio")
        Premer(f, "btn_grabar")
        Assert.Matches("particulares: Prazo & multa <10%> \\par\s*Entrega en maio\\par", Xerado("contrato_pres_serv"))
        principal.Elemento("MenuItemFerramentasIdiomaGalego").PerformClick()
        f = principal.Volver_abrir("lb_documentacion", "LinkLb_doc_1")
        Assert.Equal("Forma de pagamento", Programa.Control(f, "Label7").Text)
        ' Each writing's agent lists add in Galician
        For Each ligazon As String In {"LinkLb_doc_2", "LinkLb_doc_4", "LinkLb_doc_5", "LinkLb_doc_6", "LinkLb_doc_7", "LinkLb_doc_9", "LinkLb_doc_10", "LinkLb_doc_11", "LinkLb_doc_1"}
            f = principal.Volver_abrir("lb_documentacion", ligazon)
            Assert.All(f.Controls.Find("Lkl_Engadir", True), Sub(c) Assert.Equal("Engadir", c.Text.Trim()))
            ' and in Spanish again once the language is switched with the window open.
            principal.Elemento("MenuItemFerramentasIdiomaEspanol").PerformClick()
            Assert.All(f.Controls.Find("Lkl_Engadir", True), Sub(c) Assert.Equal("Añadir", c.Text.Trim()))
            principal.Elemento("MenuItemFerramentasIdiomaGalego").PerformClick()
        Next
        ' With no representative the client appears in person: "o mesmo" in Galician.
        Premer(f, "btn_grabar")
        Assert.Contains("Cliente:  o mesmo \par", Xerado("contrato_pres_serv", "gal"))
    End Sub

    <Fact>
    Public Sub O_contrato_que_a_base_de_datos_non_garda_non_queda_gardado()
        principal.Novo_proxecto("Obra sen contrato")
        Dim f As Form = principal.Abrir("lb_documentacion", "LinkLb_doc_1")
        ' The work's contract table, with the window open, left with its first column alone: the contract can't be stored.
        BD_temporal.Executar(principal.P(), "DROP TABLE contrato_pres_serv")
        BD_temporal.Executar(principal.P(), "CREATE TABLE contrato_pres_serv (importe_int_visado TEXT)")
        Escribir(f, "tb_honorarios", "3000 euros")
        ' Before: the failed save was recorded as the saved state.
        Premer(f, "btn_grabar")
        Assert.Empty(BD_temporal.Ler(principal.P(), "SELECT * FROM estados WHERE ID_FORM = ?", CObj(f).Id_Form).Rows)
    End Sub

    <Fact>
    Public Sub A_ficha_estatistica_garda_e_volve_cargar_as_superficies_e_o_documento_as_leva()
        principal.Novo_proxecto("Obra estatistica")
        BD_temporal.Executar(principal.P(), "UPDATE Datos_Proyecto SET direccion = 'Rúa Nova & Sol'")
        ' A client whose name and address hold XML's "&" and "<".
        Axente("ficha_estadistica_edificacion", "Control_lista_axentes_cliente", "Pérez & Hijos", "<S.L.>", "", "B15000003")
        BD_temporal.Executar(principal.P(), "UPDATE Agentes_LOE SET Direccion = 'Rúa do Porto & 3 <baixo>'")
        ' The basic project's budget gives the sheet its PEM.
        Dim f As Form = principal.Abrir("lb_proyecto_basico", "LinkLabel30")
        CType(Programa.Control(f, "Radio_orzamento_valores"), RadioButton).Checked = True
        Escribir(f, "tb1", "48000")
        Premer(f, "btn_grabar_datos")
        f = principal.Abrir("lb_proyecto_basico", "LinkLabel26")
        Assert.IsType(Of documentos_tortafen.ficha_estadistica_edificacion)(f)
        ' In Spanish its captions are Spanish.
        Assert.Equal("Hormigón armado", Programa.Control(f, "Label49").Text)
        ' Demolition alone, then refurbishment before its demolition answer: Siguiente keeps to the pages every type has.
        CType(Programa.Control(f, "radio_29"), RadioButton).Checked = True
        CType(Programa.Control(f, "radio_28"), RadioButton).Checked = True
        For i As Integer = 1 To 3
            BD_temporal.Premer(f, "LinkLabel_siguiente")
        Next
        Assert.True(Programa.Control(f, "Panel2bis").Visible)
        Assert.False(Programa.Control(f, "Panel10").Visible)
        ' A new building, with no demolition.
        CType(Programa.Control(f, "radio_27"), RadioButton).Checked = True
        CType(Programa.Control(f, "radio_31"), RadioButton).Checked = True
        ' Urbanizable land, official protection (Si) as VPO, works on buildings.
        For Each nome As String In {"radio_21", "radio_24", "radio_25", "CheckBox1"}
            CObj(Programa.Control(f, nome)).Checked = True
        Next
        ' Wooden exterior joinery in the H building.
        CType(Programa.Control(Programa.Control(f, "Checks16"), "ck_h"), CheckBox).Checked = True
        Escribir(f, "tb_sup_edif", "250")
        Escribir(f, "tb_sup_solar", "600")
        Escribir(f, "tb61", "2")
        Escribir(f, "tb62", "14")
        Escribir(f, "TextBox3", "5")
        Escribir(f, "tb60", "3")
        ' A building of type H, four storeys above ground.
        Escribir(f, "Textbox_num27", "4")
        Escribir(f, "TextBox196", "981111111")
        Escribir(f, "TextBox195", "982222222 & 600111222")
        CType(Programa.Control(f, "DateTimePicker1"), DateTimePicker).Value = New Date(2025, 3, 5)
        ' Grabar saves; Finalizar saves again and writes the document.
        Premer(f, "WinButton1")
        Premer(f, "WinButton3")

        f = principal.Volver_abrir("lb_proyecto_basico", "LinkLabel26")
        Assert.Equal("250", Programa.Control(f, "tb_sup_edif").Text)
        Assert.Equal("600", Programa.Control(f, "tb_sup_solar").Text)
        Assert.Equal("981111111", Programa.Control(f, "TextBox196").Text)
        Assert.Equal("982222222 & 600111222", Programa.Control(f, "TextBox195").Text)
        Assert.Equal("4", Programa.Control(f, "Textbox_num27").Text)
        For Each nome As String In {"radio_21", "radio_24", "radio_25", "CheckBox1"}
            Assert.True(CBool(CObj(Programa.Control(f, nome)).Checked), nome)
        Next
        Dim documento As String = Xerado("ficha_estadistica_edificacion")
        ' The work's own address and description, not fixed words
        Assert.Contains("Ubicaci\'f3n de la obra: R\'faa Nova & Sol 3, Lugo, Lugo\par", documento)
        Assert.Contains("Descripci\'f3n de la obra: Vivenda unifamiliar\par", documento)
        Assert.Contains("Promotor: P\'e9rez & Hijos <S.L.>\par", documento)
        Assert.Contains("Domicilio: R\'faa do Porto & 3 <baixo>\par", documento)
        Assert.DoesNotContain("aqui\par", documento)
        ' The template's "<" reaches the document as RTF's character, not as XML's escape
        Assert.DoesNotContain("&lt;", documento)
        Assert.Contains("(m\'b2): 250\par", documento)
        Assert.Contains("250", documento)
        Assert.Contains("600", documento)
        For Each texto As String In {"promotor:  981111111", "t\'e9cnico:  982222222 & 600111222 ", "adosados  5 ", "(meses):  2 ", "(meses):  14 ", "(euros):  48000 ", "urbano , urbanizable  X , no urbanizable \par", "S\'ed  X , No \par", "(VPO)  X , n\'ba de viviendas  3 ", "edificios  X ;", "sobre rasante: G 0 H 4 I 0 ", "exterior, madera: G  H X I  J  K \par", "Fecha: 5 de Marzo de 2025\par"}
            Assert.Contains(texto, documento)
        Next
        ' A change left unsaved is saved on closing.
        Escribir(f, "tb_sup_solar", "650")
        Assert.Equal("650", Programa.Control(principal.Volver_abrir("lb_proyecto_basico", "LinkLabel26"), "tb_sup_solar").Text)
        ' In Galician the budget's hint and the document's date are Galician.
        principal.Elemento("MenuItemFerramentasIdiomaGalego").PerformClick()
        f = principal.Volver_abrir("lb_proyecto_basico", "LinkLabel26")
        Assert.StartsWith("Os datos do orzamento", Programa.Control(f, "lbl_info").Text)
        Assert.Equal("Engadir", Programa.Control(f, "Lkl_Engadir").Text.Trim())
        Premer(f, "WinButton3")
        Dim galego As String = Xerado("ficha_estadistica_edificacion", "gal")
        Assert.Contains("Data: 5 de Marzo do 2025\par", galego)
        Assert.Contains("Promotor: P\'e9rez & Hijos <S.L.>\par", galego)
        ' Its fixed labels too: the joinery rows.
        Assert.Contains("Carpintar\'eda exterior, madeira:", galego)
        ' Back in Spanish with the sheet open, the hint and the list are Spanish again.
        f = principal.Volver_abrir("lb_proyecto_basico", "LinkLabel26")
        principal.Elemento("MenuItemFerramentasIdiomaEspanol").PerformClick()
        Assert.StartsWith("Los datos del presupuesto", Programa.Control(f, "lbl_info").Text)
        Assert.Equal("Añadir", Programa.Control(f, "Lkl_Engadir").Text.Trim())
        ' Demolition alone: its one panel, the buildings to demolish, is saved and comes back in the sheet.
        CType(Programa.Control(f, "radio_29"), RadioButton).Checked = True
        Escribir(f, "Textbox_num189", "2")
        Premer(f, "WinButton1")
        f = principal.Volver_abrir("lb_proyecto_basico", "LinkLabel26")
        Assert.Equal("2", Programa.Control(f, "Textbox_num189").Text)
        Premer(f, "WinButton3")
        Assert.Contains("edificios que se van a demoler 2,", Xerado("ficha_estadistica_edificacion"))
        ' A refurbishment with no demolition, not emptying the building nor changing its use, its foundations rebuilt and
        ' one type of dwelling: its answers print under their labels, and no row of the new build's, of the demolition's
        ' or of the refurbishment's other answers.
        For Each nome As String In {"radio_28", "radio_33", "radio_18", "CheckBox22"}
            CObj(Programa.Control(f, nome)).Checked = True
        Next
        Escribir(f, "Textbox_num145", "1")
        For Each tipo As String() In {New String() {"Textbox_num179", "90"}, New String() {"Textbox_num169", "3"}, New String() {"Textbox_num159", "2"}, New String() {"Textbox_num149", "1"}}
            Escribir(f, tipo(0), tipo(1))
        Next
        Premer(f, "WinButton1")
        Premer(principal.Volver_abrir("lb_proyecto_basico", "LinkLabel26"), "WinButton3")
        documento = Xerado("ficha_estadistica_edificacion")
        For Each texto As String In {"Sin vaciado del edificio, que suponga cambio de destino principal , que no lo suponga  X \par", "sin vaciado o acondicionamiento de locales: edificios afectados  1 , viviendas creadas  0 , viviendas suprimidas  0 \par",
                                     "Reforma o restauraci\'f3n de: cimentaci\'f3n, vigas o pilares  X , cubierta , ", "(rehabilitaci\'f3n):\par", "Tipo 1: m\'b2 de superficie \'fatil 90, habitaciones 3, ba\'f1os y aseos 2, viviendas iguales 1\par"}
            Assert.Contains(texto, documento)
        Next
        For Each etiqueta As String In {"Superficie sobre el terreno", "Superficie del terreno", "N\'ba de edificios", "Plantas sobre rasante", "Estructura vertical", "Carpinter\'eda", "Energ\'eda", "Caracter\'edsticas de las viviendas:",
                                        "Tipo 11:", "; G ", "Tipo de piso", "falso techo", "persianas", "Ampliaci\'f3n:", "Vaciado del edificio", "Reforma o acondicionamiento de locales", "Obras de ampliaci\'f3n", "Demolici\'f3n"}
            Assert.DoesNotContain(etiqueta, documento)
        Next
        ' In Galician too, with the rebuilt foundations' label.
        principal.Elemento("MenuItemFerramentasIdiomaGalego").PerformClick()
        Premer(principal.Volver_abrir("lb_proyecto_basico", "LinkLabel26"), "WinButton3")
        galego = Xerado("ficha_estadistica_edificacion", "gal")
        Assert.Contains("de: cimentaci\'f3n, vigas ou piares  X ", galego)
        Assert.DoesNotContain("Estrutura vertical", galego)
        ' Demolition alone tried, then refurbishment again: its pages come back with the answer it kept (without demolition).
        ' On its page a horizontal extension shows the extension's figures as a vertical one does; typed there, they print.
        f = principal.Volver_abrir("lb_proyecto_basico", "LinkLabel26")
        CType(Programa.Control(f, "radio_29"), RadioButton).Checked = True
        CType(Programa.Control(f, "radio_28"), RadioButton).Checked = True
        For i As Integer = 1 To 3
            BD_temporal.Premer(f, "LinkLabel_siguiente")
        Next
        Assert.True(Programa.Control(f, "Panel8").Visible)
        CType(Programa.Control(f, "radio_13"), RadioButton).Checked = True
        Assert.True(Programa.Control(f, "Panel8_1").Visible)
        Escribir(f, "Textbox_num142", "40")
        Premer(f, "WinButton3")
        galego = Xerado("ficha_estadistica_edificacion", "gal")
        Assert.Contains("Ampliaci\'f3n: en horizontal  X , en altura \par", galego)
        Assert.Contains("(m\'b2)  40 , vivendas creadas", galego)
    End Sub

    <Fact>
    Public Sub O_oficio_de_direccion_garda_a_sua_data_e_o_documento_a_leva()
        principal.Novo_proxecto("Obra dirixida")
        BD_temporal.Executar(principal.P(), "UPDATE Datos_Proyecto SET direccion = 'Rúa Nova & Sol'")
        Dous_arquitectos("ficha_oficio_direccion")
        Axente("ficha_oficio_direccion", "Control_lista_axentes_cliente", "Xoan", "Pena Sar", "", "11111111H")
        Dim f As Form = principal.Abrir("lb_documentacion", "LinkLb_doc_5")
        Assert.IsType(Of documentos_tortafen.ficha_oficio_direccion)(f)
        CType(Programa.Control(f, "DateTimePicker1"), DateTimePicker).Value = New Date(2024, 3, 5)
        Premer(f, "btn_grabar")

        f = principal.Volver_abrir("lb_documentacion", "LinkLb_doc_5")
        Assert.Equal(New Date(2024, 3, 5), CType(Programa.Control(f, "DateTimePicker1"), DateTimePicker).Value.Date)
        Dim documento As String = Xerado("ficha_oficio_direccion")
        For Each texto As String In {"{\b Oficio de direcci\'f3n de obra}", "Cliente\cell Domicilio\cell", "Xoan Pena Sar\cell \cell", "Fecha: 5 de Marzo de 2024\par",
                                     "Arquitectos: Ux\'eda Castro Rei y Brais Lema Souto\par", "Descripci\'f3n de la obra: Vivenda unifamiliar\par", "Ubicaci\'f3n de la obra: R\'faa Nova & Sol 3\par", "Municipio: LUGO\par"}
            Assert.Contains(texto, documento)
        Next
        ' In Galician the hint beside the municipality, as the other college windows have it.
        principal.Elemento("MenuItemFerramentasIdiomaGalego").PerformClick()
        For Each ligazon As String In {"LinkLb_doc_5", "LinkLb_doc_10", "LinkLb_doc_11"}
            Assert.StartsWith("Este dato obtívose", Programa.Control(principal.Volver_abrir("lb_documentacion", ligazon), "lb_municipio_info").Text)
        Next
        ' Back in Spanish with the window open, its hint is Spanish again; so is the contract's payment label.
        Dim pista As String = "Este dato se ha obtenido de los datos generales del proyecto, para modificarlo pulse en la imagen"
        For Each ligazon As String() In {New String() {"LinkLb_doc_5", "lb_municipio_info", pista}, New String() {"LinkLb_doc_10", "lb_municipio_info", pista}, New String() {"LinkLb_doc_11", "lb_municipio_info", pista}, New String() {"LinkLb_doc_1", "Label7", "Forma de pago"}}
            Dim g As Form = principal.Volver_abrir("lb_documentacion", ligazon(0))
            principal.Elemento("MenuItemFerramentasIdiomaEspanol").PerformClick()
            Assert.Equal(ligazon(2), Programa.Control(g, ligazon(1)).Text)
            principal.Elemento("MenuItemFerramentasIdiomaGalego").PerformClick()
        Next
        ' And its architects' notice is Galician.
        Premer(principal.Volver_abrir("lb_documentacion", "LinkLb_doc_5"), "btn_grabar")
        Assert.Contains("Ux\'eda Castro Rei e Brais Lema Souto \par Arquitectos Superiores colexiados n\'ba COAG-2211 e COAG-3080 po\'f1en en co\'f1ecemento de V.I. que queda ao seu cargo", Xerado("ficha_oficio_direccion", "gal"))
        ' A date changed alone, with nothing else, is saved on closing, in each writing that has one.
        For Each fecha As String() In {New String() {"LinkLb_doc_5", "DateTimePicker1"}, New String() {"LinkLb_doc_10", "DateTimePicker1"}, New String() {"LinkLb_doc_1", "DateTimePicker1"}, New String() {"LinkLb_doc_2", "DateTimePicker1"}, New String() {"LinkLb_doc_4", "DateTimePicker"},
                                          New String() {"LinkLb_doc_6", "DateTimePicker2"}, New String() {"LinkLb_doc_7", "DateTimePicker2"}, New String() {"LinkLb_doc_9", "DateTimePicker1"}, New String() {"LinkLb_doc_11", "DateTimePicker1"}}
            CType(Programa.Control(principal.Volver_abrir("lb_documentacion", fecha(0)), fecha(1)), DateTimePicker).Value = New Date(2023, 9, 12)
            Assert.Equal(fecha(0) & " 12/09/2023", fecha(0) & " " & CType(Programa.Control(principal.Volver_abrir("lb_documentacion", fecha(0)), fecha(1)), DateTimePicker).Value.ToShortDateString)
        Next
    End Sub

    <Fact>
    Public Sub O_certificado_final_da_obra_menor_abre_en_galego()
        principal.Novo_proxecto("Obra menor")
        principal.Elemento("MenuItemFerramentasIdiomaGalego").PerformClick()
        Dim f As Form = principal.Abrir("lb_documentacion", "LinkLb_doc_7")
        Assert.Equal("Certificación final da dirección da obra (menor)", Programa.Control(f, "Label187").Text)
        Assert.Equal("Data de remate da obra:", Programa.Control(f, "lb_fecha_finalizacion").Text)
    End Sub

    <Fact>
    Public Sub A_factura_de_honorarios_nomea_o_cliente_unha_vez_e_garda_o_seu_numero()
        principal.Novo_proxecto("Obra facturada")
        Dim p As OleDb.OleDbConnection = principal.P()
        BD_temporal.Executar(p, "INSERT INTO Agentes_LOE (Nombre, Apellido, NIF) VALUES ('Xoan', 'Castro Rei', '11111111H')")
        BD_temporal.Executar(p, "INSERT INTO Agentes_Documentos_LOE (id_agente, nom_control, nom_documento) VALUES (1, 'Control_lista_axentes_cliente', 'frm_FacturaHonorarios')")
        ' Two architects, each with his own row in the document; two societies with their college numbers.
        BD_temporal.Executar(p, "INSERT INTO Agentes_LOE (Nombre, Apellido, NIF, Colegiado_Cod) VALUES ('Ana', 'Pena Sar', '22222222J', '1306')")
        BD_temporal.Executar(p, "INSERT INTO Agentes_LOE (Nombre, Apellido, NIF, Colegiado_Cod) VALUES ('Luis', 'Mato Gil', '33333333P', '1307')")
        BD_temporal.Executar(p, "INSERT INTO Agentes_Documentos_LOE (id_agente, nom_control, nom_documento) SELECT id, 'Control_lista_axentes_arquitecto', 'frm_FacturaHonorarios' FROM Agentes_LOE WHERE id > 1")
        Axente("frm_FacturaHonorarios", "Control_lista_axentes_sociedad", "Estudio Ría", "", "S-0042", "B15000001")
        Axente("frm_FacturaHonorarios", "Control_lista_axentes_sociedad", "Taller Norte", "", "S-0043", "J15000002 & <2>")
        Dim f As Form = principal.Abrir("lb_documentacion", "LinkLb_doc_4")
        Assert.IsType(Of documentos_tortafen.frm_FacturaHonorarios)(f)
        Escribir(f, "tb_num_factura", "F-7")
        ' Two works, each added with its link.
        Dim anhadir As LinkLabel = CType(Programa.Control(f, "link_anhadir"), LinkLabel)
        For Each traballo As String() In {New String() {"Proxecto basico & estudo <1>", "1200"}, New String() {"Direccion de obra", "800.5"}, New String() {"Erro", "50"}}
            GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(anhadir, New Object() {New LinkLabelLinkClickedEventArgs(anhadir.Links(0))})
            Dim fila As Control = Programa.Control(f, "Panel3").Controls.Cast(Of Control)().Last()
            Programa.Control(fila, "tb_desc").Text = traballo(0)
            Programa.Control(fila, "tb_valor").Text = traballo(1)
        Next
        ' The third, deleted again, is no longer counted.
        CObj(Programa.Control(f, "Panel3").Controls(2)).Seleccionado = True
        Programa.Clic(Programa.Control(f, "link_eliminar"))
        Premer(f, "Btn_grabar")

        f = principal.Volver_abrir("lb_documentacion", "LinkLb_doc_4")
        Assert.Equal("F-7", Programa.Control(f, "tb_num_factura").Text)
        Dim segunda As Control = Programa.Control(f, "Panel3").Controls(1)
        Assert.Equal("Direccion de obra", Programa.Control(segunda, "tb_desc").Text)
        Assert.Equal("800,5", Programa.Control(segunda, "tb_valor").Text)
        Dim documento As String = Xerado("FacturaHonorarios")
        Assert.Contains("F-7", documento)
        Assert.Contains("Xoan Castro Rei", documento)
        Assert.DoesNotContain("Castro Rei Castro Rei", documento)
        Assert.Contains("Ana Pena Sar\cell 1306\cell 22222222J\cell", documento)
        Assert.Contains("Luis Mato Gil\cell 1307\cell 33333333P\cell", documento)
        Assert.Contains("Proxecto basico & estudo <1>\cell 1200\cell", documento)
        Assert.Contains("Direccion de obra\cell 800,5\cell", documento)
        Assert.Contains("Sociedad\cell N\'ba colegiado\cell CIF\cell", documento)
        Assert.Contains("Estudio R\'eda\cell S-0042\cell B15000001\cell", documento)
        Assert.Contains("Taller Norte\cell S-0043\cell J15000002 & <2>\cell", documento)
        Assert.Contains("N\'famero de factura: F-7\par", documento)
        Assert.Contains("Total honorarios: 2000,5\par", documento)
        Assert.Contains("Total factura: 2320,58\par", documento)
        Assert.DoesNotContain("1235", documento)
        ' A label with nothing after it (the client's address, town and postcode, the minute and file numbers) is not printed.
        Assert.DoesNotContain(": \par", documento)
        ' The amount in words: 26 euros are "Veintiséis".
        Escribir(f, "tb_iva", "0")
        Escribir(f, "tb_retencion", "0")
        Programa.Control(Programa.Control(f, "Panel3").Controls(0), "tb_valor").Text = "26"
        Programa.Control(segunda, "tb_valor").Text = "0"
        Premer(f, "Btn_grabar")
        Assert.Contains("Son: Veintis\'e9is euros con Cero Centimos", Xerado("FacturaHonorarios"))
        ' A million reads "Un Millón".
        Programa.Control(Programa.Control(f, "Panel3").Controls(0), "tb_valor").Text = "1000000"
        Premer(f, "Btn_grabar")
        Assert.Contains("Son: Un Mill\'f3n de euros con Cero Centimos", Xerado("FacturaHonorarios"))
        ' Cents read with one space before "Centimos".
        Programa.Control(Programa.Control(f, "Panel3").Controls(0), "tb_valor").Text = "0,5"
        Premer(f, "Btn_grabar")
        Assert.Contains("Son: Cero euros con Cincuenta Centimos", Xerado("FacturaHonorarios"))
        ' A VAT rate typed stays when the language changes with the window open.
        Escribir(f, "tb_iva", "21")
        principal.Elemento("MenuItemFerramentasIdiomaGalego").PerformClick()
        Assert.Equal("21", Programa.Control(principal.Volver_abrir("lb_documentacion", "LinkLb_doc_4"), "tb_iva").Text)
    End Sub

    <Fact>
    Public Sub A_solicitude_de_visado_e_o_certificado_de_solidez_gardan_o_escrito_e_o_documento_o_leva()
        principal.Novo_proxecto("Obra visada")
        Dous_arquitectos("frm_solicitud_visado")
        Axente("frm_solicitud_visado", "Control_lista_axentes_cliente", "Xoan", "Pena Sar", "", "11111111H")
        Dous_arquitectos("frm_certificacion_solidez")
        BD_temporal.Executar(principal.P(), "UPDATE Agentes_LOE SET Direccion = 'Rúa Nova 1', Colegio = 'COAG'")
        BD_temporal.Executar(principal.P(), "UPDATE Datos_Proyecto SET nombre_proy = 'Pazo & Cía <1>', direccion = 'Nova & Sol <2>'")
        Dim f As Form = principal.Abrir("lb_documentacion", "LinkLb_doc_11")
        Escribir(f, "tb_expediente", "EXP-42")
        Premer(f, "btn_grabar")
        f = principal.Abrir("lb_documentacion", "LinkLb_doc_9")
        Escribir(f, "tb_destino_local", "oficina")
        Premer(f, "btn_grabar")

        Assert.Equal("EXP-42", Programa.Control(principal.Volver_abrir("lb_documentacion", "LinkLb_doc_11"), "tb_expediente").Text)
        Assert.Equal("oficina", Programa.Control(principal.Volver_abrir("lb_documentacion", "LinkLb_doc_9"), "tb_destino_local").Text)
        Dim documento As String = Xerado("solicitud_visado")
        For Each texto As String In {"{\b Solicitud de visado de documentos}", "Arquitectos\cell", "Ux\'eda Castro Rei\cell", "Promotor\cell", "Xoan Pena Sar\cell",
                                     "Expediente: EXP-42\par", "Proyecto: Pazo & C\'eda <1>\par", "Situaci\'f3n: ", "Exigencias del ayuntamiento: ", "Lugar y fecha: Lugo, a "}
            Assert.Contains(texto, documento)
        Next
        ' The documents and the changes typed in two lines print in two.
        f = principal.Volver_abrir("lb_documentacion", "LinkLb_doc_11")
        Escribir(f, "tb_documentos", "Planos" & vbCrLf & "Memoria")
        Escribir(f, "tb_modificaciones", "Cuberta" & vbCrLf & "Fachada")
        Premer(f, "btn_grabar")
        Assert.Matches("acompa\\'f1an: Planos \\par\s*Memoria\\par", Xerado("solicitud_visado"))
        Assert.Matches("visados: Cuberta \\par\s*Fachada\\par", Xerado("solicitud_visado"))
        documento = Xerado("certificacion_solidez")
        For Each texto As String In {"{\b Certificaci\'f3n t\'e9cnica de solidez y seguridad}", "Local destinado a: oficina\par", "Situaci\'f3n del local: Nova & Sol <2> 3\par", "arquitecto colegiado N\'ba COAG-2211 del COAG con residencia profesional en R\'faa Nova 1 del Ayuntamiento de ", "Arquitectos: Ux\'eda Castro Rei, arquitecto", " y Brais Lema Souto, arquitecto", "Cliente: "}
            Assert.Contains(texto, documento)
        Next
        ' In Galician the architects' and the client's texts are Galician.
        principal.Elemento("MenuItemFerramentasIdiomaGalego").PerformClick()
        Premer(principal.Volver_abrir("lb_documentacion", "LinkLb_doc_9"), "btn_grabar")
        documento = Xerado("certificacion_solidez", "gal")
        For Each texto As String In {"Ux\'eda Castro Rei, arquitecto colexiado N\'ba COAG-2211 do ", " do Concello de  e Brais Lema Souto", "Cliente:  veci\'f1o de "}
            Assert.Contains(texto, documento)
        Next
    End Sub

    <Fact>
    Public Sub O_certificado_de_solidez_garda_e_escribe_o_documento_sen_datos_xerais_da_obra()
        principal.Novo_proxecto("Obra sen datos")
        BD_temporal.Executar(principal.P(), "DELETE FROM Datos_Proyecto")
        Dim f As Form = principal.Abrir("lb_documentacion", "LinkLb_doc_9")
        Escribir(f, "tb_destino_local", "oficina")
        ' Before: Grabar stopped on the missing row, after saving and before the document.
        Premer(f, "btn_grabar")
        Assert.Contains("Local destinado a: oficina\par", Xerado("certificacion_solidez"))
    End Sub

    <Fact>
    Public Sub O_certificado_de_solidez_que_a_base_de_datos_non_garda_non_queda_gardado()
        principal.Novo_proxecto("Obra sen certificado")
        Dim f As Form = principal.Abrir("lb_documentacion", "LinkLb_doc_9")
        ' The work's certificate table, with the window open, left with its first column alone: the old row is deleted and the new one can't be stored.
        BD_temporal.Executar(principal.P(), "DROP TABLE tortafen_certificacion_solidez")
        BD_temporal.Executar(principal.P(), "CREATE TABLE tortafen_certificacion_solidez (fecha TEXT)")
        Escribir(f, "tb_destino_local", "oficina")
        ' Before: the failed save was recorded as the saved state.
        Premer(f, "btn_grabar")
        Assert.Empty(BD_temporal.Ler(principal.P(), "SELECT * FROM estados WHERE ID_FORM = ?", CObj(f).Id_Form).Rows)
    End Sub

    <Fact>
    Public Sub A_solicitude_de_visado_que_a_base_de_datos_non_garda_non_queda_gardada()
        principal.Novo_proxecto("Obra sen visado")
        Dim f As Form = principal.Abrir("lb_documentacion", "LinkLb_doc_11")
        ' The work's request table, with the window open, left with its first column alone: the old row is deleted and the new one can't be stored.
        BD_temporal.Executar(principal.P(), "DROP TABLE tortafen_solicitud_visado")
        BD_temporal.Executar(principal.P(), "CREATE TABLE tortafen_solicitud_visado (fecha TEXT)")
        Escribir(f, "tb_expediente", "EXP-42")
        ' Before: the failed save was recorded as the saved state.
        Premer(f, "btn_grabar")
        Assert.Empty(BD_temporal.Ler(principal.P(), "SELECT * FROM estados WHERE ID_FORM = ?", CObj(f).Id_Form).Rows)
    End Sub

    <Fact>
    Public Sub A_factura_de_honorarios_garda_e_escribe_o_documento_sen_datos_xerais_da_obra()
        principal.Novo_proxecto("Obra sen datos")
        BD_temporal.Executar(principal.P(), "DELETE FROM Datos_Proyecto")
        Dim f As Form = principal.Abrir("lb_documentacion", "LinkLb_doc_4")
        Escribir(f, "tb_num_factura", "F-8")
        ' Before: Grabar stopped on the missing row, after saving and before the document.
        Premer(f, "Btn_grabar")
        Assert.Contains("N\'famero de factura: F-8\par", Xerado("FacturaHonorarios"))
    End Sub

    <Fact>
    Public Sub Os_demais_escritos_gardan_o_seu_estado_e_o_seu_documento_nomea_a_obra()
        principal.Novo_proxecto("Obra rematada")
        ' Each writing's title, its labels and the agents of its lists, a row each where the list repeats
        Dim escritos As New Dictionary(Of String, String()) From {
            {"LinkLb_doc_2", {"Btn_grabar", "comunicacion_encargo", "18", "{\b Comunicaci\'f3n de encargo profesional}", "Arquitecto\cell NIF\cell N\'ba colegiado\cell",
                              "Ux\'eda Castro Rei\cell 33445566K\cell COAG-2211\cell", "Brais Lema Souto\cell 44556677L\cell COAG-3080\cell", "Municipio: Lugo\par", "Lugar y fecha: Lugo, a ", "Sociedad: Souto & Fillos <SL>\line CIF: B15000001", "Tel\'e9fono: 986 & 600 <2>", "Emplazamiento de la obra: Nova & Sol <2> 3\par", "\'bfEs obra oficial? S\'ed , No X\par"}},
            {"LinkLb_doc_6", {"btn_grabar", "final_direcc_obra_mayor", "5", "{\b Certificaci\'f3n final de la direcci\'f3n de la obra (mayor)}", "Arquitecto que firma el certificado: Ux\'eda Castro Rei\par",
                              "N\'ba colegiado: COAG-2211\par", "Colegio: COAG & <G>\par", "Situaci\'f3n: Nova & Sol <2> 3\par", "Municipio: Lugo\par", "Delegaci\'f3n: ", "Propietario: Xoan Pena Sar\par"}},
            {"LinkLb_doc_7", {"btn_grabar", "final_direcc_obra", "6", "{\b Certificaci\'f3n final de la direcci\'f3n de la obra (menor)}", "Arquitecto que firma el certificado: Ux\'eda Castro Rei\par",
                              "N\'ba colegiado: COAG-2211 & <1>\par", "Situaci\'f3n: Nova & Sol <2> 3\par", "Municipio: Lugo\par", "Fecha de finalizaci\'f3n de obra: ", "Delegaci\'f3n: Lugo\par", "Propietario: Xoan Pena Sar\par"}},
            {"LinkLb_doc_10", {"btn_grabar", "reconocimiento_compatibilidad", "19", "{\b Reconocimiento de compatibilidad}", "Arquitectos\cell", "Ux\'eda Castro Rei\cell", "Situaci\'f3n: Nova & Sol <2> 3, ", "Lugar y fecha: Lugo, a "}}}
        For Each documento As String In {"frm_comunicacion_encargo", "frm_final_direcc_obra_mayor", "frm_final_direcc_obra", "frm_reconocimiento_compatibilidad"}
            Dous_arquitectos(documento)
        Next
        ' The college and the minor works' author's number typed with '&' and '<'.
        BD_temporal.Executar(principal.P(), "UPDATE Agentes_LOE SET Colegio = 'COAG & <G>'")
        BD_temporal.Executar(principal.P(), "UPDATE Agentes_LOE SET Colegiado_Cod = 'COAG-2211 & <1>' WHERE Colegiado_Cod = 'COAG-2211' AND id IN (SELECT id_agente FROM Agentes_Documentos_LOE WHERE nom_documento = 'frm_final_direcc_obra')")
        BD_temporal.Executar(principal.P(), "UPDATE Datos_Proyecto SET direccion = 'Nova & Sol <2>'")
        Axente("frm_comunicacion_encargo", "Control_lista_axentes_sociedad", "Souto & Fillos", "<SL>", "", "B15000001")
        BD_temporal.Executar(principal.P(), "UPDATE Agentes_LOE SET Telefono = '986 & 600 <2>' WHERE Nombre = 'Souto & Fillos'")
        For Each escrito As KeyValuePair(Of String, String()) In escritos
            Dim f As Form = principal.Abrir("lb_documentacion", escrito.Key)
            ' The minor works' certificate: its delegation chosen from its list.
            If escrito.Key = "LinkLb_doc_7" Then CType(Programa.Control(f, "cb_delegacion"), ComboBox).SelectedItem = "Lugo"
            ' The certificates: a client put in the list beside "Clientes" is the owner.
            If escrito.Key = "LinkLb_doc_6" OrElse escrito.Key = "LinkLb_doc_7" Then
                Dim clientes As Control = Programa.Control(f, "WinLabel6")
                Assert.Equal("Clientes", clientes.Text)
                clientes.Parent.Controls.OfType(Of Agentes.Control_lista_axentes)().First(Function(c) c.Top = clientes.Top).Engadir_elemento(New Agentes.Clase_estructuras_axente.Estructura_axente With {.axente = New Agentes.Agente With {.nombre = "Xoan", .apellidos = "Pena Sar"}})
            End If
            Premer(f, escrito.Value(0))
            Dim documento As String = Xerado(escrito.Value(1))
            For Each texto As String In escrito.Value.Skip(3)
                Assert.Contains(texto, documento)
            Next
            Assert.DoesNotContain("\trrh-10", documento)
            ' The compatibility's headings print only over their lists' agents: it names no promoter.
            If escrito.Key = "LinkLb_doc_10" Then Assert.DoesNotContain("Promotor\cell", documento)
            Assert.Equal(1, BD_temporal.Ler(principal.P(), "SELECT * FROM estados WHERE ID_FORM = ? AND ESTADO = 1", CInt(escrito.Value(2))).Rows.Count)
        Next
        ' The commission's official-work answer, changed alone after Grabar, is saved on closing.
        CType(Programa.Control(principal.Volver_abrir("lb_documentacion", "LinkLb_doc_2"), "rb_obra_ofic_si"), RadioButton).Checked = True
        Assert.True(CType(Programa.Control(principal.Volver_abrir("lb_documentacion", "LinkLb_doc_2"), "rb_obra_ofic_si"), RadioButton).Checked)
        ' The menu's squares show each saved writing once it is opened again
        principal.Volver_abrir("lb_documentacion", "LinkLb_doc_10")
        Dim menu As Menus.Form_menu_documentacion = CType(principal.f.m_frmmenu_actual, Menus.Form_menu_documentacion)
        Assert.Equal({1, 1, 1, 1}, {menu.lista_links(1).valor, menu.lista_links(4).valor, menu.lista_links(5).valor, menu.lista_links(7).valor})
        ' In Galician the date has its Galician month.
        principal.Elemento("MenuItemFerramentasIdiomaGalego").PerformClick()
        For Each ligazon As String In {"LinkLb_doc_2", "LinkLb_doc_10"}
            Premer(principal.Volver_abrir("lb_documentacion", ligazon), escritos(ligazon)(0))
            Assert.Contains("Lugar e data: Lugo, a " & Date.Today.Day & " de " & {"Xaneiro", "Febreiro", "Marzo", "Abril", "Maio", "Xu\'f1o", "Xullo", "Agosto", "Setembro", "Outubro", "Novembro", "Decembro"}(Date.Today.Month - 1) & " de " & Date.Today.Year & "\par", Xerado(escritos(ligazon)(1), "gal"))
        Next
    End Sub
End Class
