Imports System.Windows.Forms
Imports Xunit

''' <summary>
''' The installation documents (Instalaciones), opened from the execution project's menu on a new work: each saves what is typed,
''' gives it back on reopening and writes it into its document.
''' </summary>
Public Class InstalacionesTests
    Implements IDisposable

    Private ReadOnly principal As New Programa

    Public Sub Dispose() Implements IDisposable.Dispose
        principal.Dispose()
    End Sub

    Private Shared Sub Perder_o_foco(ByVal c As Control)
        GetType(Control).GetMethod("OnLostFocus", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(c, New Object() {EventArgs.Empty})
    End Sub

    Private Shared Function Texto(ByVal f As Form) As RichTextBox
        Return CType(Programa.Control(f, "TextControl_011"), controles.TextControl_01).TextControl
    End Function

    Private Function Documento(ByVal nome As String, Optional ByVal lingua As String = "esp") As String
        Return Programa.Documento(IO.Path.Combine(principal.ruta, "01 Memoria", "Justificativa", nome & "_" & lingua & "_gen.rtf"))
    End Function

    ''' <summary>Answers the next modal window of type T that the code opens, then closes it with OK.</summary>
    Private Shared Sub Responder(Of T As Form)(ByVal resposta As Action(Of T))
        Dim reloxo As New Timer With {.Interval = 50}
        AddHandler reloxo.Tick, Sub()
                                    For Each aberto As Form In Application.OpenForms
                                        If TypeOf aberto Is T Then
                                            reloxo.Stop()
                                            resposta(CType(aberto, T))
                                            aberto.DialogResult = DialogResult.OK
                                            Exit For
                                        End If
                                    Next
                                End Sub
        reloxo.Start()
    End Sub

    ''' <summary>A storey and two rooms, as the programme of needs saves them.</summary>
    Private Sub Locais()
        BD_temporal.Executar(principal.P(), "INSERT INTO Pro_Nec_Niv_Tab (util, total) VALUES (?, ?)", "90", "110")
        BD_temporal.Executar(principal.P(), "INSERT INTO Pro_Nec_Niv_Loc_Tab (id_nivel, nombre_local, superficie_local) VALUES (0, ?, '4')", "Aseo")
        BD_temporal.Executar(principal.P(), "INSERT INTO Pro_Nec_Niv_Loc_Tab (id_nivel, nombre_local, superficie_local) VALUES (1, ?, '6')", "Baño")
    End Sub

    ''' <summary>Adds a row per "name:flow:room index" as the window's add link does, and types it in.</summary>
    Private Shared Sub Aparatos(ByVal f As Form, ByVal ParamArray aparatos As String())
        Dim lista As Control = Programa.Control(f, "Panel_aparatos")
        For Each aparato As String In aparatos
            Premer(f, "LinkLabel_Anhadir_Aparato")
            Dim n As Integer = lista.Controls.Count - 3
            lista.Controls(n).Text = aparato.Split(":"c)(0)
            CType(lista.Controls(n + 1), ComboBox).SelectedIndex = CInt(aparato.Split(":"c)(2))
            lista.Controls(n + 2).Text = aparato.Split(":"c)(1)
        Next
    End Sub

    ''' <summary>Reopens the window, moves its first appliance to the second room with a flow of 0,15, closes it
    ''' without saving and reopens it: the first appliance's name, room and flow.</summary>
    Private Function Aparato_cambiado_ao_pechar(ByVal ligazon As String) As String()
        Dim lista As Control = Programa.Control(principal.Volver_abrir("lb_proyecto_ejecucion", ligazon), "Panel_aparatos")
        CType(lista.Controls(1), ComboBox).SelectedIndex = 1
        lista.Controls(2).Text = "0,15"
        lista = Programa.Control(principal.Volver_abrir("lb_proyecto_ejecucion", ligazon), "Panel_aparatos")
        Return lista.Controls.Cast(Of Control)().Take(3).Select(Function(c) c.Text).ToArray()
    End Function

    <Fact>
    Public Sub A_calefaccion_lista_os_locais_do_programa_de_necesidades_e_garda_as_suas_perdas()
        principal.Novo_proxecto("Obra calefaccion")
        ' The rooms as the programme of needs saves them.
        BD_temporal.Executar(principal.P(), "INSERT INTO Pro_Nec_Niv_Loc_Tab (id_nivel, nombre_local, superficie_local) VALUES (0, ?, '20')", "Salon")
        BD_temporal.Executar(principal.P(), "INSERT INTO Pro_Nec_Niv_Loc_Tab (id_nivel, nombre_local, superficie_local) VALUES (0, ?, '12')", "Cocina")
        Dim f As Form = principal.Abrir("lb_proyecto_ejecucion", "LinkLabel10")
        Dim locais As Control = Programa.Control(f, "panel_locales")
        Assert.Equal(2, locais.Controls.Count)
        ' The work is not placed on the map: with no climatic zone the degree-days are not warned of.
        For Each caixa As String In {"txt_interior_local_calefactado:20", "txt_exterior_temp_exterior:0", "txt_exterior_temp_grados_dia:1500"}
            Dim t As Control = CType(f.GetType().GetProperty(caixa.Split(":"c)(0), Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(f), Control)
            t.Text = caixa.Split(":"c)(1)
            Assert.Empty(CTE_HETests.Avisos(Sub() Perder_o_foco(t)))
        Next
        CType(locais.Controls(0), controles.control_locales_calefaccion).ck.Checked = True
        CType(locais.Controls(0), controles.control_locales_calefaccion).tb_volumen.Text = "50"
        ' 20 degrees inside, 0 outside: a wall of 50 m2 with U = 1 to the south loses 1.1 x 1000 W.
        Dim salon As controles.control_perdidas_local = CType(Programa.Control(f, "Panel_perdidas").Controls(0), controles.control_perdidas_local)
        ' Air changes typed for a room with no walls yet stay when its losses are accepted again (1 x 50 m3 x 20 degrees
        ' x 0,24 x 1,24 / 0,86, times 1,1), then go back to none.
        Responder(Of Instalaciones.frm_calefaccion_perdidas_CTE)(Sub(perdas) Programa.Control(perdas, "tb_renovaciones").Text = "1")
        salon.btn_perdida.PerformClick()
        Responder(Of Instalaciones.frm_calefaccion_perdidas_CTE)(Sub(perdas) CType(Programa.Control(perdas, "Button1"), Button).PerformClick())
        salon.btn_perdida.PerformClick()
        Assert.Equal("380,651", salon.txt_perdidas.Text)
        Responder(Of Instalaciones.frm_calefaccion_perdidas_CTE)(Sub(perdas) Programa.Control(perdas, "tb_renovaciones").Text = "0")
        salon.btn_perdida.PerformClick()
        Responder(Of Instalaciones.frm_calefaccion_perdidas_CTE)(Sub(perdas)
                                                                   ReDim perdas.array_cerramientos(0)
                                                                   perdas.array_cerramientos(0).sNombre_cerr = "Muro"
                                                                   perdas.array_cerramientos(0).dKc = 1
                                                                   perdas.array_cerramientos(0).dSuperficie = 50
                                                                   perdas.array_cerramientos(0).sOrientacion = "S"
                                                                   perdas.array_cerramientos(0).iExterior = 2
                                                               End Sub)
        salon.btn_perdida.PerformClick()
        Assert.Equal("1100", salon.txt_perdidas.Text)
        Texto(f).Text = "Caldeira de gas natural"
        CType(Programa.Control(f, "WinButton1"), Button).PerformClick()

        Assert.Equal(1100.0, CDbl(BD_temporal.Ler(principal.P(), "SELECT Perdida FROM Ins_Cal_Loc_Tab_CTE WHERE Local_CTE = ?", "Salon").Rows(0)(0)))
        f = principal.Volver_abrir("lb_proyecto_ejecucion", "LinkLabel10")
        Assert.True(CType(Programa.Control(f, "panel_locales").Controls(0), controles.control_locales_calefaccion).ck.Checked)
        Assert.Equal("1100", CType(Programa.Control(f, "Panel_perdidas").Controls(0), controles.control_perdidas_local).txt_perdidas.Text)
        CType(Programa.Control(f, "WinButton2"), Button).PerformClick()
        Assert.Contains("Caldeira de gas natural", Documento("instal_calefaccion_CTE"))
        ' In Galician the hints under the areas and the temperatures speak Galician.
        principal.Elemento("MenuItemFerramentasIdiomaGalego").PerformClick()
        BD_temporal.Executar(principal.P(), "UPDATE Datos_Localizacion SET zona_temp_grados_dia = ?", "C")
        f = principal.Volver_abrir("lb_proyecto_ejecucion", "LinkLabel10")
        Assert.StartsWith("Estas superficies obtéñense", Programa.Control(f, "lb_sup_info").Text)
        ' A heated room's volume left empty is warned of in Galician.
        Dim volume As TextBox = CType(Programa.Control(f, "panel_locales").Controls(0), controles.control_locales_calefaccion).tb_volumen
        volume.Text = ""
        Dim avisos As List(Of String) = CTE_HETests.Avisos(Sub() Perder_o_foco(volume))
        volume.Text = "50"
        Assert.Equal({"Escriba o volume."}, avisos)
        ' In zone C the stored 1500 degree-days are warned of, with the zone's range.
        Dim graos As Control = CType(f.GetType().GetProperty("txt_exterior_temp_grados_dia", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(f), Control)
        Assert.Equal({"Os graos-día de calefacción deben estar entre 801 e 1300"}, CTE_HETests.Avisos(Sub() Perder_o_foco(graos)))
        Assert.StartsWith("A temperatura exterior e a temperatura do terreo", Programa.Control(f, "lbl_info").Text)
        ' And so does the losses dialog, its caption and its wall's outside list.
        Dim titulo As String = "", exterior As String = ""
        Responder(Of Instalaciones.frm_calefaccion_perdidas_CTE)(Sub(perdas)
                                                                   titulo = Programa.Control(perdas, "Label1").Text
                                                                   exterior = CType(Programa.Control(perdas, "cb_temp_ext"), ComboBox).Items(1).ToString()
                                                               End Sub)
        CType(Programa.Control(f, "Panel_perdidas").Controls(0), controles.control_perdidas_local).btn_perdida.PerformClick()
        Assert.Equal("Perdas do local", titulo)
        Assert.Equal("Local non calefactado", exterior)
        ' The gains dialog as well, its use list too.
        Dim uso As String = ""
        Responder(Of Instalaciones.frm_calefaccion_ganancias)(Sub(ganancias)
                                                                  titulo = Programa.Control(ganancias, "Label1").Text
                                                                  exterior = Programa.Control(ganancias, "Label9").Text
                                                                  uso = CType(Programa.Control(ganancias, "ComboBox4"), ComboBox).Items(0).ToString()
                                                              End Sub)
        CType(Programa.Control(f, "Panel_perdidas").Controls(0), controles.control_perdidas_local).btn_ganancia.PerformClick()
        Assert.Equal("Ganancias do local", titulo)
        Assert.Equal("Total ganancias por ocupación", exterior)
        Assert.Equal("Vivendas", uso)
        ' Its link to the programme of needs opens it in Galician too.
        Programa.Clic(Programa.Control(Programa.Control(f, "Control_ir_a_02"), "Lbl_axuda"))
        Dim programa_necesidades As Form = principal.f.MdiChildren.OfType(Of Proyecto_Basico.Form_Proyecto_Basico_programa_necesidades)().Single()
        Assert.Equal("Seguinte", Programa.Control(programa_necesidades, "LinkLabel_siguiente").Text)
        programa_necesidades.Close()
        ' Assisted, Grabar shows no message (the catalogue names each temperature's box).
        CType(Programa.Control(f, "Radio_01_asistencia"), RadioButton).Checked = True
        Assert.Empty(CTE_HETests.Avisos(Sub() CType(Programa.Control(f, "WinButton1"), Button).PerformClick()))
        Assert.Contains("Situaci\'f3n: R\'faa Nova n\'famero 3, Lugo\par", Documento("instal_calefaccion_CTE", "gal"))
        ' It has its title, and each heated room and closure its row under the columns' labels.
        Dim xerado As String = Documento("instal_calefaccion_CTE", "gal")
        Assert.Contains("{\b Instalaci\'f3n de calefacci\'f3n}\par", xerado)
        Assert.Contains("{\b Local}\cell\pard\intbl {\b Superficie (m\'b2)}", xerado)
        Assert.Contains("Salon\cell\pard\intbl 20\cell\pard\intbl 50\cell\pard\intbl 1100\cell\pard\intbl 1100\cell\pard\intbl 0\cell\row", xerado)
        Assert.Contains("Muro\cell\pard\intbl 1\cell\row", xerado)
        ' And the typed temperatures, each after its label.
        Assert.Contains("Temperatura exterior (\'b0C): 0\par", xerado)
        Assert.Contains("Temperatura interior en locais calefactados (\'b0C): 20\par", xerado)
        ' The emitters dialog lists the user's own radiators under its brand, and its new-radiator window, which speaks
        ' the work's language too, adds one there; the room takes it.
        Dim radiadores As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & IO.Path.Combine(BD_temporal.Cartafol_de_traballo(), "bd", "bd_radiadores.mdb"))
        BD_temporal.Executar(radiadores, "DELETE FROM radiadores_usuario")
        Dim radiador As String = "", marca As String = ""
        Responder(Of Instalaciones.frm_calefaccion_emisores)(Sub(emisores)
                                                                 Dim reloxo As New Timer With {.Interval = 50}
                                                                 AddHandler reloxo.Tick, Sub()
                                                                                             For Each aberto As Form In Application.OpenForms
                                                                                                 If TypeOf aberto Is Instalaciones.Form_engadir_radiador Then
                                                                                                     reloxo.Stop()
                                                                                                     radiador = aberto.Text
                                                                                                     Programa.Control(aberto, "txt_nombre_radiador").Text = "Panel 600"
                                                                                                     Programa.Control(aberto, "txt_w_h").Text = "1000"
                                                                                                     Perder_o_foco(Programa.Control(aberto, "txt_w_h"))
                                                                                                     CType(Programa.Control(aberto, "btn_Aceptar"), Button).PerformClick()
                                                                                                     Exit For
                                                                                                 End If
                                                                                             Next
                                                                                         End Sub
                                                                 reloxo.Start()
                                                                 marca = Programa.Control(emisores, "ccf_marcas").Text
                                                                 Premer(emisores, "LinkLabel_Anhadir_Aparato")
                                                             End Sub)
        Dim salon_gal As controles.control_perdidas_local = CType(Programa.Control(f, "Panel_perdidas").Controls(0), controles.control_perdidas_local)
        salon_gal.btn_emisor.PerformClick()
        Assert.Equal("Novo radiador", radiador)
        Assert.Equal("Definidos polo usuario", marca)
        Assert.Equal("Panel 600", salon_gal.txt_emisores.Text)
        ' Accepted with every radiator removed, the room keeps its emitter (not the one removed last), in the document too.
        BD_temporal.Executar(radiadores, "INSERT INTO radiadores_usuario (nombre, w_h) VALUES (?, ?)", "Toalleiro Lúa 500", "95,5")
        Responder(Of Instalaciones.frm_calefaccion_emisores)(Sub(emisores)
                                                                 Premer(emisores, "LinkLabel_Eliminar_aparato")
                                                                 Premer(emisores, "LinkLabel_Eliminar_aparato")
                                                             End Sub)
        salon_gal.btn_emisor.PerformClick()
        Assert.Equal("Panel 600", salon_gal.txt_emisores.Text)
        Responder(Of Instalaciones.frm_calefaccion_emisores)(Sub(emisores) Assert.Equal(0, CType(Programa.Control(emisores, "ccf_usuario_nome_radiador"), ComboBox).Items.Count))
        salon_gal.btn_emisor.PerformClick()
        CTE_HETests.Avisos(Sub() CType(Programa.Control(f, "WinButton1"), Button).PerformClick())
        Assert.Contains("Salon\cell\pard\intbl Panel 600\cell\pard\intbl 2\cell\pard\intbl 1000\cell\row", Documento("instal_calefaccion_CTE", "gal"))
        ' A room no longer heated stays so when the window is closed without Grabar.
        CType(Programa.Control(f, "panel_locales").Controls(0), controles.control_locales_calefaccion).ck.Checked = False
        f = principal.Volver_abrir("lb_proyecto_ejecucion", "LinkLabel10")
        Assert.False(CType(Programa.Control(f, "panel_locales").Controls(0), controles.control_locales_calefaccion).ck.Checked)
    End Sub

    ''' <summary>A comma typed first in a heated room's volume box (as ",5" starts) is no number yet: the room keeps its volume
    ''' (before: the box's handler threw an invalid cast).</summary>
    <Fact>
    Public Sub A_calefaccion_conserva_o_volume_ao_teclear_unha_coma()
        principal.Novo_proxecto("Obra coma calefaccion")
        BD_temporal.Executar(principal.P(), "INSERT INTO Pro_Nec_Niv_Loc_Tab (id_nivel, nombre_local, superficie_local) VALUES (0, ?, '20')", "Salon")
        Dim f As Form = principal.Abrir("lb_proyecto_ejecucion", "LinkLabel10")
        Dim local As controles.control_locales_calefaccion = CType(Programa.Control(f, "panel_locales").Controls(0), controles.control_locales_calefaccion)
        local.ck.Checked = True
        local.tb_volumen.Text = "50"
        local.tb_volumen.Text = ","
        CType(Programa.Control(f, "WinButton1"), Button).PerformClick()
        Assert.Equal(50.0, CDbl(BD_temporal.Ler(principal.P(), "SELECT Volumen FROM Ins_Cal_Loc_Tab_CTE").Rows(0)(0)))
    End Sub

    <Fact>
    Public Sub A_calefaccion_sen_locais_pide_definilos_na_lingua_da_obra()
        principal.Novo_proxecto("Obra sen locais")
        principal.Elemento("MenuItemFerramentasIdiomaGalego").PerformClick()
        Dim f As Form = principal.Abrir("lb_proyecto_ejecucion", "LinkLabel10")
        Assert.Equal("Defina os locais no Programa de necesidades", Programa.Control(f, "panel_locales").Controls(0).Text)
        principal.Elemento("MenuItemFerramentasIdiomaEspanol").PerformClick()
        Assert.Equal("Defina los locales en Programa de necesidades", Programa.Control(f, "panel_locales").Controls(0).Text)
    End Sub

    <Fact>
    Public Sub A_electricidade_garda_as_seccions_e_o_texto_e_o_documento_ten_o_texto()
        principal.Novo_proxecto("Obra electricidade")
        Dim f As Form = principal.Abrir("lb_proyecto_ejecucion", "LinkLabel11")
        Assert.Equal("Memoria de instalaciones para vivienda unifamiliar. Electricidad", Programa.Control(f, "lb_titulo").Text)
        Dim acometida As Instalaciones.Ctrl_seccion_item = CType(Programa.Control(f, "Ctrl_seccion_item_01"), Instalaciones.Ctrl_seccion_item)
        acometida.Tipo_de_conductor = "Cobre"
        acometida.Seccion = "16"
        Programa.Control(f, "Tb_potencia_total").Text = "9,2 kW"
        Texto(f).Text = "Cadro xeral na entrada"
        CType(Programa.Control(f, "WinButton1"), Button).PerformClick()

        f = principal.Volver_abrir("lb_proyecto_ejecucion", "LinkLabel11")
        acometida = CType(Programa.Control(f, "Ctrl_seccion_item_01"), Instalaciones.Ctrl_seccion_item)
        Assert.Equal("Cobre", acometida.Tipo_de_conductor)
        Assert.Equal("16", acometida.Seccion)
        Assert.Equal("9,2 kW", Programa.Control(f, "Tb_potencia_total").Text)
        Assert.Contains("Cadro xeral na entrada", Texto(f).Text)
        CType(Programa.Control(f, "WinButton2"), Button).PerformClick()
        Assert.Contains("Cadro xeral na entrada", Documento("instal_electricidad"))
        ' Assisted, each conductor's type and section print in its row, under its name.
        CType(Programa.Control(f, "Radio_01_asistencia"), RadioButton).Checked = True
        CType(Programa.Control(f, "WinButton1"), Button).PerformClick()
        Assert.Contains("Acometida\cell\pard\intbl Cobre\cell\pard\intbl 16\cell\row", Documento("instal_electricidad"))
        Assert.Contains("Potencia activa total del edificio: 9,2 kW\par", Documento("instal_electricidad"))
        ' A power typed and not yet saved prints on Visualizar, as the conductors do.
        Programa.Control(f, "Tb_potencia_total").Text = "11,5 kW"
        CType(Programa.Control(f, "WinButton2"), Button).PerformClick()
        Assert.Contains("Potencia activa total del edificio: 11,5 kW\par", Documento("instal_electricidad"))
        ' A conductor's type with "&" and "<": no message, and it prints as typed.
        CType(Programa.Control(f, "Ctrl_seccion_item_04"), Instalaciones.Ctrl_seccion_item).Tipo_de_conductor = "H07V-K & <750 V>"
        Assert.Empty(CTE_HETests.Avisos(Sub() CType(Programa.Control(f, "WinButton1"), Button).PerformClick()))
        Assert.Contains("Circuito C1\cell\pard\intbl H07V-K & <750 V>\cell", Documento("instal_electricidad"))
        ' Switched to Galician with the window open, the conductors' names speak Galician.
        principal.Elemento("MenuItemFerramentasIdiomaGalego").PerformClick()
        Assert.Equal("Derivación individual empotrada baixo tubo", CType(Programa.Control(f, "Ctrl_seccion_item_02"), Instalaciones.Ctrl_seccion_item).Denominacion)
    End Sub

    <Fact>
    Public Sub As_telecomunicacions_gardan_as_vivendas_e_o_texto_e_o_documento_ten_o_texto()
        principal.Novo_proxecto("Obra teleco")
        Dim f As Form = principal.Abrir("lb_proyecto_ejecucion", "LinkLabel12")
        Dim vivendas As Control = Programa.Control(f, "Tb_num_viviendas")
        vivendas.Text = "30"
        Perder_o_foco(vivendas)
        Texto(f).Text = "Recinto no baixo"
        CType(Programa.Control(f, "WinButton1"), Button).PerformClick()

        f = principal.Volver_abrir("lb_proyecto_ejecucion", "LinkLabel12")
        Assert.Equal("30", Programa.Control(f, "Tb_num_viviendas").Text)
        Assert.Contains("Recinto no baixo", Texto(f).Text)
        CType(Programa.Control(f, "WinButton2"), Button).PerformClick()
        Assert.Contains("Recinto no baixo", Documento("instal_teleco"))
        ' Assisted, the document has its title, the work's location and the entrance box's size, each under its label,
        ' and no text mark.
        CType(Programa.Control(f, "Radio_01_asistencia"), RadioButton).Checked = True
        CType(Programa.Control(f, "WinButton1"), Button).PerformClick()
        Assert.Contains("{\b Instalaci\'f3n de telecomunicaciones}\par\par", Documento("instal_teleco"))
        Assert.Contains("Situaci\'f3n: R\'faa Nova n\'famero 3, Lugo\par", Documento("instal_teleco"))
        Assert.Contains("Dimensiones de la arqueta de entrada (mm): 600x600x800\par", Documento("instal_teleco"))
        Assert.DoesNotContain("mem_texto_rtf_mem", Documento("instal_teleco"))
        ' With the dwellings box left empty, the one-dwelling box and ducts.
        Programa.Control(f, "Tb_num_viviendas").Text = ""
        CType(Programa.Control(f, "WinButton1"), Button).PerformClick()
        Assert.Contains("Dimensiones de la arqueta de entrada (mm): 400x400x600\par", Documento("instal_teleco"))
        Assert.Contains("N\'famero de conductos de la canalizaci\'f3n externa: 3\par", Documento("instal_teleco"))
        ' A count typed after Grabar is kept when the window is closed.
        Programa.Control(f, "Tb_num_viviendas").Text = "12"
        Perder_o_foco(Programa.Control(f, "Tb_num_viviendas"))
        Assert.Equal("12", Programa.Control(principal.Volver_abrir("lb_proyecto_ejecucion", "LinkLabel12"), "Tb_num_viviendas").Text)
        ' In Galician the window speaks Galician.
        principal.Elemento("MenuItemFerramentasIdiomaGalego").PerformClick()
        f = principal.Volver_abrir("lb_proyecto_ejecucion", "LinkLabel12")
        Assert.Equal("Memoria de instalacións para vivenda unifamiliar. Telecomunicacións", Programa.Control(f, "lb_titulo").Text)
        ' A count that is no number is warned of in Galician, and the box is cleared.
        Programa.Control(f, "Tb_num_viviendas").Text = "trinta"
        Assert.Equal({"O valor escrito non é un número válido."}, CTE_HETests.Avisos(Sub() Perder_o_foco(Programa.Control(f, "Tb_num_viviendas"))))
        Assert.Equal("", Programa.Control(f, "Tb_num_viviendas").Text)
    End Sub

    <Fact>
    Public Sub A_auga_quente_garda_o_texto_e_visualiza_o_seu_documento()
        principal.Novo_proxecto("Obra auga quente")
        Dim f As Form = principal.Abrir("lb_proyecto_ejecucion", "LinkLabel8")
        Texto(f).Text = "Acumulador de 150 litros"
        CType(Programa.Control(f, "WinButton1"), Button).PerformClick()
        IO.File.Delete(IO.Path.Combine(principal.ruta, "01 Memoria", "Justificativa", "Auga_Quente_esp_gen.rtf"))

        f = principal.Volver_abrir("lb_proyecto_ejecucion", "LinkLabel8")
        Assert.Contains("Acumulador de 150 litros", Texto(f).Text)
        CType(Programa.Control(f, "Buttonvisualizar"), Button).PerformClick()
        Assert.Contains("Acumulador de 150 litros", Documento("Auga_Quente"))
        ' The flow help opens once a click.
        Dim axuda As Form = CType(f.GetType().GetField("form_axuda_caudales", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(f), Form)
        Dim vistas As Integer = 0
        AddHandler axuda.VisibleChanged, Sub() If axuda.Visible Then vistas += 1
        CTE_HETests.Avisos(Sub() Programa.Clic(Programa.Control(f, "Lbl_axuda")))
        Assert.Equal(1, vistas)
        ' With no rooms in the programme of needs, adding an appliance asks for them there.
        Assert.Equal({"Defina los locales en el Programa de necesidades."}, CTE_HETests.Avisos(Sub() Premer(f, "LinkLabel_Anhadir_Aparato")))
        ' Assisted, on the rooms the programme of needs saves: the title, and each appliance on its own row.
        Locais()
        f = principal.Volver_abrir("lb_proyecto_ejecucion", "LinkLabel8")
        CType(Programa.Control(f, "Radio_01_asistencia"), RadioButton).Checked = True
        Aparatos(f, "Lavabo:0,1:0", "Ducha:0,2:1")
        Programa.Control(f, "TextBoxCaudal_aparato").Text = "0,15"
        CType(Programa.Control(f, "WinButton1"), Button).PerformClick()
        Dim xerado As String = Documento("Auga_Quente")
        Assert.Contains("{\b Instalaci\'f3n de agua caliente sanitaria}\par", xerado)
        Assert.Contains("Lavabo\cell\pard\intbl 0,1\cell\pard\intbl (PB) Aseo\cell\row", xerado)
        Assert.Contains("Ducha\cell\pard\intbl 0,2\cell\pard\intbl (P 1) Ba\'f1o\cell\row", xerado)
        Assert.Contains("Caudales en aparatos no definidos (l/s): 0,15\par", xerado)
        ' A flow typed and not yet saved prints on Visualizar, as the appliances do.
        Programa.Control(f, "TextBoxCaudal_aparato").Text = "0,25"
        CType(Programa.Control(f, "Buttonvisualizar"), Button).PerformClick()
        Assert.Contains("Caudales en aparatos no definidos (l/s): 0,25\par", Documento("Auga_Quente"))
        ' An appliance's room and flow changed after reopening are kept when the window is closed.
        Assert.Equal({"Lavabo", "(P 1) Baño", "0,15"}, Aparato_cambiado_ao_pechar("LinkLabel8"))
        principal.Elemento("MenuItemFerramentasIdiomaGalego").PerformClick()
        f = principal.Volver_abrir("lb_proyecto_ejecucion", "LinkLabel8")
        Assert.StartsWith("Distancias entre soportes de tubaxes", Programa.Control(f, "WinLabel4").Text)
        CType(Programa.Control(f, "Radio_01_asistencia"), RadioButton).Checked = True
        CType(Programa.Control(f, "WinButton1"), Button).PerformClick()
        xerado = Documento("Auga_Quente", "gal")
        Assert.Contains("{\b Instalaci\'f3n de auga quente sanitaria}\par", xerado)
        Assert.Contains("Ducha\cell\pard\intbl 0,2\cell\pard\intbl (P 1) Ba\'f1o\cell\row", xerado)
    End Sub

    <Fact>
    Public Sub A_auga_fria_asistida_imprime_o_titulo_e_cada_aparato_na_sua_fila()
        principal.Novo_proxecto("Obra auga fria")
        Locais()
        Dim f As Form = principal.Abrir("lb_proyecto_ejecucion", "LinkLabel7")
        CType(Programa.Control(f, "Radio_01_asistencia"), RadioButton).Checked = True
        Aparatos(f, "Fregadero:0,2:0", "Ducha:0,1:1")
        Programa.Control(f, "TextBoxEntidad").Text = "Augas de Lugo & Cía"
        Programa.Control(f, "TextBoxCaudal_aparato").Text = "< 0,15"
        ' The pressure group's make and model (same table), its location and the 'Otros' text.
        For Each caixa As String In {"txt_pre_marca:Grundfos", "txt_pre_modelo:MQ 3-35", "txt_cau_ins_stuacion:Soto", "txt_red_otro:Bomba"}
            CType(f.GetType().GetProperty(caixa.Split(":"c)(0), Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(f), Control).Text = caixa.Split(":"c)(1)
        Next
        ' The pressure's answer (which answers the flow's too): Grabar shows no message, and the document prints both.
        CType(f.GetType().GetProperty("radio_pre_ins", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(f), RadioButton).Checked = True
        Assert.Empty(CTE_HETests.Avisos(Sub() CType(Programa.Control(f, "btn_grabar_datos"), Button).PerformClick()))
        Dim xerado As String = Documento("instal_aguaf")
        Assert.Contains("Entidad propietaria de la red urbana: Augas de Lugo & C\'eda\par", xerado)
        Assert.Contains("Caudal del aparato no definido (l/s): < 0,15\par", xerado)
        Assert.Contains("{\b Instalaci\'f3n de agua fr\'eda}\par", xerado)
        Assert.Contains("Fregadero\cell\pard\intbl 0,2\cell\pard\intbl (PB) Aseo\cell\row", xerado)
        Assert.Contains("Ducha\cell\pard\intbl 0,1\cell\pard\intbl (P 1) Ba\'f1o\cell\row", xerado)
        ' The supply type and the flows' sum, each after its label.
        Assert.Contains("Tipo de suministro de la vivienda: A\par", xerado)
        Assert.Contains("Suma de caudales de la vivienda (l/s): 0,3\par", xerado)
        Assert.Contains("Caudal de la red: Es insuficiente para abastecer al edificio\par", xerado)
        Assert.Contains("Presi\'f3n de la red: Es insuficiente; se proyecta un grupo de presi\'f3n\par", xerado)
        ' The pressure group's make, model and location, each after its label.
        Assert.Contains("Marca del grupo de presi\'f3n: Grundfos\par", xerado)
        Assert.Contains("Modelo del grupo de presi\'f3n: MQ 3-35\par", xerado)
        Assert.Contains("Situaci\'f3n del grupo de presi\'f3n: Soto\par", xerado)
        Assert.DoesNotContain("Otros:", xerado)
        ' Answered sufficient, the boxes it hides print nothing (before: 'Marca del grupo de presión: Grundfos' under it).
        CType(f.GetType().GetProperty("radio_pre_suf", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(f), RadioButton).Checked = True
        CType(Programa.Control(f, "btn_grabar_datos"), Button).PerformClick()
        xerado = Documento("instal_aguaf")
        Assert.Contains("Presi\'f3n de la red: Es suficiente", xerado)
        Assert.DoesNotContain("grupo de presi\'f3n:", xerado)
        ' Each typed value of the supply network comes back on reopening.
        f = principal.Volver_abrir("lb_proyecto_ejecucion", "LinkLabel7")
        Assert.Equal("Augas de Lugo & Cía", Programa.Control(f, "TextBoxEntidad").Text)
        For Each caixa As String In {"txt_pre_marca:Grundfos", "txt_pre_modelo:MQ 3-35", "txt_cau_ins_stuacion:Soto"}
            Assert.Equal(caixa.Split(":"c)(1), CType(f.GetType().GetProperty(caixa.Split(":"c)(0), Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(f), Control).Text)
        Next
        ' So do an appliance's room and flow changed then, when the window is closed.
        Assert.Equal({"Fregadero", "(P 1) Baño", "0,15"}, Aparato_cambiado_ao_pechar("LinkLabel7"))
        f = principal.f.m_frm_actual
        ' Switched to Galician with the window open, the pressure group's location speaks Galician.
        principal.Elemento("MenuItemFerramentasIdiomaGalego").PerformClick()
        Assert.Equal("Situación do grupo de presión", CType(f.GetType().GetProperty("lbl_cau_ins_marca", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(f), Control).Text)
    End Sub

    <Fact>
    Public Sub O_saneamento_garda_o_texto_e_visualiza_o_seu_documento()
        principal.Novo_proxecto("Obra saneamento")
        Dim f As Form = principal.Abrir("lb_proyecto_ejecucion", "LinkLabel9")
        Texto(f).Text = "Rede separativa"
        CType(Programa.Control(f, "WinButton1"), Button).PerformClick()
        f = principal.Volver_abrir("lb_proyecto_ejecucion", "LinkLabel9")
        Assert.Contains("Rede separativa", Texto(f).Text)
        CType(Programa.Control(f, "WinButton2"), Button).PerformClick()
        Assert.Contains("Rede separativa", Documento("instal_saneamiento"))
        ' Assisted, the document has its title.
        CType(Programa.Control(f, "Radio_01_asistencia"), RadioButton).Checked = True
        CType(Programa.Control(f, "WinButton1"), Button).PerformClick()
        Assert.Contains("{\b Instalaci\'f3n de saneamiento}\par\par", Documento("instal_saneamiento"))
        ' In Galician the design criteria's headings speak Galician.
        principal.Elemento("MenuItemFerramentasIdiomaGalego").PerformClick()
        f = principal.Volver_abrir("lb_proyecto_ejecucion", "LinkLabel9")
        Assert.StartsWith("Na rede de pequena evacuación", Programa.Control(f, "Label_red_pequenha_evacuacion").Text)
        Assert.StartsWith("Na rede de colectores", Programa.Control(f, "Label1").Text)
    End Sub

    <Fact>
    Public Sub A_proteccion_contra_incendios_asistida_non_imprime_a_marca_do_texto_e_en_texto_leva_o_texto_escrito()
        principal.Novo_proxecto("Obra incendios")
        ' The useful and built areas as the programme of needs saves them.
        BD_temporal.Executar(principal.P(), "INSERT INTO Pro_Nec_Niv_Tab (util, total) VALUES (?, ?)", "146", "183")
        Dim f As Form = principal.Abrir("lb_proyecto_basico", "LinkLabel19")
        CType(Programa.Control(f, "Radio_01_asistencia"), RadioButton).Checked = True
        CType(Programa.Control(f, "WinButton1"), Button).PerformClick()
        Dim xerado As String = Documento("instal_cpi")
        ' The assisted document has its title and each area its label; no empty line for the unknown situation.
        Assert.Contains("{\b Protecci\'f3n contra incendios}\par\par", xerado)
        Assert.Contains("Superficie construida (m\'b2): 183 \par", xerado)
        Assert.Contains("Superficie \'fatil (m\'b2): 146 \par", xerado)
        Assert.DoesNotContain("\par" & vbCrLf & "\par", xerado)
        Assert.DoesNotContain("mem_texto_rtf_mem", xerado)

        f = principal.Volver_abrir("lb_proyecto_basico", "LinkLabel19")
        CType(Programa.Control(f, "Radio_01_texto"), RadioButton).Checked = True
        Texto(f).Text = "Extintor en cada planta"
        ' Finalizar: the document stays finished after the window is closed.
        CType(Programa.Control(f, "WinButton2"), Button).PerformClick()
        xerado = Documento("instal_cpi")
        Assert.Contains("Extintor en cada planta", xerado)
        Assert.DoesNotContain("mem_texto_rtf_mem", xerado)
        Dim id_form As Integer = CType(f, formulario_resx.form_resx).Id_Form
        f = principal.Volver_abrir("lb_proyecto_basico", "LinkLabel19")
        Assert.Equal(2, CInt(BD_temporal.Ler(principal.P(), "SELECT estado FROM estados WHERE id_form = ? AND id_idioma = 0", id_form).Rows(0)(0)))
        principal.Elemento("MenuItemFerramentasIdiomaGalego").PerformClick()
        f = principal.Volver_abrir("lb_proyecto_basico", "LinkLabel19")
        Assert.StartsWith("Mem. de xustif. de cumprimento", Programa.Control(f, "lb_titulo").Text)
        Assert.StartsWith("Estas superficies obtéñense", Programa.Control(f, "lb_sup_info").Text)
    End Sub
End Class
