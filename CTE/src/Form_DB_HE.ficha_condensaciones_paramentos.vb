' Keeps the per-panel state of the condensation sheets in step with the eight "baixa" and eight
' "alta" panels, and builds the tables that tie the U-value warning controls to their value and
' limit labels. Each panel's Tag is its 1-based position in array_oCondensaciones_baixa or
' array_oCondensaciones_alta, and each handler writes the changed field into that slot. Changes to
' hygrometry or type go through busca_peche_con_nome_Tipo, which finds the enclosure by name
' across the wall and roof arrays, loads it and makes the panel recalculate or clear its results.
' CargarAdvertencias_baja must fill Advertencias_Umax_baja before the blue warnings are created,
' because those are placed next to the controls stored there. Option Strict Off allows the
' late-bound calls on sender As Object used by every handler.
Option Strict Off
Option Explicit On

Imports funciones.funciones
Imports VB = Microsoft.VisualBasic
Imports Tipos_de_datos.Enumerados
Imports Idiomas.IdiomasUtilidades

Partial Public Class Form_DB_HE
    Inherits formulario_resx.form_resx

#Region "Carga de Elementos"

#Region "Baja"

    ''' <summary>
    ''' Handles a hygrometry change on any of the eight baixa panels: updates the panel's minimum
    ''' factor, refreshes its temperatures, stores the new class and re-runs the enclosure lookup
    ''' with the type already saved for this panel, so the same enclosure is recalculated under the
    ''' new conditions.
    ''' </summary>
    Private Sub Control_DB_HE_ficha_condensaciones_paramentos_baixa_CambiaHigrometria(menu As String, sender As Object) _
    Handles Control_DB_HE_ficha_condensaciones_paramentos_baixa1.CambiaHigrometria, Control_DB_HE_ficha_condensaciones_paramentos_baixa2.CambiaHigrometria, Control_DB_HE_ficha_condensaciones_paramentos_baixa3.CambiaHigrometria, Control_DB_HE_ficha_condensaciones_paramentos_baixa4.CambiaHigrometria, Control_DB_HE_ficha_condensaciones_paramentos_baixa5.CambiaHigrometria, Control_DB_HE_ficha_condensaciones_paramentos_baixa6.CambiaHigrometria, Control_DB_HE_ficha_condensaciones_paramentos_baixa7.CambiaHigrometria, Control_DB_HE_ficha_condensaciones_paramentos_baixa8.CambiaHigrometria
        ' menu carries the new hygrometry class as text; it is converted with obten_entero and
        ' passed to carga_frsimin, whose result goes to the panel's late-bound Frsmin property.
        sender.Frsmin = carga_frsimin(obten_entero(menu))
        sender.Ponher_Temperaturas(Temp_e_Pres.T_localidad, dTemperatura_interior, Temp_e_Pres.Hr_localidad)
        ' Tag holds the panel's 1-based slot number, so Tag 3 writes element 2 of
        ' array_oCondensaciones_baixa.
        Dim id_contenedor As Integer = sender.Tag
        If id_contenedor > 0 Then array_oCondensaciones_baixa(id_contenedor - 1).iHigrometria = obten_entero(sender.ccf_higrometria.Text)
        Dim id As Integer = sender.Tag
        busca_peche_con_nome_Tipo(array_oCondensaciones_baixa(id - 1).sTipo, id, sender, Tipo_carga_Termica.baixa)
    End Sub

    ''' <summary>
    ''' Handles a type selection on a baixa panel: the chosen name is saved in the panel's slot and
    ''' on the control, and the enclosure is looked up only when a name is actually selected.
    ''' </summary>
    Private Sub Control_DB_HE_ficha_condensaciones_paramentos_baixa_CambiaTipo(menu As String, sender As Object) _
    Handles Control_DB_HE_ficha_condensaciones_paramentos_baixa1.CambiaTipo, Control_DB_HE_ficha_condensaciones_paramentos_baixa2.CambiaTipo, Control_DB_HE_ficha_condensaciones_paramentos_baixa3.CambiaTipo, Control_DB_HE_ficha_condensaciones_paramentos_baixa4.CambiaTipo, Control_DB_HE_ficha_condensaciones_paramentos_baixa5.CambiaTipo, Control_DB_HE_ficha_condensaciones_paramentos_baixa6.CambiaTipo, Control_DB_HE_ficha_condensaciones_paramentos_baixa7.CambiaTipo, Control_DB_HE_ficha_condensaciones_paramentos_baixa8.CambiaTipo
        Dim id_contenedor As Integer = sender.Tag
        If id_contenedor > 0 Then
            array_oCondensaciones_baixa(id_contenedor - 1).sTipo = sender.ccf_tipos.Text
        End If
        '------------------------------------------------------------------------------
        sender.Tipo = sender.ccf_tipos.Text
        ' With an empty selection the saved type and the control's Tipo are cleared, but no lookup
        ' runs, so the panel keeps whatever results it was showing.
        If sender.ccf_tipos.Text <> "" Then
            busca_peche_con_nome_Tipo(array_oCondensaciones_baixa(id_contenedor - 1).sTipo, id_contenedor, sender, Tipo_carga_Termica.baixa)
        End If
    End Sub

    ''' <summary>
    ''' Stores the panel's minimum factor in its slot, but only when the value is positive; zero or
    ''' negative leaves the previously stored dFrsmin untouched.
    ''' </summary>
    Private Sub Control_DB_HE_ficha_condensaciones_paramentos_baixa_CambiaFrsmin(menu As String, sender As Object) _
    Handles Control_DB_HE_ficha_condensaciones_paramentos_baixa1.CambiaFrsmin, Control_DB_HE_ficha_condensaciones_paramentos_baixa2.CambiaFrsmin, Control_DB_HE_ficha_condensaciones_paramentos_baixa3.CambiaFrsmin, Control_DB_HE_ficha_condensaciones_paramentos_baixa4.CambiaFrsmin, Control_DB_HE_ficha_condensaciones_paramentos_baixa5.CambiaFrsmin, Control_DB_HE_ficha_condensaciones_paramentos_baixa6.CambiaFrsmin, Control_DB_HE_ficha_condensaciones_paramentos_baixa7.CambiaFrsmin, Control_DB_HE_ficha_condensaciones_paramentos_baixa8.CambiaFrsmin
        If sender.Frsmin > 0 Then
            Dim id_peche As Integer = sender.Tag
            If id_peche > 0 Then
                array_oCondensaciones_baixa(id_peche - 1).dFrsmin = sender.Frsmin
            End If
        End If
    End Sub

    ''' <summary>
    ''' menu carries the new surface factor as text; it is stored in dFrsi through the implicit
    ''' string conversion that Option Strict Off permits.
    ''' </summary>
    Private Sub Control_DB_HE_ficha_condensaciones_paramentos_baixa_CambiaFrsi(menu As String, sender As Object) _
    Handles Control_DB_HE_ficha_condensaciones_paramentos_baixa1.CambiaFrsi, Control_DB_HE_ficha_condensaciones_paramentos_baixa2.CambiaFrsi, Control_DB_HE_ficha_condensaciones_paramentos_baixa3.CambiaFrsi, Control_DB_HE_ficha_condensaciones_paramentos_baixa4.CambiaFrsi, Control_DB_HE_ficha_condensaciones_paramentos_baixa5.CambiaFrsi, Control_DB_HE_ficha_condensaciones_paramentos_baixa6.CambiaFrsi, Control_DB_HE_ficha_condensaciones_paramentos_baixa7.CambiaFrsi, Control_DB_HE_ficha_condensaciones_paramentos_baixa8.CambiaFrsi
        Dim id_peche As Integer = sender.Tag
        ' An empty string, a lone "," or a lone "." is rejected because it has no numeric value to
        ' convert; input such as "0,75" passes and is stored.
        If id_peche > 0 And menu <> "" And menu <> "," And menu <> "." Then
            array_oCondensaciones_baixa(id_peche - 1).dFrsi = menu
        End If
    End Sub

    ''' <summary>
    ''' Resolves an enclosure name to its build-up and updates the given panel with it; carga
    ''' decides whether the baja or alta set of arrays is searched.
    ''' </summary>
    Private Sub busca_peche_con_nome_Tipo(nome_peche As String, id_peche As Integer, _
                                          control_peche_condensaciones As controles.control_DB_HE_ficha_condensaciones_paramentos, _
                                          carga As Tipo_carga_Termica)
        ' Both flags are passed ByRef to every search call, so the first call that finds a match
        ' sets them and the later If Not guards skip the remaining arrays.
        Dim bool_atopado As Boolean = False
        Dim boolPonte_Termico As Boolean = False
        ' Holds the looked-up enclosure for both the baja and the alta search, despite its name.
        Dim Peche_condensaciones_baixa As Tipos_de_datos.Estructuras.peche

        ' Search order is N, E, O, S, SE, SO walls, then roofs and skylights; a name present in
        ' two arrays resolves to the earlier one. Any carga other than baixa searches the _alta
        ' arrays.
        If carga = Tipo_carga_Termica.baixa Then
            Peche_condensaciones_baixa = obtener_peche_segundo_nome_condensaciones(nome_peche, arrayMurosN_baja, bool_atopado, boolPonte_Termico)
            If Not bool_atopado Then
                Peche_condensaciones_baixa = obtener_peche_segundo_nome_condensaciones(nome_peche, arrayMurosE_baja, bool_atopado, boolPonte_Termico)
            End If
            If Not bool_atopado Then
                Peche_condensaciones_baixa = obtener_peche_segundo_nome_condensaciones(nome_peche, arrayMurosO_baja, bool_atopado, boolPonte_Termico)
            End If
            If Not bool_atopado Then
                Peche_condensaciones_baixa = obtener_peche_segundo_nome_condensaciones(nome_peche, arrayMurosS_baja, bool_atopado, boolPonte_Termico)
            End If
            If Not bool_atopado Then
                Peche_condensaciones_baixa = obtener_peche_segundo_nome_condensaciones(nome_peche, arrayMurosSE_baja, bool_atopado, boolPonte_Termico)
            End If
            If Not bool_atopado Then
                Peche_condensaciones_baixa = obtener_peche_segundo_nome_condensaciones(nome_peche, arrayMurosSO_baja, bool_atopado, boolPonte_Termico)
            End If
            If Not bool_atopado Then
                Peche_condensaciones_baixa = obtener_peche_segundo_nome_condensaciones(nome_peche, arrayCubiertasLucernarios_baja, bool_atopado, boolPonte_Termico)
            End If
        Else
            Peche_condensaciones_baixa = obtener_peche_segundo_nome_condensaciones(nome_peche, arrayMurosN_alta, bool_atopado, boolPonte_Termico)
            If Not bool_atopado Then
                Peche_condensaciones_baixa = obtener_peche_segundo_nome_condensaciones(nome_peche, arrayMurosE_alta, bool_atopado, boolPonte_Termico)
            End If
            If Not bool_atopado Then
                Peche_condensaciones_baixa = obtener_peche_segundo_nome_condensaciones(nome_peche, arrayMurosO_alta, bool_atopado, boolPonte_Termico)
            End If
            If Not bool_atopado Then
                Peche_condensaciones_baixa = obtener_peche_segundo_nome_condensaciones(nome_peche, arrayMurosS_alta, bool_atopado, boolPonte_Termico)
            End If
            If Not bool_atopado Then
                Peche_condensaciones_baixa = obtener_peche_segundo_nome_condensaciones(nome_peche, arrayMurosSE_alta, bool_atopado, boolPonte_Termico)
            End If
            If Not bool_atopado Then
                Peche_condensaciones_baixa = obtener_peche_segundo_nome_condensaciones(nome_peche, arrayMurosSO_alta, bool_atopado, boolPonte_Termico)
            End If
            If Not bool_atopado Then
                Peche_condensaciones_baixa = obtener_peche_segundo_nome_condensaciones(nome_peche, arrayCubiertasLucernarios_alta, bool_atopado, boolPonte_Termico)
            End If
        End If

        ' Three outcomes: a found enclosure with layers gets a full pressure calculation and its
        ' warning hidden; a found enclosure with no materials only gets its surface factor
        ' computed and the pressures cleared with True; no match clears the pressures with False.
        With control_peche_condensaciones
            ' When nothing was found this assigns the default value returned by the last search
            ' call.
            .Peche = Peche_condensaciones_baixa
            ' Temperatures are pushed before any calculation so the results below use the current
            ' outdoor temperature, indoor temperature and outdoor humidity.
            .Ponher_Temperaturas(Temp_e_Pres.T_localidad, dTemperatura_interior, Temp_e_Pres.Hr_localidad)
            If bool_atopado Then
                ' num_materiais decides whether a layer-by-layer pressure profile can be computed;
                ' with zero materials only the surface factor is calculated.
                If .Peche.num_materiais > 0 Then
                    .calcula_Presions(boolPonte_Termico)
                    .aviso_visible(False)
                Else
                    .calcula_Frsi(boolPonte_Termico)
                    .borrar_presions(True)
                End If
            Else
                .borrar_presions(False)
            End If
        End With

    End Sub

    ''' <summary>
    ''' Linear scan for the first entry whose sNome equals nome and which has a non-empty
    ''' sNomePeche; that enclosure is loaded through cargar_cerramiento_CTE on oconn_P, and atopado
    ''' and boolPonte_Termico are set for the caller.
    ''' </summary>
    Private Function obtener_peche_segundo_nome_condensaciones(nome As String, _
                                           array_paramentos() As Tipos_de_datos.Estructuras.paramentos_peches, _
                                           ByRef atopado As Boolean, _
                                           ByRef boolPonte_Termico As Boolean) As Tipos_de_datos.Estructuras.peche

        ' nome_peche is the stored enclosure name of the matching entry, which differs from the
        ' display name being searched for.
        Dim nome_peche As String = ""

        ' If an earlier array already produced a match, the function returns its default value and
        ' leaves both ByRef flags as they are.
        If atopado Then
            Exit Function
        End If

        Dim Peche_obtenido As Tipos_de_datos.Estructuras.peche

        ' On an empty array the loop body never runs, atopado stays False and the caller moves on
        ' to the next array.
        For i As Integer = 0 To array_paramentos.Length - 1

            If array_paramentos(i).sNome = nome Then
                nome_peche = array_paramentos(i).sNomePeche

                ' An entry with the right name but an empty sNomePeche is skipped, and the scan
                ' continues looking for a later entry with the same name.
                If nome_peche <> "" Then
                    Peche_obtenido = cargar_cerramiento_CTE(nome_peche, oconn_P)

                    atopado = True
                    ' The thermal-bridge flag is set when the entry's sTipo contains "puente" in
                    ' any letter case, e.g. "Puente térmico pilar" gives True and "Muro" gives
                    ' False.
                    If InStr(LCase(array_paramentos(i).sTipo), "puente") > 0 Then
                        boolPonte_Termico = True
                    Else
                        boolPonte_Termico = False
                    End If

                    ' The function result is assigned only here, so every path that finds no match
                    ' returns the default value of the structure type.
                    obtener_peche_segundo_nome_condensaciones = Peche_obtenido
                    Exit For
                End If
            End If
        Next

    End Function

    ''' <summary>
    ''' Alta counterpart of the baixa hygrometry handler: it follows the same steps but uses
    ''' array_oCondensaciones_alta and searches the _alta arrays.
    ''' </summary>
    Private Sub Control_DB_HE_ficha_condensaciones_paramentos_alta_CambiaHigrometria(menu As String, sender As Object) _
    Handles Control_DB_HE_ficha_condensaciones_paramentos_alta1.CambiaHigrometria, Control_DB_HE_ficha_condensaciones_paramentos_alta2.CambiaHigrometria, Control_DB_HE_ficha_condensaciones_paramentos_alta3.CambiaHigrometria, Control_DB_HE_ficha_condensaciones_paramentos_alta4.CambiaHigrometria, Control_DB_HE_ficha_condensaciones_paramentos_alta5.CambiaHigrometria, Control_DB_HE_ficha_condensaciones_paramentos_alta6.CambiaHigrometria, Control_DB_HE_ficha_condensaciones_paramentos_alta7.CambiaHigrometria, Control_DB_HE_ficha_condensaciones_paramentos_alta8.CambiaHigrometria
        sender.Frsmin = carga_frsimin(obten_entero(menu))
        sender.Ponher_Temperaturas(Temp_e_Pres.T_localidad, dTemperatura_interior, Temp_e_Pres.Hr_localidad)
        Dim id_contenedor As Integer = sender.Tag
        If id_contenedor > 0 Then array_oCondensaciones_alta(id_contenedor - 1).iHigrometria = obten_entero(sender.ccf_higrometria.Text)
        Dim id As Integer = sender.Tag
        busca_peche_con_nome_Tipo(array_oCondensaciones_alta(id - 1).sTipo, id, sender, Tipo_carga_Termica.alta)
    End Sub

    ''' <summary>
    ''' Alta counterpart of the type handler: it saves the chosen name in array_oCondensaciones_alta
    ''' and looks up the enclosure only when a name is selected.
    ''' </summary>
    Private Sub Control_DB_HE_ficha_condensaciones_paramentos_alta_CambiaTipo(menu As String, sender As Object) _
    Handles Control_DB_HE_ficha_condensaciones_paramentos_alta1.CambiaTipo, Control_DB_HE_ficha_condensaciones_paramentos_alta2.CambiaTipo, Control_DB_HE_ficha_condensaciones_paramentos_alta3.CambiaTipo, Control_DB_HE_ficha_condensaciones_paramentos_alta4.CambiaTipo, Control_DB_HE_ficha_condensaciones_paramentos_alta5.CambiaTipo, Control_DB_HE_ficha_condensaciones_paramentos_alta6.CambiaTipo, Control_DB_HE_ficha_condensaciones_paramentos_alta7.CambiaTipo, Control_DB_HE_ficha_condensaciones_paramentos_alta8.CambiaTipo
        Dim id_contenedor As Integer = sender.Tag
        If id_contenedor > 0 Then
            array_oCondensaciones_alta(id_contenedor - 1).sTipo = sender.ccf_tipos.Text
        End If
        '------------------------------------------------------------------------------
        sender.Tipo = sender.ccf_tipos.Text
        If sender.ccf_tipos.Text <> "" Then
            busca_peche_con_nome_Tipo(array_oCondensaciones_alta(id_contenedor - 1).sTipo, id_contenedor, sender, Tipo_carga_Termica.alta)
        End If
    End Sub

    ''' <summary>
    ''' Saves a positive minimum factor into the alta panel's slot; other values leave dFrsmin
    ''' unchanged.
    ''' </summary>
    Private Sub Control_DB_HE_ficha_condensaciones_paramentos_alta_CambiaFrsmin(menu As String, sender As Object) _
    Handles Control_DB_HE_ficha_condensaciones_paramentos_alta1.CambiaFrsmin, Control_DB_HE_ficha_condensaciones_paramentos_alta2.CambiaFrsmin, Control_DB_HE_ficha_condensaciones_paramentos_alta3.CambiaFrsmin, Control_DB_HE_ficha_condensaciones_paramentos_alta4.CambiaFrsmin, Control_DB_HE_ficha_condensaciones_paramentos_alta5.CambiaFrsmin, Control_DB_HE_ficha_condensaciones_paramentos_alta6.CambiaFrsmin, Control_DB_HE_ficha_condensaciones_paramentos_alta7.CambiaFrsmin, Control_DB_HE_ficha_condensaciones_paramentos_alta8.CambiaFrsmin
        If sender.Frsmin > 0 Then
            Dim id_peche As Integer = sender.Tag
            If id_peche > 0 Then
                array_oCondensaciones_alta(id_peche - 1).dFrsmin = sender.Frsmin
            End If
        End If
    End Sub

    ''' <summary>
    ''' Saves the typed surface factor into the alta panel's slot, rejecting an empty value or a
    ''' bare decimal separator.
    ''' </summary>
    Private Sub Control_DB_HE_ficha_condensaciones_paramentos_alta_CambiaFrsi(menu As String, sender As Object) _
    Handles Control_DB_HE_ficha_condensaciones_paramentos_alta1.CambiaFrsi, Control_DB_HE_ficha_condensaciones_paramentos_alta2.CambiaFrsi, Control_DB_HE_ficha_condensaciones_paramentos_alta3.CambiaFrsi, Control_DB_HE_ficha_condensaciones_paramentos_alta4.CambiaFrsi, Control_DB_HE_ficha_condensaciones_paramentos_alta5.CambiaFrsi, Control_DB_HE_ficha_condensaciones_paramentos_alta6.CambiaFrsi, Control_DB_HE_ficha_condensaciones_paramentos_alta7.CambiaFrsi, Control_DB_HE_ficha_condensaciones_paramentos_alta8.CambiaFrsi

        Dim id_peche As Integer = sender.Tag
        If id_peche > 0 And menu <> "" And menu <> "," And menu <> "." Then
            array_oCondensaciones_alta(id_peche - 1).dFrsi = menu
        End If
    End Sub

#End Region

#End Region

#Region "Advertencias"
    ''' <summary>
    ''' Binds each baja warning slot to its value label, limit label and warning control, hides them
    ''' all, gives the maximum-U warnings their text and finally creates the blue colexio warnings
    ''' that are positioned from these bindings.
    ''' </summary>
    Private Sub CargarAdvertencias_baja()
        Dim i As Integer

        'Asignamos dónde se van a mostrar cada una de las advertencias

        Advertencias_Um_baja(0).valor = lb_Umedia_murosN_baja_carga
        ' The 16 Um slots run N, E, O, S, SE, SO, CTer walls, floor, roof, skylight, then openings
        ' N to SO; value, limit and warning for one element always share the same index.
        Advertencias_Um_baja(1).valor = lb_Umedia_murosE_baja_carga
        Advertencias_Um_baja(2).valor = lb_Umedia_murosO_baja_carga
        Advertencias_Um_baja(3).valor = lb_Umedia_murosS_baja_carga
        Advertencias_Um_baja(4).valor = lb_Umedia_murosSE_baja_carga
        Advertencias_Um_baja(5).valor = lb_Umedia_murosSO_baja_carga
        Advertencias_Um_baja(6).valor = lb_Umedia_murosCTer_baja_carga
        Advertencias_Um_baja(7).valor = lb_Umedia_Solo_baja_carga
        Advertencias_Um_baja(8).valor = lb_Umedia_Cuberta_baja_carga
        Advertencias_Um_baja(9).valor = lb_Umedia_Lucernario_baja_carga
        Advertencias_Um_baja(10).valor = lb_Umedia_OcosN_baja_carga
        Advertencias_Um_baja(11).valor = lb_Umedia_OcosE_baja_carga
        Advertencias_Um_baja(12).valor = lb_Umedia_OcosO_baja_carga
        Advertencias_Um_baja(13).valor = lb_Umedia_OcosS_baja_carga
        Advertencias_Um_baja(14).valor = lb_Umedia_OcosSE_baja_carga
        Advertencias_Um_baja(15).valor = lb_Umedia_OcosSO_baja_carga


        Advertencias_Um_baja(0).limite = lb_Ulimite_murosN_baja_carga
        Advertencias_Um_baja(1).limite = lb_Ulimite_murosE_baja_carga
        Advertencias_Um_baja(2).limite = lb_Ulimite_murosO_baja_carga
        Advertencias_Um_baja(3).limite = lb_Ulimite_murosS_baja_carga
        Advertencias_Um_baja(4).limite = lb_Ulimite_murosSE_baja_carga
        Advertencias_Um_baja(5).limite = lb_Ulimite_murosSO_baja_carga
        Advertencias_Um_baja(6).limite = lb_Ulimite_murosCTer_baja_carga
        Advertencias_Um_baja(7).limite = lb_Ulimite_Solo_baja_carga
        Advertencias_Um_baja(8).limite = lb_Ulimite_Cuberta_baja_carga
        Advertencias_Um_baja(9).limite = lb_Ulimite_Lucernario_baja_carga
        Advertencias_Um_baja(10).limite = lb_Ulimite_OcosN_baja_carga
        Advertencias_Um_baja(11).limite = lb_Ulimite_OcosE_baja_carga
        Advertencias_Um_baja(12).limite = lb_Ulimite_OcosO_baja_carga
        Advertencias_Um_baja(13).limite = lb_Ulimite_OcosS_baja_carga
        Advertencias_Um_baja(14).limite = lb_Ulimite_OcosSE_baja_carga
        Advertencias_Um_baja(15).limite = lb_Ulimite_OcosSO_baja_carga


        ' The hiding loop below walks Advertencias_Um_baja.Length, so the array must hold exactly
        ' these 16 filled slots; a slot without a control would fail when Visible is set.
        Advertencias_Um_baja(0).advertencias = ctr_advertencia_baja_murosN
        Advertencias_Um_baja(1).advertencias = ctr_advertencia_baja_murosE
        Advertencias_Um_baja(2).advertencias = ctr_advertencia_baja_murosO
        Advertencias_Um_baja(3).advertencias = ctr_advertencia_baja_murosS
        Advertencias_Um_baja(4).advertencias = ctr_advertencia_baja_murosSE
        Advertencias_Um_baja(5).advertencias = ctr_advertencia_baja_murosSO
        Advertencias_Um_baja(6).advertencias = ctr_advertencia_baja_murosCTer
        Advertencias_Um_baja(7).advertencias = ctr_advertencia_baja_suelos
        Advertencias_Um_baja(8).advertencias = ctr_advertencia_baja_cubiertas
        Advertencias_Um_baja(9).advertencias = ctr_advertencia_baja_lucernarios
        Advertencias_Um_baja(10).advertencias = ctr_advertencia_baja_huecosN
        Advertencias_Um_baja(11).advertencias = ctr_advertencia_baja_huecosE
        Advertencias_Um_baja(12).advertencias = ctr_advertencia_baja_huecosO
        Advertencias_Um_baja(13).advertencias = ctr_advertencia_baja_huecosS
        Advertencias_Um_baja(14).advertencias = ctr_advertencia_baja_huecosSE
        Advertencias_Um_baja(15).advertencias = ctr_advertencia_baja_huecosSO

        'Nos aseguramos de que no estén visibles
        For i = 0 To Advertencias_Um_baja.Length - 1
            Advertencias_Um_baja(i).advertencias.Visible = False
        Next

        ' The value sources mix labels and text boxes and are not in numeric order (slot 6 uses
        ' tb_ficha2_baixa3), while limits and warnings are numbered 1 to 9, so pairing is by slot
        ' index only.
        Advertencias_Umax_baja(0).valor = lb_ficha2_proy_baixa1
        Advertencias_Umax_baja(1).valor = tb_ficha2_baixa1
        Advertencias_Umax_baja(2).valor = tb_ficha2_baixa2
        Advertencias_Umax_baja(3).valor = lb_ficha2_proy_baixa4
        Advertencias_Umax_baja(4).valor = lb_ficha2_proy_baixa5
        Advertencias_Umax_baja(5).valor = tb_ficha2_baixa6
        Advertencias_Umax_baja(6).valor = tb_ficha2_baixa3
        Advertencias_Umax_baja(7).valor = tb_ficha2_baixa4
        Advertencias_Umax_baja(8).valor = tb_ficha2_baixa5


        Advertencias_Umax_baja(0).limite = lb_ficha2_max_baixa1
        Advertencias_Umax_baja(1).limite = lb_ficha2_max_baixa2
        Advertencias_Umax_baja(2).limite = lb_ficha2_max_baixa3
        Advertencias_Umax_baja(3).limite = lb_ficha2_max_baixa4
        Advertencias_Umax_baja(4).limite = lb_ficha2_max_baixa5
        Advertencias_Umax_baja(5).limite = lb_ficha2_max_baixa6
        Advertencias_Umax_baja(6).limite = lb_ficha2_max_baixa7
        Advertencias_Umax_baja(7).limite = lb_ficha2_max_baixa8
        Advertencias_Umax_baja(8).limite = lb_ficha2_max_baixa9


        Advertencias_Umax_baja(0).advertencias = ctr_advertencia_max_baja1
        Advertencias_Umax_baja(1).advertencias = ctr_advertencia_max_baja2
        Advertencias_Umax_baja(2).advertencias = ctr_advertencia_max_baja3
        Advertencias_Umax_baja(3).advertencias = ctr_advertencia_max_baja4
        Advertencias_Umax_baja(4).advertencias = ctr_advertencia_max_baja5
        Advertencias_Umax_baja(5).advertencias = ctr_advertencia_max_baja6
        Advertencias_Umax_baja(6).advertencias = ctr_advertencia_max_baja7
        Advertencias_Umax_baja(7).advertencias = ctr_advertencia_max_baja8
        Advertencias_Umax_baja(8).advertencias = ctr_advertencia_max_baja9

        'Nos aseguramos de que no estén visibles
        For i = 0 To Advertencias_Umax_baja.Length - 1
            Advertencias_Umax_baja(i).advertencias.Visible = False
            ' Every maximum-U warning gets the same fixed Spanish message, unlike the colexio
            ' warnings, which read language-dependent text.
            Advertencias_Umax_baja(i).advertencias.mensaxe = " Ningún cerramiento puede tener un valor de transmitancia superior al valor de transmitancia máximo. "
        Next
        ' Must run after the Umax slots are bound, because the colexio warnings take their parent
        ' and position from Advertencias_Umax_baja(i).advertencias.
        CrearAdvertenciasUmaxColexioFicha2_baja()
    End Sub

    ''' <summary>
    ''' Creates nine blue warning controls, keeps them in both the named fields and
    ''' Advertencias_Umax_baja_colexio, and adds each one beside the matching maximum-U warning on
    ''' the same parent container.
    ''' </summary>
    Private Sub CrearAdvertenciasUmaxColexioFicha2_baja()
        Dim i As Integer
        ctr_advertencia_max_colexio_baja1 = New controles.control_advertencia_azul
        ctr_advertencia_max_colexio_baja2 = New controles.control_advertencia_azul
        ctr_advertencia_max_colexio_baja3 = New controles.control_advertencia_azul
        ctr_advertencia_max_colexio_baja4 = New controles.control_advertencia_azul
        ctr_advertencia_max_colexio_baja5 = New controles.control_advertencia_azul
        ctr_advertencia_max_colexio_baja6 = New controles.control_advertencia_azul
        ctr_advertencia_max_colexio_baja7 = New controles.control_advertencia_azul
        ctr_advertencia_max_colexio_baja8 = New controles.control_advertencia_azul
        ctr_advertencia_max_colexio_baja9 = New controles.control_advertencia_azul


        Advertencias_Umax_baja_colexio(0) = ctr_advertencia_max_colexio_baja1
        Advertencias_Umax_baja_colexio(1) = ctr_advertencia_max_colexio_baja2
        Advertencias_Umax_baja_colexio(2) = ctr_advertencia_max_colexio_baja3
        Advertencias_Umax_baja_colexio(3) = ctr_advertencia_max_colexio_baja4
        Advertencias_Umax_baja_colexio(4) = ctr_advertencia_max_colexio_baja5
        Advertencias_Umax_baja_colexio(5) = ctr_advertencia_max_colexio_baja6
        Advertencias_Umax_baja_colexio(6) = ctr_advertencia_max_colexio_baja7
        Advertencias_Umax_baja_colexio(7) = ctr_advertencia_max_colexio_baja8
        Advertencias_Umax_baja_colexio(8) = ctr_advertencia_max_colexio_baja9

        ' The loop runs over Advertencias_Umax_baja but indexes the colexio array too, so both
        ' must have the same length of nine.
        For i = 0 To Advertencias_Umax_baja.Length - 1
            With Advertencias_Umax_baja(i).advertencias
                ' Requires each bound warning to already sit inside a container; the new control
                ' joins that same container so the coordinates below share one reference frame.
                .Parent.Controls.Add(Advertencias_Umax_baja_colexio(i))
                ' Placed 8 pixels to the right of its warning on the same row, e.g. a warning at
                ' Left 100, Width 20, Top 40 puts the blue control at (128, 40).
                Advertencias_Umax_baja_colexio(i).Location = New Point(.Left + .Width + 8, .Top)
                .Visible = False
            End With
            ' Text comes from the "textoAdvertencia_UmaxGalicia" resource in the current language,
            ' with each "@NuevaLinea!" marker turned into a line break; all nine controls get the
            ' same text.
            Advertencias_Umax_baja_colexio(i).mensaxe = Replace(leer_arquivo_resx("textoAdvertencia_UmaxGalicia", idiomaToInt(), "Textos_xml_DB_HE", False), "@NuevaLinea!", vbNewLine)
        Next
    End Sub

    ''' <summary>
    ''' Alta counterpart of the colexio builder: nine blue warnings are added beside the maximum-U
    ''' warnings in Advertencias_Umax_alta, which must already be bound and placed in a container
    ''' before this runs.
    ''' </summary>
    Private Sub CrearAdvertenciasUmaxColexioFicha2_alta()
        Dim i As Integer
        ctr_advertencia_max_colexio_alta1 = New controles.control_advertencia_azul
        ctr_advertencia_max_colexio_alta2 = New controles.control_advertencia_azul
        ctr_advertencia_max_colexio_alta3 = New controles.control_advertencia_azul
        ctr_advertencia_max_colexio_alta4 = New controles.control_advertencia_azul
        ctr_advertencia_max_colexio_alta5 = New controles.control_advertencia_azul
        ctr_advertencia_max_colexio_alta6 = New controles.control_advertencia_azul
        ctr_advertencia_max_colexio_alta7 = New controles.control_advertencia_azul
        ctr_advertencia_max_colexio_alta8 = New controles.control_advertencia_azul
        ctr_advertencia_max_colexio_alta9 = New controles.control_advertencia_azul

        Advertencias_Umax_alta_colexio(0) = ctr_advertencia_max_colexio_alta1
        Advertencias_Umax_alta_colexio(1) = ctr_advertencia_max_colexio_alta2
        Advertencias_Umax_alta_colexio(2) = ctr_advertencia_max_colexio_alta3
        Advertencias_Umax_alta_colexio(3) = ctr_advertencia_max_colexio_alta4
        Advertencias_Umax_alta_colexio(4) = ctr_advertencia_max_colexio_alta5
        Advertencias_Umax_alta_colexio(5) = ctr_advertencia_max_colexio_alta6
        Advertencias_Umax_alta_colexio(6) = ctr_advertencia_max_colexio_alta7
        Advertencias_Umax_alta_colexio(7) = ctr_advertencia_max_colexio_alta8
        Advertencias_Umax_alta_colexio(8) = ctr_advertencia_max_colexio_alta9

        For i = 0 To Advertencias_Umax_alta.Length - 1
            With Advertencias_Umax_alta(i).advertencias
                .Parent.Controls.Add(Advertencias_Umax_alta_colexio(i))
                ' Same offset as the baja side, 8 pixels right of the matching warning and level
                ' with its top edge.
                Advertencias_Umax_alta_colexio(i).Location = New Point(.Left + .Width + 8, .Top)
                .Visible = False
            End With
            ' Same localised resource text as the baja warnings, with "@NuevaLinea!" replaced by a
            ' line break.
            Advertencias_Umax_alta_colexio(i).mensaxe = Replace(leer_arquivo_resx("textoAdvertencia_UmaxGalicia", idiomaToInt(), "Textos_xml_DB_HE", False), "@NuevaLinea!", vbNewLine)
        Next
    End Sub

#End Region

End Class
