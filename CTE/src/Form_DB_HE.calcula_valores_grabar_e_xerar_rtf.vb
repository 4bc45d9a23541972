Imports Tipos_de_datos.Enumerados
Imports Tipos_de_datos.Estructuras

Partial Public Class Form_DB_HE
    Inherits formulario_resx.form_resx

    Public Event evento_estado As evento_estadoEventHandler

    Public Sub New()
        MyBase.New()
        InitializeComponent()
        crear_textControlHE3()
        preparar_fichas_peches()
    End Sub

    ''' <summary>
    ''' Each envelope card's rows get their element slots in the group's array (one per row), and
    ''' a row taking the focus becomes the selected element whose values the characteristics panel edits.
    ''' </summary>
    Private Sub preparar_fichas_peches()
        arrayMurosN_alta = filas_da_ficha(Tipo_Paramento_Peche.MurosN, True) : arrayMurosN_baja = filas_da_ficha(Tipo_Paramento_Peche.MurosN, False)
        arrayMurosE_alta = filas_da_ficha(Tipo_Paramento_Peche.MurosE, True) : arrayMurosE_baja = filas_da_ficha(Tipo_Paramento_Peche.MurosE, False)
        arrayMurosO_alta = filas_da_ficha(Tipo_Paramento_Peche.MurosO, True) : arrayMurosO_baja = filas_da_ficha(Tipo_Paramento_Peche.MurosO, False)
        arrayMurosS_alta = filas_da_ficha(Tipo_Paramento_Peche.MurosS, True) : arrayMurosS_baja = filas_da_ficha(Tipo_Paramento_Peche.MurosS, False)
        arrayMurosSE_alta = filas_da_ficha(Tipo_Paramento_Peche.MurosSE, True) : arrayMurosSE_baja = filas_da_ficha(Tipo_Paramento_Peche.MurosSE, False)
        arrayMurosSO_alta = filas_da_ficha(Tipo_Paramento_Peche.MurosSO, True) : arrayMurosSO_baja = filas_da_ficha(Tipo_Paramento_Peche.MurosSO, False)
        arrayMurosC_Ter_alta = filas_da_ficha(Tipo_Paramento_Peche.MurosC_Ter, True) : arrayMurosC_Ter_baja = filas_da_ficha(Tipo_Paramento_Peche.MurosC_Ter, False)
        arraySuelos_alta = filas_da_ficha(Tipo_Paramento_Peche.Suelos, True) : arraySuelos_baja = filas_da_ficha(Tipo_Paramento_Peche.Suelos, False)
        arrayCubiertasLucernarios_alta = filas_da_ficha(Tipo_Paramento_Peche.CubiertasLucernarios, True) : arrayCubiertasLucernarios_baja = filas_da_ficha(Tipo_Paramento_Peche.CubiertasLucernarios, False)
        arrayLucernarios_alta = filas_da_ficha(Tipo_Paramento_Peche.Lucernarios, True) : arrayLucernarios_baja = filas_da_ficha(Tipo_Paramento_Peche.Lucernarios, False)
        arrayHuecosN_alta = filas_da_ficha(Tipo_Paramento_Peche.HuecosN, True) : arrayHuecosN_baja = filas_da_ficha(Tipo_Paramento_Peche.HuecosN, False)
        arrayHuecosE_alta = filas_da_ficha(Tipo_Paramento_Peche.HuecosE, True) : arrayHuecosE_baja = filas_da_ficha(Tipo_Paramento_Peche.HuecosE, False)
        arrayHuecosO_alta = filas_da_ficha(Tipo_Paramento_Peche.HuecosO, True) : arrayHuecosO_baja = filas_da_ficha(Tipo_Paramento_Peche.HuecosO, False)
        arrayHuecosS_alta = filas_da_ficha(Tipo_Paramento_Peche.HuecosS, True) : arrayHuecosS_baja = filas_da_ficha(Tipo_Paramento_Peche.HuecosS, False)
        arrayHuecosSE_alta = filas_da_ficha(Tipo_Paramento_Peche.HuecosSE, True) : arrayHuecosSE_baja = filas_da_ficha(Tipo_Paramento_Peche.HuecosSE, False)
        arrayHuecosSO_alta = filas_da_ficha(Tipo_Paramento_Peche.HuecosSO, True) : arrayHuecosSO_baja = filas_da_ficha(Tipo_Paramento_Peche.HuecosSO, False)
    End Sub

    Private Function filas_da_ficha(ByVal grupo As Tipo_Paramento_Peche, ByVal alta As Boolean) As paramentos_peches()
        Dim ficha As Object = If(alta, obten_control_alta(grupo), obten_control_baja(grupo))
        If TypeOf ficha Is controles.control_DB_HE_ficha_peches_tipos_envolvente Then
            AddHandler CType(ficha, controles.control_DB_HE_ficha_peches_tipos_envolvente).evento_focus, AddressOf peche_seleccionado
        Else
            AddHandler CType(ficha, controles.control_DB_HE_ficha_peches_tipos_envolvente_5elem).evento_focus, AddressOf peche_seleccionado
        End If
        Dim filas(ficha.peches.Length - 1) As paramentos_peches
        Return filas
    End Function

    ''' <summary>Whether the selected element is of the high-load sheets, whose characteristics panels end in _AltaCarga.</summary>
    Private carga_alta As Boolean

    ''' <summary>A card's row takes the focus: it is selected and its values go to its group's characteristics panel (1 to 6) of its load.</summary>
    Private Sub peche_seleccionado(ByVal tipo As Tipo_Paramento_Peche, ByVal id As Integer, ByVal sender As Object)
        Dim grupo As Tipo_Paramento_Peche = sender.TipoEnvolvente
        carga_alta = sender.Name.Contains("alta")
        Dim array() As paramentos_peches = array_do_grupo(grupo, carga_alta)
        If array Is Nothing OrElse id > array.Length - 1 Then Exit Sub
        Dim panel As Integer
        Select Case grupo
            Case Tipo_Paramento_Peche.MurosN, Tipo_Paramento_Peche.MurosE, Tipo_Paramento_Peche.MurosO, Tipo_Paramento_Peche.MurosS : panel = 1
            Case Tipo_Paramento_Peche.MurosSE, Tipo_Paramento_Peche.MurosSO, Tipo_Paramento_Peche.MurosC_Ter : panel = 2
            Case Tipo_Paramento_Peche.Suelos, Tipo_Paramento_Peche.CubiertasLucernarios, Tipo_Paramento_Peche.Lucernarios : panel = 3
            Case Tipo_Paramento_Peche.HuecosN, Tipo_Paramento_Peche.HuecosE, Tipo_Paramento_Peche.HuecosO : panel = 4
            Case Tipo_Paramento_Peche.HuecosS, Tipo_Paramento_Peche.HuecosSE : panel = 5
            Case Else : panel = 6
        End Select
        PorValoresParamentoNoPanel(array(id), grupo, id, panel)
        sender.Seleccionar(id)
    End Sub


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
    ''' label of sheet 2 (the skylights' label their mean solar factor FLm = sum(A F) / sum(A)); for
    ''' openings also the mean solar factor F = sum(A F) / sum(A) (E, O, S, SE, SO into arrayFm).
    ''' por_tipo says whether tipo names the group; otherwise the array itself tells.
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
        If suma_A > 0 Then etiqueta.Text = Format(IIf(indice = 9, suma_AF, suma_AU) / suma_A, "0.00") Else etiqueta.Text = ""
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
        Return form_tipo_cerr.abrir_calculo_peche(Me, oconn_CAT, oconn_G, oconn_P, Tipos_de_datos.Enumerados.tipo_conexion.Proyecto, nome, forma_acceso, 0, 0, False, False)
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
        f.add_dir_idiomas(dir_idiomas)
        f.cargar_idioma(idioma())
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
        f.add_dir_idiomas(dir_idiomas)
        f.cargar_idioma(idioma())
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
        f.add_dir_idiomas(dir_idiomas)
        f.cargar_idioma(idioma())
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
        f.add_dir_idiomas(dir_idiomas)
        f.cargar_idioma(idioma())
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



#Region "Gardar os datos do DB-HE e o informe"

    ''' <summary>
    ''' Replaces the rows of a project table with filas, each holding the values of columnas, passed
    ''' as parameters. A row with carga (or any column) set filters nothing: the whole table is
    ''' rewritten.
    ''' </summary>
    Private Sub gardar_filas(ByVal taboa As String, ByVal columnas() As String, ByVal filas As List(Of Object()))
        Dim abrir As Boolean = oconn_P.State <> ConnectionState.Open
        If abrir Then oconn_P.Open()
        Try
            Dim borrar As New OleDb.OleDbCommand("DELETE FROM " & taboa, oconn_P)
            borrar.ExecuteNonQuery()
            Dim marcas(columnas.Length - 1) As String
            For i As Integer = 0 To marcas.Length - 1
                marcas(i) = "?"
            Next
            For Each fila As Object() In filas
                Dim insercion As New OleDb.OleDbCommand("INSERT INTO " & taboa & " (" & String.Join(", ", columnas) & ") VALUES (" & String.Join(", ", marcas) & ")", oconn_P)
                For i As Integer = 0 To columnas.Length - 1
                    Dim valor As Object = fila(i)
                    If valor Is Nothing Then valor = ""
                    insercion.Parameters.AddWithValue(columnas(i), valor)
                Next
                insercion.ExecuteNonQuery()
            Next
        Finally
            If abrir Then oconn_P.Close()
        End Try
    End Sub

    Private Sub Grabando_datos()
        Sub_Grabando_datos()
    End Sub

    Private Sub Rematando_datos()
        Sub_Rematando_datos()
    End Sub

    ''' <summary>
    ''' Climatic zone, how it was found and the altitude (DB_HE_Valores, one row also written by the
    ''' map window: the row is updated when it exists).
    ''' </summary>
    Private Sub grabar_valores_xerais()
        acceso_bd.conexion = oconn_P
        Dim ds As DataSet = acceso_bd.ejecuta_consulta("select * from DB_HE_Valores", error_txt)
        Dim sql As String
        If error_txt = "" AndAlso ds.Tables(0).Rows.Count > 0 Then
            sql = "UPDATE DB_HE_Valores SET zona_climatica = ?, valores_tabulados = ?, registros_climaticos = ?, altura_localidade = ?"
        Else
            sql = "INSERT INTO DB_HE_Valores (zona_climatica, valores_tabulados, registros_climaticos, altura_localidade) VALUES (?, ?, ?, ?)"
        End If
        Dim abrir As Boolean = oconn_P.State <> ConnectionState.Open
        If abrir Then oconn_P.Open()
        Try
            Dim comando As New OleDb.OleDbCommand(sql, oconn_P)
            comando.Parameters.AddWithValue("zona_climatica", fixNothing(sZona_climatica))
            comando.Parameters.AddWithValue("valores_tabulados", IIf(radio_zona_climatica_registros_climaticos.Checked, "", fixNothing(sZona_climatica)))
            comando.Parameters.AddWithValue("registros_climaticos", IIf(radio_zona_climatica_registros_climaticos.Checked, ccf_zona_climatica_registros_climaticos.Text, ""))
            comando.Parameters.AddWithValue("altura_localidade", funciones.funciones.obten_entero(tb_altura_localidad.Text))
            comando.ExecuteNonQuery()
        Finally
            If abrir Then oconn_P.Close()
        End Try
    End Sub

    ''' <summary>
    ''' The answers of every section (DB_HE_Controles, read back by cargar_valores_radio): checked
    ''' radios and checks by their list index, and the texts of the boxes and combos.
    ''' </summary>
    Private Sub grabar_radio()
        Dim filas As New List(Of Object())
        For i As Integer = 0 To Controles_radio.Length - 1
            If Not Controles_radio(i).radio Is Nothing AndAlso Controles_radio(i).radio.Checked Then filas.Add(New Object() {Controles_radio(i).radio.Name, "", "R", i})
        Next
        For i As Integer = 0 To array_radios_paneis.Length - 1
            If Not array_radios_paneis(i) Is Nothing AndAlso array_radios_paneis(i).Checked Then filas.Add(New Object() {array_radios_paneis(i).Name, "", "R4", i})
        Next
        For i As Integer = 0 To array_checks_paneis.Length - 1
            If Not array_checks_paneis(i) Is Nothing AndAlso array_checks_paneis(i).Checked Then filas.Add(New Object() {array_checks_paneis(i).Name, "", "C4", i})
        Next
        For i As Integer = 0 To Controles_check.Length - 1
            If Not Controles_check(i) Is Nothing AndAlso Controles_check(i).Checked Then filas.Add(New Object() {Controles_check(i).Name, "", "C", i})
        Next
        For i As Integer = 0 To array_textbox_paneis.Length - 1
            If Not array_textbox_paneis(i) Is Nothing Then filas.Add(New Object() {array_textbox_paneis(i).Name, array_textbox_paneis(i).Text, "T", i})
        Next
        For i As Integer = 0 To array_RichTb_paneis.Length - 1
            If Not array_RichTb_paneis(i) Is Nothing Then filas.Add(New Object() {array_RichTb_paneis(i).Name, array_RichTb_paneis(i).Text, "RT", i})
        Next
        For i As Integer = 0 To array_combos_paneis.Length - 1
            If Not array_combos_paneis(i) Is Nothing Then filas.Add(New Object() {array_combos_paneis(i).Name, array_combos_paneis(i).Text, "CB", i})
        Next
        For i As Integer = 0 To array_textbox_num_paneis.Length - 1
            If Not array_textbox_num_paneis(i) Is Nothing Then filas.Add(New Object() {array_textbox_num_paneis(i).Name, array_textbox_num_paneis(i).Text, "TN", i})
        Next
        gardar_filas("DB_HE_Controles", New String() {"Nome", "Descripcion", "Tipo", "id"}, filas)
    End Sub

    Private ReadOnly grupos_ficha1() As Tipo_Paramento_Peche = {Tipo_Paramento_Peche.MurosN, Tipo_Paramento_Peche.MurosE, Tipo_Paramento_Peche.MurosO, Tipo_Paramento_Peche.MurosS, Tipo_Paramento_Peche.MurosSE, Tipo_Paramento_Peche.MurosSO, Tipo_Paramento_Peche.MurosC_Ter, Tipo_Paramento_Peche.Suelos, Tipo_Paramento_Peche.CubiertasLucernarios, Tipo_Paramento_Peche.Lucernarios, Tipo_Paramento_Peche.HuecosN, Tipo_Paramento_Peche.HuecosE, Tipo_Paramento_Peche.HuecosO, Tipo_Paramento_Peche.HuecosS, Tipo_Paramento_Peche.HuecosSE, Tipo_Paramento_Peche.HuecosSO}
    Private ReadOnly columnas_ficha1() As String = {"carga_termica", "ubicacion", "indice", "Nome", "Tipo", "area", "NomePeche", "Transmitancia", "FactorSolar", "PorcentajeOcos"}

    ''' <summary>
    ''' The elements of justification sheet 1, per load (carga_termica 1 high, 2 low), group
    ''' (ubicacion) and slot (DB_HE_Estructuras_Ficha1, as ModificacionesTablasBD makes it).
    ''' </summary>
    Private Sub grabar_estructuras_ficha1()
        Dim filas As New List(Of Object())
        For carga As Integer = 1 To 2
            For Each g As Tipo_Paramento_Peche In grupos_ficha1
                Dim array() As paramentos_peches = array_do_grupo(g, carga = 1)
                If array Is Nothing Then Continue For
                For i As Integer = 0 To array.Length - 1
                    With array(i)
                        If fixNothing(.sNome) <> "" Or .dArea <> 0 Or .dTransmitancia <> 0 Then
                            filas.Add(New Object() {carga, CInt(g), i, fixNothing(.sNome), fixNothing(.sTipo), .dArea, fixNothing(.sNomePeche), .dTransmitancia, .dFactorSolar, .iPorcentajeHuecos})
                        End If
                    End With
                Next
            Next
        Next
        gardar_filas("DB_HE_Estructuras_Ficha1", columnas_ficha1, filas)
    End Sub

    Private Sub carga_estructura_ficha1()
        acceso_bd.conexion = oconn_P
        Dim ds As DataSet = acceso_bd.ejecuta_consulta("select * from DB_HE_Estructuras_Ficha1", error_txt)
        If error_txt <> "" Then Exit Sub
        Dim anterior As paramentos_peches_seleccionado = ParamentoActual
        For Each fila As DataRow In ds.Tables(0).Rows
            ParamentoActual.sNombreGrupoParamentos = CType(funciones.funciones.obten_entero(fila("ubicacion")), Tipo_Paramento_Peche)
            Dim array() As paramentos_peches
            If funciones.funciones.obten_entero(fila("carga_termica")) = 1 Then array = ObtenDatosParamentos_AltaCarga() Else array = ObtenDatosParamentos()
            Dim i As Integer = funciones.funciones.obten_entero(fila("indice"))
            If array Is Nothing OrElse i < 0 OrElse i > array.Length - 1 Then Continue For
            array(i).sNome = funciones.funciones.FixNull(fila("Nome"))
            array(i).sTipo = funciones.funciones.FixNull(fila("Tipo"))
            array(i).dArea = funciones.funciones.obten_doble(fila("area"))
            array(i).sNomePeche = funciones.funciones.FixNull(fila("NomePeche"))
            array(i).dTransmitancia = funciones.funciones.obten_doble(fila("Transmitancia"))
            array(i).dFactorSolar = funciones.funciones.obten_doble(fila("FactorSolar"))
            array(i).iPorcentajeHuecos = funciones.funciones.obten_entero(fila("PorcentajeOcos"))
            ' The element's row on its card shows its name and type again.
            Dim ficha As Object = If(funciones.funciones.obten_entero(fila("carga_termica")) = 1, obten_control_alta(ParamentoActual.sNombreGrupoParamentos), obten_control_baja(ParamentoActual.sNombreGrupoParamentos))
            ficha.peches(i).sNombre = array(i).sNome
            ficha.peches(i).sTipo = array(i).sTipo
        Next
        ParamentoActual = anterior
    End Sub

    ''' <summary>
    ''' Sheet 2 per load (carga_termica 2 low, 1 high): which rows apply and their values, in the
    ''' column order carga_tb_ficha2_baixa reads (ck3 is row 6, ck4 row 3, ck5 row 4, valor6 row 5).
    ''' </summary>
    Private Sub graba_tb_ficha2()
        Dim filas As New List(Of Object())
        filas.Add(New Object() {2, ck_ficha2_baixa1.Checked, ck_ficha2_baixa2.Checked, ck_ficha2_baixa6.Checked, ck_ficha2_baixa3.Checked, ck_ficha2_baixa4.Checked, tb_ficha2_baixa1.Text, tb_ficha2_baixa2.Text, tb_ficha2_baixa6.Text, tb_ficha2_baixa3.Text, tb_ficha2_baixa4.Text, tb_ficha2_baixa5.Text})
        filas.Add(New Object() {1, ck_ficha2_alta1.Checked, ck_ficha2_alta2.Checked, ck_ficha2_alta6.Checked, ck_ficha2_alta3.Checked, ck_ficha2_alta4.Checked, tb_ficha2_alta1.Text, tb_ficha2_alta2.Text, tb_ficha2_alta6.Text, tb_ficha2_alta3.Text, tb_ficha2_alta4.Text, tb_ficha2_alta5.Text})
        gardar_filas("DB_HE_Ficha2_valores", New String() {"carga_termica", "ck1", "ck2", "ck3", "ck4", "ck5", "valor1", "valor2", "valor3", "valor4", "valor5", "valor6"}, filas)
    End Sub

    Private Sub carga_tb_ficha2()
        carga_tb_ficha2_baixa()
        acceso_bd.conexion = oconn_P
        Dim ods As DataSet = acceso_bd.ejecuta_consulta("select * from DB_HE_Ficha2_valores where carga_termica=1", error_txt)
        If error_txt = "" AndAlso ods.Tables(0).Rows.Count > 0 Then
            With ods.Tables(0).Rows(0)
                ck_ficha2_alta1.Checked = CBool(.Item("ck1"))
                ck_ficha2_alta2.Checked = CBool(.Item("ck2"))
                ck_ficha2_alta6.Checked = CBool(.Item("ck3"))
                ck_ficha2_alta3.Checked = CBool(.Item("ck4"))
                ck_ficha2_alta4.Checked = CBool(.Item("ck5"))
                tb_ficha2_alta5.Text = funciones.funciones.FixNull(.Item("valor6"))
            End With
        End If
    End Sub

    ''' <summary>
    ''' The condensation sheets, low (carga_termica 2) then high (1) load, in the order
    ''' cargar_condensaciones reads them back (DB_HE_Datos_Condensaciones).
    ''' </summary>
    Private Sub grabar_condensaciones()
        Dim filas As New List(Of Object())
        For Each par As Object() In New Object()() {New Object() {2, array_controles_condensaciones_baixa}, New Object() {1, array_controles_condensaciones_alta}}
            For Each c As controles.control_DB_HE_ficha_condensaciones_paramentos In CType(par(1), controles.control_DB_HE_ficha_condensaciones_paramentos())
                If c Is Nothing Then Continue For
                filas.Add(New Object() {par(0), fixNothing(c.Tipo), funciones.funciones.obten_entero(c.Higrotermia), c.Frsi, c.Psat_1, c.Psat_2, c.Psat_3, c.Psat_4, c.Psat_5, c.Psat_6, c.Psat_7, c.Pn_1, c.Pn_2, c.Pn_3, c.Pn_4, c.Pn_5, c.Pn_6, c.Pn_7})
            Next
        Next
        gardar_filas("DB_HE_Datos_Condensaciones", New String() {"carga_termica", "sTipo", "iHigrometria", "dFrsi", "Psat_1", "Psat_2", "Psat_3", "Psat_4", "Psat_5", "Psat_6", "Psat_7", "Pn_1", "Pn_2", "Pn_3", "Pn_4", "Pn_5", "Pn_6", "Pn_7"}, filas)
    End Sub

    ''' <summary>
    ''' The lighting rooms of HE3 (DB_HE_Estructuras_locales).
    ''' </summary>
    Private Sub grabar_estructura_locales()
        Dim filas As New List(Of Object())
        If Not estruct_locais Is Nothing Then
            For Each l As DB_HE_locais_iluminacion In estruct_locais
                filas.Add(New Object() {fixNothing(l.sNome), fixNothing(l.sActividade), l.boolTipoZona, l.dLonxitude, l.dAnchura, l.dSuperficie, l.dDistanciaLuminarias, l.dIndice_local, l.iNumeroPuntos, l.iNumeroPuntosProxecto, l.Fm, l.Em, l.UGR, l.Ra, l.P, l.VEEI, l.VEEI_limit, l.bool_SistemaControl1, l.bool_SistemaControl2, l.bool_SistemaControl3, l.bool_SistemaControl4})
            Next
        End If
        gardar_filas("DB_HE_Estructuras_locales", New String() {"sNome", "sActividade", "boolTipoZona", "dLonxitude", "dAnchura", "dSuperficie", "dDistanciaLuminarias", "dIndice_local", "iNumeroPuntos", "iNumeroPuntosProyecto", "Fm", "Em", "UGR", "Ra", "P", "VEEI", "VEEI_limit", "bool_SistemaControl1", "bool_SistemaControl2", "bool_SistemaControl3", "bool_SistemaControl4"}, filas)
    End Sub

    ''' <summary>
    ''' The maintenance plan of the lighting (DB_HE_Textos_mantenimiento_iluminacion, one row).
    ''' </summary>
    Private Sub grabar_mantenimiento_iluminacion()
        Dim filas As New List(Of Object())
        filas.Add(New Object() {rtb_reposicion_lamparas.Text, rtb_frecuencia_reposicion_lamparas.Text, rtb_metodologia_limpieza_luminarias.Text, rtb_periodicidad_metodologia_limpieza_luminarias.Text, Replace(rtb_limpieza_zona_iluminada.Text, vbLf, " \par "), rtb_periodicidad_limpieza_zona_iluminada.Text, rtb_mantenimiento_sistemas_regulacion.Text})
        gardar_filas("DB_HE_Textos_mantenimiento_iluminacion", New String() {"iluminacion1", "iluminacion2", "iluminacion3", "iluminacion4", "iluminacion5", "iluminacion6", "iluminacion7"}, filas)
    End Sub

    ''' <summary>
    ''' Walls in contact with the ground (DB_HE_Datos_Peches_Contacto_Terreo), as cargar_peches_cto_terreo reads them.
    ''' </summary>
    Private Sub grabar_peches_cto_terreo()
        Dim filas As New List(Of Object())
        For carga As Integer = 1 To 2
            Dim array() As paramentos_peches = IIf(carga = 1, arrayMurosC_Ter_alta, arrayMurosC_Ter_baja)
            If array Is Nothing Then Continue For
            For i As Integer = 0 To array.Length - 1
                With array(i).peche_contacto_terreo
                    If .peches Is Nothing Then Continue For
                    Dim nome1 As String = "", nome2 As String = ""
                    If .peches.Length > 0 Then nome1 = fixNothing(.peches(0).parametros.nome)
                    If nome1 = "" AndAlso .peches.Length > 0 Then nome1 = fixNothing(.peches(0).nome)
                    If .peches.Length > 1 Then nome2 = fixNothing(.peches(1).parametros.nome)
                    filas.Add(New Object() {carga, i, nome1, nome2, CInt(.opcion), .profundidade_peche1, .profundidade_peche2, .creado})
                End With
            Next
        Next
        gardar_filas("DB_HE_Datos_Peches_Contacto_Terreo", New String() {"carga", "indice", "Nome_peche1", "Nome_peche2", "opcion", "profundidad1", "profundidad2", "creado"}, filas)
    End Sub

    Private Sub grabar_peches_suelo()
        gardar_peches_solos("DB_HE_Datos_Peches_Suelos", arraySuelos_alta, arraySuelos_baja)
    End Sub

    ''' <summary>
    ''' Enclosures used in the envelope (low load), for the report: name, U and layers.
    ''' </summary>
    Private Function xml_desc_peches() As String
        Dim xml As String = "<desc_peches>"
        For Each nome As String In obten_peches_empregados_baixa()
            If nome = "" Then Continue For
            Dim p As peche = funciones.funciones.cargar_cerramiento_CTE(nome, oconn_P)
            xml &= "<peche><nome>" & funciones.clase_xml.pasar_texto_a_texto_xml(nome) & "</nome><U>" & Format(p.Kc, "0.00") & "</U>"
            For i As Integer = 0 To p.num_materiais - 1
                xml &= "<capa><material>" & funciones.clase_xml.pasar_texto_a_texto_xml(p.materiais(i).nome) & "</material><espesor>" & p.materiais(i).grosor & "</espesor></capa>"
            Next
            xml &= "</peche>"
        Next
        Return xml & "</desc_peches>"
    End Function

    ''' <summary>
    ''' Writes the document's XML (the sections in the order of the form) beside the template of the
    ''' document and turns it into RTF (RPT path of funciones.clase_xml.gen_rtf).
    ''' </summary>
    Private Sub xerar_rtf(ByVal nome_documento As String, ByVal ruta_documento As String)
        Dim t_rtf As String = ""
        t_rtf &= xml_generales()
        If radio_aplicacion_limitacion_demanda_energetica_si.Checked Then
            t_rtf &= xml_texto_opcion_calculo()
            t_rtf &= xml_valores_limite()
            t_rtf &= xml_estructura_ficha1_carga("baja") & xml_estructura_ficha1_carga("alta")
            t_rtf &= xml_estructura_ficha2_carga("baja") & xml_estructura_ficha2_carga_alta("alta")
            t_rtf &= xml_texto_condensaciones()
            t_rtf &= xml_texto_permeabilidad()
            t_rtf &= xml_texto_caracteristicas_productos()
            t_rtf &= xml_texto_apendice_terminologia()
        End If
        t_rtf &= xml_texto_articulo5()
        t_rtf &= xml_texto_aplcacion_HE3()
        If radio_aplicacion_limitacion_eficiencia_iluminacion_si.Checked Then
            t_rtf &= xml_estructuras_locales()
            t_rtf &= xml_texto_mantenimiento_iluminacion()
            t_rtf &= xml_texto_productos_construccion()
            t_rtf &= xml_texto_apendice_HE3()
        End If
        If radio_contribucion_solar_minima_si.Checked Then
            t_rtf &= xml_texto_HE4_panel4() & xml_texto_HE4_condiciones_generales()
            If radio_DB_HE4_condiciones_componentes_usuario.Checked Then t_rtf &= xml_texto_HE4_condiciones_generales_usuario()
            If radio_DB_HE4_condiciones_componentes_memorias.Checked Then
                t_rtf &= xml_texto_HE4_panel5() & xml_texto_HE4_panel6() & xml_texto_HE4_panel7()
                t_rtf &= xml_texto_HE4_panel37_bombas() & xml_texto_HE4_panel38_tuberias() & xml_texto_HE4_panel39_valvulas() & xml_texto_HE4_panel40_vasos_expansion()
                t_rtf &= xml_texto_HE4_panel42_purgadores() & xml_texto_HE4_panel43_sistema_llenado() & xml_texto_HE4_panel45_sistema_electrico()
            End If
            t_rtf &= xml_texto_HE4_panel_final_perdidas() & xml_texto_HE4_plan_mantenimiento()
        End If

        Dim carpeta As String = ruta_proyecto & ruta_documento
        IO.Directory.CreateDirectory(carpeta)
        Dim escritor As New IO.StreamWriter(carpeta & IO.Path.DirectorySeparatorChar & nome_documento & ".xml", False, System.Text.Encoding.UTF8)
        escritor.WriteLine("<?xml version=""1.0"" encoding=""UTF-8"" ?>")
        escritor.WriteLine("      <?xml-stylesheet href=""" & nome_documento & ".xslt"" type=""text/xsl""?>")
        escritor.WriteLine(" <informe> ")
        escritor.WriteLine(funciones.funciones.pasar_texto_a_texto_xml_rtf_acentos(t_rtf))
        escritor.WriteLine(" </informe> ")
        escritor.Close()

        Dim obx As New funciones.clase_xml(oconn_P, oconn_CAT, ruta_proyecto, idioma, Nothing)
        obx.gen_rtf(nome_documento, ruta_documento, True, True, False, False, False, False, "", True)
        ' Work types 1 to 3 justify HE3 with the text typed in TextControl_011 (grabar_textcontrol_HE3),
        ' which takes the place of the mark xml_texto_aplcacion_HE3 writes for them.
        Select Case obtener_tipo_obra()
            Case 1, 2, 3
                funciones.funciones.Insertar_textos_TXTextControl(New String() {"mem_texto_rtf_mem"}, New Object() {TextControl_011}, carpeta & IO.Path.DirectorySeparatorChar & nome_documento, TextControl_invisible.TextControl, "_gen.rtf")
        End Select
    End Sub

#End Region

#Region "Peches das fichas, locais e axudas"

    ''' <summary>
    ''' Walls to unheated spaces and roofs, per orientation table, with the columns
    ''' cargar_peches_muros_no_hab_orientacion reads (the floors' columns).
    ''' </summary>
    Private Sub compruebaExitenTablasMuros()
        For Each taboa As String In New String() {"DB_HE_Datos_Peches_Muros_nohab_N", "DB_HE_Datos_Peches_Muros_nohab_S", "DB_HE_Datos_Peches_Muros_nohab_E", "DB_HE_Datos_Peches_Muros_nohab_O", "DB_HE_Datos_Peches_Muros_nohab_SE", "DB_HE_Datos_Peches_Muros_nohab_SO", "DB_HE_Datos_Peches_Cubertas"}
            funciones.funciones.compruebaExisteTabla(taboa, oconn_P, "(Nome_peche text(255) NULL ,tipo_suelo int, posicion_aislamiento int ,nome_material text(255) NULL ,grosor_material double,ancho text(50) NULL,longitud double,area double,profundidad double,creado bit,carga int,indice int,espazos_non_hab int,area_interior double,area_exterior double,index_nivel_estanqueidad int,cond_camara_sanitaria1 bit,cond_camara_sanitaria2 bit)")
        Next
    End Sub

    Private Sub gardar_peches_solos(ByVal taboa As String, ByVal array_alta() As paramentos_peches, ByVal array_baja() As paramentos_peches)
        Dim filas As New List(Of Object())
        For carga As Integer = 1 To 2
            Dim array() As paramentos_peches = IIf(carga = 1, array_alta, array_baja)
            If array Is Nothing Then Continue For
            For i As Integer = 0 To array.Length - 1
                With array(i).peche_solos
                    If fixNothing(.peche.nome) = "" And fixNothing(.material_illamento.nome) = "" Then Continue For
                    filas.Add(New Object() {carga, i, fixNothing(.peche.nome), fixNothing(.material_illamento.nome), CInt(.opcion), CInt(.posicion_illamento), .material_illamento.grosor, .ancho, .lonxitude, .area, .profundidade, .creado, .opcion_espazos_no_hab, .area_interior, .area_exterior, .index_nivel_estanqueidad, .camara_sanitaria_condicion1, .camara_sanitaria_condicion2})
                End With
            Next
        Next
        gardar_filas(taboa, New String() {"carga", "indice", "Nome_peche", "nome_material", "tipo_suelo", "posicion_aislamiento", "grosor_material", "ancho", "longitud", "area", "profundidad", "creado", "espazos_non_hab", "area_interior", "area_exterior", "index_nivel_estanqueidad", "cond_camara_sanitaria1", "cond_camara_sanitaria2"}, filas)
    End Sub

    Private Sub grabar_peches_muros_nohab()
        gardar_peches_solos("DB_HE_Datos_Peches_Muros_nohab_N", arrayMurosN_alta, arrayMurosN_baja)
        gardar_peches_solos("DB_HE_Datos_Peches_Muros_nohab_S", arrayMurosS_alta, arrayMurosS_baja)
        gardar_peches_solos("DB_HE_Datos_Peches_Muros_nohab_E", arrayMurosE_alta, arrayMurosE_baja)
        gardar_peches_solos("DB_HE_Datos_Peches_Muros_nohab_O", arrayMurosO_alta, arrayMurosO_baja)
        gardar_peches_solos("DB_HE_Datos_Peches_Muros_nohab_SE", arrayMurosSE_alta, arrayMurosSE_baja)
        gardar_peches_solos("DB_HE_Datos_Peches_Muros_nohab_SO", arrayMurosSO_alta, arrayMurosSO_baja)
        gardar_peches_solos("DB_HE_Datos_Peches_Cubertas", arrayCubiertasLucernarios_alta, arrayCubiertasLucernarios_baja)
    End Sub

    ''' <summary>
    ''' Openings per orientation and skylights, as cargar_peches_huecos_N reads them: glazing and
    ''' frame enclosures, frame fraction, shading factor, g and absorptivity.
    ''' </summary>
    Private Sub gardar_peches_ocos(ByVal taboa As String, ByVal array_alta() As paramentos_peches, ByVal array_baja() As paramentos_peches)
        Dim filas As New List(Of Object())
        For carga As Integer = 1 To 2
            Dim array() As paramentos_peches = IIf(carga = 1, array_alta, array_baja)
            If array Is Nothing Then Continue For
            For i As Integer = 0 To array.Length - 1
                With array(i).peches_ocos
                    If .peches Is Nothing Then Continue For
                    Dim nome1 As String = "", nome2 As String = ""
                    If .peches.Length > 0 Then nome1 = fixNothing(.peches(0).nome)
                    If .peches.Length > 1 Then nome2 = fixNothing(.peches(1).nome)
                    filas.Add(New Object() {carga, i, fixNothing(.nome), nome1, nome2, .FM, .Factor_sombra, .g, .Absortividad, .creado})
                End With
            Next
        Next
        gardar_filas(taboa, New String() {"carga", "indice", "Nome", "nome_peche1", "nome_peche2", "FM", "factor_sombra", "g", "absortividad", "creado"}, filas)
    End Sub

    Private Sub grabar_peches_huecos()
        gardar_peches_ocos("DB_HE_Datos_Peches_Huecos", arrayHuecosN_alta, arrayHuecosN_baja)
        gardar_peches_ocos("DB_HE_Datos_Peches_Huecos_S", arrayHuecosS_alta, arrayHuecosS_baja)
        gardar_peches_ocos("DB_HE_Datos_Peches_Huecos_E", arrayHuecosE_alta, arrayHuecosE_baja)
        gardar_peches_ocos("DB_HE_Datos_Peches_Huecos_O", arrayHuecosO_alta, arrayHuecosO_baja)
        gardar_peches_ocos("DB_HE_Datos_Peches_Huecos_SO", arrayHuecosSO_alta, arrayHuecosSO_baja)
        gardar_peches_ocos("DB_HE_Datos_Peches_Huecos_SE", arrayHuecosSE_alta, arrayHuecosSE_baja)
        gardar_peches_ocos("DB_HE_Datos_Peches_Lucernarios", arrayLucernarios_alta, arrayLucernarios_baja)
    End Sub

    ''' <summary>
    ''' The lighting rooms of HE3: one entry per stored room (DB_HE_Estructuras_locales), each
    ''' with its card in the description, calculation and control-system lists.
    ''' </summary>
    Private Sub PonherLocais()
        acceso_bd.conexion = oconn_P
        Dim ds As DataSet = acceso_bd.ejecuta_consulta("select * from DB_HE_Estructuras_locales", error_txt)
        ' Until the rooms are saved here, they are the rooms of the work's programme of needs.
        If error_txt = "" AndAlso ds.Tables(0).Rows.Count = 0 Then ds = acceso_bd.ejecuta_consulta("select nombre_local as sNome from Pro_Nec_Niv_Loc_Tab", error_txt)
        Dim n As Integer = 0
        If error_txt = "" Then n = ds.Tables(0).Rows.Count
        ReDim estruct_locais(n - 1)
        ReDim oLocais_iluminacion(n - 1)
        ReDim oLocais_iluminacion_calculo(n - 1)
        ReDim oLocais_iluminacion_SistemaControl(n - 1)
        For i As Integer = 0 To n - 1
            Dim nome As String = funciones.funciones.FixNull(ds.Tables(0).Rows(i).Item("sNome"))
            estruct_locais(i).sNome = nome
            oLocais_iluminacion(i) = novo_local(i, nome, TPanel_locais_iluminacion)
            oLocais_iluminacion_calculo(i) = novo_local(i, nome, TPanel_locais_iluminacion_calculo)
            oLocais_iluminacion_SistemaControl(i) = novo_local(i, nome, TPanel_locais_iluminacion_SistemaControl)
        Next
    End Sub

    ''' <summary>A room's card, one under another below the panel's heading; clicking it selects the room.</summary>
    Private Function novo_local(ByVal id As Integer, ByVal nome As String, ByVal panel As Control) As controles.control_DB_HE_3_locales_descripcion
        Dim c As New controles.control_DB_HE_3_locales_descripcion
        c.id = id
        c.Nombre = nome
        c.Location = New Point(8, 48 + id * c.Height)
        panel.Controls.Add(c)
        AddHandler c.evento_focus, AddressOf seleccionar_local
        Return c
    End Function

    ''' <summary>
    ''' Makes room id the one the HE3 boxes edit: its cards are marked in the three room lists and
    ''' its stored values are put in the boxes, whose handlers then work out its surface, K and VEEI.
    ''' </summary>
    Private Sub seleccionar_local(ByVal id As Integer, ByVal sender As Object)
        If estruct_locais Is Nothing OrElse id < 0 OrElse id > estruct_locais.Length - 1 Then Exit Sub
        For Each lista As controles.control_DB_HE_3_locales_descripcion() In New Object() {oLocais_iluminacion, oLocais_iluminacion_calculo, oLocais_iluminacion_SistemaControl}
            For Each c As controles.control_DB_HE_3_locales_descripcion In lista
                If c.id = id Then c.Seleccionar() Else c.Deseleccionar()
            Next
        Next
        Dim l As DB_HE_locais_iluminacion = estruct_locais(id)
        iLocal_actual = -1
        tb_Lonxitude.Text = l.dLonxitude : tb_Anchura.Text = l.dAnchura : tb_distanciaLuminarias.Text = l.dDistanciaLuminarias
        tb_FM.Text = l.Fm : tb_Em.Text = l.Em : tb_UGR.Text = l.UGR : tb_Ra.Text = l.Ra : tb_Potencia_total.Text = l.P
        tb_puntos_local.Text = l.iNumeroPuntosProxecto
        ccf_local_TipoActividad.Text = l.sActividade
        radio_ZonaRepresentacion.Checked = l.boolTipoZona : radio_ZonaNoRepresentacion.Checked = Not l.boolTipoZona
        ck_SistemaControl_luz_1.Checked = l.bool_SistemaControl1 : ck_SistemaControl_luz_2.Checked = l.bool_SistemaControl2
        ck_SistemaControl_luz_3.Checked = l.bool_SistemaControl3 : ck_SistemaControl_luz_4.Checked = l.bool_SistemaControl4
        iLocal_actual = id
        local_dimensions_TextChanged(sender, EventArgs.Empty)
        local_calculo_TextChanged(sender, EventArgs.Empty)
        ck_SistemaControl_luz_CheckedChanged(sender, EventArgs.Empty)
        estruct_locais(id).sActividade = l.sActividade
        estruct_locais(id).iNumeroPuntosProxecto = l.iNumeroPuntosProxecto
    End Sub

    ''' <summary>
    ''' Help texts of the HE1 sheets' information marks, in the program's language.
    ''' </summary>
    Private Sub cargar_infos()
        Dim infos() As controles.Control_informacion = {Control_informacion_HE1_1, Control_informacion_HE1_3, Control_informacion_HE1_4, Control_informacion_HE1_5, Control_informacion_HE1_6, Control_informacion_HE1_7, Control_informacion_HE1_8, Control_informacion_HE1_9, Control_informacion_HE1_10}
        For Each c As controles.Control_informacion In infos
            Por_informacions(c, Replace(c.Name, "Control_informacion_HE1_", "DB_HE1_info_") & "_" & Get_idioma_en_tres_caracteres() & ".rtf")
        Next
    End Sub

    ''' <summary>
    ''' Writes an element's area, U and A x U (and solar factor where the panel has it) into the
    ''' boxes of characteristics panel numero (1 to 6; 32, 41 and 42 are panels 3 and 4) of the selected element's load.
    ''' </summary>
    Private Sub cargarTextboxCaracteristicas(ByVal numero As Integer, ByVal p As paramentos_peches)
        Select Case numero
            Case 32 : numero = 3
            Case 41, 42 : numero = 4
        End Select
        Dim panel As Control = Me.Controls.Find("TPanel_Caracteristicas" & numero & IIf(carga_alta, "_AltaCarga", ""), True).FirstOrDefault()
        If panel Is Nothing Then Exit Sub
        ponher_caixas(panel, p)
    End Sub

    Private Sub ponher_caixas(ByVal contedor As Control, ByVal p As paramentos_peches)
        For Each c As Control In contedor.Controls
            If c.Name.StartsWith("tbArea") Then
                c.Text = Format(p.dArea, "0.00")
            ElseIf c.Name.StartsWith("tbTransmitancia") Then
                c.Text = Format(IIf(c.Name.EndsWith("_lucernarios"), p.dFactorSolar, p.dTransmitancia), "0.00##")
            ElseIf c.Name.StartsWith("tbSumTransmitancia") Then
                c.Text = Format(p.dArea * IIf(c.Name.EndsWith("_lucernarios"), p.dFactorSolar, p.dTransmitancia), "0.00")
            ElseIf c.Name.StartsWith("tbFactorSolar") Then
                c.Text = Format(p.dFactorSolar, "0.00##")
            ElseIf c.Name.StartsWith("tbSumFactorSolar") Then
                c.Text = Format(p.dArea * p.dFactorSolar, "0.00")
            ElseIf c.Name.StartsWith("lb_nome_peche") Then
                c.Text = p.sNomePeche
            ElseIf c.HasChildren Then
                ponher_caixas(c, p)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Refreshes the characteristics boxes of the selected element of the low (or high) load set.
    ''' </summary>
    Private Sub actualiza_caixas_caracteristicas(ByVal alta As Boolean)
        Dim array() As paramentos_peches
        If alta Then array = ObtenDatosParamentos_AltaCarga() Else array = ObtenDatosParamentos()
        Dim i As Integer = ParamentoActual.iParamentoSeleccionado
        If array Is Nothing OrElse i < 0 OrElse i > array.Length - 1 Then Exit Sub
        For n As Integer = 1 To 6
            Dim panel As Control = Me.Controls.Find("TPanel_Caracteristicas" & n & IIf(alta, "_AltaCarga", ""), True).FirstOrDefault()
            If Not panel Is Nothing AndAlso panel.Visible Then ponher_caixas(panel, array(i))
        Next
    End Sub

    Private Sub actualizaValorTbCaracteristicas()
        actualiza_caixas_caracteristicas(False)
    End Sub

    Private Sub actualizaValorTbCaracteristicas_AltaCarga()
        actualiza_caixas_caracteristicas(True)
    End Sub

#End Region

#Region "Eventos das fichas"

    Private form_visualizador As VisualizadorRTF.visualizadorRTF

    Private Sub btn_Visualizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Visualizar.Click
        Sub_Xerando_datos()
        If Not form_visualizador Is Nothing Then form_visualizador.Close()
        form_visualizador = funciones.clase_xml.visualizar_rtf(Me, ruta_proyecto & funciones.funciones.get_directorio_rtf(Id_Form, idiomaToInt, oconn_CAT, "documentos") & IO.Path.DirectorySeparatorChar & funciones.funciones.get_fichero_rtf(Id_Form, idiomaToInt, oconn_CAT, "documentos") & "_gen.rtf")
    End Sub

    Private Sub lb_cierra_form_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb_cierra_form.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The name links of the characteristics panels edit the element as its name label does.
    ''' </summary>
    Private Sub link_nome_peche_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) _
    Handles link_nome_peche_1_alta.LinkClicked, link_nome_peche_1_baja.LinkClicked, link_nome_peche_2_alta.LinkClicked, link_nome_peche_2_baja.LinkClicked, _
    link_nome_peche_3_alta.LinkClicked, link_nome_peche_3_baja.LinkClicked, link_nome_peche_3b_alta.LinkClicked, link_nome_peche_3b_baja.LinkClicked, _
    link_nome_peche_4_baja.LinkClicked, link_nome_peche_4b_baja.LinkClicked, link_nome_peche_5_baja.LinkClicked, link_nome_peche_6_alta.LinkClicked, _
    link_nome_peche_6_baja.LinkClicked, link_nome_peche_4_alta.LinkClicked, link_nome_peche_4b_alta.LinkClicked, link_nome_peche_5_alta.LinkClicked
        Dim etiqueta As Control = Me.Controls.Find(Replace(sender.Name, "link_", "lb_"), True).FirstOrDefault()
        If Not etiqueta Is Nothing Then lb_nome_peche_Click(etiqueta, e)
    End Sub

    ''' <summary>
    ''' Area, U or solar factor typed in a characteristics panel goes to the selected element of
    ''' its load set (the low-load skylights' F box is tbTransmitancia3_lucernarios), and the group's
    ''' mean and maximum values and warnings follow.
    ''' </summary>
    Private Sub caracteristicas_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles tbArea.TextChanged, tbArea1_alta.TextChanged, tbArea2.TextChanged, tbArea2_alta.TextChanged, tbArea3.TextChanged, tbArea3_alta.TextChanged, _
    tbArea3_lucernarios.TextChanged, tbArea3_otros_alta.TextChanged, tbAreaHuecosN.TextChanged, tbAreaHuecosOtros.TextChanged, tbAreaHuecosS.TextChanged, tbAreaHuecosSO_alta.TextChanged, _
    tbFactorSolar3_alta.TextChanged, tbFactorSolarHuecosOtros.TextChanged, tbFactorSolarHuecosOtros_alta.TextChanged, tbFactorSolarHuecosS.TextChanged, tbFactorSolarHuecosSO_alta.TextChanged, _
    tbTransmitancia.TextChanged, tbTransmitancia1_alta.TextChanged, tbTransmitancia2.TextChanged, tbTransmitancia2_alta.TextChanged, tbTransmitancia3.TextChanged, _
    tbTransmitancia3_lucernarios.TextChanged, tbTransmitanciaHuecosN.TextChanged, tbTransmitanciaHuecosOtros.TextChanged, tbTransmitanciaHuecosS.TextChanged, _
    tbTransmitanciaHuecosSO_alta.TextChanged, tbTransmitancias3_alta.TextChanged, tbAreaHuecosSO.TextChanged, tbTransmitanciaHuecosSO.TextChanged, tbFactorSolarHuecosSO.TextChanged, _
    tbAreaHuecosN_alta.TextChanged, tbTransmitanciaHuecosN_alta.TextChanged, tbAreaHuecosOtros_alta.TextChanged, tbTransmitanciasHuecosOtros_alta.TextChanged, _
    tbAreaHuecosS_alta.TextChanged, tbTransmitanciaHuecosS_alta.TextChanged, tbFactorSolarHuecosS_alta.TextChanged
        Dim nome As String = sender.Name
        If sender.Text = "" Then Exit Sub
        Dim alta As Boolean = nome.EndsWith("_alta")
        Dim array() As paramentos_peches
        If alta Then array = ObtenDatosParamentos_AltaCarga() Else array = ObtenDatosParamentos()
        Dim i As Integer = ParamentoActual.iParamentoSeleccionado
        If array Is Nothing OrElse i < 0 OrElse i > array.Length - 1 Then Exit Sub
        Dim valor As Double = funciones.funciones.obten_doble(sender.Text)
        If nome.StartsWith("tbTransmitancia") And Not nome.EndsWith("_lucernarios") Then
            array(i).dTransmitancia = valor
        ElseIf nome.StartsWith("tbArea") Then
            array(i).dArea = valor
        ElseIf nome.StartsWith("tbFactorSolar") Or nome.EndsWith("_lucernarios") Then
            array(i).dFactorSolar = valor
        End If
        calcula_valores(array, True, ParamentoActual.sNombreGrupoParamentos, alta)
        comprueba_valor_max(ParamentoActual.sNombreGrupoParamentos, alta)
        If alta Then ComprobaAdvertencias_alta() Else ComprobaAdvertencias_baja()
    End Sub

#End Region

#Region "Locais de iluminación (HE3)"

    ''' <summary>The lighting room (index in estruct_locais) that the HE3 room panel edits.</summary>
    Private iLocal_actual As Integer

    Private Function hai_local() As Boolean
        Return Not estruct_locais Is Nothing AndAlso iLocal_actual >= 0 AndAlso iLocal_actual < estruct_locais.Length
    End Function

    ''' <summary>
    ''' The room's length, width and luminaire height give its surface (L x W) and its index
    ''' K = L x W / (h x (L + W)).
    ''' </summary>
    Private Sub local_dimensions_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_Lonxitude.TextChanged, tb_Anchura.TextChanged, tb_distanciaLuminarias.TextChanged
        If Not hai_local() Then Exit Sub
        With estruct_locais(iLocal_actual)
            .dLonxitude = funciones.funciones.obten_doble(tb_Lonxitude.Text)
            .dAnchura = funciones.funciones.obten_doble(tb_Anchura.Text)
            .dDistanciaLuminarias = funciones.funciones.obten_doble(tb_distanciaLuminarias.Text)
            lb_SuperficieLocal.Text = Format(.dLonxitude * .dAnchura, "0.00")
            If .dDistanciaLuminarias > 0 And .dLonxitude + .dAnchura > 0 Then lb_KLocal.Text = Format(.dLonxitude * .dAnchura / (.dDistanciaLuminarias * (.dLonxitude + .dAnchura)), "0.00") Else lb_KLocal.Text = ""
        End With
    End Sub

    Private Sub lb_SuperficieLocal_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb_SuperficieLocal.TextChanged
        If Not hai_local() Then Exit Sub
        estruct_locais(iLocal_actual).dSuperficie = funciones.funciones.obten_doble(lb_SuperficieLocal.Text)
        calcula_VEEI()
    End Sub

    ''' <summary>The index K gives the minimum number of points of the DB-HE (K under 1, 2, 3 or more: 4, 9, 16, 25).</summary>
    Private Sub lb_KLocal_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb_KLocal.TextChanged
        If Not hai_local() Then Exit Sub
        Dim k As Double = funciones.funciones.obten_doble(lb_KLocal.Text)
        estruct_locais(iLocal_actual).dIndice_local = k
        estruct_locais(iLocal_actual).iNumeroPuntos = (Math.Min(Math.Floor(k), 3) + 2) ^ 2
        lb_numero_puntos_valor.Text = estruct_locais(iLocal_actual).iNumeroPuntos
        tb_puntos_local_TextChanged(sender, e)
    End Sub

    Private Sub tb_puntos_local_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_puntos_local.TextChanged
        If Not hai_local() Then Exit Sub
        With estruct_locais(iLocal_actual)
            .iNumeroPuntosProxecto = funciones.funciones.obten_doble(tb_puntos_local.Text)
            adv_numeroPuntos_proxecto.Visible = .iNumeroPuntosProxecto < .iNumeroPuntos
        End With
        bool_cambio = True
    End Sub

    ''' <summary>Maintenance factor, illuminance, UGR, Ra and total power of the room; the VEEI follows.</summary>
    Private Sub local_calculo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_FM.TextChanged, tb_Em.TextChanged, tb_UGR.TextChanged, tb_Ra.TextChanged, tb_Potencia_total.TextChanged
        If Not hai_local() Then Exit Sub
        With estruct_locais(iLocal_actual)
            .Fm = funciones.funciones.obten_doble(tb_FM.Text)
            .Em = funciones.funciones.obten_doble(tb_Em.Text)
            .UGR = funciones.funciones.obten_doble(tb_UGR.Text)
            .Ra = funciones.funciones.obten_doble(tb_Ra.Text)
            .P = funciones.funciones.obten_doble(tb_Potencia_total.Text)
        End With
        calcula_VEEI()
    End Sub

    ''' <summary>VEEI = P x 100 / (S x Em), in W/m² per 100 lux.</summary>
    Private Sub calcula_VEEI()
        With estruct_locais(iLocal_actual)
            If .dSuperficie > 0 And .Em > 0 Then lb_VEEI.Text = Format(.P * 100 / (.dSuperficie * .Em), "0.00") Else lb_VEEI.Text = ""
        End With
    End Sub

    ''' <summary>The VEEI and its limit are stored, and the warning shows while the VEEI is not under its limit.</summary>
    Private Sub lb_VEEI_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb_VEEI.TextChanged, lb_VEEIlimite.TextChanged
        If Not hai_local() Then Exit Sub
        With estruct_locais(iLocal_actual)
            .VEEI = funciones.funciones.obten_doble(lb_VEEI.Text)
            .VEEI_limit = funciones.funciones.obten_doble(lb_VEEIlimite.Text)
            Advertencia_VEEI.Visible = .VEEI_limit > 0 And .VEEI >= .VEEI_limit
        End With
    End Sub

    Private Sub ccf_local_TipoActividad_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ccf_local_TipoActividad.SelectedIndexChanged, ccf_local_TipoActividad.TextChanged
        If Not hai_local() Then Exit Sub
        estruct_locais(iLocal_actual).sActividade = ccf_local_TipoActividad.Text
        bool_cambio = True
    End Sub

    Private Sub ck_SistemaControl_luz_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ck_SistemaControl_luz_1.CheckedChanged, ck_SistemaControl_luz_2.CheckedChanged, ck_SistemaControl_luz_3.CheckedChanged, ck_SistemaControl_luz_4.CheckedChanged, radio_ZonaRepresentacion.CheckedChanged
        If Not hai_local() Then Exit Sub
        With estruct_locais(iLocal_actual)
            .bool_SistemaControl1 = ck_SistemaControl_luz_1.Checked
            .bool_SistemaControl2 = ck_SistemaControl_luz_2.Checked
            .bool_SistemaControl3 = ck_SistemaControl_luz_3.Checked
            .bool_SistemaControl4 = ck_SistemaControl_luz_4.Checked
            .boolTipoZona = radio_ZonaRepresentacion.Checked
        End With
    End Sub

