' Keeps the condensation tab's element lists and higrometry choices in step with the envelope tab,
' for both the alta and the baixa side. Name and type events from the envelope cards write into
' the form-level per-orientation arrays of paramentos_peches; a name change on the baixa side then
' gathers the named walls and roofs into index-aligned name/peche lists, reloads all eight
' condensation controls of that side from them, and clears any control whose chosen element is
' gone. Type changes are stored in the same arrays before the side's recalculation, maximum check
' and warnings run in that order. The higrometry checkboxes rebuild the higrometry choices of all
' sixteen condensation controls, and carga_frsimin turns the climatic zone letter and a higrometry
' class into a minimum factor.
Imports Tipos_de_datos.Enumerados
Imports Tipos_de_datos.Estructuras
Imports funciones.funciones
Partial Public Class Form_DB_HE
    Inherits formulario_resx.form_resx

#Region "Calculos Alta/Baixa:Solapa Envolvente"
    ''' <summary>
    ''' Rebuilds the alta name lists from the named walls (N, E, O, S, SE, SO) and roofs/skylights
    ''' only; floors, ground walls and openings never reach the condensation combos. Unlike the
    ''' baixa version, repeated names are kept, so two walls both named "M1" give two "M1" items.
    ''' </summary>
    Private Sub actualizaNomePeches_alta()
        ' Scratch buffers of 58 slots (0 to 57); more than 58 named elements across the seven
        ' arrays would push recorreArray past the last index and raise IndexOutOfRangeException.
        Dim array(57), array_peches(57) As String
        ' Shared write position: recorreArray advances it ByRef, so each array's names land after
        ' the previous array's.
        Dim cont As Integer = 0
        ' The call order fixes the item order in the combos: all north walls first,
        ' roofs/skylights last.
        recorreArray(arrayMurosN_alta, cont, array, array_peches)
        recorreArray(arrayMurosE_alta, cont, array, array_peches)
        recorreArray(arrayMurosO_alta, cont, array, array_peches)
        recorreArray(arrayMurosS_alta, cont, array, array_peches)
        recorreArray(arrayMurosSE_alta, cont, array, array_peches)
        recorreArray(arrayMurosSO_alta, cont, array, array_peches)
        recorreArray(arrayCubiertasLucernarios_alta, cont, array, array_peches)
        ' ReDim to (-1) leaves zero-length arrays, so the lists start empty and the appends below
        ' can use Length as the next index.
        ReDim arrayNomesParamentos_alta(-1), arrayNomesPeches_alta(-1)
        For i As Integer = 0 To cont - 1
            If array(i) <> "" Then
                ' Both lists grow by one together so position i of the names always matches
                ' position i of the peche names, which insertar_elementos_combo_alta relies on.
                ReDim Preserve arrayNomesParamentos_alta(arrayNomesParamentos_alta.Length), arrayNomesPeches_alta(arrayNomesPeches_alta.Length)
                arrayNomesParamentos_alta(arrayNomesParamentos_alta.Length - 1) = array(i)
                arrayNomesPeches_alta(arrayNomesParamentos_alta.Length - 1) = array_peches(i)
            End If
        Next
        ' Every one of the eight alta condensation controls gets the same list.
        insertar_elementos_combo_alta(Control_DB_HE_ficha_condensaciones_paramentos_alta1)
        insertar_elementos_combo_alta(Control_DB_HE_ficha_condensaciones_paramentos_alta2)
        insertar_elementos_combo_alta(Control_DB_HE_ficha_condensaciones_paramentos_alta3)
        insertar_elementos_combo_alta(Control_DB_HE_ficha_condensaciones_paramentos_alta4)
        insertar_elementos_combo_alta(Control_DB_HE_ficha_condensaciones_paramentos_alta5)
        insertar_elementos_combo_alta(Control_DB_HE_ficha_condensaciones_paramentos_alta6)
        insertar_elementos_combo_alta(Control_DB_HE_ficha_condensaciones_paramentos_alta7)
        insertar_elementos_combo_alta(Control_DB_HE_ficha_condensaciones_paramentos_alta8)
        ' Runs only after every combo is refilled, so each control's current text is checked
        ' against the new list.
        comprueba_si_texto_en_items_combo(Control_DB_HE_ficha_condensaciones_paramentos_alta1)
        comprueba_si_texto_en_items_combo(Control_DB_HE_ficha_condensaciones_paramentos_alta2)
        comprueba_si_texto_en_items_combo(Control_DB_HE_ficha_condensaciones_paramentos_alta3)
        comprueba_si_texto_en_items_combo(Control_DB_HE_ficha_condensaciones_paramentos_alta4)
        comprueba_si_texto_en_items_combo(Control_DB_HE_ficha_condensaciones_paramentos_alta5)
        comprueba_si_texto_en_items_combo(Control_DB_HE_ficha_condensaciones_paramentos_alta6)
        comprueba_si_texto_en_items_combo(Control_DB_HE_ficha_condensaciones_paramentos_alta7)
        comprueba_si_texto_en_items_combo(Control_DB_HE_ficha_condensaciones_paramentos_alta8)
    End Sub
    ''' <summary>
    ''' Loads one alta condensation control: combo item i and array_Nomes_Peches(i) are filled from
    ''' the same index, so the control can map a selected item position to its peche name.
    ''' </summary>
    Private Sub insertar_elementos_combo_alta(ByVal control_condensaciones As controles.control_DB_HE_ficha_condensaciones_paramentos)
        control_condensaciones.ccf_tipos.Items.Clear()
        ' Reset to an empty array so the ReDim Preserve below grows it from zero and no entries
        ' from an earlier load survive.
        control_condensaciones.array_Nomes_Peches = New String() {}
        For i As Integer = 0 To arrayNomesParamentos_alta.Length - 1
            control_condensaciones.ccf_tipos.Items.Add(arrayNomesParamentos_alta(i))
            ' Grow by one slot, keeping earlier entries, then fill the new last slot.
            ReDim Preserve control_condensaciones.array_Nomes_Peches(control_condensaciones.array_Nomes_Peches.Length)
            control_condensaciones.array_Nomes_Peches(control_condensaciones.array_Nomes_Peches.Length - 1) = arrayNomesPeches_alta(i)
        Next
    End Sub
    ''' <summary>
    ''' Appends the sNome and sNomePeche of each element whose name is not empty into array and
    ''' array_peches at contador, advancing contador once per copied element; elements with an empty
    ''' name are skipped and use no slot.
    ''' </summary>
    Private Sub recorreArray(ByVal arrayparamentos() As paramentos_peches, ByRef contador As Integer, ByRef array() As String, ByRef array_peches() As String)
        For i As Integer = 0 To arrayparamentos.Length - 1
            If arrayparamentos(i).sNome <> "" Then
                array(contador) = arrayparamentos(i).sNome
                array_peches(contador) = arrayparamentos(i).sNomePeche
                contador += 1
            End If
        Next
    End Sub
    ''' <summary>
    ''' Handles a name change on any baixa envelope card: finds the sender's own array by its
    ''' envelope kind, stores the new name at position id, and rebuilds the baixa condensation
    ''' lists.
    ''' </summary>
    Private Sub Control_DB_HE_ficha_peches_tipos_envolvente_baixa_carga5_evento_CambiaNome(ByVal tipo As Tipo_Paramento_Peche, ByVal id As Integer, ByVal sender As Object, ByVal nome As String) Handles Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga11.evento_CambiaNome, Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga10.evento_CambiaNome, Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga9.evento_CambiaNome, Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga8.evento_CambiaNome, Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga7.evento_CambiaNome, Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga6.evento_CambiaNome, Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga5.evento_CambiaNome, Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga4.evento_CambiaNome, Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga3.evento_CambiaNome, Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga2.evento_CambiaNome, Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga1.evento_CambiaNome, Control_DB_HE_ficha_peches_tipos_envolvente_5elem_baja_carga1.evento_CambiaNome, Control_DB_HE_ficha_peches_tipos_envolvente_5elem_baja_carga2.evento_CambiaNome, Control_DB_HE_ficha_peches_tipos_envolvente_5elem_baja_carga3.evento_CambiaNome, Control_DB_HE_ficha_peches_tipos_envolvente_5elem_baja_carga4.evento_CambiaNome, Control_DB_HE_ficha_peches_tipos_envolvente_5elem_baja_carga5.evento_CambiaNome
        Dim array() As paramentos_peches
        ' sender is Object, so TipoEnvolvente and arrayTiposPeches are resolved at run time; the
        ' sender's kind, not the tipo argument, picks the array.
        Select Case sender.TipoEnvolvente
            Case Tipo_Paramento_Peche.muros_Norte : array = arrayMurosN_baja
            Case Tipo_Paramento_Peche.muros_Este : array = arrayMurosE_baja
            Case Tipo_Paramento_Peche.muros_Oeste : array = arrayMurosO_baja
            Case Tipo_Paramento_Peche.muros_Sur : array = arrayMurosS_baja
            Case Tipo_Paramento_Peche.muros_SE : array = arrayMurosSE_baja
            Case Tipo_Paramento_Peche.muros_SO : array = arrayMurosSO_baja
            Case Tipo_Paramento_Peche.muros_compartimentacion_terreos : array = arrayMurosC_Ter_baja
            Case Tipo_Paramento_Peche.suelos : array = arraySuelos_baja
            Case Tipo_Paramento_Peche.cubiertas_lucernarios : array = arrayCubiertasLucernarios_baja
            Case Tipo_Paramento_Peche.lucernarios : array = arrayLucernarios_baja
            Case Tipo_Paramento_Peche.huecos_Norte : array = arrayHuecosN_baja
            Case Tipo_Paramento_Peche.huecos_Este : array = arrayHuecosE_baja
            Case Tipo_Paramento_Peche.huecos_Oeste : array = arrayHuecosO_baja
            Case Tipo_Paramento_Peche.huecos_Sur : array = arrayHuecosS_baja
            Case Tipo_Paramento_Peche.huecos_SE : array = arrayHuecosSE_baja
            Case Tipo_Paramento_Peche.huecos_SO : array = arrayHuecosSO_baja
        End Select
        ' array refers to the same array object as the form field, so writing element id changes
        ' the stored element itself.
        array(id).sNome = nome
        ' A card of a single kind (windows, skylights) shows no type list: its kind is the element's
        ' type, which the document's row needs.
        If sender.arrayTiposPeches.Length = 1 Then array(id).sTipo = sender.arrayTiposPeches(0)
        ' Called for every kind, but only wall and roof names feed the lists, so renaming an
        ' opening still rebuilds them with the same result.
        actualizaNomePeches_baixa()
    End Sub
    ''' <summary>
    ''' Same gathering as the alta version, but an element name is added only the first time it
    ''' appears; later elements with that name are dropped together with their peche name.
    ''' </summary>
    Private Sub actualizaNomePeches_baixa()
        Dim array(57), array_peches(57) As String
        Dim cont As Integer = 0
        recorreArray(arrayMurosN_baja, cont, array, array_peches)
        recorreArray(arrayMurosE_baja, cont, array, array_peches)
        recorreArray(arrayMurosO_baja, cont, array, array_peches)
        recorreArray(arrayMurosS_baja, cont, array, array_peches)
        recorreArray(arrayMurosSE_baja, cont, array, array_peches)
        recorreArray(arrayMurosSO_baja, cont, array, array_peches)
        recorreArray(arrayCubiertasLucernarios_baja, cont, array, array_peches)
        ' Start both baixa lists empty so the duplicate scan and the appends begin from nothing.
        ReDim arrayNomesParamentos_baixa(-1), arrayNomesPeches_baixa(-1)
        For i As Integer = 0 To cont - 1
            If array(i) <> "" Then
                ' Example: a north wall "M1" with peche "A" and an east wall "M1" with peche "B"
                ' give a single item "M1" mapped to "A", because the north walls are gathered
                ' first.
                Dim nuevo As Boolean = True
                ' Linear scan over the names kept so far; it does not stop at the first match,
                ' which leaves the result unchanged.
                For j As Integer = 0 To arrayNomesParamentos_baixa.Length - 1
                    If array(i) = arrayNomesParamentos_baixa(j) Then nuevo = False
                Next
                If nuevo Then
                    ' Both lists grow together to stay index-aligned for
                    ' insertar_elementos_combo_baixa.
                    ReDim Preserve arrayNomesParamentos_baixa(arrayNomesParamentos_baixa.Length), arrayNomesPeches_baixa(arrayNomesPeches_baixa.Length)
                    arrayNomesParamentos_baixa(arrayNomesParamentos_baixa.Length - 1) = array(i)
                    arrayNomesPeches_baixa(arrayNomesPeches_baixa.Length - 1) = array_peches(i)
                End If
            End If
        Next
        ' Each of the eight baixa condensation controls gets the same deduplicated list.
        insertar_elementos_combo_baixa(Control_DB_HE_ficha_condensaciones_paramentos_baixa1)
        insertar_elementos_combo_baixa(Control_DB_HE_ficha_condensaciones_paramentos_baixa2)
        insertar_elementos_combo_baixa(Control_DB_HE_ficha_condensaciones_paramentos_baixa3)
        insertar_elementos_combo_baixa(Control_DB_HE_ficha_condensaciones_paramentos_baixa4)
        insertar_elementos_combo_baixa(Control_DB_HE_ficha_condensaciones_paramentos_baixa5)
        insertar_elementos_combo_baixa(Control_DB_HE_ficha_condensaciones_paramentos_baixa6)
        insertar_elementos_combo_baixa(Control_DB_HE_ficha_condensaciones_paramentos_baixa7)
        insertar_elementos_combo_baixa(Control_DB_HE_ficha_condensaciones_paramentos_baixa8)
        ' Check after the refill so a control whose element was renamed or removed is detected.
        comprueba_si_texto_en_items_combo(Control_DB_HE_ficha_condensaciones_paramentos_baixa1)
        comprueba_si_texto_en_items_combo(Control_DB_HE_ficha_condensaciones_paramentos_baixa2)
        comprueba_si_texto_en_items_combo(Control_DB_HE_ficha_condensaciones_paramentos_baixa3)
        comprueba_si_texto_en_items_combo(Control_DB_HE_ficha_condensaciones_paramentos_baixa4)
        comprueba_si_texto_en_items_combo(Control_DB_HE_ficha_condensaciones_paramentos_baixa5)
        comprueba_si_texto_en_items_combo(Control_DB_HE_ficha_condensaciones_paramentos_baixa6)
        comprueba_si_texto_en_items_combo(Control_DB_HE_ficha_condensaciones_paramentos_baixa7)
        comprueba_si_texto_en_items_combo(Control_DB_HE_ficha_condensaciones_paramentos_baixa8)
    End Sub
    ''' <summary>
    ''' Clears a condensation control whose combo text no longer equals any combo item, and resets
    ''' that control's condensation calculation through limpar_calculo_condensacion.
    ''' </summary>
    Private Sub comprueba_si_texto_en_items_combo(ByVal control_condensacion As controles.control_DB_HE_ficha_condensaciones_paramentos)
        Dim visible As Boolean = False
        Dim valor As String = control_condensacion.ccf_tipos.Text
        ' An empty text means nothing is chosen, so the control is left as it is and no
        ' calculation is cleared.
        If valor <> "" Then
            ' The outer loop only repeats the same item scan Items.Count times; with zero items it
            ' does not run, visible stays False and any non-empty text is cleared.
            For i As Integer = 0 To control_condensacion.ccf_tipos.Items.Count - 1
                ' Items are compared with the text by value; an exact string match is needed, so
                ' "M1" and "m1" differ.
                For Each c As Object In control_condensacion.ccf_tipos.Items
                    If c = valor Then visible = True
                Next
            Next
            ' Text first, then the calculation reset, so the control ends with no element chosen
            ' and no result from the old element.
            If Not visible Then
                control_condensacion.ccf_tipos.Text = ""
                control_condensacion.limpar_calculo_condensacion()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Baixa counterpart of insertar_elementos_combo_alta: combo item i and array_Nomes_Peches(i)
    ''' come from the same index of the baixa lists.
    ''' </summary>
    Private Sub insertar_elementos_combo_baixa(ByVal control_condensaciones As controles.control_DB_HE_ficha_condensaciones_paramentos)
        control_condensaciones.ccf_tipos.Items.Clear()
        control_condensaciones.array_Nomes_Peches = New String() {}
        For i As Integer = 0 To arrayNomesParamentos_baixa.Length - 1
            control_condensaciones.ccf_tipos.Items.Add(arrayNomesParamentos_baixa(i))
            ReDim Preserve control_condensaciones.array_Nomes_Peches(control_condensaciones.array_Nomes_Peches.Length)
            control_condensaciones.array_Nomes_Peches(control_condensaciones.array_Nomes_Peches.Length - 1) = arrayNomesPeches_baixa(i)
        Next
    End Sub

    ''' <summary>
    ''' Handles a type change on any alta envelope card, including the five-element cards that raise
    ''' evento_CambiaTipo instead of evento_Tipo; the sender's envelope kind picks the array that
    ''' receives the new type.
    ''' </summary>
    Private Sub Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga5_evento_CambiaTipo(ByVal tipo As Tipo_Paramento_Peche, ByVal id As Integer, ByVal sender As Object, ByVal nome As String) Handles Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga11.evento_Tipo, Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga7.evento_Tipo, Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga6.evento_Tipo, Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga5.evento_Tipo, Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga4.evento_Tipo, Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga3.evento_Tipo, Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga2.evento_Tipo, Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga1.evento_Tipo, Control_DB_HE_ficha_peches_tipos_envolvente_5elem_alta_carga5.evento_CambiaTipo, Control_DB_HE_ficha_peches_tipos_envolvente_5elem_alta_carga4.evento_CambiaTipo, Control_DB_HE_ficha_peches_tipos_envolvente_5elem_alta_carga2.evento_CambiaTipo, Control_DB_HE_ficha_peches_tipos_envolvente_5elem_alta_carga1.evento_CambiaTipo, Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga8.evento_Tipo, Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga9.evento_Tipo, Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga10.evento_Tipo, Control_DB_HE_ficha_peches_tipos_envolvente_5elem_alta_carga3.evento_CambiaTipo
        Dim array() As paramentos_peches
        Select Case sender.TipoEnvolvente
            Case Tipo_Paramento_Peche.muros_Norte : array = arrayMurosN_alta
            Case Tipo_Paramento_Peche.muros_Este : array = arrayMurosE_alta
            Case Tipo_Paramento_Peche.muros_Oeste : array = arrayMurosO_alta
            Case Tipo_Paramento_Peche.muros_Sur : array = arrayMurosS_alta
            Case Tipo_Paramento_Peche.muros_SE : array = arrayMurosSE_alta
            Case Tipo_Paramento_Peche.muros_SO : array = arrayMurosSO_alta
            Case Tipo_Paramento_Peche.muros_compartimentacion_terreos : array = arrayMurosC_Ter_alta
            Case Tipo_Paramento_Peche.suelos : array = arraySuelos_alta
            Case Tipo_Paramento_Peche.cubiertas_lucernarios : array = arrayCubiertasLucernarios_alta
            Case Tipo_Paramento_Peche.lucernarios : array = arrayLucernarios_alta
            Case Tipo_Paramento_Peche.huecos_Norte : array = arrayHuecosN_alta
            Case Tipo_Paramento_Peche.huecos_Este : array = arrayHuecosE_alta
            Case Tipo_Paramento_Peche.huecos_Oeste : array = arrayHuecosO_alta
            Case Tipo_Paramento_Peche.huecos_Sur : array = arrayHuecosS_alta
            Case Tipo_Paramento_Peche.huecos_SE : array = arrayHuecosSE_alta
            Case Tipo_Paramento_Peche.huecos_SO : array = arrayHuecosSO_alta
        End Select
        ' The type is written into the shared field array before the recalculation, so
        ' calcula_valores_alta receives the array with this element already changed.
        array(id).sTipo = nome
        ' Steps run in a fixed order: recalculate the array, then check the maximum for the
        ' sender's envelope kind, then refresh the alta warnings.
        calcula_valores_alta(array, False, Tipo_Paramento_Peche.muros_Norte)
        comprueba_valor_max_alta(sender.TipoEnvolvente)
        ComprobaAdvertencias_alta()
    End Sub
    ''' <summary>
    ''' Baixa counterpart of the alta type handler, covering the eleven baixa cards and the five
    ''' five-element baixa cards.
    ''' </summary>
    Private Sub Control_DB_HE_ficha_peches_tipos_envolvente_baixa_carga5_evento_CambiaTipo(ByVal tipo As Tipo_Paramento_Peche, ByVal id As Integer, ByVal sender As Object, ByVal nome As String) Handles Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga11.evento_Tipo, Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga10.evento_Tipo, Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga9.evento_Tipo, Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga8.evento_Tipo, Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga7.evento_Tipo, Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga6.evento_Tipo, Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga5.evento_Tipo, Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga4.evento_Tipo, Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga3.evento_Tipo, Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga2.evento_Tipo, Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga1.evento_Tipo, Control_DB_HE_ficha_peches_tipos_envolvente_5elem_baja_carga3.evento_CambiaTipo, Control_DB_HE_ficha_peches_tipos_envolvente_5elem_baja_carga2.evento_CambiaTipo, Control_DB_HE_ficha_peches_tipos_envolvente_5elem_baja_carga1.evento_CambiaTipo, Control_DB_HE_ficha_peches_tipos_envolvente_5elem_baja_carga4.evento_CambiaTipo, Control_DB_HE_ficha_peches_tipos_envolvente_5elem_baja_carga5.evento_CambiaTipo
        Dim array() As paramentos_peches
        Select Case sender.TipoEnvolvente
            Case Tipo_Paramento_Peche.muros_Norte : array = arrayMurosN_baja
            Case Tipo_Paramento_Peche.muros_Este : array = arrayMurosE_baja
            Case Tipo_Paramento_Peche.muros_Oeste : array = arrayMurosO_baja
            Case Tipo_Paramento_Peche.muros_Sur : array = arrayMurosS_baja
            Case Tipo_Paramento_Peche.muros_SE : array = arrayMurosSE_baja
            Case Tipo_Paramento_Peche.muros_SO : array = arrayMurosSO_baja
            Case Tipo_Paramento_Peche.muros_compartimentacion_terreos : array = arrayMurosC_Ter_baja
            Case Tipo_Paramento_Peche.suelos : array = arraySuelos_baja
            Case Tipo_Paramento_Peche.cubiertas_lucernarios : array = arrayCubiertasLucernarios_baja
            Case Tipo_Paramento_Peche.lucernarios : array = arrayLucernarios_baja
            Case Tipo_Paramento_Peche.huecos_Norte : array = arrayHuecosN_baja
            Case Tipo_Paramento_Peche.huecos_Este : array = arrayHuecosE_baja
            Case Tipo_Paramento_Peche.huecos_Oeste : array = arrayHuecosO_baja
            Case Tipo_Paramento_Peche.huecos_Sur : array = arrayHuecosS_baja
            Case Tipo_Paramento_Peche.huecos_SE : array = arrayHuecosSE_baja
            Case Tipo_Paramento_Peche.huecos_SO : array = arrayHuecosSO_baja
        End Select
        ' Stored in the baixa field array before calcula_valores_baja receives it.
        array(id).sTipo = nome
        ' Same order as on the alta side: recalculate, then the maximum check for the sender's
        ' kind, then the baixa warnings.
        calcula_valores_baja(array, False, Tipo_Paramento_Peche.muros_Norte)
        comprueba_valor_max_baixa(sender.TipoEnvolvente)
        ComprobaAdvertencias_baja()
    End Sub
