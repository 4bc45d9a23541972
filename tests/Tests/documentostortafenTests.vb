Public Class documentostortafenTests

    Public Sub New()
        Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
    End Sub

    ''' <summary>A project database with one agent chosen in each of the form's agent lists.</summary>
    Private Shared Function Proxecto_con_axentes(ByVal formulario As String, ByVal ParamArray listas() As String) As OleDb.OleDbConnection
        Dim sql As New List(Of String)
        sql.Add("INSERT INTO Agentes_LOE (Nombre, Apellido, NIF) VALUES ('Xoan', 'Pena', '11111111H')")
        sql.Add("INSERT INTO Datos_Proyecto (nombre_proy, direccion, numero_direccion, municipio, provincia) VALUES ('Casa', 'Rua Nova', '3', 'Lugo', 'Lugo')")
        Dim p As OleDb.OleDbConnection = BD_temporal.Copia("P_000001.mdb", sql.ToArray())
        For Each lista As String In listas
            BD_temporal.Executar(p, "INSERT INTO Agentes_Documentos_LOE (id_agente, nom_control, nom_documento) VALUES (1, ?, ?)", lista, formulario)
        Next
        Return p
    End Function

    <Fact>
    Public Sub A_factura_de_honorarios_suma_IVA_e_retencion_e_garda_as_partidas()
        Dim p As OleDb.OleDbConnection = Proxecto_con_axentes("frm_FacturaHonorarios", "Control_lista_axentes_cliente", "Control_lista_axentes_sociedad", "Control_lista_axentes_arquitecto")
        Dim cat As OleDb.OleDbConnection = BD_temporal.Copia("CAT.mdb")
        Dim proxecto As String = ProyectoBasicoTests.Cartafoles("\00 Documentos\Otros", "FacturaHonorarios_gal", "Factura @num_factura!")

        Using f As New documentos_tortafen.frm_FacturaHonorarios
            f.oConn_P = p
            f.oConn_CAT = cat
            f.ruta_proyecto = proxecto
            f.add_idioma("galego")
            f.Show()
            Dim anhadir As LinkLabel = CType(f.Controls.Find("link_anhadir", True)(0), LinkLabel)
            Dim metodo As Reflection.MethodInfo = GetType(LinkLabel).GetMethod("OnLinkClicked", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
            metodo.Invoke(anhadir, New Object() {New LinkLabelLinkClickedEventArgs(anhadir.Links(0))})
            Dim partida As controles.Control_fact_honor = CType(f.Controls.Find("Panel3", True)(0).Controls(0), controles.Control_fact_honor)
            partida.tb_desc.Text = "Proxecto basico"
            partida.tb_valor.Text = "1000"
            f.Controls.Find("tb_num_factura", True)(0).Text = "F-7"
            f.Controls.Find("tb_iva", True)(0).Text = "21"
            f.Controls.Find("tb_retencion", True)(0).Text = "15"
            Assert.Equal("1060", f.Controls.Find("lb_total", True)(0).Text)
            ProyectoBasicoTests.Premer(f, "Btn_grabar")
        End Using

        Dim t As DataTable = BD_temporal.Ler(p, "SELECT num_factura, iva, retencion FROM factura_honorarios")
        Assert.Equal("F-7", t.Rows(0)("num_factura").ToString())
        Assert.Equal("21", t.Rows(0)("iva").ToString())
        Dim obras As DataTable = BD_temporal.Ler(p, "SELECT concepto, valor FROM factura_honorarios_obras")
        Assert.Equal("Proxecto basico", obras.Rows(0)("concepto").ToString())
        Assert.Equal(1, BD_temporal.Ler(p, "SELECT * FROM estados WHERE ID_FORM = 17 AND ID_IDIOMA = 1 AND ESTADO = 1").Rows.Count)
        Assert.True(IO.File.Exists(proxecto & "/00 Documentos/Otros/FacturaHonorarios_gal_gen.rtf"))
    End Sub

    <Fact>
    Public Sub A_solicitude_de_visado_garda_o_expediente_e_o_pon_no_documento()
        Dim p As OleDb.OleDbConnection = Proxecto_con_axentes("frm_solicitud_visado", "Control_lista_axentes_cliente", "Control_lista_axentes_arquitecto")
        Dim cat As OleDb.OleDbConnection = BD_temporal.Copia("CAT.mdb")
        Dim proxecto As String = ProyectoBasicoTests.Cartafoles("\00 Documentos\Otros", "solicitud_visado_gal", "Expediente @expediente!")

        Using f As New documentos_tortafen.frm_solicitud_visado
            f.oConn_P = p
            f.oConn_G = p
            f.oConn_Cat = cat
            f.ruta_proyecto = proxecto
            f.add_idioma("galego")
            f.Show()
            f.Controls.Find("tb_expediente", True)(0).Text = "EXP-42"
            ProyectoBasicoTests.Premer(f, "btn_grabar")
        End Using

        Assert.Equal("EXP-42", BD_temporal.Ler(p, "SELECT expediente FROM tortafen_solicitud_visado").Rows(0)(0).ToString())
        Assert.Contains("Expediente EXP-42", ProyectoBasicoTests.Xerado(proxecto, "\00 Documentos\Otros", "solicitud_visado_gal"))
    End Sub
    <Fact>
    Public Sub O_certificado_de_solidez_garda_o_destino_do_local_e_o_certifica()
        Dim p As OleDb.OleDbConnection = Proxecto_con_axentes("frm_certificacion_solidez", "Control_lista_axentes_representante", "Control_lista_axentes_cliente", "Control_lista_axentes_arquitecto")
        Dim cat As OleDb.OleDbConnection = BD_temporal.Copia("CAT.mdb")
        Dim proxecto As String = ProyectoBasicoTests.Cartafoles("\00 Documentos\Otros", "certificacion_solidez_gal", "Local destinado a @local_funcion!, en @local_direccion!")

        Using f As New documentos_tortafen.frm_certificacion_solidez
            f.oConn_P = p
            f.oConn_G = p
            f.oConn_Cat = cat
            f.ruta_proyecto = proxecto
            f.add_idioma("galego")
            f.Show()
            f.Controls.Find("tb_destino_local", True)(0).Text = "oficina"
            ProyectoBasicoTests.Premer(f, "btn_grabar")
        End Using

        Assert.Equal("oficina", BD_temporal.Ler(p, "SELECT local_funcion FROM tortafen_certificacion_solidez").Rows(0)(0).ToString())
        Assert.Equal(1, BD_temporal.Ler(p, "SELECT * FROM estados WHERE ID_FORM = 7 AND ID_IDIOMA = 1 AND ESTADO = 1").Rows.Count)
        Assert.Contains("Local destinado a oficina, en Rua Nova 3", ProyectoBasicoTests.Xerado(proxecto, "\00 Documentos\Otros", "certificacion_solidez_gal"))
    End Sub
    <Fact>
    Public Sub A_ficha_estatistica_le_o_orzamento_e_remata_o_cuestionario()
        Dim p As OleDb.OleDbConnection = Proxecto_con_axentes("ficha_estadistica_edificacion", "Control_lista_axentes_cliente")
        Dim bd As New Acceso_datos.Acceso_datos
        bd.conexion = p
        Assert.Equal("", bd.ejecuta_actualizacion("INSERT INTO Presupuesto_basico (pem, pec) VALUES ('100000', '143990')"))
        Dim cat As OleDb.OleDbConnection = BD_temporal.Copia("CAT.mdb")
        Dim proxecto As String = ProyectoBasicoTests.Cartafoles("\00 Documentos\Otros", "ficha_estadistica_edificacion_gal", "Promotor @nombre_cliente!")

        Using f As New documentos_tortafen.ficha_estadistica_edificacion
            f.oConexionP = p
            f.oConexionG = p
            f.oConn_CAT = cat
            f.ruta_proyecto = proxecto
            f.add_idioma("galego")
            f.Show()
            Assert.Equal("100000", f.Controls.Find("lb_presupuesto", True)(0).Text)
            f.Controls.Find("TextBox2", True)(0).Text = "4"
            ProyectoBasicoTests.Premer(f, "WinButton3")
        End Using

        Assert.Equal("4", BD_temporal.Ler(p, "SELECT texto FROM cuestionario_estadistica_textbox WHERE Panel = 'Panel2' AND indice = 0").Rows(0)(0).ToString())
        Assert.Equal(1, BD_temporal.Ler(p, "SELECT * FROM estados WHERE ID_FORM = 57 AND ID_IDIOMA = 1 AND ESTADO = 2").Rows.Count)
        Assert.Contains("Promotor Xoan", ProyectoBasicoTests.Xerado(proxecto, "\00 Documentos\Otros", "ficha_estadistica_edificacion_gal"))
    End Sub
    <Fact>
    Public Sub O_contrato_de_prestacion_de_servizos_garda_o_seu_estado_e_da_o_seu_documento()
        Dim p As OleDb.OleDbConnection = Proxecto_con_axentes("contrato_pres_serv", "Control_lista_axentes_representante", "Control_lista_axentes_cliente", "Control_lista_axentes_sociedad", "Control_lista_axentes_arquitecto")
        Dim cat As OleDb.OleDbConnection = BD_temporal.Copia("CAT.mdb")
        Dim proxecto As String = ProyectoBasicoTests.Cartafoles("\00 Documentos\Otros", "contrato_pres_serv_gal", "Documento")

        Using f As New documentos_tortafen.contrato_pres_serv
            f.oConexionP = p
            f.oConexionG = p
            f.oConn_CAT = cat
            f.ruta_proyecto = proxecto
            f.add_idioma("galego")
            f.Show()
            ProyectoBasicoTests.Premer(f, "btn_grabar")
        End Using

        Assert.Equal(1, BD_temporal.Ler(p, "SELECT * FROM estados WHERE ID_FORM = 1 AND ID_IDIOMA = 1 AND ESTADO = 1").Rows.Count)
        Assert.Contains("Documento", ProyectoBasicoTests.Xerado(proxecto, "\00 Documentos\Otros", "contrato_pres_serv_gal"))
    End Sub

    <Fact>
    Public Sub A_comunicacion_de_encargo_garda_o_seu_estado_e_da_o_seu_documento()
        Dim p As OleDb.OleDbConnection = Proxecto_con_axentes("frm_comunicacion_encargo", "Control_lista_axentes_sociedad", "Control_lista_axentes_arquitecto", "Control_lista_axentes_representante", "Control_lista_axentes_cliente")
        Dim cat As OleDb.OleDbConnection = BD_temporal.Copia("CAT.mdb")
        Dim proxecto As String = ProyectoBasicoTests.Cartafoles("\00 Documentos\Otros", "comunicacion_encargo_gal", "Documento")

        Using f As New documentos_tortafen.frm_comunicacion_encargo
            f.oConn_P = p
            f.oConn_G = p
            f.oConn_Cat = cat
            f.ruta_proyecto = proxecto
            f.add_idioma("galego")
            f.Show()
            ProyectoBasicoTests.Premer(f, "Btn_grabar")
        End Using

        Assert.Equal(1, BD_temporal.Ler(p, "SELECT * FROM estados WHERE ID_FORM = 18 AND ID_IDIOMA = 1 AND ESTADO = 1").Rows.Count)
        Assert.Contains("Documento", ProyectoBasicoTests.Xerado(proxecto, "\00 Documentos\Otros", "comunicacion_encargo_gal"))
    End Sub

    <Fact>
    Public Sub O_oficio_de_direccion_garda_o_seu_estado_e_da_o_seu_documento()
        Dim p As OleDb.OleDbConnection = Proxecto_con_axentes("ficha_oficio_direccion", "Control_lista_axentes_cliente", "Control_lista_axentes_arquitecto")
        Dim cat As OleDb.OleDbConnection = BD_temporal.Copia("CAT.mdb")
        Dim proxecto As String = ProyectoBasicoTests.Cartafoles("\00 Documentos\Otros", "ficha_oficio_direccion_gal", "Documento")

        Using f As New documentos_tortafen.ficha_oficio_direccion
            f.oConexionP = p
            f.oConexionG = p
            f.oConn_Cat = cat
            f.ruta_proyecto = proxecto
            f.add_idioma("galego")
            f.Show()
            ProyectoBasicoTests.Premer(f, "btn_grabar")
        End Using

        Assert.Equal(1, BD_temporal.Ler(p, "SELECT * FROM estados WHERE ID_FORM = 4 AND ID_IDIOMA = 1 AND ESTADO = 1").Rows.Count)
        Assert.Contains("Documento", ProyectoBasicoTests.Xerado(proxecto, "\00 Documentos\Otros", "ficha_oficio_direccion_gal"))
    End Sub

    <Fact>
    Public Sub O_certificado_final_de_obra_maior_garda_o_seu_estado_e_da_o_seu_documento()
        Dim p As OleDb.OleDbConnection = Proxecto_con_axentes("frm_final_direcc_obra_mayor", "Control_lista_axentes_arquitecto", "Control_lista_axentes_arquitecto_autor", "Control_lista_axentes_constructor", "Control_lista_axentes_cliente", "Control_lista_axentes_arquitecto_tecnico")
        Dim cat As OleDb.OleDbConnection = BD_temporal.Copia("CAT.mdb")
        Dim proxecto As String = ProyectoBasicoTests.Cartafoles("\00 Documentos\Otros", "final_direcc_obra_mayor_gal", "Documento")

        Using f As New documentos_tortafen.frm_final_direcc_obra_mayor
            f.oConn_P = p
            f.oConn_G = p
            f.oConn_Cat = cat
            f.ruta_proyecto = proxecto
            f.add_idioma("galego")
            f.Show()
            ProyectoBasicoTests.Premer(f, "btn_grabar")
        End Using

        Assert.Equal(1, BD_temporal.Ler(p, "SELECT * FROM estados WHERE ID_FORM = 5 AND ID_IDIOMA = 1 AND ESTADO = 1").Rows.Count)
        Assert.Contains("Documento", ProyectoBasicoTests.Xerado(proxecto, "\00 Documentos\Otros", "final_direcc_obra_mayor_gal"))
    End Sub

    <Fact>
    Public Sub O_recoñecemento_de_compatibilidade_garda_o_seu_estado_e_da_o_seu_documento()
        Dim p As OleDb.OleDbConnection = Proxecto_con_axentes("frm_reconocimiento_compatibilidad", "Control_lista_axentes_cliente", "Control_lista_axentes_arquitecto")
        Dim cat As OleDb.OleDbConnection = BD_temporal.Copia("CAT.mdb")
        Dim proxecto As String = ProyectoBasicoTests.Cartafoles("\00 Documentos\Otros", "reconocimiento_compatibilidad_gal", "Documento")

        Using f As New documentos_tortafen.frm_reconocimiento_compatibilidad
            f.oConn_P = p
            f.oConn_G = p
            f.oConn_Cat = cat
            f.ruta_proyecto = proxecto
            f.add_idioma("galego")
            f.Show()
            ProyectoBasicoTests.Premer(f, "btn_grabar")
        End Using

        Assert.Equal(1, BD_temporal.Ler(p, "SELECT * FROM estados WHERE ID_FORM = 19 AND ID_IDIOMA = 1 AND ESTADO = 1").Rows.Count)
        Assert.Contains("Documento", ProyectoBasicoTests.Xerado(proxecto, "\00 Documentos\Otros", "reconocimiento_compatibilidad_gal"))
    End Sub
    <Fact>
    Public Sub O_certificado_final_de_obra_menor_garda_o_seu_estado_e_da_o_seu_documento()
        Dim p As OleDb.OleDbConnection = Proxecto_con_axentes("frm_final_direcc_obra", "Control_lista_axentes_constructor", "Control_lista_axentes_cliente", "Control_lista_axentes_arquitecto", "Control_lista_axentes_arquitecto_autor", "Control_lista_axentes_arquitecto_tecnico")
        Dim cat As OleDb.OleDbConnection = BD_temporal.Copia("CAT.mdb")
        Dim proxecto As String = ProyectoBasicoTests.Cartafoles("\00 Documentos\Otros", "final_direcc_obra_gal", "Documento")

        Using f As New documentos_tortafen.frm_final_direcc_obra
            f.oConn_P = p
            f.oConn_G = p
            f.oConn_Cat = cat
            f.ruta_proyecto = proxecto
            f.add_idioma("galego")
            f.Show()
            ProyectoBasicoTests.Premer(f, "btn_grabar")
        End Using

        Assert.Equal(1, BD_temporal.Ler(p, "SELECT * FROM estados WHERE ID_FORM = 6 AND ID_IDIOMA = 1 AND ESTADO = 1").Rows.Count)
        Assert.Contains("Documento", ProyectoBasicoTests.Xerado(proxecto, "\00 Documentos\Otros", "final_direcc_obra_gal"))
    End Sub
End Class