#End Region

#Region "Mapa"

    ''' <summary>
    ''' The site's altitude for the tabulated climatic zone is taken from the map.
    ''' </summary>
    Private Sub Control_ir_a_AlturaLocalidad_Evento_click_co_rato() Handles Control_ir_a_AlturaLocalidad.Evento_click_co_rato
        Dim f As New Mapas.form_mapa(oconn_CAT, oconn_P, oconn_G, True)
        f.add_dir_idiomas(dir_idiomas)
        f.cargar_idioma(idioma())
        If f.ShowDialog(Me) = DialogResult.OK Then tb_altura_localidad.Text = CInt(f.dValorAltura)
        f.Dispose()
    End Sub

    ''' <summary>
    ''' With no site located yet, the map locates it (saving Datos_Localizacion) and the HE4
    ''' climatic zone is worked out again.
    ''' </summary>
    Private Sub Link_zona_climatica_DB_HE_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Link_zona_climatica_DB_HE.LinkClicked
        Dim f As New Mapas.form_mapa(oconn_CAT, oconn_P, oconn_G, True)
        f.add_dir_idiomas(dir_idiomas)
        f.cargar_idioma(idioma())
        If f.ShowDialog(Me) = DialogResult.OK Then calcular_zona_climatica()
        f.Dispose()
    End Sub

#End Region

    ''' <summary>
    ''' The U of the interior partitions of sheet 2 (high load) is worked out in the partition dialog.
    ''' </summary>
    Private Sub Link_calcular_particiones_interiores_alta_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Link_calcular_particiones_interiores_alta.LinkClicked
        Dim p As peche = peche_no_hab(New peche, Tipos_de_datos.Enumerados.tipo_acceso.nuevo)
        If p.nome <> "" Then tb_ficha2_alta2.Text = Format(p.Kc, "0.00")
    End Sub

    ''' <summary>
    ''' A value typed in sheet 2 (high load) is checked at once against its maximum U.
    ''' </summary>
    Private Sub tb_ficha2_alta_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_ficha2_alta1.TextChanged, tb_ficha2_alta2.TextChanged, tb_ficha2_alta3.TextChanged, tb_ficha2_alta4.TextChanged, tb_ficha2_alta5.TextChanged, tb_ficha2_alta6.TextChanged
        If Advertencias_Umax_alta(0).valor IsNot Nothing Then ComprobaAdvertencias_max_alta()
    End Sub

End Class
