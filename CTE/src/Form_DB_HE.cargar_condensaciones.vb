' Loads saved data for this sheet from the project database on oconn_P into the form: the low-load
' ficha 2 boxes, the per-element condensation controls for low and high thermal load, the lighting
' data of each local with its label colours, and the lighting maintenance texts. Each loader
' builds a select, points acceso_bd at oconn_P and reads the result only when error_txt comes back
' empty. carga_controles_condensaciones must first gather the condensation controls into arrays
' and hand each the connection. cargar_condensaciones then fills them row by row, and
' comprueba_valores reruns each envelope group's calculation, maximum check and warnings. Both act
' only when both simplified-check radios are set, and each load level runs only if its
' habitable-space checkbox is ticked.
Imports OleDb
Imports VB = Microsoft.VisualBasic
Imports acceso_datos.acceso_bd
Imports forms_comunes.forms_comunes
Imports funciones.funciones
Imports Tipos_de_datos
Imports Microsoft.VisualBasic.DateAndTime
Imports System.Data.SqlClient

Partial Public Class Form_DB_HE
Inherits formulario_resx.form_resx

    ''' <summary>
    ''' Reads the ficha 2 values stored under carga_termica 2 and copies only the first row into the
    ''' low-load checkboxes and text box; an empty result or a non-empty error_txt leaves every
    ''' control as it was.
    ''' </summary>
    Private Sub carga_tb_ficha2_baixa()
        Dim sql As String = ""

        sql = "select * from DB_HE_Ficha2_valores" _
            & " where carga_termica=" & 2
        ' The connection is set before each query here and in the other loaders, so every select
        ' runs on oconn_P whatever connection acceso_bd was last given.
        acceso_bd.conexion = oconn_P
        ' ejecuta_consulta reports failure through error_txt; every loader in this class reads the
        ' DataSet only when error_txt is empty after the call.
        Dim ods As DataSet = acceso_bd.ejecuta_consulta(sql, error_txt)
        If error_txt = "" Then
            If ods.Tables(0).Rows.Count > 0 Then
                ' Columns map to checkboxes by position, not by number: ck1 and ck2 go to baixa1
                ' and baixa2, ck3 goes to baixa6, ck4 to baixa3 and ck5 to baixa4, so this mapping
                ' must be kept when columns or controls change.
                ck_ficha2_baixa1.Checked = ods.Tables(0).Rows(0).Item("ck1")
                ck_ficha2_baixa2.Checked = ods.Tables(0).Rows(0).Item("ck2")
                ck_ficha2_baixa6.Checked = ods.Tables(0).Rows(0).Item("ck3")
                ck_ficha2_baixa3.Checked = ods.Tables(0).Rows(0).Item("ck4")
                ck_ficha2_baixa4.Checked = ods.Tables(0).Rows(0).Item("ck5")

                ' valor6 feeds tb_ficha2_baixa5 and is the only value here passed through FixNull;
                ' the checkbox columns are assigned straight to Checked.
                tb_ficha2_baixa5.Text = FixNull(ods.Tables(0).Rows(0).Item("valor6"))
            End If
        End If
    End Sub
    ''' <summary>
    ''' The two load levels are independent: with both simplified-check radios set, ticking both
    ''' habitable-space boxes loads low load first and then high load, and if either radio is off
    ''' nothing is loaded.
    ''' </summary>
    Private Sub cargar_condensaciones()
        If radio_comprobacion_simplificada.Checked = True And radio_comprobacion_simplificada_si.Checked = True Then
            If ck_espacio_habitable_baja_carga.Checked = True Then
                cargar_condensaciones_baixa()
            End If
            If ck_espacio_habitable_alta_carga.Checked = True Then
                cargar_condensaciones_alta()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Fills the low-load condensation controls from the rows with carga_termica 2, row i going to
    ''' array_controles_condensaciones_baixa(i), so the order of the result decides which control
    ''' gets which row and the result needs a row for every index the loop visits.
    ''' carga_controles_condensaciones must have filled the control array before this runs.
    ''' </summary>
    Private Sub cargar_condensaciones_baixa()
        Dim sql As String = ""
        Dim tipo As Integer = 2
        sql = "select * from DB_HE_Datos_Condensaciones" _
           & " where carga_termica=" & tipo
        acceso_bd.conexion = oconn_P
        Dim ods As DataSet = acceso_bd.ejecuta_consulta(sql, error_txt)
        If error_txt = "" Then
            Dim i As Integer
            For i = 0 To array_oCondensaciones_baixa.Length - 1 Step 1
                Dim ocondensacioControl As controles.control_DB_HE_ficha_condensaciones_paramentos
                ocondensacioControl = array_controles_condensaciones_baixa(i)

                ' Tipo gates the rest: an empty Tipo skips the seven Psat and seven Pn values and
                ' both handlers, leaving whatever those properties already held.
                ocondensacioControl.Tipo = FixNull(ods.Tables(0).Rows(i).Item("sTipo"))

                If ocondensacioControl.Tipo <> "" Then
                    ' Val parses the leading number with a period as decimal separator and gives 0
                    ' when there is none: "1234.5" gives 1234.5, "12,5" gives 12 and "" gives 0.
                    ocondensacioControl.Psat_1 = VB.Val(FixNull(ods.Tables(0).Rows(i).Item("Psat_1")))
                    ocondensacioControl.Psat_2 = VB.Val(FixNull(ods.Tables(0).Rows(i).Item("Psat_2")))
                    ocondensacioControl.Psat_3 = VB.Val(FixNull(ods.Tables(0).Rows(i).Item("Psat_3")))
                    ocondensacioControl.Psat_4 = VB.Val(FixNull(ods.Tables(0).Rows(i).Item("Psat_4")))
                    ocondensacioControl.Psat_5 = VB.Val(FixNull(ods.Tables(0).Rows(i).Item("Psat_5")))
                    ocondensacioControl.Psat_6 = VB.Val(FixNull(ods.Tables(0).Rows(i).Item("Psat_6")))
                    ocondensacioControl.Psat_7 = VB.Val(FixNull(ods.Tables(0).Rows(i).Item("Psat_7")))

                    ocondensacioControl.Pn_1 = VB.Val(FixNull(ods.Tables(0).Rows(i).Item("Pn_1")))
                    ocondensacioControl.Pn_2 = VB.Val(FixNull(ods.Tables(0).Rows(i).Item("Pn_2")))
                    ocondensacioControl.Pn_3 = VB.Val(FixNull(ods.Tables(0).Rows(i).Item("Pn_3")))
                    ocondensacioControl.Pn_4 = VB.Val(FixNull(ods.Tables(0).Rows(i).Item("Pn_4")))
                    ocondensacioControl.Pn_5 = VB.Val(FixNull(ods.Tables(0).Rows(i).Item("Pn_5")))
                    ocondensacioControl.Pn_6 = VB.Val(FixNull(ods.Tables(0).Rows(i).Item("Pn_6")))
                    ocondensacioControl.Pn_7 = VB.Val(FixNull(ods.Tables(0).Rows(i).Item("Pn_7")))
                End If
                ' Hygrometry is copied only when it parses above zero, so a 0, empty or
                ' non-numeric value keeps the control's previous Higrotermia, while Frsi on the
                ' next line is always overwritten, with 0 for an empty column.
                If VB.Val(FixNull(ods.Tables(0).Rows(i).Item("iHigrometria"))) > 0 Then
                    ocondensacioControl.Higrotermia = FixNull(ods.Tables(0).Rows(i).Item("iHigrometria"))
                End If
                ocondensacioControl.Frsi = VB.Val(FixNull(ods.Tables(0).Rows(i).Item("dFrsi")))

                ' The row's element and hygrometry reach the sheet (fRsmin, the document's rows) as when they are chosen.
                If ocondensacioControl.Tipo <> "" Then
                    ' Both handlers are called only after Tipo and Higrotermia have been set from
                    ' this row, so they receive the loaded values; moving the calls above those
                    ' assignments would pass the values from before the load.
                    Control_DB_HE_ficha_condensaciones_paramentos_baixa_CambiaTipo(ocondensacioControl.Tipo, ocondensacioControl)
                    Control_DB_HE_ficha_condensaciones_paramentos_baixa_CambiaHigrometria(ocondensacioControl.Higrotermia, ocondensacioControl)
                End If
                array_controles_condensaciones_baixa(i) = ocondensacioControl
            Next

        End If
    End Sub
    ''' <summary>
    ''' Same as the low-load loader but for carga_termica 1 and the alta arrays; hygrometry and Frsi
    ''' are set before the Tipo check here, which gives the same result because neither assignment
    ''' depends on Tipo.
    ''' </summary>
    Private Sub cargar_condensaciones_alta()
        Dim sql As String = ""
        Dim tipo As Integer = 1
        sql = "select * from DB_HE_Datos_Condensaciones" _
           & " where carga_termica=" & tipo
        acceso_bd.conexion = oconn_P
        Dim ods As DataSet = acceso_bd.ejecuta_consulta(sql, error_txt)
        If error_txt = "" Then
            Dim i As Integer
            For i = 0 To array_oCondensaciones_alta.Length - 1 Step 1
                Dim ocondensacioControl As controles.control_DB_HE_ficha_condensaciones_paramentos
                ocondensacioControl = array_controles_condensaciones_alta(i)

                ocondensacioControl.Tipo = FixNull(ods.Tables(0).Rows(i).Item("sTipo"))
                If VB.Val(FixNull(ods.Tables(0).Rows(i).Item("iHigrometria"))) > 0 Then
                    ocondensacioControl.Higrotermia = FixNull(ods.Tables(0).Rows(i).Item("iHigrometria"))
                End If
                ocondensacioControl.Frsi = VB.Val(FixNull(ods.Tables(0).Rows(i).Item("dFrsi")))

                If ocondensacioControl.Tipo <> "" Then

                    ocondensacioControl.Psat_1 = VB.Val(FixNull(ods.Tables(0).Rows(i).Item("Psat_1")))
                    ocondensacioControl.Psat_2 = VB.Val(FixNull(ods.Tables(0).Rows(i).Item("Psat_2")))
                    ocondensacioControl.Psat_3 = VB.Val(FixNull(ods.Tables(0).Rows(i).Item("Psat_3")))
                    ocondensacioControl.Psat_4 = VB.Val(FixNull(ods.Tables(0).Rows(i).Item("Psat_4")))
                    ocondensacioControl.Psat_5 = VB.Val(FixNull(ods.Tables(0).Rows(i).Item("Psat_5")))
                    ocondensacioControl.Psat_6 = VB.Val(FixNull(ods.Tables(0).Rows(i).Item("Psat_6")))
                    ocondensacioControl.Psat_7 = VB.Val(FixNull(ods.Tables(0).Rows(i).Item("Psat_7")))

                    ocondensacioControl.Pn_1 = VB.Val(FixNull(ods.Tables(0).Rows(i).Item("Pn_1")))
                    ocondensacioControl.Pn_2 = VB.Val(FixNull(ods.Tables(0).Rows(i).Item("Pn_2")))
                    ocondensacioControl.Pn_3 = VB.Val(FixNull(ods.Tables(0).Rows(i).Item("Pn_3")))
                    ocondensacioControl.Pn_4 = VB.Val(FixNull(ods.Tables(0).Rows(i).Item("Pn_4")))
                    ocondensacioControl.Pn_5 = VB.Val(FixNull(ods.Tables(0).Rows(i).Item("Pn_5")))
                    ocondensacioControl.Pn_6 = VB.Val(FixNull(ods.Tables(0).Rows(i).Item("Pn_6")))
                    ocondensacioControl.Pn_7 = VB.Val(FixNull(ods.Tables(0).Rows(i).Item("Pn_7")))
                End If
                ' The row's element and hygrometry reach the sheet (fRsmin, the document's rows) as when they are chosen.
                If ocondensacioControl.Tipo <> "" Then
                    Control_DB_HE_ficha_condensaciones_paramentos_alta_CambiaTipo(ocondensacioControl.Tipo, ocondensacioControl)
                    Control_DB_HE_ficha_condensaciones_paramentos_alta_CambiaHigrometria(ocondensacioControl.Higrotermia, ocondensacioControl)
                End If
                array_controles_condensaciones_alta(i) = ocondensacioControl
            Next
        End If
    End Sub
    Private Sub carga_valores_en_controles_condensaciones_baixa()
        Dim i As Integer
        For i = 0 To array_controles_condensaciones_baixa.Length - 1 Step 1
        Next
    End Sub

    ''' <summary>
    ''' Rechecks values under exactly the same radio and checkbox conditions as
    ''' cargar_condensaciones, low load before high load.
    ''' </summary>
    Private Sub comprueba_valores()
        If radio_comprobacion_simplificada.Checked = True And radio_comprobacion_simplificada_si.Checked = True Then
            If ck_espacio_habitable_baja_carga.Checked = True Then
                comprueba_valores_baja()
            End If
            If ck_espacio_habitable_alta_carga.Checked = True Then
                comprueba_valores_alta()
            End If
        End If

    End Sub
    ''' <summary>
    ''' Runs the sixteen high-load groups in a fixed order: four wall groups for N, E, O and S, then
    ''' SE and SO, then C_Ter walls, roofs with skylights, floors and skylights, then the six
    ''' opening groups. Each goes through carga_valor_alta, so the warnings are re-run sixteen times
    ''' and the last run comes after every group has been calculated.
    ''' </summary>
    Private Sub comprueba_valores_alta()
        carga_valor_alta(Me.arrayMurosN_alta, Tipos_de_datos.Enumerados.Tipo_Paramento_Peche.e_murosN)
        carga_valor_alta(Me.arrayMurosE_alta, Tipos_de_datos.Enumerados.Tipo_Paramento_Peche.e_murosE)
        carga_valor_alta(Me.arrayMurosO_alta, Tipos_de_datos.Enumerados.Tipo_Paramento_Peche.e_murosO)
        carga_valor_alta(Me.arrayMurosS_alta, Tipos_de_datos.Enumerados.Tipo_Paramento_Peche.e_murosS)

        carga_valor_alta(Me.arrayMurosSE_alta, Tipos_de_datos.Enumerados.Tipo_Paramento_Peche.e_murosSE)
        carga_valor_alta(Me.arrayMurosSO_alta, Tipos_de_datos.Enumerados.Tipo_Paramento_Peche.e_murosSO)

        carga_valor_alta(Me.arrayMurosC_Ter_alta, Tipos_de_datos.Enumerados.Tipo_Paramento_Peche.e_murosC_Ter)
        carga_valor_alta(Me.arrayCubiertasLucernarios_alta, Tipos_de_datos.Enumerados.Tipo_Paramento_Peche.e_CubiertasLucernarios)
        carga_valor_alta(Me.arraySuelos_alta, Tipos_de_datos.Enumerados.Tipo_Paramento_Peche.e_Suelos)
        carga_valor_alta(Me.arrayLucernarios_alta, Tipos_de_datos.Enumerados.Tipo_Paramento_Peche.e_Lucernarios)

        'Añadir los huecos
        carga_valor_alta(Me.arrayHuecosN_alta, Tipos_de_datos.Enumerados.Tipo_Paramento_Peche.e_huecosN)
        carga_valor_alta(Me.arrayHuecosE_alta, Tipos_de_datos.Enumerados.Tipo_Paramento_Peche.e_huecosE)
        carga_valor_alta(Me.arrayHuecosO_alta, Tipos_de_datos.Enumerados.Tipo_Paramento_Peche.e_huecosO)
        carga_valor_alta(Me.arrayHuecosS_alta, Tipos_de_datos.Enumerados.Tipo_Paramento_Peche.e_huecosS)
        carga_valor_alta(Me.arrayHuecosSE_alta, Tipos_de_datos.Enumerados.Tipo_Paramento_Peche.e_huecosSE)
        carga_valor_alta(Me.arrayHuecosSO_alta, Tipos_de_datos.Enumerados.Tipo_Paramento_Peche.e_huecosSO)

    End Sub
    ''' <summary>
    ''' Calculates the group passed in, then checks the maximum for the same tipo, then re-runs the
    ''' high-load warnings; array and tipo must describe the same group, as every call in
    ''' comprueba_valores_alta pairs them.
    ''' </summary>
    Private Sub carga_valor_alta(ByVal array() As Tipos_de_datos.Estructuras.paramentos_peches, ByVal tipo As Tipos_de_datos.Enumerados.Tipo_Paramento_Peche)
        calcula_valores_alta(array, True, tipo)
        comprueba_valor_max_alta(tipo)
        ComprobaAdvertencias_alta()

    End Sub
    ''' <summary>
    ''' Low-load counterpart of carga_valor_alta with the same three steps in the same order, called
    ''' from comprueba_valores_baja with the _baja arrays.
    ''' </summary>
    Private Sub carga_valor_baixa(ByVal array() As Tipos_de_datos.Estructuras.paramentos_peches, ByVal tipo As Tipos_de_datos.Enumerados.Tipo_Paramento_Peche)
        calcula_valores_baja(array, True, tipo)
        comprueba_valor_max_baixa(tipo)
        ComprobaAdvertencias_baja()

    End Sub
    ''' <summary>
    ''' Same sixteen groups in the same order as comprueba_valores_alta, each paired with its
    ''' low-load array.
    ''' </summary>
    Private Sub comprueba_valores_baja()
        carga_valor_baixa(Me.arrayMurosN_baja, Tipos_de_datos.Enumerados.Tipo_Paramento_Peche.e_murosN)
        carga_valor_baixa(Me.arrayMurosE_baja, Tipos_de_datos.Enumerados.Tipo_Paramento_Peche.e_murosE)
        carga_valor_baixa(Me.arrayMurosO_baja, Tipos_de_datos.Enumerados.Tipo_Paramento_Peche.e_murosO)
        carga_valor_baixa(Me.arrayMurosS_baja, Tipos_de_datos.Enumerados.Tipo_Paramento_Peche.e_murosS)

        carga_valor_baixa(Me.arrayMurosSE_baja, Tipos_de_datos.Enumerados.Tipo_Paramento_Peche.e_murosSE)
        carga_valor_baixa(Me.arrayMurosSO_baja, Tipos_de_datos.Enumerados.Tipo_Paramento_Peche.e_murosSO)

        carga_valor_baixa(Me.arrayMurosC_Ter_baja, Tipos_de_datos.Enumerados.Tipo_Paramento_Peche.e_murosC_Ter)
        carga_valor_baixa(Me.arrayCubiertasLucernarios_baja, Tipos_de_datos.Enumerados.Tipo_Paramento_Peche.e_CubiertasLucernarios)
        carga_valor_baixa(Me.arraySuelos_baja, Tipos_de_datos.Enumerados.Tipo_Paramento_Peche.e_Suelos)
        carga_valor_baixa(Me.arrayLucernarios_baja, Tipos_de_datos.Enumerados.Tipo_Paramento_Peche.e_Lucernarios)

        'Añadir los huecos
        carga_valor_baixa(Me.arrayHuecosN_baja, Tipos_de_datos.Enumerados.Tipo_Paramento_Peche.e_huecosN)
        carga_valor_baixa(Me.arrayHuecosE_baja, Tipos_de_datos.Enumerados.Tipo_Paramento_Peche.e_huecosE)
        carga_valor_baixa(Me.arrayHuecosO_baja, Tipos_de_datos.Enumerados.Tipo_Paramento_Peche.e_huecosO)
        carga_valor_baixa(Me.arrayHuecosS_baja, Tipos_de_datos.Enumerados.Tipo_Paramento_Peche.e_huecosS)
        carga_valor_baixa(Me.arrayHuecosSE_baja, Tipos_de_datos.Enumerados.Tipo_Paramento_Peche.e_huecosSE)
        carga_valor_baixa(Me.arrayHuecosSO_baja, Tipos_de_datos.Enumerados.Tipo_Paramento_Peche.e_huecosSO)

    End Sub


    ''' <summary>
    ''' Puts the eight low-load and eight high-load condensation controls into their arrays by
    ''' number, control 1 at index 0 through control 8 at index 7, so both arrays need at least
    ''' eight slots. This has to run before the condensation loaders, which reach the controls only
    ''' through these arrays.
    ''' </summary>
    Private Sub carga_controles_condensaciones()
        array_controles_condensaciones_baixa(0) = Control_DB_HE_ficha_condensaciones_paramentos_baixa1
        array_controles_condensaciones_baixa(1) = Control_DB_HE_ficha_condensaciones_paramentos_baixa2
        array_controles_condensaciones_baixa(2) = Control_DB_HE_ficha_condensaciones_paramentos_baixa3
        array_controles_condensaciones_baixa(3) = Control_DB_HE_ficha_condensaciones_paramentos_baixa4
        array_controles_condensaciones_baixa(4) = Control_DB_HE_ficha_condensaciones_paramentos_baixa5
        array_controles_condensaciones_baixa(5) = Control_DB_HE_ficha_condensaciones_paramentos_baixa6
        array_controles_condensaciones_baixa(6) = Control_DB_HE_ficha_condensaciones_paramentos_baixa7
        array_controles_condensaciones_baixa(7) = Control_DB_HE_ficha_condensaciones_paramentos_baixa8

        array_controles_condensaciones_alta(0) = Control_DB_HE_ficha_condensaciones_paramentos_alta1
        array_controles_condensaciones_alta(1) = Control_DB_HE_ficha_condensaciones_paramentos_alta2
        array_controles_condensaciones_alta(2) = Control_DB_HE_ficha_condensaciones_paramentos_alta3
        array_controles_condensaciones_alta(3) = Control_DB_HE_ficha_condensaciones_paramentos_alta4
        array_controles_condensaciones_alta(4) = Control_DB_HE_ficha_condensaciones_paramentos_alta5
        array_controles_condensaciones_alta(5) = Control_DB_HE_ficha_condensaciones_paramentos_alta6
        array_controles_condensaciones_alta(6) = Control_DB_HE_ficha_condensaciones_paramentos_alta7
        array_controles_condensaciones_alta(7) = Control_DB_HE_ficha_condensaciones_paramentos_alta8

        Dim i As Integer
        Dim i2 As Integer

        ' Each control in both arrays gets the form's oconn_P, the same connection the loaders
        ' query through.
        For i2 = 0 To array_controles_condensaciones_baixa.Length - 1 Step 1
            array_controles_condensaciones_baixa(i2).conexionP = oconn_P
        Next


        For i = 0 To array_controles_condensaciones_alta.Length - 1 Step 1
            array_controles_condensaciones_alta(i).conexionP = oconn_P
        Next
    End Sub
    ''' <summary>
    ''' Loads the lighting data of each local into estruct_locais by row position and colours three
    ''' labels per local from what was loaded. Rows beyond the end of estruct_locais are skipped,
    ''' and nothing loads when estruct_locais is Nothing. Index i also addresses
    ''' oLocais_iluminacion, oLocais_iluminacion_calculo and oLocais_iluminacion_SistemaControl, so
    ''' each needs an entry for every loaded local.
    ''' </summary>
    Private Sub cargar_estructura_locales()
        Dim sql As String = ""
        sql = "select * from DB_HE_Estructuras_locales"
        acceso_bd.conexion = oconn_P
        Dim ods As DataSet = acceso_bd.ejecuta_consulta(sql, error_txt)
        If error_txt = "" Then
            Dim i As Integer
            For i = 0 To ods.Tables(0).Rows.Count - 1 Step 1
                If Not estruct_locais Is Nothing Then
                    If i <= estruct_locais.Length - 1 Then
                        Dim ii As Integer
                        ii = i

                        estruct_locais(ii).sNome = FixNull(ods.Tables(0).Rows(i).Item("sNome"))
                        'Carga activdad, largo, ancho,
                        estruct_locais(ii).sActividade = FixNull(ods.Tables(0).Rows(i).Item("sActividade"))
                        estruct_locais(ii).dLonxitude = obten_doble(ods.Tables(0).Rows(i).Item("dLonxitude"))
                        estruct_locais(ii).dAnchura = obten_doble(ods.Tables(0).Rows(i).Item("dAnchura"))
                        estruct_locais(ii).dSuperficie = obten_doble(ods.Tables(0).Rows(i).Item("dSuperficie"))
                        estruct_locais(ii).dDistanciaLuminarias = obten_doble(ods.Tables(0).Rows(i).Item("dDistanciaLuminarias"))

                        estruct_locais(ii).dIndice_local = obten_doble(ods.Tables(0).Rows(i).Item("dIndice_local"))
                        estruct_locais(ii).Fm = obten_doble(ods.Tables(0).Rows(i).Item("Fm"))
                        estruct_locais(ii).Em = obten_doble(ods.Tables(0).Rows(i).Item("Em"))

                        estruct_locais(ii).UGR = obten_doble(ods.Tables(0).Rows(i).Item("UGR"))
                        estruct_locais(ii).Ra = obten_doble(ods.Tables(0).Rows(i).Item("Ra"))
                        estruct_locais(ii).P = obten_doble(ods.Tables(0).Rows(i).Item("P"))
                        estruct_locais(ii).VEEI = obten_doble(ods.Tables(0).Rows(i).Item("VEEI"))
                        estruct_locais(ii).VEEI_limit = obten_doble(ods.Tables(0).Rows(i).Item("VEEI_limit"))

                        estruct_locais(ii).iNumeroPuntos = obten_entero(ods.Tables(0).Rows(i).Item("iNumeroPuntos"))
                        ' The field iNumeroPuntosProxecto is read from the column
                        ' iNumeroPuntosProyecto; the spellings differ, and each must stay as its
                        ' own side names it.
                        estruct_locais(ii).iNumeroPuntosProxecto = obten_entero(ods.Tables(0).Rows(i).Item("iNumeroPuntosProyecto"))

                        estruct_locais(ii).boolTipoZona = ods.Tables(0).Rows(i).Item("boolTipoZona")
                        estruct_locais(ii).bool_SistemaControl1 = ods.Tables(0).Rows(i).Item("bool_SistemaControl1")
                        estruct_locais(ii).bool_SistemaControl2 = ods.Tables(0).Rows(i).Item("bool_SistemaControl2")
                        estruct_locais(ii).bool_SistemaControl3 = ods.Tables(0).Rows(i).Item("bool_SistemaControl3")
                        estruct_locais(ii).bool_SistemaControl4 = ods.Tables(0).Rows(i).Item("bool_SistemaControl4")

                        'Si esta lleno el local, los datos geometricos, marcamos el color de la label en verde
                        'Si no hay nada en el local, se marca la label_locales en rojo

                        If estruct_locais(ii).sActividade <> "" Or estruct_locais(ii).dAnchura <> 0 Or _
                        estruct_locais(ii).dLonxitude <> 0 Or _
                        estruct_locais(ii).dDistanciaLuminarias <> 0 Then
                            'Locales que tienen puestos los datos
                            Me.oLocais_iluminacion(i).Color_Label = 2
                        Else
                            ' A local counts as filled when any one of activity, width, length or
                            ' luminaire distance is set; dSuperficie is not tested, so a local
                            ' with only a surface of 20 and everything else empty or 0 gets 1.
                            Me.oLocais_iluminacion(i).Color_Label = 1
                        End If

                        ' The calculation label depends on Fm, Em, UGR, Ra and P only: Em 500 with
                        ' the other four at 0 gives 2, all five at 0 gives 1, and VEEI, VEEI_limit
                        ' and the point counts play no part.
                        If estruct_locais(ii).Fm <> 0 Or estruct_locais(ii).Em <> 0 Or estruct_locais(ii).UGR <> 0 Or estruct_locais(ii).Ra <> 0 Or estruct_locais(ii).P <> 0 Then
                            Me.oLocais_iluminacion_calculo(i).Color_Label = 2
                        Else
                            Me.oLocais_iluminacion_calculo(i).Color_Label = 1
                        End If

                        ' The control-system label is 2 when at least one of the four control
                        ' flags is true and 1 when all four are false.
                        If estruct_locais(ii).bool_SistemaControl1 Or estruct_locais(ii).bool_SistemaControl2 Or estruct_locais(ii).bool_SistemaControl3 Or estruct_locais(ii).bool_SistemaControl4 Then
                            Me.oLocais_iluminacion_SistemaControl(i).Color_Label = 2
                        Else
                            Me.oLocais_iluminacion_SistemaControl(i).Color_Label = 1
                        End If

                    End If
                End If
            Next

        Else
            ' On a query error the method returns without touching estruct_locais or any label
            ' colour.
            Exit Sub
        End If

    End Sub
    ''' <summary>
    ''' Copies the seven text columns of the first row into the maintenance rich text boxes,
    ''' iluminacion1 through iluminacion7 in order; no rows or a query error leave all seven boxes
    ''' unchanged.
    ''' </summary>
    Private Sub cargar_mantenimiento_iluminacion()
        'Los textos del punto 6
        Dim sql As String = ""

        acceso_bd.conexion = oconn_P
        Dim ods As DataSet
        sql = "select * from DB_HE_Textos_mantenimiento_iluminacion"
        ods = acceso_bd.ejecuta_consulta(sql, error_txt)
        If error_txt = "" Then
            If ods.Tables(0).Rows.Count > 0 Then
                Me.rtb_reposicion_lamparas.Text = FixNull(ods.Tables(0).Rows(0).Item("iluminacion1"))
                Me.rtb_frecuencia_reposicion_lamparas.Text = FixNull(ods.Tables(0).Rows(0).Item("iluminacion2"))
                Me.rtb_metodologia_limpieza_luminarias.Text = FixNull(ods.Tables(0).Rows(0).Item("iluminacion3"))
                Me.rtb_periodicidad_metodologia_limpieza_luminarias.Text = FixNull(ods.Tables(0).Rows(0).Item("iluminacion4"))
                ' Only iluminacion5 converts stored paragraph markers: each exact " \par " with a
                ' space on both sides becomes a line break, so "Limpiar \par Secar" shows as two
                ' lines, while "\par" without both spaces is left as it is.
                Me.rtb_limpieza_zona_iluminada.Text = Replace(FixNull(ods.Tables(0).Rows(0).Item("iluminacion5")), " \par ", vbCrLf)
                Me.rtb_periodicidad_limpieza_zona_iluminada.Text = FixNull(ods.Tables(0).Rows(0).Item("iluminacion6"))
                Me.rtb_mantenimiento_sistemas_regulacion.Text = FixNull(ods.Tables(0).Rows(0).Item("iluminacion7"))
            End If

        End If

    End Sub

End Class
