''' <summary>
''' The LOE acts (documentosLoe) opened from the documentation menu on a new work: the works licence typed in each act is saved,
''' comes back on reopening and stands under its label in the act's document, titled, from the shipped template; the second and ninth acts' projectists print name and surname apart.
''' </summary>
Public Class documentosLoeTests
    Implements IDisposable

    Private ReadOnly principal As New Programa
    Private ReadOnly reloxo As New Timer With {.Interval = 100}

    Public Sub New()
        ' The acts warn of empty agent lists: the warning is accepted. A message box (a document not written) is closed, so the test fails rather than hangs.
        AddHandler reloxo.Tick, Sub()
                                    For Each x As Form In Application.OpenForms.Cast(Of Form)().ToArray()
                                        If TypeOf x Is Idiomas.Form_mensaxe Then CType(x, Idiomas.Form_mensaxe).btn_aceptar.PerformClick()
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
    Public Sub Cada_acta_garda_a_sua_licenza_volve_cargala_e_o_seu_documento_a_leva()
        principal.Novo_proxecto("Obra recibida")
        Dim p As OleDb.OleDbConnection = principal.P()
        BD_temporal.Executar(p, "INSERT INTO Agentes_LOE (Nombre, Apellido, NIF) VALUES ('Antia', 'Castro Rei', '11111111H'), ('Breixo', 'Lago Pena', '22222222J'), ('Pérez & Hijos', '<S.L.>', 'B3333333')")
        BD_temporal.Executar(p, "INSERT INTO Agentes_LOE (Nombre, Apellido, titulacion) VALUES ('Uxía', 'Rey Sur', 'Arquitecta técnica')")
        BD_temporal.Executar(p, "INSERT INTO Agentes_Documentos_LOE (id_agente, nom_control, nom_documento) VALUES (1, 'Control_lista_axentes_proyectista', 'Frm_doc_loe2'), (2, 'Control_lista_axentes_proyectista', 'Frm_doc_loe2'), (1, 'Control_lista_axentes_proyectista', 'Frm_doc_loe9'), (2, 'Control_lista_axentes_proyectista', 'Frm_doc_loe9'), (3, 'Control_lista_axentes_cliente', 'Frm_doc_loe2'), " &
            "(1, 'Control_lista_axentes_director_de_obra', 'Frm_doc_loe2'), (2, 'Control_lista_axentes_director_de_obra', 'Frm_doc_loe2'), (1, 'Control_lista_axentes_director_ejec_obra', 'Frm_doc_loe2'), (4, 'Control_lista_axentes_director_ejec_obra', 'Frm_doc_loe2')")
        ' Each act's title, as its template prints it.
        Dim titulos() As String = {"", "", "Acta de recepci\'f3n de edificio terminado}", "Acta de subsanaci\'f3n de defectos}", "Acta de recepci\'f3n parcial de obras",
            "Acta de subsanaci\'f3n de defectos}", "Acta de recepci\'f3n de edificio terminado. Para los casos", "Acta de recepci\'f3n para los supuestos", "Certificaci\'f3n liquidaci\'f3n de obra ejecutada}",
            "Notificaci\'f3n al promotor de la terminaci\'f3n de la obra}"}
        ' Link of the documentation menu -> the act's number (Frm_doc_loeN, doc_loeN_esp).
        Dim actas As New Dictionary(Of String, Integer) From {{"LinkLabel10", 2}, {"LinkLabel9", 3}, {"LinkLabel8", 4}, {"LinkLabel7", 5},
            {"LinkLabel6", 6}, {"LinkLabel5", 7}, {"LinkLabel4", 8}, {"LinkLabel3", 9}}
        For Each acta As KeyValuePair(Of String, Integer) In actas
            Dim f As Form = principal.Abrir("lb_documentacion", acta.Key)
            Assert.Equal("Frm_doc_loe" & acta.Value, f.GetType().Name)
            Programa.Control(f, "tb_licencia").Text = "L-" & acta.Value & "/2025"
            CType(Programa.Control(f, "btn_grabar"), Button).PerformClick()
        Next
        For Each acta As KeyValuePair(Of String, Integer) In actas
            Assert.Equal("L-" & acta.Value & "/2025", Programa.Control(principal.Volver_abrir("lb_documentacion", acta.Key), "tb_licencia").Text)
            Dim documento As String = Programa.Documento(IO.Path.Combine(principal.ruta, "00 Documentos", "Documentos LOE", "doc_loe" & acta.Value & "_esp_gen.rtf"))
            Assert.Contains("{\b " & titulos(acta.Value), documento)
            Assert.Contains("Licencia de obras: L-" & acta.Value & "/2025", documento)
            Assert.Contains("Edificio: Vivenda unifamiliar", documento)
            ' The location as the window shows it
            If Not {3, 5}.Contains(acta.Value) Then Assert.Contains("Emplazamiento: R\'faa Nova 3, Lugo\par", documento)
            ' Deadlines, defects, justification, executed value and agents left empty print no label.
            Assert.DoesNotMatch("plazo de:|defectos observados:|expuesta:|motivos del rechazo:|ejecutadas:|Constructor/es:|entidad (promotora|constructora):|El constructor:|Constructores:|Subcontratistas:", documento)
        Next
        For Each n As Integer In {2, 9}
            Assert.Contains("Proyectista/s: Antia Castro Rei y Breixo Lago Pena", Programa.Documento(IO.Path.Combine(principal.ruta, "00 Documentos", "Documentos LOE", "doc_loe" & n & "_esp_gen.rtf")))
        Next
        ' An agent's "&" or "<" reaches the act's document too; two directors with no qualification print no qualification line.
        Dim acta2 As String = Programa.Documento(IO.Path.Combine(principal.ruta, "00 Documentos", "Documentos LOE", "doc_loe2_esp_gen.rtf"))
        Assert.Contains("Promotor: P\'e9rez & Hijos <S.L.>", acta2)
        Assert.DoesNotContain("Titulaci\'f3n del director de la obra:", acta2)
        Assert.Matches("Titulaci\\'f3n del director de la ejecuci\\'f3n de la obra: .*Arquitecta t\\'e9cnica\\par", acta2)
        ' A typed "&" or "<" reaches the act's document.
        Dim rexeitada As Form = principal.Volver_abrir("lb_documentacion", "LinkLabel6")
        Programa.Control(rexeitada, "tb_licencia").Text = "L-6 & <B>"
        ' A justification typed in two lines prints in two.
        CType(Programa.Control(rexeitada, "rb_motivo2"), RadioButton).Checked = True
        Programa.Control(rexeitada, "tb_justif_rechazo").Text = "Falta a cuberta" & vbCrLf & "Falta a fachada"
        CType(Programa.Control(rexeitada, "btn_grabar"), Button).PerformClick()
        Assert.Contains("Licencia de obras: L-6 & <B>", Programa.Documento(IO.Path.Combine(principal.ruta, "00 Documentos", "Documentos LOE", "doc_loe6_esp_gen.rtf")))
        Assert.Matches("expuesta: Falta a cuberta \\par\s*Falta a fachada\\par", Programa.Documento(IO.Path.Combine(principal.ruta, "00 Documentos", "Documentos LOE", "doc_loe6_esp_gen.rtf")))
        ' Under the first reason, whose box is hidden, the justification typed before is not printed.
        CType(Programa.Control(rexeitada, "rb_motivo1"), RadioButton).Checked = True
        CType(Programa.Control(rexeitada, "btn_grabar"), Button).PerformClick()
        Assert.DoesNotContain("Falta a cuberta", Programa.Documento(IO.Path.Combine(principal.ruta, "00 Documentos", "Documentos LOE", "doc_loe6_esp_gen.rtf")))
        ' Nor, in acts 2 and 4, the deadline typed under the second declaration once the first is chosen.
        For Each acta As String In {"LinkLabel10", "LinkLabel8"}
            Dim f As Form = principal.Volver_abrir("lb_documentacion", acta)
            CType(Programa.Control(f, "rb_promotor_declara2"), RadioButton).Checked = True
            Programa.Control(f, "tb_plazo").Text = "3 meses"
            CType(Programa.Control(f, "btn_grabar"), Button).PerformClick()
            Assert.Contains("en el plazo de: 3 meses\par", Programa.Documento(IO.Path.Combine(principal.ruta, "00 Documentos", "Documentos LOE", "doc_loe" & actas(acta) & "_esp_gen.rtf")))
            CType(Programa.Control(f, "rb_promotor_declara1"), RadioButton).Checked = True
            CType(Programa.Control(f, "btn_grabar"), Button).PerformClick()
            Assert.DoesNotContain("3 meses", Programa.Documento(IO.Path.Combine(principal.ruta, "00 Documentos", "Documentos LOE", "doc_loe" & actas(acta) & "_esp_gen.rtf")))
        Next
        ' The work's description and address holding "&" or "<" reach each act's document.
        BD_temporal.Executar(p, "UPDATE Datos_Proyecto SET descripcion = 'Vivenda & garaxe <B>', direccion = 'Nova & Sol <2>'")
        For Each acta As KeyValuePair(Of String, Integer) In actas
            CType(Programa.Control(principal.Volver_abrir("lb_documentacion", acta.Key), "btn_grabar"), Button).PerformClick()
            Assert.Contains("Edificio: Vivenda & garaxe <B>", Programa.Documento(IO.Path.Combine(principal.ruta, "00 Documentos", "Documentos LOE", "doc_loe" & acta.Value & "_esp_gen.rtf")))
        Next
        ' The reception acts are signed on their signing date.
        For Each acta As String In {"LinkLabel10", "LinkLabel8"}
            Dim f As Form = principal.Volver_abrir("lb_documentacion", acta)
            CType(Programa.Control(f, "DateTimePicker2"), DateTimePicker).Value = New Date(2025, 6, 5)
            CType(Programa.Control(f, "btn_grabar"), Button).PerformClick()
            Assert.Contains("Lugar y fecha: Lugo, a 5 de Junio de 2025", Programa.Documento(IO.Path.Combine(principal.ruta, "00 Documentos", "Documentos LOE", "doc_loe" & actas(acta) & "_esp_gen.rtf")))
        Next
        ' The acts of defects put right print their first date at the signature and the second as the reception's: so say their captions.
        For Each acta As String In {"LinkLabel9", "LinkLabel7"}
            Dim f As Form = principal.Volver_abrir("lb_documentacion", acta)
            For Each fecha_texto As String() In {New String() {"DateTimePicker1", "Fecha de firma del documento"}, New String() {"DateTimePicker2", "Fecha de recepción de la obra"}}
                Dim fecha As Control = Programa.Control(f, fecha_texto(0))
                Assert.Equal(fecha_texto(1), fecha.Parent.Controls.OfType(Of Label)().Single(Function(l) l.Top = fecha.Top).Text)
            Next
        Next
        ' In Galician the projectists are joined by "e"
        principal.Elemento("MenuItemFerramentasIdiomaGalego").PerformClick()
        CType(Programa.Control(principal.Volver_abrir("lb_documentacion", "LinkLabel10"), "btn_grabar"), Button).PerformClick()
        Assert.Contains("Antia Castro Rei e Breixo Lago Pena", Programa.Documento(IO.Path.Combine(principal.ruta, "00 Documentos", "Documentos LOE", "doc_loe2_gal_gen.rtf")))
    End Sub

    <Fact>
    Public Sub A_acta_editada_gardase_ao_pechala_e_sen_cambios_non()
        principal.Novo_proxecto("Obra rexeitada")
        principal.Abrir("lb_documentacion", "LinkLabel6")
        Programa.Control(principal.Volver_abrir("lb_documentacion", "LinkLabel6"), "tb_licencia").Text = "L-3/2025"
        Assert.Equal(0, BD_temporal.Ler(principal.P(), "SELECT * FROM doc_loe6").Rows.Count)
        principal.Volver_abrir("lb_documentacion", "LinkLabel6")
        Assert.Equal("L-3/2025", BD_temporal.Ler(principal.P(), "SELECT licencia_obra FROM doc_loe6").Rows(0)(0))
        Assert.Equal(1, BD_temporal.Ler(principal.P(), "SELECT * FROM estados WHERE ID_FORM = 51 AND ESTADO = 1").Rows.Count)
        ' A radio choice, act 2's deadline (in its group box) and a date, each changed alone, are saved on closing too.
        Dim recepcion As Form = principal.Volver_abrir("lb_documentacion", "LinkLabel10")
        CType(Programa.Control(recepcion, "rb_promotor_declara2"), RadioButton).Checked = True
        recepcion = principal.Volver_abrir("lb_documentacion", "LinkLabel10")
        Assert.True(CType(Programa.Control(recepcion, "rb_promotor_declara2"), RadioButton).Checked)
        Programa.Control(recepcion, "tb_plazo").Text = "3 meses"
        Assert.Equal("3 meses", Programa.Control(principal.Volver_abrir("lb_documentacion", "LinkLabel10"), "tb_plazo").Text)
        CType(Programa.Control(principal.Volver_abrir("lb_documentacion", "LinkLabel3"), "DateTimePicker1"), DateTimePicker).Value = New Date(2025, 6, 5)
        Assert.Equal(New Date(2025, 6, 5), CType(Programa.Control(principal.Volver_abrir("lb_documentacion", "LinkLabel3"), "DateTimePicker1"), DateTimePicker).Value.Date)
        ' After Grabar, an agent removed from a list in the same window is removed when it is closed without Grabar again.
        BD_temporal.Executar(principal.P(), "INSERT INTO Agentes_LOE (Nombre, Apellido) VALUES ('Antia', 'Castro')")
        Dim actas As New Dictionary(Of String, String) From {{"LinkLabel10", "Control_lista_axentes_cliente"}, {"LinkLabel9", "Control_lista_axentes_cliente"}, {"LinkLabel8", "Control_lista_axentes_cliente"},
            {"LinkLabel7", "Control_lista_axentes_cliente"}, {"LinkLabel6", "Control_lista_axentes_cliente"}, {"LinkLabel5", "Control_lista_axentes_cliente"}, {"LinkLabel4", "Control_lista_axentes_cliente"},
            {"LinkLabel3", "Control_lista_axentes_cliente"}, {"LinkLabel1", "Control_lista_axentes_otros_constructor"}}
        Using r As New Timer With {.Interval = 100}
            AddHandler r.Tick, Sub()
                                   For Each x As Form In Application.OpenForms.OfType(Of Agentes.Form_engadir_axentes_proxecto)().ToArray()
                                       CType(Programa.Control(x, "Control_agentes_importar1"), Agentes.Control_agentes_importar).Elementos(0).checkeado = True
                                       CType(Programa.Control(x, "Btn_aceptar"), Button).PerformClick()
                                   Next
                               End Sub
            r.Start()
            For Each acta As KeyValuePair(Of String, String) In actas
                Dim f As Form = principal.Volver_abrir("lb_documentacion", acta.Key)
                BD_temporal.Premer(Programa.Control(f, acta.Value), "Lkl_Engadir")
                CType(Programa.Control(f, "btn_grabar"), Button).PerformClick()
                BD_temporal.Premer(Programa.Control(f, acta.Value), "Lkl_Eliminar")
            Next
        End Using
        principal.Volver_abrir("lb_documentacion", "LinkLabel10")
        Assert.Empty(BD_temporal.Ler(principal.P(), "SELECT nom_documento FROM Agentes_Documentos_LOE").Rows.Cast(Of DataRow)().Select(Function(fila) fila(0)))
    End Sub

    <Fact>
    Public Sub A_relacion_de_axentes_pon_os_escollidos_no_seu_documento()
        principal.Novo_proxecto("Obra con axentes")
        Dim p As OleDb.OleDbConnection = principal.P()
        BD_temporal.Executar(p, "INSERT INTO Agentes_LOE (Nombre, Apellido, NIF) VALUES ('Construcións', 'Lameiro', 'B1111111')")
        BD_temporal.Executar(p, "INSERT INTO Agentes_Documentos_LOE (id_agente, nom_control, nom_documento) VALUES (1, 'Control_lista_axentes_otros_constructor', 'Frm_doc_loe10')")
        Dim f As Form = principal.Abrir("lb_documentacion", "LinkLabel1")
        Assert.IsType(Of documentos_Loe.Frm_doc_loe10)(f)
        CType(Programa.Control(f, "btn_grabar"), Button).PerformClick()
        Dim documento As String = Programa.Documento(IO.Path.Combine(principal.ruta, "00 Documentos", "Documentos LOE", "doc_loe10_esp_gen.rtf"))
        Assert.Contains("{\b Relaci\'f3n identificativa de otros agentes", documento)
        Assert.Contains("Constructores:\par" & vbCrLf & "Construci\'f3ns Lameiro \par", documento)
        ' The other lists, left empty, print no heading.
        Assert.DoesNotMatch("Subcontratistas:|Suministradores:|Entidad de control|Laboratorio de control", documento)
        ' Visualizar shows the notice to the developer with the licence just typed, before any Grabar.
        Dim notificacion As Form = principal.Volver_abrir("lb_documentacion", "LinkLabel3")
        Programa.Control(notificacion, "tb_licencia").Text = "L-9 & <N>"
        CType(Programa.Control(notificacion, "btn_visualizar"), Button).PerformClick()
        Assert.Contains("Licencia de obras: L-9 & <N>\par", Programa.Documento(IO.Path.Combine(principal.ruta, "00 Documentos", "Documentos LOE", "doc_loe9_esp_gen.rtf")))
        ' The acts' heading of the other agents has its accent.
        For Each acta As String In {"LinkLabel1", "LinkLabel10", "LinkLabel8"}
            Assert.StartsWith("Relación identificativa", Programa.Control(principal.Volver_abrir("lb_documentacion", acta), "Label11").Text)
        Next
        ' In Galician the acts' titles, headings and hints are Galician.
        principal.Elemento("MenuItemFerramentasIdiomaGalego").PerformClick()
        For Each acta As String In {"LinkLabel9", "LinkLabel8", "LinkLabel7", "LinkLabel6", "LinkLabel5", "LinkLabel1"}
            Dim g As Form = principal.Volver_abrir("lb_documentacion", acta)
            For Each nome As String In {"Label187", "Label1", "Label11", "lb_municipio_info"}
                For Each c As Control In g.Controls.Find(nome, True)
                    Assert.DoesNotMatch("se ha|de los| de la |otros|terminad|supuestos", c.Text)
                Next
            Next
        Next
        ' So are the documentation menu's links to the acts.
        For Each ligazon As String In {"LinkLabel1", "LinkLabel3", "LinkLabel5", "LinkLabel6", "LinkLabel7", "LinkLabel8", "LinkLabel9"}
            Assert.DoesNotMatch(" la |los | otros|terminad|Subsanaci", Programa.Control(principal.f.m_frmmenu_actual, ligazon).Text)
        Next
        ' So are the final work's warnings in the site-direction stage.
        Assert.StartsWith("Por quintuplicado, dilixenciado", Programa.Control(principal.Volver_abrir("lb_direccion_obra", "LinkAdvertenciasFinalObra"), "lb_advertencia_memoria").Text)
        ' The agents lists' add link too.
        Assert.Equal("Engadir", Programa.Control(principal.Volver_abrir("lb_documentacion", "LinkLabel10"), "Lkl_Engadir").Text.Trim())
        ' And the project agents' dialog its Engadir opens.
        Dim titulo As String = Nothing
        Using r As New Timer With {.Interval = 100}
            AddHandler r.Tick, Sub()
                                   For Each x As Form In Application.OpenForms.OfType(Of Agentes.Form_engadir_axentes_proxecto)().ToArray()
                                       titulo = Programa.Control(x, "Lbl_titulo").Text
                                       x.Close()
                                   Next
                               End Sub
            r.Start()
            BD_temporal.Premer(Programa.Control(principal.Volver_abrir("lb_documentacion", "LinkLabel1"), "Control_lista_axentes_otros_subcontratista"), "Lkl_Engadir")
        End Using
        Assert.Equal("Axentes do proxecto", titulo)
        ' And the acts' dates have their Galician month.
        For Each acta As String() In {New String() {"LinkLabel6", "6"}, New String() {"LinkLabel4", "8"}}
            CType(Programa.Control(principal.Volver_abrir("lb_documentacion", acta(0)), "btn_grabar"), Button).PerformClick()
            Assert.Contains("Lugar e data: Lugo, a " & Date.Today.Day & " de " & {"Xaneiro", "Febreiro", "Marzo", "Abril", "Maio", "Xu\'f1o", "Xullo", "Agosto", "Setembro", "Outubro", "Novembro", "Decembro"}(Date.Today.Month - 1) & " de " & Date.Today.Year & "\par", Programa.Documento(IO.Path.Combine(principal.ruta, "00 Documentos", "Documentos LOE", "doc_loe" & acta(1) & "_gal_gen.rtf")))
        Next
        ' Back in Spanish with the act still open, its Spanish document has Spanish months.
        Dim liquidacion As Form = principal.f.m_frm_actual
        principal.Elemento("MenuItemFerramentasIdiomaEspanol").PerformClick()
        CType(Programa.Control(liquidacion, "DateTimePicker1"), DateTimePicker).Value = New Date(2025, 7, 9)
        CType(Programa.Control(liquidacion, "btn_grabar"), Button).PerformClick()
        Assert.Contains("Lugar y fecha: Lugo, a 9 de Julio de 2025", Programa.Documento(IO.Path.Combine(principal.ruta, "00 Documentos", "Documentos LOE", "doc_loe8_esp_gen.rtf")))
    End Sub
End Class
