Imports Tipos_de_datos.Enumerados
Imports Tipos_de_datos.Estructuras

Partial Public Class Form_DB_HE
    Inherits formulario_resx.form_resx

    Public Event evento_estado As evento_estadoEventHandler

    ' Kinds of works (Datos_Proyecto.tipo_edificio) for which the lighting rooms of HE3 are not asked.
    Private Enum esta_obra
        nueva_const_o_reforma_sin_cambio_de_uso = 1
        ampliacion = 2
        reforma_cambio_uso = 3
    End Enum

    Private Sub Por_informacions(ByVal control As controles.Control_informacion, ByVal rtf As String, Optional ByVal titulo As String = "", Optional ByVal titulo_form As String = "", Optional ByVal pe_de_paxina As String = "")
        Dim st As System.IO.Stream = Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(rtf)
        control.Cargar_RTF(st, RichTextBoxStreamType.RichText, titulo, pe_de_paxina, titulo_form, controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
    End Sub

    ''' <summary>The low-load array of the group selected in the sheet (ParamentoActual).</summary>
    Private Function ObtenDatosParamentos() As paramentos_peches()
        Select Case ParamentoActual.sNombreGrupoParamentos
            Case Tipo_Paramento_Peche.MurosE : Return arrayMurosE_baja
            Case Tipo_Paramento_Peche.MurosO : Return arrayMurosO_baja
            Case Tipo_Paramento_Peche.MurosS : Return arrayMurosS_baja
            Case Tipo_Paramento_Peche.MurosN : Return arrayMurosN_baja
            Case Tipo_Paramento_Peche.MurosSO : Return arrayMurosSO_baja
            Case Tipo_Paramento_Peche.MurosSE : Return arrayMurosSE_baja
            Case Tipo_Paramento_Peche.MurosC_Ter : Return arrayMurosC_Ter_baja
            Case Tipo_Paramento_Peche.Suelos : Return arraySuelos_baja
            Case Tipo_Paramento_Peche.CubiertasLucernarios : Return arrayCubiertasLucernarios_baja
            Case Tipo_Paramento_Peche.Lucernarios : Return arrayLucernarios_baja
            Case Tipo_Paramento_Peche.HuecosE : Return arrayHuecosE_baja
            Case Tipo_Paramento_Peche.HuecosO : Return arrayHuecosO_baja
            Case Tipo_Paramento_Peche.HuecosS : Return arrayHuecosS_baja
            Case Tipo_Paramento_Peche.HuecosN : Return arrayHuecosN_baja
            Case Tipo_Paramento_Peche.HuecosSO : Return arrayHuecosSO_baja
            Case Tipo_Paramento_Peche.HuecosSE : Return arrayHuecosSE_baja
        End Select
        Return Nothing
    End Function

    ''' <summary>The high-load array of the group selected in the sheet (ParamentoActual).</summary>
    Private Function ObtenDatosParamentos_AltaCarga() As paramentos_peches()
        Select Case ParamentoActual.sNombreGrupoParamentos
            Case Tipo_Paramento_Peche.MurosE : Return arrayMurosE_alta
            Case Tipo_Paramento_Peche.MurosO : Return arrayMurosO_alta
            Case Tipo_Paramento_Peche.MurosS : Return arrayMurosS_alta
            Case Tipo_Paramento_Peche.MurosN : Return arrayMurosN_alta
            Case Tipo_Paramento_Peche.MurosSO : Return arrayMurosSO_alta
            Case Tipo_Paramento_Peche.MurosSE : Return arrayMurosSE_alta
            Case Tipo_Paramento_Peche.MurosC_Ter : Return arrayMurosC_Ter_alta
            Case Tipo_Paramento_Peche.Suelos : Return arraySuelos_alta
            Case Tipo_Paramento_Peche.CubiertasLucernarios : Return arrayCubiertasLucernarios_alta
            Case Tipo_Paramento_Peche.Lucernarios : Return arrayLucernarios_alta
            Case Tipo_Paramento_Peche.HuecosE : Return arrayHuecosE_alta
            Case Tipo_Paramento_Peche.HuecosO : Return arrayHuecosO_alta
            Case Tipo_Paramento_Peche.HuecosS : Return arrayHuecosS_alta
            Case Tipo_Paramento_Peche.HuecosN : Return arrayHuecosN_alta
            Case Tipo_Paramento_Peche.HuecosSO : Return arrayHuecosSO_alta
            Case Tipo_Paramento_Peche.HuecosSE : Return arrayHuecosSE_alta
        End Select
        Return Nothing
    End Function

    ''' <summary>The card that shows group tipo in the low-load sheets.</summary>
    Private Function obten_control_baja(ByVal tipo As Tipo_Paramento_Peche) As Object
        Select Case tipo
            Case Tipo_Paramento_Peche.Fachada : Return Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga1
            Case Tipo_Paramento_Peche.Peche_hoiza : Return Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga2
            Case Tipo_Paramento_Peche.Forxado_cuberta : Return Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga3
            Case Tipo_Paramento_Peche.Forxado_peche_hoiza : Return Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga4
            Case Tipo_Paramento_Peche.Cuberta_inclinada : Return Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga5
            Case Tipo_Paramento_Peche.Cuberta_plana : Return Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga6
            Case Tipo_Paramento_Peche.Peche_cuberta : Return Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga7
            Case Tipo_Paramento_Peche.Solo_en_contacto_terreo : Return Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga8
            Case Tipo_Paramento_Peche.Solo_en_contacto_solo : Return Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga9
            Case Tipo_Paramento_Peche.Solo_en_contacto_garaxe : Return Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga10
            Case Tipo_Paramento_Peche.Particion_interior_forxado : Return Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga11
            Case Tipo_Paramento_Peche.Particion_interior_vertical : Return Control_DB_HE_ficha_peches_tipos_envolvente_5elem_baja_carga1
            Case Tipo_Paramento_Peche.Particion_interior_horizontal_pav : Return Control_DB_HE_ficha_peches_tipos_envolvente_5elem_baja_carga2
            Case Tipo_Paramento_Peche.Medianeria : Return Control_DB_HE_ficha_peches_tipos_envolvente_5elem_baja_carga3
            Case Tipo_Paramento_Peche.Particion_interior_vertical0 : Return Control_DB_HE_ficha_peches_tipos_envolvente_5elem_baja_carga4
            Case Tipo_Paramento_Peche.Particion_interior_horizontal_cub : Return Control_DB_HE_ficha_peches_tipos_envolvente_5elem_baja_carga5
        End Select
        Return Nothing
    End Function

    ''' <summary>The card that shows group tipo in the high-load sheets.</summary>
    Private Function obten_control_alta(ByVal tipo As Tipo_Paramento_Peche) As Object
        Select Case tipo
            Case Tipo_Paramento_Peche.Fachada : Return Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga1
            Case Tipo_Paramento_Peche.Peche_hoiza : Return Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga2
            Case Tipo_Paramento_Peche.Forxado_cuberta : Return Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga3
            Case Tipo_Paramento_Peche.Forxado_peche_hoiza : Return Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga4
            Case Tipo_Paramento_Peche.Cuberta_inclinada : Return Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga5
            Case Tipo_Paramento_Peche.Cuberta_plana : Return Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga6
            Case Tipo_Paramento_Peche.Peche_cuberta : Return Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga7
            Case Tipo_Paramento_Peche.Solo_en_contacto_terreo : Return Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga8
            Case Tipo_Paramento_Peche.Solo_en_contacto_solo : Return Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga9
            Case Tipo_Paramento_Peche.Solo_en_contacto_garaxe : Return Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga10
            Case Tipo_Paramento_Peche.Particion_interior_forxado : Return Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga11
            Case Tipo_Paramento_Peche.Particion_interior_vertical : Return Control_DB_HE_ficha_peches_tipos_envolvente_5elem_alta_carga1
            Case Tipo_Paramento_Peche.Particion_interior_horizontal_pav : Return Control_DB_HE_ficha_peches_tipos_envolvente_5elem_alta_carga2
            Case Tipo_Paramento_Peche.Medianeria : Return Control_DB_HE_ficha_peches_tipos_envolvente_5elem_alta_carga3
            Case Tipo_Paramento_Peche.Particion_interior_vertical0 : Return Control_DB_HE_ficha_peches_tipos_envolvente_5elem_alta_carga4
            Case Tipo_Paramento_Peche.Particion_interior_horizontal_cub : Return Control_DB_HE_ficha_peches_tipos_envolvente_5elem_alta_carga5
        End Select
        Return Nothing
    End Function

    ''' <summary>Joins two name lists, the first one's names first.</summary>
    Private Function xunta_arrays(ByVal array1() As String, ByVal array2() As String) As String()
        Dim resultado(array1.Length + array2.Length - 1) As String
        array1.CopyTo(resultado, 0)
        array2.CopyTo(resultado, array1.Length)
        Return resultado
    End Function

    ' Mean-U warnings of the high-load sheets, in the order of Advertencias_Um_baja.
    Private Advertencias_Um_alta(15) As Advertencia

#Region "Valores medios e advertencias"

    ''' <summary>
    ''' The group of an element array (by reference), or transmitancia_baixa when it is none of them.
    ''' </summary>
    Private Function grupo_do_array(ByVal array() As paramentos_peches, ByVal alta As Boolean) As Tipo_Paramento_Peche
        Dim grupos() As Tipo_Paramento_Peche = {Tipo_Paramento_Peche.MurosN, Tipo_Paramento_Peche.MurosE, Tipo_Paramento_Peche.MurosO, Tipo_Paramento_Peche.MurosS, Tipo_Paramento_Peche.MurosSE, Tipo_Paramento_Peche.MurosSO, Tipo_Paramento_Peche.MurosC_Ter, Tipo_Paramento_Peche.Suelos, Tipo_Paramento_Peche.CubiertasLucernarios, Tipo_Paramento_Peche.Lucernarios, Tipo_Paramento_Peche.HuecosN, Tipo_Paramento_Peche.HuecosE, Tipo_Paramento_Peche.HuecosO, Tipo_Paramento_Peche.HuecosS, Tipo_Paramento_Peche.HuecosSE, Tipo_Paramento_Peche.HuecosSO}
        For Each g As Tipo_Paramento_Peche In grupos
            If array_do_grupo(g, alta) Is array Then Return g
        Next
        Return Tipo_Paramento_Peche.transmitancia_baixa
    End Function

    Private Function array_do_grupo(ByVal grupo As Tipo_Paramento_Peche, ByVal alta As Boolean) As paramentos_peches()
        Dim anterior As paramentos_peches_seleccionado = ParamentoActual
        ParamentoActual.sNombreGrupoParamentos = grupo
        Dim resultado() As paramentos_peches
        If alta Then resultado = ObtenDatosParamentos_AltaCarga() Else resultado = ObtenDatosParamentos()
        ParamentoActual = anterior
        Return resultado
    End Function

    ''' <summary>
    ''' Index of the group in the mean-U warnings (0 to 5 walls N, E, O, S, SE, SO, 6 ground contact,
    ''' 7 floors, 8 roofs, 9 skylights, 10 to 15 openings N, E, O, S, SE, SO), or -1.
    ''' </summary>
    Private Function indice_advertencia(ByVal grupo As Tipo_Paramento_Peche) As Integer
        Select Case grupo
            Case Tipo_Paramento_Peche.MurosN : Return 0
            Case Tipo_Paramento_Peche.MurosE : Return 1
            Case Tipo_Paramento_Peche.MurosO : Return 2
            Case Tipo_Paramento_Peche.MurosS : Return 3
            Case Tipo_Paramento_Peche.MurosSE : Return 4
            Case Tipo_Paramento_Peche.MurosSO : Return 5
            Case Tipo_Paramento_Peche.MurosC_Ter : Return 6
            Case Tipo_Paramento_Peche.Suelos : Return 7
            Case Tipo_Paramento_Peche.CubiertasLucernarios : Return 8
            Case Tipo_Paramento_Peche.Lucernarios : Return 9
            Case Tipo_Paramento_Peche.HuecosN : Return 10
            Case Tipo_Paramento_Peche.HuecosE : Return 11
            Case Tipo_Paramento_Peche.HuecosO : Return 12
            Case Tipo_Paramento_Peche.HuecosS : Return 13
            Case Tipo_Paramento_Peche.HuecosSE : Return 14
            Case Tipo_Paramento_Peche.HuecosSO : Return 15
        End Select
        Return -1
    End Function

    ''' <summary>
    ''' Mean transmittance of a group, weighted by area: Um = sum(A U) / sum(A), shown on the group's
    ''' label of sheet 2; for openings also the mean solar factor F = sum(A F) / sum(A) (E, O, S, SE, SO
    ''' into arrayFm). por_tipo says whether tipo names the group; otherwise the array itself tells.
    ''' </summary>
    Private Sub calcula_valores(ByVal array() As paramentos_peches, ByVal por_tipo As Boolean, ByVal tipo As Tipo_Paramento_Peche, ByVal alta As Boolean)
        If array Is Nothing Then Exit Sub
        If Not por_tipo Then tipo = grupo_do_array(array, alta)
        Dim indice As Integer = indice_advertencia(tipo)
        If indice < 0 Then Exit Sub
        Dim suma_A, suma_AU, suma_AF As Double
        For Each p As paramentos_peches In array
            suma_A += p.dArea
            suma_AU += p.dArea * p.dTransmitancia
            suma_AF += p.dArea * p.dFactorSolar
        Next
        Dim etiqueta As Control
        If alta Then etiqueta = Advertencias_Um_alta(indice).valor Else etiqueta = Advertencias_Um_baja(indice).valor
        If etiqueta Is Nothing Then Exit Sub
        If suma_A > 0 Then etiqueta.Text = Format(suma_AU / suma_A, "0.00") Else etiqueta.Text = ""
        If indice >= 11 Then
            If alta Then
                If arrayFm_alta Is Nothing Then ReDim arrayFm_alta(4)
                If suma_A > 0 Then arrayFm_alta(indice - 11) = Format(suma_AF / suma_A, "0.00") Else arrayFm_alta(indice - 11) = ""
            Else
                If arrayFm_baja Is Nothing Then ReDim arrayFm_baja(4)
                If suma_A > 0 Then arrayFm_baja(indice - 11) = Format(suma_AF / suma_A, "0.00") Else arrayFm_baja(indice - 11) = ""
            End If
        End If
    End Sub

    Private Sub calcula_valores_baja(ByVal array() As paramentos_peches, ByVal por_tipo As Boolean, ByVal tipo As Tipo_Paramento_Peche)
        calcula_valores(array, por_tipo, tipo, False)
    End Sub

    Private Sub calcula_valores_alta(ByVal array() As paramentos_peches, ByVal por_tipo As Boolean, ByVal tipo As Tipo_Paramento_Peche)
        calcula_valores(array, por_tipo, tipo, True)
    End Sub

    ''' <summary>
    ''' Highest U of the project in the computed rows of sheet 2: facade walls (row 1), floors (row 4)
    ''' and roofs (row 5); then the maximum-U warnings.
    ''' </summary>
    Private Sub comprueba_valor_max(ByVal tipo As Tipo_Paramento_Peche, ByVal alta As Boolean)
        Dim grupos() As Tipo_Paramento_Peche
        Dim fila As Integer
        Select Case tipo
            Case Tipo_Paramento_Peche.MurosN, Tipo_Paramento_Peche.MurosE, Tipo_Paramento_Peche.MurosO, Tipo_Paramento_Peche.MurosS, Tipo_Paramento_Peche.MurosSE, Tipo_Paramento_Peche.MurosSO
                grupos = New Tipo_Paramento_Peche() {Tipo_Paramento_Peche.MurosN, Tipo_Paramento_Peche.MurosE, Tipo_Paramento_Peche.MurosO, Tipo_Paramento_Peche.MurosS, Tipo_Paramento_Peche.MurosSE, Tipo_Paramento_Peche.MurosSO}
                fila = 0
            Case Tipo_Paramento_Peche.Suelos
                grupos = New Tipo_Paramento_Peche() {Tipo_Paramento_Peche.Suelos}
                fila = 3
            Case Tipo_Paramento_Peche.CubiertasLucernarios
                grupos = New Tipo_Paramento_Peche() {Tipo_Paramento_Peche.CubiertasLucernarios}
                fila = 4
            Case Else
                Exit Sub
        End Select
        Dim maximo As Double = 0
        For Each g As Tipo_Paramento_Peche In grupos
            Dim array() As paramentos_peches = array_do_grupo(g, alta)
            If Not array Is Nothing Then
                For Each p As paramentos_peches In array
                    If p.dArea > 0 And p.dTransmitancia > maximo Then maximo = p.dTransmitancia
                Next
            End If
        Next
        Dim etiqueta As Control
        If alta Then etiqueta = Advertencias_Umax_alta(fila).valor Else etiqueta = Advertencias_Umax_baja(fila).valor
        If etiqueta Is Nothing Then Exit Sub
        If maximo > 0 Then etiqueta.Text = Format(maximo, "0.00") Else etiqueta.Text = ""
        If alta Then ComprobaAdvertencias_max_alta() Else ComprobaAdvertencias_max_baja()
    End Sub

    Private Sub comprueba_valor_max_baixa(ByVal tipo As Tipo_Paramento_Peche)
        comprueba_valor_max(tipo, False)
    End Sub

    Private Sub comprueba_valor_max_alta(ByVal tipo As Tipo_Paramento_Peche)
        comprueba_valor_max(tipo, True)
    End Sub

    ''' <summary>
    ''' Shows each warning whose value is above its limit; an empty value or limit shows none.
    ''' </summary>
    Private Sub comproba_advertencias(ByVal advertencias() As Advertencia)
        For Each a As Advertencia In advertencias
            If a.advertencias Is Nothing Then Continue For
            Dim excede As Boolean = False
            If Not a.valor Is Nothing AndAlso Not a.limite Is Nothing Then
                If a.valor.Text <> "" And a.limite.Text <> "" Then
                    excede = funciones.funciones.obten_doble(a.valor.Text) > funciones.funciones.obten_doble(a.limite.Text)
                End If
            End If
            a.advertencias.Visible = excede
        Next
    End Sub

    Private Sub ComprobaAdvertencias_baja()
        comproba_advertencias(Advertencias_Um_baja)
    End Sub

    Private Sub ComprobaAdvertencias_alta()
        comproba_advertencias(Advertencias_Um_alta)
    End Sub

    Private Sub ComprobaAdvertencias_max_baja()
        comproba_advertencias(Advertencias_Umax_baja)
    End Sub

    Private Sub ComprobaAdvertencias_max_alta()
        comproba_advertencias(Advertencias_Umax_alta)
    End Sub

    ''' <summary>
    ''' High-load counterpart of CargarAdvertencias_baja: where each mean-U and maximum-U warning
    ''' reads its value and limit.
    ''' </summary>
    Private Sub CargarAdvertencias_alta()
        Dim valores() As Control = {lb_Umedia_murosN_alta_carga, lb_Umedia_murosE_alta_carga, lb_Umedia_murosO_alta_carga, lb_Umedia_murosS_alta_carga, lb_Umedia_murosSE_alta_carga, lb_Umedia_murosSO_alta_carga, lb_Umedia_murosCTer_alta_carga, lb_Umedia_Solo_alta_carga, lb_Umedia_Cuberta_alta_carga, lb_Umedia_Lucernario_alta_carga, lb_Umedia_OcosN_alta_carga, lb_Umedia_OcosE_alta_carga, lb_Umedia_OcosO_alta_carga, lb_Umedia_OcosS_alta_carga, lb_Umedia_OcosSE_alta_carga, lb_Umedia_OcosSO_alta_carga}
        Dim limites() As Control = {lb_Ulimite_murosN_alta_carga, lb_Ulimite_murosE_alta_carga, lb_Ulimite_murosO_alta_carga, lb_Ulimite_murosS_alta_carga, lb_Ulimite_murosSE_alta_carga, lb_Ulimite_murosSO_alta_carga, lb_Ulimite_murosCTer_alta_carga, lb_Ulimite_Solo_alta_carga, lb_Ulimite_Cuberta_alta_carga, lb_Ulimite_Lucernario_alta_carga, lb_Ulimite_OcosN_alta_carga, lb_Ulimite_OcosE_alta_carga, lb_Ulimite_OcosO_alta_carga, lb_Ulimite_OcosS_alta_carga, lb_Ulimite_OcosSE_alta_carga, lb_Ulimite_OcosSO_alta_carga}
        Dim avisos() As controles.control_advertencia = {ctr_advertencia_alta_murosN, ctr_advertencia_alta_murosE, ctr_advertencia_alta_murosO, ctr_advertencia_alta_murosS, ctr_advertencia_alta_murosSE, ctr_advertencia_alta_murosSO, ctr_advertencia_alta_murosCTer, ctr_advertencia_alta_suelos, ctr_advertencia_alta_cubertas, ctr_advertencia_alta_lucernarios, ctr_advertencia_alta_ocosN, ctr_advertencia_alta_ocosE, ctr_advertencia_alta_ocosO, ctr_advertencia_alta_ocosS, ctr_advertencia_alta_ocosSE, ctr_advertencia_alta_ocosSO}
        For i As Integer = 0 To Advertencias_Um_alta.Length - 1
            Advertencias_Um_alta(i).valor = valores(i)
            Advertencias_Um_alta(i).limite = limites(i)
            Advertencias_Um_alta(i).advertencias = avisos(i)
            avisos(i).Visible = False
        Next

        Dim valores_max() As Control = {lb_ficha2_proy_alta1, tb_ficha2_alta1, tb_ficha2_alta2, lb_ficha2_proy_alta4, lb_ficha2_proy_alta5, tb_ficha2_alta6, tb_ficha2_alta3, tb_ficha2_alta4, tb_ficha2_alta5}
        Dim limites_max() As Control = {lb_ficha2_max_alta1, lb_ficha2_max_alta2, lb_ficha2_max_alta3, lb_ficha2_max_alta4, lb_ficha2_max_alta5, lb_ficha2_max_alta6, lb_ficha2_max_alta7, lb_ficha2_max_alta8, lb_ficha2_max_alta9}
        Dim avisos_max() As controles.control_advertencia = {ctr_advertencia_max_alta1, ctr_advertencia_max_alta2, ctr_advertencia_max_alta3, ctr_advertencia_max_alta4, ctr_advertencia_max_alta5, ctr_advertencia_max_alta6, ctr_advertencia_max_alta7, ctr_advertencia_max_alta8, ctr_advertencia_max_alta9}
        For i As Integer = 0 To Advertencias_Umax_alta.Length - 1
            Advertencias_Umax_alta(i).valor = valores_max(i)
            Advertencias_Umax_alta(i).limite = limites_max(i)
            Advertencias_Umax_alta(i).advertencias = avisos_max(i)
            avisos_max(i).Visible = False
            avisos_max(i).mensaxe = " Ningún cerramiento puede tener un valor de transmitancia superior al valor de transmitancia máximo. "
        Next
        CrearAdvertenciasUmaxColexioFicha2_alta()
    End Sub

#End Region

#Region "Edición dos peches da envolvente"

    Private Function abrir_peche_proxecto(ByVal nome As String, ByVal forma_acceso As Tipos_de_datos.Enumerados.tipo_acceso) As peche
        Return form_tipo_cerr.abrir_calculo_peche(oconn_CAT, oconn_G, oconn_P, Tipos_de_datos.Enumerados.tipo_conexion.Proyecto, nome, forma_acceso, 0, 0, False, False)
    End Function

    ''' <summary>
    ''' A facade enclosure in contact with outside air is made in the CTE calculator.
    ''' </summary>
    Private Function crear_cerramiento_contacto_aire_exterior_fachadas() As peche
        Return abrir_peche_proxecto("", Tipos_de_datos.Enumerados.tipo_acceso.nuevo)
    End Function

    Private Function editar_cerramiento_contacto_aire_exterior_fachada(ByVal nome_peche As String) As peche
        Return abrir_peche_proxecto(nome_peche, Tipos_de_datos.Enumerados.tipo_acceso.modificar)
    End Function

    ''' <summary>
    ''' An enclosure to an unheated space goes through the interior partition dialog, which gives
    ''' its U from the reduction factor b.
    ''' </summary>
    Private Function peche_no_hab(ByVal anterior As peche, ByVal forma_acceso As Tipos_de_datos.Enumerados.tipo_acceso) As peche
        Dim f As New form_tipo_cerr_particion_interior(oconn_CAT, oconn_G, oconn_P, Tipos_de_datos.Enumerados.tipo_conexion.Proyecto, forma_acceso)
        If forma_acceso = Tipos_de_datos.Enumerados.tipo_acceso.modificar Then f.oPeche = anterior
        Dim resultado As New peche
        If f.ShowDialog(Me) = DialogResult.OK Then resultado = f.oPeche
        f.Dispose()
        Return resultado
    End Function

    Private Function crear_cerramiento_contacto_aire_exterior_no_hab(ByRef oParamento As paramentos_peches, ByVal tipo_peche_exterior As Tipos_de_datos.Enumerados.DB_HE_peche_aire_exterior) As peche
        Dim resultado As peche = peche_no_hab(New peche, Tipos_de_datos.Enumerados.tipo_acceso.nuevo)
        If resultado.nome <> "" Then oParamento.peche_solos.peche = resultado
        Return resultado
    End Function

    Private Function editar_cerramiento_contacto_aire_exterior_no_hab(ByRef peche_solos As peches_solos, ByVal tipo_aire_exterior As Tipos_de_datos.Enumerados.DB_HE_peche_aire_exterior) As peche
        Dim resultado As peche = peche_no_hab(peche_solos.peche, Tipos_de_datos.Enumerados.tipo_acceso.modificar)
        If resultado.nome <> "" Then peche_solos.peche = resultado
        Return resultado
    End Function

    ''' <summary>
    ''' A floor (on the ground, buried, over a crawl space or an unheated space) is worked out in the
    ''' floor-type dialog, which keeps its data in peche_solos.
    ''' </summary>
    Private Function peche_solo(ByRef peche_solos As peches_solos, ByVal tipo_peche As Tipos_de_datos.Enumerados.DB_HE_peche_solos, ByVal forma_acceso As Tipos_de_datos.Enumerados.tipo_acceso) As peche
        Dim f As New form_tipo_cerr(oconn_CAT, oconn_G, oconn_P, Tipos_de_datos.Enumerados.tipo_conexion.Proyecto, forma_acceso)
        f.inicializa_peches(tipo_peche)
        If forma_acceso = Tipos_de_datos.Enumerados.tipo_acceso.modificar Then f.Datos_peche = peche_solos
        Dim resultado As New peche
        If f.ShowDialog(Me) = DialogResult.OK Then
            peche_solos = f.Datos_peche
            resultado = f.oPeche
        End If
        f.Dispose()
        Return resultado
    End Function

    Private Function crear_cerramiento_suelo_contacto_terreno(ByRef peche_solos As peches_solos, ByVal tipo_peche As Tipos_de_datos.Enumerados.DB_HE_peche_solos) As peche
        Return peche_solo(peche_solos, tipo_peche, Tipos_de_datos.Enumerados.tipo_acceso.nuevo)
    End Function

    Private Function edicion_cerramiento_suelo_contacto_terreno(ByRef peche_solos As peches_solos, ByVal tipo_peche As Tipos_de_datos.Enumerados.DB_HE_peche_solos) As peche
        Return peche_solo(peche_solos, tipo_peche, Tipos_de_datos.Enumerados.tipo_acceso.modificar)
    End Function

    ''' <summary>
    ''' A wall in contact with the ground is made in the CTE calculator and kept as the first
    ''' enclosure of peche_contacto_terreo.
    ''' </summary>
    Private Function peche_muro_terreo(ByRef peche_contacto_terreo As peches_contacto_terreo, ByVal tipo_peche As Tipos_de_datos.Enumerados.DB_HE_peche_contacto_terreo, ByVal nome As String, ByVal forma_acceso As Tipos_de_datos.Enumerados.tipo_acceso) As peche
        Dim resultado As peche = abrir_peche_proxecto(nome, forma_acceso)
        If resultado.nome <> "" AndAlso Not resultado.vacio Then
            If peche_contacto_terreo.peches Is Nothing Then ReDim peche_contacto_terreo.peches(0)
            peche_contacto_terreo.peches(0) = resultado
            peche_contacto_terreo.opcion = tipo_peche
            peche_contacto_terreo.creado = True
        End If
        Return resultado
    End Function

    Private Function crear_cerramiento_muro_contacto_terreno(ByRef peche_contacto_terreo As peches_contacto_terreo, ByVal tipo_peche As Tipos_de_datos.Enumerados.DB_HE_peche_contacto_terreo) As peche
        Return peche_muro_terreo(peche_contacto_terreo, tipo_peche, "", Tipos_de_datos.Enumerados.tipo_acceso.nuevo)
    End Function

    Private Function edicion_cerramiento_muro_contacto_terreno(ByRef peche_contacto_terreo As peches_contacto_terreo, ByVal tipo_peche As Tipos_de_datos.Enumerados.DB_HE_peche_contacto_terreo) As peche
        Dim nome As String = ""
        If Not peche_contacto_terreo.peches Is Nothing AndAlso peche_contacto_terreo.peches.Length > 0 Then nome = peche_contacto_terreo.peches(0).nome
        Return peche_muro_terreo(peche_contacto_terreo, tipo_peche, nome, Tipos_de_datos.Enumerados.tipo_acceso.modificar)
    End Function

    ''' <summary>
    ''' An opening (glazing and frame) is worked out in the opening dialog; factor_solar takes the
    ''' solar factor it gives.
    ''' </summary>
    Private Function editar_cerramiento_huecos(ByRef peches_ocos As peches_ocos, ByRef factor_solar As Double, ByVal lucernario As Boolean) As peche
        Dim f As New form_tipo_cerr_huecos(oconn_CAT, oconn_G, oconn_P, Tipos_de_datos.Enumerados.tipo_conexion.Proyecto, Tipos_de_datos.Enumerados.tipo_acceso.modificar)
        f.Datos_peche = peches_ocos
        Dim resultado As New peche
        If f.ShowDialog(Me) = DialogResult.OK Then
            peches_ocos = f.Datos_peche
            factor_solar = f.F_peche
            resultado = f.oPeche
        End If
        f.Dispose()
        Return resultado
    End Function

    ''' <summary>
    ''' The enclosure of a condensation sheet is edited in the CTE calculator with the interior
    ''' hygrometry and the site temperatures; the sheet then shows it again.
    ''' </summary>
    Private Sub editaPecheCondensaciones(ByVal sender As Object)
        Dim oPeche As peche = sender.Peche
        If oPeche.nome = "" Then Exit Sub
        Dim f As New Form_Calculo_Termico_Dos_Peches_CTE(oconn_G, oconn_P, oconn_CAT, Tipos_de_datos.Enumerados.tipo_conexion.Proyecto, Tipos_de_datos.Enumerados.tipo_acceso.modificar)
        f.sNom_peche = oPeche.nome
        f.graficas_valores = Tipos_de_datos.Enumerados.Grafica_condensacion.con_higrotermia
        f.Higrotermia = sender.Higrotermia
        f.Temperatura_e_Presion = Temp_e_Pres
        If f.ShowDialog(Me) = DialogResult.OK Then
            sender.Peche = f.peche
            sender.Ponher_Temperaturas(Temp_e_Pres.T_localidad, dTemperatura_interior, Temp_e_Pres.Hr_localidad)
        End If
        f.Dispose()
    End Sub

#End Region

End Class
