' Prepares the DB_HE form when it opens. Load first runs a series of table and column calls on the
' project connection oconn_P, and some of them also on oconn_G, so the schema is there before
' anything reads it. It then runs the control set-up and data loaders in a fixed order and applies
' the window's language. Next it stacks the eleven section panels so that only the first one
' shows, and it finishes by fetching the RTF document file and folder. crear_advertencias_Umax
' builds two parallel sets of warning controls, regular and blue, beside the transmittance and
' opening-area textboxes of the low-load and high-load panels. Each set is held in arrays whose
' indexes pair the two sets up.
Imports OleDb
Imports VB = Microsoft.VisualBasic
Imports funciones.funciones
Imports formularios.funciones
Imports visualizadorRTF.GestorRTF
Imports VisualizadorRTF
Imports Mapas.Mapa_leaflet
Imports Mapas.mapaEstatico

Partial Public Class Form_DB_HE
    Inherits formulario_resx.form_resx

    ''' <summary>
    ''' Builds sixteen control_advertencia and sixteen control_advertencia_azul warnings, one pair
    ''' per watched textbox. Eight belong to the low-load (baja) panels and eight to the high-load
    ''' (alta) panels. The blue half is positioned from the regular half, so the regular warnings
    ''' must be added, placed and stored in their arrays before the blue loop runs.
    ''' </summary>
    Private Sub crear_advertencias_Umax()

        ' Declaration order matches array order: t1_adv and t1_adv_a_* fill
        ' array_advertencias_baja slots 0–7, and t1_adv_b_* fill array_advertencias_alta slots
        ' 0–7.
        Dim t1_adv As New controles.control_advertencia
        Dim t1_adv_a_1 As New controles.control_advertencia
        Dim t1_adv_a_2 As New controles.control_advertencia
        Dim t1_adv_a_3 As New controles.control_advertencia
        Dim t1_adv_a_4 As New controles.control_advertencia
        Dim t1_adv_a_4b As New controles.control_advertencia
        Dim t1_adv_a_4c As New controles.control_advertencia
        Dim t1_adv_a_4d As New controles.control_advertencia
        Dim t1_adv_b_1 As New controles.control_advertencia
        Dim t1_adv_b_2 As New controles.control_advertencia
        Dim t1_adv_b_3 As New controles.control_advertencia
        Dim t1_adv_b_4 As New controles.control_advertencia
        Dim t1_adv_b_4b As New controles.control_advertencia
        Dim t1_adv_b_4c As New controles.control_advertencia
        Dim t1_adv_b_4d As New controles.control_advertencia
        Dim t1_adv_b_4e As New controles.control_advertencia

        ' Each warning goes into the panel that holds its textbox, because a control's Location is
        ' measured in its parent's coordinates and the textbox Left/Top values used below are in
        ' their own parent's coordinates.
        TPanel_Caracteristicas1.Controls.Add(t1_adv)
        TPanel_Caracteristicas2.Controls.Add(t1_adv_a_1)
        Panel1.Controls.Add(t1_adv_a_2)
        Panel2.Controls.Add(t1_adv_a_3)
        Panel3.Controls.Add(t1_adv_a_4)
        Panel4.Controls.Add(t1_adv_a_4b)
        Panel13.Controls.Add(t1_adv_a_4c)
        Panel15.Controls.Add(t1_adv_a_4d)
        TPanel_Caracteristicas1_AltaCarga.Controls.Add(t1_adv_b_1)
        TPanel_Caracteristicas2_AltaCarga.Controls.Add(t1_adv_b_2)
        Panel_car_suelos_altaCarga.Controls.Add(t1_adv_b_3)
        Panel_car_lucernarios_altaCarga.Controls.Add(t1_adv_b_4)
        Panel_car_OcosN_alta.Controls.Add(t1_adv_b_4b)
        Panel_car_OcosE_alta.Controls.Add(t1_adv_b_4c)
        Panel9.Controls.Add(t1_adv_b_4d)
        Panel11.Controls.Add(t1_adv_b_4e)
        ' Each warning sits 20 pixels past its textbox's right edge, aligned with its top; for
        ' example, a textbox at Left 100, Width 60, Top 40 puts the warning at (180, 40).
        t1_adv.Location = New Point(tbTransmitancia.Left + tbTransmitancia.Width + 20, tbTransmitancia.Top)
        t1_adv_a_1.Location = New Point(tbTransmitancia2.Left + tbTransmitancia2.Width + 20, tbTransmitancia2.Top)
        t1_adv_a_2.Location = New Point(tbTransmitancia3.Left + tbTransmitancia3.Width + 20, tbTransmitancia3.Top)
        t1_adv_a_3.Location = New Point(tbTransmitancia3_lucernarios.Left + tbTransmitancia3_lucernarios.Width + 20, tbTransmitancia3_lucernarios.Top)
        t1_adv_a_4.Location = New Point(tbTransmitanciaHuecosN.Left + tbTransmitanciaHuecosN.Width + 20, tbTransmitanciaHuecosN.Top)
        t1_adv_a_4b.Location = New Point(tbAreaHuecosOtros.Left + tbAreaHuecosOtros.Width + 20, tbAreaHuecosOtros.Top)
        t1_adv_a_4c.Location = New Point(tbAreaHuecosS.Left + tbAreaHuecosS.Width + 20, tbAreaHuecosS.Top)
        t1_adv_a_4d.Location = New Point(tbAreaHuecosSO.Left + tbAreaHuecosSO.Width + 20, tbAreaHuecosSO.Top)

        t1_adv_b_1.Location = New Point(tbTransmitancia1_alta.Left + tbTransmitancia1_alta.Width + 20, tbTransmitancia1_alta.Top)
        t1_adv_b_2.Location = New Point(tbTransmitancia2_alta.Left + tbTransmitancia2_alta.Width + 20, tbTransmitancia2_alta.Top)
        t1_adv_b_3.Location = New Point(tbTransmitancias3_alta.Left + tbTransmitancias3_alta.Width + 20, tbTransmitancias3_alta.Top)
        t1_adv_b_4.Location = New Point(tbFactorSolar3_alta.Left + tbFactorSolar3_alta.Width + 20, tbFactorSolar3_alta.Top)
        t1_adv_b_4b.Location = New Point(tbTransmitanciaHuecosN_alta.Left + tbTransmitanciaHuecosN_alta.Width + 20, tbTransmitanciaHuecosN_alta.Top)
        t1_adv_b_4c.Location = New Point(tbAreaHuecosOtros_alta.Left + tbAreaHuecosOtros_alta.Width + 20, tbAreaHuecosOtros_alta.Top)
        t1_adv_b_4d.Location = New Point(tbAreaHuecosS_alta.Left + tbAreaHuecosS_alta.Width + 20, tbAreaHuecosS_alta.Top)
        t1_adv_b_4e.Location = New Point(tbAreaHuecosSO_alta.Left + tbAreaHuecosSO_alta.Width + 20, tbAreaHuecosSO_alta.Top)

        ' Slots 0–7 are filled here and the loops below visit every index up to Length - 1, so
        ' each array must hold exactly these eight entries; an unfilled slot would be Nothing when
        ' the loop reaches it.
        array_advertencias_baja(0) = t1_adv
        array_advertencias_baja(1) = t1_adv_a_1
        array_advertencias_baja(2) = t1_adv_a_2
        array_advertencias_baja(3) = t1_adv_a_3
        array_advertencias_baja(4) = t1_adv_a_4
        array_advertencias_baja(5) = t1_adv_a_4b
        array_advertencias_baja(6) = t1_adv_a_4c
        array_advertencias_baja(7) = t1_adv_a_4d
        array_advertencias_alta(0) = t1_adv_b_1
        array_advertencias_alta(1) = t1_adv_b_2
        array_advertencias_alta(2) = t1_adv_b_3
        array_advertencias_alta(3) = t1_adv_b_4
        array_advertencias_alta(4) = t1_adv_b_4b
        array_advertencias_alta(5) = t1_adv_b_4c
        array_advertencias_alta(6) = t1_adv_b_4d
        array_advertencias_alta(7) = t1_adv_b_4e
        Dim i As Integer
        ' All warnings start hidden with the same light background, so none shows until Visible is
        ' set True for it.
        For i = 0 To array_advertencias_baja.Length - 1
            array_advertencias_baja(i).Visible = False
            array_advertencias_baja(i).BackColor = Color.FromArgb(226, 236, 242)

        Next
        For i = 0 To array_advertencias_alta.Length - 1
            array_advertencias_alta(i).Visible = False
            array_advertencias_alta(i).BackColor = Color.FromArgb(226, 236, 242)
        Next

        ' The blue set repeats the regular set one for one: each blue warning goes into the same
        ' panel as the regular warning that will end up at the same array index.
        Dim t1_adv_colexio As New controles.control_advertencia_azul
        Dim t1_adv_a_1_colexio As New controles.control_advertencia_azul
        Dim t1_adv_a_2_colexio As New controles.control_advertencia_azul
        Dim t1_adv_a_3_colexio As New controles.control_advertencia_azul
        Dim t1_adv_a_4_colexio As New controles.control_advertencia_azul
        Dim t1_adv_a_4b_colexio As New controles.control_advertencia_azul
        Dim t1_adv_a_4c_colexio As New controles.control_advertencia_azul
        Dim t1_adv_a_4d_colexio As New controles.control_advertencia_azul
        Dim t1_adv_b_1_colexio As New controles.control_advertencia_azul
        Dim t1_adv_b_2_colexio As New controles.control_advertencia_azul
        Dim t1_adv_b_3_colexio As New controles.control_advertencia_azul
        Dim t1_adv_b_4_colexio As New controles.control_advertencia_azul
        Dim t1_adv_b_4b_colexio As New controles.control_advertencia_azul
        Dim t1_adv_b_4c_colexio As New controles.control_advertencia_azul
        Dim t1_adv_b_4d_colexio As New controles.control_advertencia_azul
        Dim t1_adv_b_4e_colexio As New controles.control_advertencia_azul
        TPanel_Caracteristicas1.Controls.Add(t1_adv_colexio)
        TPanel_Caracteristicas2.Controls.Add(t1_adv_a_1_colexio)
        Panel1.Controls.Add(t1_adv_a_2_colexio)
        Panel2.Controls.Add(t1_adv_a_3_colexio)
        Panel3.Controls.Add(t1_adv_a_4_colexio)
        Panel4.Controls.Add(t1_adv_a_4b_colexio)
        Panel13.Controls.Add(t1_adv_a_4c_colexio)
        Panel15.Controls.Add(t1_adv_a_4d_colexio)

        TPanel_Caracteristicas1_AltaCarga.Controls.Add(t1_adv_b_1_colexio)
        TPanel_Caracteristicas2_AltaCarga.Controls.Add(t1_adv_b_2_colexio)
        Panel_car_suelos_altaCarga.Controls.Add(t1_adv_b_3_colexio)
        Panel_car_lucernarios_altaCarga.Controls.Add(t1_adv_b_4_colexio)
        Panel_car_OcosN_alta.Controls.Add(t1_adv_b_4b_colexio)

        Panel_car_OcosE_alta.Controls.Add(t1_adv_b_4c_colexio)
        Panel9.Controls.Add(t1_adv_b_4d_colexio)
        Panel11.Controls.Add(t1_adv_b_4e_colexio)
        '---bajacarga-'
        array_advertencias_baja_colexio(0) = t1_adv_colexio
        array_advertencias_baja_colexio(1) = t1_adv_a_1_colexio
        array_advertencias_baja_colexio(2) = t1_adv_a_2_colexio
        array_advertencias_baja_colexio(3) = t1_adv_a_3_colexio
        array_advertencias_baja_colexio(4) = t1_adv_a_4_colexio
        '-----coloco huecos------
        array_advertencias_baja_colexio(5) = t1_adv_a_4b_colexio
        array_advertencias_baja_colexio(6) = t1_adv_a_4c_colexio
        array_advertencias_baja_colexio(7) = t1_adv_a_4d_colexio
        '--altacarga--'
        array_advertencias_alta_colexio(0) = t1_adv_b_1_colexio
        array_advertencias_alta_colexio(1) = t1_adv_b_2_colexio
        array_advertencias_alta_colexio(2) = t1_adv_b_3_colexio
        array_advertencias_alta_colexio(3) = t1_adv_b_4_colexio
        '-----coloco huecos------
        array_advertencias_alta_colexio(4) = t1_adv_b_4b_colexio
        array_advertencias_alta_colexio(5) = t1_adv_b_4c_colexio
        array_advertencias_alta_colexio(6) = t1_adv_b_4d_colexio
        array_advertencias_alta_colexio(7) = t1_adv_b_4e_colexio


        ' Index j pairs each blue warning with the regular warning at the same index and places it
        ' 8 pixels to the right of that warning; for example, a regular warning at (180, 40) with
        ' Width 24 gives (212, 40). Both share a parent panel, so the coordinates agree.
        Dim j As Integer
        For j = 0 To array_advertencias_baja_colexio.Length - 1
            array_advertencias_baja_colexio(j).Visible = False
            array_advertencias_baja_colexio(j).BackColor = Color.FromArgb(226, 236, 242)
            Dim referencia As controles.control_advertencia = array_advertencias_baja(j)
            array_advertencias_baja_colexio(j).Location = New Point(referencia.Left + referencia.Width + 8, referencia.Top)
        Next
        For j = 0 To array_advertencias_alta_colexio.Length - 1
            array_advertencias_alta_colexio(j).Visible = False
            array_advertencias_alta_colexio(j).BackColor = Color.FromArgb(226, 236, 242)
            Dim referencia As controles.control_advertencia = array_advertencias_alta(j)
            array_advertencias_alta_colexio(j).Location = New Point(referencia.Left + referencia.Width + 8, referencia.Top)
        Next
    End Sub

    ''' <summary>
    ''' Each compruebaExisteTabla call passes a table name, a connection and a parenthesised
    ''' Access/Jet column list. Cerramiento_CTE and Cerramientos_Materiales_CTE go to both oconn_P
    ''' and oconn_G, and every other table only to oconn_P. Load calls this before any loader, so
    ''' tables and columns are settled before they are read.
    ''' </summary>
    Private Sub ModificacionesTablasBD()

        compruebaExisteTabla("Cerramiento_CTE", oconn_P, " (nombre text(255) NOT NULL , num_materiales int , Kc double, sRutaimaxe text NULL,he double, hi double, creacionK  int)")
        compruebaExisteTabla("Cerramiento_CTE", oconn_G, " (nombre text(255) NOT NULL , num_materiales int , Kc double, sRutaimaxe text NULL,he double, hi double, creacionK  int)")
        compruebaExisteTabla("Cerramientos_Materiales_CTE", oconn_P, " (nombre_cerramiento text(255)  NULL , nombre_material text(255) NULL , posicion int, espesor double, color  int)")
        compruebaExisteTabla("Cerramientos_Materiales_CTE", oconn_G, " (nombre_cerramiento text(255)  NULL , nombre_material text(255) NULL , posicion int, espesor double, color  int)")
        compruebaExisteTabla("DB_HE_Valores", oconn_P, "(zona_climatica text(2)NULL,valores_tabulados text(50) NULL,registros_climaticos text(2) NULL)")
        compruebaExisteTabla("DB_HE_Controles", oconn_P, "(id integer, Nome text(255) NULL, Tipo text(3) NULL ,Descripcion text NULL)")

        compruebaExisteTabla("DB_HE_Estructuras_Ficha1", oconn_P, "(Nome text(255) NULL, Tipo text(255) NULL, NomePeche text(255) NULL ,area DOUBLE,Transmitancia DOUBLE,FactorSolar DOUBLE,PorcentajeOcos int,ubicacion int,carga_termica int,indice int )")
        compruebaExisteTabla("DB_HE_Estructuras_locales", oconn_P, "(sNome text(255) NULL, sActividade text(255) NULL, dLonxitude DOUBLE,dAnchura DOUBLE,dSuperficie DOUBLE,dDistanciaLuminarias DOUBLE,dIndice_local DOUBLE,carga_termica int,indice int,Fm DOUBLE , Em DOUBLE, UGR DOUBLE, Ra DOUBLE, P DOUBLE, VEEI DOUBLE, VEEI_limit DOUBLE, iNumeroPuntos int , iNumeroPuntosProyecto int , boolTipoZona bit, bool_SistemaControl1 bit, bool_SistemaControl2 bit, bool_SistemaControl3 bit, bool_SistemaControl4 bit)")
        compruebaExisteTabla("DB_HE_Textos_mantenimiento_iluminacion", oconn_P, "(iluminacion1 text NULL, iluminacion2 text NULL,iluminacion3 text NULL,iluminacion4 text NULL,iluminacion5 text NULL,iluminacion6 text NULL,iluminacion7 text NULL)")
        compruebaExisteTabla("DB_HE_Datos_Condensaciones", oconn_P, " (sTipo text(255) NULL,iHigrometria int,dFrsi double,dFrsmin double,Psat_1 Double,Psat_2  Double,Psat_3  Double,Psat_4  Double,Psat_5  Double,Psat_6  Double,Psat_7  Double,Pn_1  Double,Pn_2  Double,Pn_3  Double,Pn_4  Double,Pn_5  Double,Pn_6  Double,Pn_7  Double,carga_termica int)")
        compruebaExisteTabla("DB_HE_Ficha2_valores", oconn_P, " (ck1 int , ck2 int , ck3 int , ck4 int,ck5 int, valor1 text(50),valor2 text(50),valor3 text(50),valor4 text(50),valor5 text(50),valor6 text(50),carga_termica int)")
        ' Access table names ignore letter case, so this names the same table as the earlier
        ' Cerramientos_Materiales_CTE call on oconn_P, but with color typed long instead of int.
        compruebaExisteTabla("cerramientos_materiales_CTE", oconn_P, " (nombre_cerramiento text(255) NULL,nombre_material text(255) NULL,posicion int,espesor double,color long)")
        compruebaExisteTabla("materiales_nuevos", oconn_P, " (nombre text(255) NOT NULL,en_norma bit,tipo_material text(255)  NULL,conductividad double,color long,textura text(255) NULL,resistividad text(50) NULL)")

        compruebaExisteTabla("DB_HE1_porcentaxe_ocos", oconn_P, " (N_alta text(255)  NULL,S_alta text(255)  NULL,E_alta text(255)  NULL,O_alta text(255)  NULL,SE_alta text(255)  NULL,SO_alta text(255)  NULL,N_baja text(255)  NULL,S_baja text(255)  NULL,E_baja text(255)  NULL,O_baja text(255)  NULL,SE_baja text(255)  NULL,SO_baja text(255)  NULL)")
        ' Column-level change on DB_HE_Valores, made after that table's compruebaExisteTabla call
        ' so that the call has already run for the table.
        FTabla_inserta_campo_tabla("DB_HE_Valores", "altura_localidade", " double ", oconn_P)


        compruebaExisteTabla("DB_HE4_valores_criterios", oconn_P, "(Nome_criterio text(255) NULL,Unidade_medida text(50) NULL,Numero_unidades double,Litros double,Demanda double,posicion int,Temperatura_agua_fria double,Temperatura_referencia double)")
        compruebaExisteTabla("DB_HE4_valores_contribucion_solar", oconn_P, "(temperatura_referencia text(50) NULL , gasoleo bit,electricidad bit,contribucion_solar double,si_piscina bit,no_piscina bit,contribucion_solar_piscina double,texto_justificacion_no_cumplimiento text NULL)")
        compruebaExisteTabla("DB_HE_Datos_Peches_Contacto_Terreo", oconn_P, "(Nome_peche1 text(255) NULL ,Nome_peche2 text(255) NULL,profundidad1 double ,profundidad2 double ,opcion int,creado bit,carga int,indice int)")
        compruebaExisteTabla("DB_HE_Datos_Peches_Suelos", oconn_P, "(Nome_peche text(255) NULL ,tipo_suelo int, posicion_aislamiento int ,nome_material text(255) NULL ,grosor_material double,ancho text(50) NULL,longitud double,area double,profundidad double,creado bit,carga int,indice int)")
        ' The seven Huecos tables (the unsuffixed one, _S, _E, _O, _SE, _SO) and the Lucernarios
        ' table share one identical column list; keeping them alike means editing every call
        ' together.
        compruebaExisteTabla("DB_HE_Datos_Peches_Huecos", oconn_P, "(Nome text(255) NULL ,nome_peche1 text(255) NULL,nome_peche2 text(255) NULL,FM double,factor_sombra double,g double, absortividad double,creado bit,carga int,indice int)")
        compruebaExisteTabla("DB_HE_Datos_Peches_Huecos_S", oconn_P, "(Nome text(255) NULL ,nome_peche1 text(255) NULL,nome_peche2 text(255) NULL,FM double,factor_sombra double,g double, absortividad double,creado bit,carga int,indice int)")
        compruebaExisteTabla("DB_HE_Datos_Peches_Huecos_E", oconn_P, "(Nome text(255) NULL ,nome_peche1 text(255) NULL,nome_peche2 text(255) NULL,FM double,factor_sombra double,g double, absortividad double,creado bit,carga int,indice int)")
        compruebaExisteTabla("DB_HE_Datos_Peches_Huecos_O", oconn_P, "(Nome text(255) NULL ,nome_peche1 text(255) NULL,nome_peche2 text(255) NULL,FM double,factor_sombra double,g double, absortividad double,creado bit,carga int,indice int)")
        compruebaExisteTabla("DB_HE_Datos_Peches_Huecos_SE", oconn_P, "(Nome text(255) NULL ,nome_peche1 text(255) NULL,nome_peche2 text(255) NULL,FM double,factor_sombra double,g double, absortividad double,creado bit,carga int,indice int)")
        compruebaExisteTabla("DB_HE_Datos_Peches_Huecos_SO", oconn_P, "(Nome text(255) NULL ,nome_peche1 text(255) NULL,nome_peche2 text(255) NULL,FM double,factor_sombra double,g double, absortividad double,creado bit,carga int,indice int)")
        compruebaExisteTabla("DB_HE_Datos_Peches_Lucernarios", oconn_P, "(Nome text(255) NULL ,nome_peche1 text(255) NULL,nome_peche2 text(255) NULL,FM double,factor_sombra double,g double, absortividad double,creado bit,carga int,indice int)")


        compruebaExitenTablasMuros()

        ' The column names are passed with surrounding spaces, and the Cerramiento_CTE changes are
        ' sent to both connections, matching the earlier table calls that covered oconn_P and
        ' oconn_G.
        modifica_campo_tabla("DB_HE_Estructuras_locales", " iNumeroPuntosProyecto ", " int ", oconn_P, "")

        modifica_campo_tabla("Cerramiento_CTE", " sRutaimaxe ", " text NULL ", oconn_P, "")
        modifica_campo_tabla("Cerramiento_CTE", " sRutaimaxe ", " text NULL ", oconn_G, "")

        modifica_campo_tabla("Cerramiento_CTE", " espesor ", " double ", oconn_P, "")
        modifica_campo_tabla("Cerramiento_CTE", " espesor ", " double ", oconn_G, "")

        modifica_campo_tabla("Cerramiento_CTE", " Densidad ", " double ", oconn_P, "")
        modifica_campo_tabla("Cerramiento_CTE", " Densidad ", " double ", oconn_G, "")

        modifica_campo_tabla("Cerramiento_CTE", " Decibelios ", " double ", oconn_P, "")
        modifica_campo_tabla("Cerramiento_CTE", " Decibelios ", " double ", oconn_G, "")


    End Sub

    ''' <summary>
    ''' Load runs in dependency order: schema first, then control set-up, then the language pass
    ''' (after the fixed texts are written), then project and enclosure data, and finally panel
    ''' navigation and the RTF document. Moving a loader ahead of ModificacionesTablasBD would let
    ''' it read tables or columns before they are checked.
    ''' </summary>
    Private Sub frm_DB_HE_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ModificacionesTablasBD()

        carga_valores_controles_por_fallo()

        ' iColexio is read through both oconn_P and oconn_CAT before the warning and control
        ' loaders that follow.
        iColexio = ObtenIdProvinciaProxecto(oconn_P, oconn_CAT)
        carga_lb_Um_advertencias()
        carga_array_radios_inicio()
        inicializar_paneles_y_radios()
        inicializar_controles_0707()

        oculta_TPanel_HE4()
        asignar_controles()
        CargarAdvertencias_baja()
        CargarAdvertencias_alta()
        PonherLocais()
        carga_controles_condensaciones()
        inicializar_controles_0918()
        inicializar_controles_0922()
        inicializar_controles_010208()
        inicializar_controles_180608()
        ' The calls above give some labels fixed Spanish texts; the window's language is laid over them again, as a language change does.
        cargar_idioma(idioma(), Name & ".resx")
        cargar_demandas_DB_HE4()
        cargar_infos()
        calcular_zona_climatica()
        inicializa_ccf_porcentaxesOcos()
        cargar_datos_proxecto()
        '---Oculo condiciones de aplicabilidad-----------------
        Tpnl_condiciones_aplicabilidad_simplificada.ocultar_des()
        TPanel_Determinacion_zona_climatica_registros_climaticos.ocultar_des()

        TPanel_Determinacion_zona_climatica_valores_tabulados.ocultar_des()

        TPanel_Determinacion_zona_climatica.ocultar_des()
        '--INICIALIZO OS PANEIS--
        paneles(0) = Panel_00
        paneles(1) = pnl_HE_Titulo_seccion1
        paneles(2) = pnl_HE_Seccion1_1

        paneles(3) = pnl_HE_Titulo_seccion2
        ' Each section title panel from the second on has its own paneles index as its Tag (3, 5,
        ' 7, 9), so code given only the panel can find its position; pnl_HE_Titulo_seccion1 gets
        ' no Tag here.
        pnl_HE_Titulo_seccion2.Tag = 3
        paneles(4) = pnl_HE_Seccion2_1


        paneles(5) = pnl_HE_Titulo_seccion3
        pnl_HE_Titulo_seccion3.Tag = 5
        paneles(6) = pnl_HE_Seccion3_1

        paneles(7) = pnl_HE_Titulo_seccion4
        pnl_HE_Titulo_seccion4.Tag = 7
        paneles(8) = pnl_HE_Seccion4_1

        paneles(9) = pnl_HE_Titulo_seccion5
        pnl_HE_Titulo_seccion5.Tag = 9
        paneles(10) = pnl_HE_Seccion5_1

        Dim i As Integer

        ' With no AcceptButton, pressing Enter in a field does not click a default button on the
        ' form.
        Me.AcceptButton = Nothing
        ' Every panel is stacked at (20, 32) and hidden, and this needs all eleven slots to be
        ' filled above or the loop meets Nothing. Panel 0 is then the only visible one, and
        ' panel_actual records that index.
        For i = 0 To paneles.Length - 1
            paneles(i).Visible = False
            paneles(i).Top = 32
            paneles(i).Left = 20
        Next

        paneles(0).Visible = True
        panel_actual = 0
        '-INICIALIZO OS PANEIS--

        cargar_valores()
        ' Runs after cargar_valores and before the enclosure loaders, so the first local (index 0)
        ' is selected on the loaded values.
        seleccionar_local(0, Me)
        cargar_porcentaxe_ocos()
        cargar_peches_cto_terreo()
        cargar_peches_solo()
        Cargar_peches_huecos()
        cargar_peches_muros_no_hab()
        ' Runs after all four enclosure loaders, because it works on the enclosure values they
        ' have just loaded.
        comprobar_valores_max_y_med_peches()
        ' The registros_climaticos zone option can be chosen only when boolCapitalProvincia is
        ' False.
        If boolCapitalProvincia = True Then
            radio_zona_climatica_registros_climaticos.Enabled = False
        Else
            radio_zona_climatica_registros_climaticos.Enabled = True
        End If
        ' One progress step per panel, so PasosTotales is 11 with the panels assigned above.
        progressCaracteristicas.PasosTotales = paneles.Length

        ' Panel events are wired only now, after paneles is filled and every loader has run.
        eventos_paneles(Me)
        cargar_criterios()

        Iniciar_Ficheiro_RTF()
        ' Cleared last, so whatever the load steps above set it to is discarded and the form opens
        ' marked unchanged.
        bool_cambio = False


    End Sub


    ''' <summary>
    ''' Fetches Arquivo and Directorio with the same arguments: Id_Form, the current language as an
    ''' integer from idiomaToInt, oconn_CAT and "documentos". Each call refreshes both fields
    ''' together.
    ''' </summary>
    Public Sub Iniciar_Ficheiro_RTF()
        Arquivo = get_fichero_rtf(Id_Form, idiomaToInt(), oconn_CAT, "documentos")
        Directorio = get_directorio_rtf(Id_Form, idiomaToInt(), oconn_CAT, "documentos")
    End Sub
    ''' <summary>
    ''' Turns Nothing into an empty string and returns any other string unchanged; for example,
    ''' fixNothing(Nothing) gives "" and fixNothing("abc") gives "abc".
    ''' </summary>
    Private Function fixNothing(ByVal s As String) As String
        If s Is Nothing Then Return ""
        Return s
    End Function
End Class