#End Region

#Region "Calculos Alta/Baixa: Solapas Condensaciones"
    ''' <summary>
    ''' Any of the three higrometry checkboxes rebuilds the higrometry choices of all sixteen
    ''' condensation controls from the current state of all three boxes, not only the one that
    ''' changed.
    ''' </summary>
    Private Sub ck_espacio_higrometria5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ck_espacio_higrometria3.CheckedChanged, ck_espacio_higrometria4.CheckedChanged, ck_espacio_higrometria5.CheckedChanged
        ' Local lists of the eight alta and eight baixa controls so one loop can treat them alike;
        ' both have eight entries, so the alta length also bounds the baixa index.
        Dim control_condensaciones_alta(7) As controles.control_DB_HE_ficha_condensaciones_paramentos
        Dim control_condensaciones_baixa(7) As controles.control_DB_HE_ficha_condensaciones_paramentos
        control_condensaciones_alta(0) = Control_DB_HE_ficha_condensaciones_paramentos_alta1
        control_condensaciones_alta(1) = Control_DB_HE_ficha_condensaciones_paramentos_alta2
        control_condensaciones_alta(2) = Control_DB_HE_ficha_condensaciones_paramentos_alta3
        control_condensaciones_alta(3) = Control_DB_HE_ficha_condensaciones_paramentos_alta4
        control_condensaciones_alta(4) = Control_DB_HE_ficha_condensaciones_paramentos_alta5
        control_condensaciones_alta(5) = Control_DB_HE_ficha_condensaciones_paramentos_alta6
        control_condensaciones_alta(6) = Control_DB_HE_ficha_condensaciones_paramentos_alta7
        control_condensaciones_alta(7) = Control_DB_HE_ficha_condensaciones_paramentos_alta8
        control_condensaciones_baixa(0) = Control_DB_HE_ficha_condensaciones_paramentos_baixa1
        control_condensaciones_baixa(1) = Control_DB_HE_ficha_condensaciones_paramentos_baixa2
        control_condensaciones_baixa(2) = Control_DB_HE_ficha_condensaciones_paramentos_baixa3
        control_condensaciones_baixa(3) = Control_DB_HE_ficha_condensaciones_paramentos_baixa4
        control_condensaciones_baixa(4) = Control_DB_HE_ficha_condensaciones_paramentos_baixa5
        control_condensaciones_baixa(5) = Control_DB_HE_ficha_condensaciones_paramentos_baixa6
        control_condensaciones_baixa(6) = Control_DB_HE_ficha_condensaciones_paramentos_baixa7
        control_condensaciones_baixa(7) = Control_DB_HE_ficha_condensaciones_paramentos_baixa8
        ' Clear first so a box that was unchecked removes its class and repeated events never
        ' duplicate items.
        For i As Integer = 0 To control_condensaciones_alta.Length - 1
            control_condensaciones_alta(i).ccf_higrometria.Items.Clear()
            control_condensaciones_baixa(i).ccf_higrometria.Items.Clear()
        Next
        ' Classes are added in ascending order; for example with boxes 3 and 5 checked every combo
        ' ends with the integer items 3 and 5, and with none checked the combos stay empty.
        If ck_espacio_higrometria3.Checked Then
            For i As Integer = 0 To control_condensaciones_alta.Length - 1
                control_condensaciones_alta(i).ccf_higrometria.Items.Add(3)
                control_condensaciones_baixa(i).ccf_higrometria.Items.Add(3)
            Next
        End If
        If ck_espacio_higrometria4.Checked Then
            For i As Integer = 0 To control_condensaciones_alta.Length - 1
                control_condensaciones_alta(i).ccf_higrometria.Items.Add(4)
                control_condensaciones_baixa(i).ccf_higrometria.Items.Add(4)
            Next
        End If
        If ck_espacio_higrometria5.Checked Then
            For i As Integer = 0 To control_condensaciones_alta.Length - 1
                control_condensaciones_alta(i).ccf_higrometria.Items.Add(5)
                control_condensaciones_baixa(i).ccf_higrometria.Items.Add(5)
            Next
        End If
    End Sub
    ''' <summary>
    ''' Returns the minimum factor for the current climatic zone and the given higrometry class; it
    ''' returns 0 when sZona_climatica is empty or higrometria is not 3, 4 or 5.
    ''' </summary>
    Private Function carga_frsimin(ByVal higrometria As Integer) As Double
        Dim frsimin As Double = 0
        ' Five rows for zone letters A to E and three columns, with column 0 used for class 5,
        ' column 1 for class 4 and column 2 for class 3; values are stored as text with a decimal
        ' comma and converted by obten_doble.
        Dim array_frsimin(4, 2) As String
        array_frsimin(0, 0) = "0,80" : array_frsimin(0, 1) = "0,66" : array_frsimin(0, 2) = "0,50"
        array_frsimin(1, 0) = "0,80" : array_frsimin(1, 1) = "0,66" : array_frsimin(1, 2) = "0,52"
        array_frsimin(2, 0) = "0,80" : array_frsimin(2, 1) = "0,69" : array_frsimin(2, 2) = "0,56"
        array_frsimin(3, 0) = "0,90" : array_frsimin(3, 1) = "0,75" : array_frsimin(3, 2) = "0,61"
        array_frsimin(4, 0) = "0,90" : array_frsimin(4, 1) = "0,78" : array_frsimin(4, 2) = "0,64"
        Dim zona_idx As Integer
        ' Without a zone, frsimin keeps its starting value of 0.
        If sZona_climatica <> "" Then
            ' Only the first character of the zone counts, uppercased, so "d1" and "D3" both
            ' select row 3; a letter outside A to E leaves zona_idx at its default 0 and the row
            ' for A is used.
            Select Case UCase(sZona_climatica(0))
                Case "A"c : zona_idx = 0
                Case "B"c : zona_idx = 1
                Case "C"c : zona_idx = 2
                Case "D"c : zona_idx = 3
                Case "E"c : zona_idx = 4
            End Select
            ' Worked example: zone "D1" with higrometria 4 gives row 3, column 1, the text "0,75";
            ' zone "C2" with higrometria 3 gives row 2, column 2, "0,56".
            Select Case higrometria
                Case 3 : frsimin = obten_doble(array_frsimin(zona_idx, 2))
                Case 4 : frsimin = obten_doble(array_frsimin(zona_idx, 1))
                Case 5 : frsimin = obten_doble(array_frsimin(zona_idx, 0))
            End Select
        End If
        ' Any higrometria outside 3 to 5 matches no Case, so the 0 set at the start is returned
        ' even when a zone is present.
        Return frsimin
    End Function

#End Region

End Class
