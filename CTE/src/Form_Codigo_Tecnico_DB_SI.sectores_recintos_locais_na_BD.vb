' Moves the form's sectors, locals, rooms with their exits, evacuation doors and stairs between
' the project database on _conexionP and the controls that edit them. It also works out panel 28's
' structural fire data for the sector picked in the sector list. Each Cargar method reads one
' table and hands the result to every control that shows it. The Gardar methods that renumber
' write each element's position first, so the array order is what gets stored. Panel 28 runs in a
' loop: choosing a sector fills the boxes under the _cargando_P28 guard, and any edit writes all
' boxes back into that sector and recomputes its annex coefficients and equivalent exposure time.
' Encher_listas_P28 must fill the combos before a sector is shown, because selections are found by
' matching stored text against those lists.
Imports Idiomas.IdiomasUtilidades
Imports Tipos_de_datos
Imports Tipos_de_datos.Estructuras
Imports controles

Partial Public Class Form_Codigo_Tecnico_DB_SI
    Inherits formulario_resx.form_resx

#Region "Sectores, recintos, locais, portas e escaleiras na BD"
    Private Function Cargar_os_sectores_da_BD() As Estructuras.Sectores
        Dim s As New Estructuras.Sectores
        ' The field passed here, iPosicion_sector, is the one Gardar_sectores_na_BD renumbers to
        ' the array index before writing.
        s.sectores = CType(Cargar_estruturas_da_BD(_conexionP, "DB_SI_Sectores", "iPosicion_sector", GetType(Estructuras.Sector)), Estructuras.Sector())
        Return s
    End Function

    Private Sub Gardar_sectores_na_BD(ByVal s As Estructuras.Sectores)
        ' Positions are rewritten 0, 1, 2… from the current array order, so a moved or deleted
        ' sector leaves no gaps or stale numbers. A Nothing array skips the loop and is passed to
        ' the save as it is.
        If s.sectores IsNot Nothing Then
            For i As Integer = 0 To s.sectores.Length - 1
                s.sectores(i).iPosicion_sector = i
            Next
        End If
        Gardar_estruturas_na_BD(_conexionP, "DB_SI_Sectores", s.sectores)
    End Sub

    Private Sub Cargar_os_locais_da_BD()
        Dim l As New Estructuras.Tipo_locais
        l.Locais = CType(Cargar_estruturas_da_BD(_conexionP, "DB_SI_Locais", "posicion_local", GetType(Estructuras.Tipo_local)), Estructuras.Tipo_local())
        ' The same Tipo_locais goes to both controls that list locals, so they start from the same
        ' data.
        Ctrl_locais.Locais = l
        Ctrl_dotacions.Locais = l
    End Sub

    Private Sub Gardar_Locais_na_BD(ByVal l As Estructuras.Tipo_locais)
        ' Same renumbering as for sectors: posicion_local becomes the element's index in the
        ' array.
        If l.Locais IsNot Nothing Then
            For i As Integer = 0 To l.Locais.Length - 1
                l.Locais(i).posicion_local = i
            Next
        End If
        Gardar_estruturas_na_BD(_conexionP, "DB_SI_Locais", l.Locais)
    End Sub

    ''' <summary>
    ''' The rooms, with their exits, go to every control that lists them.
    ''' </summary>
    Private Sub Cargar_os_recintos_da_BD()
        Dim rs As New Estructuras.Recintos_novos
        rs.Recintos = CType(Cargar_estruturas_da_BD(_conexionP, "DB_SI_Recintos", "ID_recinto", GetType(Estructuras.Recinto_novo)), Estructuras.Recinto_novo())
        ' Exits are attached before the rooms are handed out, so every control below receives
        ' rooms that already carry them.
        Cargar_as_saidas_dos_recintos_da_BD(rs)
        Ctrl_recintos.Recintos = rs
        Ctrl_saidas_recintos.Recintos = rs
        Ctrl_loxitudes_evacuacion.Recintos = rs
        Ctrl_dotacions.Recintos = rs
        Ctrl_portas_de_evacuacion.Engadir_recinto(rs, 0)
    End Sub

    ''' <summary>
    ''' Named rooms only, numbered in order as Gardar_as_saidas_dos_recintos_BD numbers them, so
    ''' each room finds its exits again.
    ''' </summary>
    Private Sub Gardar_Recintos_na_BD(ByVal rs As Estructuras.Recintos_novos)
        ' For names A, empty, B, only A and B are written, with IDs 0 and 1. The whole rs, unnamed
        ' rooms included, still goes to the exits save.
        Dim gardar As New List(Of Estructuras.Recinto_novo)
        If rs.Recintos IsNot Nothing Then
            For Each r As Estructuras.Recinto_novo In rs.Recintos
                If r.Nome_recinto <> "" Then
                    r.ID_recinto = gardar.Count
                    gardar.Add(r)
                End If
            Next
        End If
        Gardar_estruturas_na_BD(_conexionP, "DB_SI_Recintos", gardar)
        Gardar_as_saidas_dos_recintos_BD(rs)
    End Sub

    Private Sub Cargar_as_portas_de_evacuacion_da_BD()
        Dim p As New Estructuras.Portas_de_evacuacion
        p.portas_de_evacuacion = CType(Cargar_estruturas_da_BD(_conexionP, "DB_SI_Portas_de_evacuacion", "Posicion", GetType(Estructuras.Porta_de_evacuacion)), Estructuras.Porta_de_evacuacion())
        Ctrl_portas_de_evacuacion.Portas_de_evacuacion = p
    End Sub

    Private Sub Gardar_portas_de_evacuacion_na_BD(ByVal p As Estructuras.Portas_de_evacuacion)
        ' The array is written as it is; no positions are rewritten here.
        Gardar_estruturas_na_BD(_conexionP, "DB_SI_Portas_de_evacuacion", p.portas_de_evacuacion)
    End Sub

    Private Sub Cargar_as_escaleiras_da_BD()
        Dim e As New Estructuras.Escaleiras
        e.escaleiras = CType(Cargar_estruturas_da_BD(_conexionP, "DB_SI_Escaleiras", "Posicion", GetType(Estructuras.Escaleira)), Estructuras.Escaleira())
        Ctrl_escaleiras.Escaleiras = e
    End Sub

    Private Sub Gardar_Escaleiras_na_BD(ByVal e As Estructuras.Escaleiras)
        ' Posicion becomes the array index before writing, as for sectors and locals.
        If e.escaleiras IsNot Nothing Then
            For i As Integer = 0 To e.escaleiras.Length - 1
                e.escaleiras(i).Posicion = i
            Next
        End If
        Gardar_estruturas_na_BD(_conexionP, "DB_SI_Escaleiras", e.escaleiras)
    End Sub
#End Region

#Region "Resistencia ao lume da estrutura (DB-SI 6)"
    ''' <summary>
    ''' Shows the structural fire data of sector pos of the list in panel 28.
    ''' </summary>
    Private _cargando_P28 As Boolean = False

    ' The boxes show numbers in the current culture, and are read back the same way.
    Private Shared Function Numero_P28(ByVal texto As String) As Double
        Dim d As Double = 0
        ' TryParse leaves 0 when the text is empty or not a number, so a half-typed value is
        ' stored as 0 instead of raising an error.
        Double.TryParse(texto, d)
        Return d
    End Function

    Private Sub Cargar_datos_do_sector_do_listado(ByVal s As Estructuras.Sectores, ByVal pos As Integer)
        ' An out-of-range pos, including -1 for no selection, only clears the use box; the other
        ' boxes keep whatever they showed before.
        If s.sectores Is Nothing OrElse pos < 0 OrElse pos >= s.sectores.Length Then
            Txt_P28_uso_sector.Text = ""
            Exit Sub
        End If
        ' Filling the boxes raises their change events. The flag makes
        ' Datos_do_sector_P28_cambiaron return at once, so loading neither writes half-filled
        ' boxes back into the sector nor sets Modificado.
        _cargando_P28 = True
        With s.sectores(pos)
            Txt_P28_nome_sector.Text = .Nome
            Txt_P28_uso_sector.Text = .sUso_previsto
            ' Each situation of the sector beside the combo of its structure's fire resistance.
            Txt_P28_situacion_sector_01.Text = If(.bSit_01_Sotano_h_maior_ca_28, .sSit_01_Sotano_h_maior_ca_28, "")
            Txt_P28_situacion_sector_02.Text = If(.bSit_02_Sotano_h_menor_que_28, .sSit_02_Sotano_h_menor_que_28, "")
            Txt_P28_situacion_sector_03.Text = If(.bSit_03_Sobre_rasante_h_menor_ou_igual_15, .sSit_03_Sobre_rasante_h_menor_ou_igual_15, "")
            Txt_P28_situacion_sector_04.Text = If(.bSit_04_Sobre_rasante_h_entre_15_e_28, .sSit_04_Sobre_rasante_h_entre_15_e_28, "")
            Txt_P28_situacion_sector_05.Text = If(.bSit_05_Sobre_rasante_h_maior_ca_28, .sSit_05_Sobre_rasante_h_maior_ca_28, "")
            ' CStr formats in the current culture, which matches how Numero_P28 reads the text
            ' back.
            Txt_P28_01_Coe_conversion.Text = CStr(.Coeficiente_de_conversion_Kb)
            Txt_P28_02_Sup_Abe_fachada.Text = CStr(.Superficie_das_aberturas_en_fachada_Av)
            Txt_P28_03_Sup_Abe_Teito.Text = CStr(.Superficie_das_aberturas_en_teito_Ah)
            Txt_P28_04_Sup_Con_solo.Text = CStr(.Superficie_construida_do_solo_do_sector_Af)
            Txt_P28_05_Alt_H.Text = CStr(.Altura_H_do_sector_H)
            Txt_P28_06_Sup_Tot_envolvente.Text = CStr(.Superficie_total_da_envolvinte_At)
            Txt_P28_07_altura_promedio_dos_ocos_verticais.Text = CStr(.Altura_promedio_dos_ocos_verticais_h)
            Txt_P28_08_Den_Car_lume.Text = CStr(.Valor_densidade_de_carga_do_lume_Qfk)
            Txt_P28_10_Tem_Equ_Exp_lume_proxecto.Text = CStr(.Tempo_equivalente_de_exposicion_ao_lume)
            Cbx_P28_01_Det_automatica.Checked = .Medidas_activas_voluntarias_Deteccion_automatica
            Cbx_P28_02_Ala_Aut_Incendios.Checked = .Medidas_activas_voluntarias_Alarma_automatica
            Cbx_P28_03_Ext_automatica.Checked = .Medidas_activas_voluntarias_Extincion_automatica
            ' Uses the coefficients already stored in the sector; Coeficientes_P28 is not called
            ' while loading.
            Txt_P28_09_Tem_Equ_Exp_lume_DB_SI.Text = CStr(Calcular_tempo_equivalente_de_exposicion_DB_SI(s.sectores(pos)))
            ' IndexOf gives -1 when the stored text is not one of the list's entries, and
            ' SelectedIndex -1 leaves the combo with nothing selected.
            Ccf_P28_04_Mat_sec_transversal.SelectedIndex = Array.IndexOf(P28_material_seccion, .sMaterial_da_seccion_transversal)
            Ccf_P28_05_Mat_incendiado.SelectedIndex = Array.IndexOf(P28_material_incendiado, .sMaterial_incendiado)
            ' Actividade_Q2q is stored one above the combo index, because the change handler
            ' writes SelectedIndex + 1. A stored 0 therefore gives -1, no selection.
            Ccf_P28_07_Actividade.SelectedIndex = CInt(.Actividade_Q2q) - 1
            Ccf_P28_09_Alt_evacuacion.SelectedIndex = Array.IndexOf(P28_altura, .sAltura_de_evacuacion_Qc)
            Dim resistencias() As String = {.sResistencia_ao_lume_dos_elementos_estructurais_01, .sResistencia_ao_lume_dos_elementos_estructurais_02, .sResistencia_ao_lume_dos_elementos_estructurais_03, .sResistencia_ao_lume_dos_elementos_estructurais_04, .sResistencia_ao_lume_dos_elementos_estructurais_05}
            Dim combos() As ComboBox = {Ccf_P28_03_Resistencia_01, Ccf_P28_03_Resistencia_02, Ccf_P28_03_Resistencia_03, Ccf_P28_03_Resistencia_04, Ccf_P28_03_Resistencia_05}
            ' The five stored resistances and the five combos are paired by position.
            For i As Integer = 0 To 4
                combos(i).SelectedIndex = Array.IndexOf(P28_resistencias, resistencias(i))
            Next
        End With
        ' Cleared after the last box is filled, so edits made from here on are written back to the
        ' sector.
        _cargando_P28 = False
    End Sub

    ' The lists of panel 28 and their coefficients, from DB-SI annex SI B: kc of the structural
    ' material (table B.1; unprotected steel 13.7 O, with the opening factor O = Av h^0.5 / At), the
    ' combustion factor m (0.8 for cellulosic materials, else 1), dq2 of the activity (table B.3), dc
    ' of the evacuation height (table B.5) and dq1 of the sector's surface Af (table B.2, interpolated).
    Private Shared ReadOnly P28_material_seccion() As String = {"Hormigón armado", "Acero protegido", "Acero sin proteger"}
    Private Shared ReadOnly P28_material_incendiado() As String = {"Material celulósico (madera, papel, tejidos)", "Otro material"}
    ''' <summary>
    ''' Paired by index with P28_material_incendiado: the first entry gives m 0.8 and the second
    ''' 1.0.
    ''' </summary>
    Private Shared ReadOnly P28_m() As Double = {0.8, 1.0}
    Private Shared ReadOnly P28_actividade() As String = {"Sala de exposiciones, museo, piscina", "Oficinas, vivienda, hotel, fábrica de papel", "Fábrica de maquinaria y motores", "Laboratorio químico, taller de pintura", "Fábrica de artículos pirotécnicos o de pinturas"}
    ''' <summary>
    ''' Paired by index with P28_actividade, so both arrays must keep the same order and length
    ''' (five).
    ''' </summary>
    Private Shared ReadOnly P28_q2() As Double = {0.78, 1.0, 1.22, 1.44, 1.66}
    Private Shared ReadOnly P28_altura() As String = {"Altura de evacuación descendente de menos de 15 m", "Altura de evacuación descendente entre 15 y 28 m o ascendente hasta 2,80 m", "Altura de evacuación descendente de más de 28 m o ascendente de más de 2,80 m"}
    ''' <summary>
    ''' Paired by index with P28_altura: three heights, three coefficients.
    ''' </summary>
    Private Shared ReadOnly P28_qc() As Double = {1.0, 1.5, 2.0}
    ''' <summary>
    ''' P28_Af and P28_q1 are paired by position and must keep the same length. Surfaces below 25 or
    ''' above 10000 are held to these two ends before interpolating.
    ''' </summary>
    Private Shared ReadOnly P28_Af() As Double = {25, 250, 2500, 5000, 10000}
    Private Shared ReadOnly P28_q1() As Double = {1.1, 1.5, 1.9, 2.0, 2.13}
    ''' <summary>
    ''' Resistances are saved as these texts, so changing an entry's wording leaves sectors saved
    ''' with the old text showing no selection.
    ''' </summary>
    Private Shared ReadOnly P28_resistencias() As String = {"R 30", "R 60", "R 90", "R 120", "R 180", "R 240"}

    Private Sub Encher_listas_P28()
        ' If the first combo already has items, all were filled, so calling this on every language
        ' change does not add the entries twice.
        If Ccf_P28_04_Mat_sec_transversal.Items.Count > 0 Then Exit Sub
        ' Each combo is paired with the array whose texts it lists; the five resistance combos
        ' share one list.
        For Each par As KeyValuePair(Of ComboBox, String()) In New Dictionary(Of ComboBox, String()) From { _
                {Ccf_P28_04_Mat_sec_transversal, P28_material_seccion}, {Ccf_P28_05_Mat_incendiado, P28_material_incendiado}, _
                {Ccf_P28_07_Actividade, P28_actividade}, {Ccf_P28_09_Alt_evacuacion, P28_altura}, _
                {Ccf_P28_03_Resistencia_01, P28_resistencias}, {Ccf_P28_03_Resistencia_02, P28_resistencias}, {Ccf_P28_03_Resistencia_03, P28_resistencias}, _
                {Ccf_P28_03_Resistencia_04, P28_resistencias}, {Ccf_P28_03_Resistencia_05, P28_resistencias}}
            par.Key.Items.AddRange(par.Value)
        Next
    End Sub

    ''' <summary>The coefficients of annex SI B for what the sector's lists chose (0 while one is not chosen).</summary>
    Private Shared Sub Coeficientes_P28(ByRef s As Estructuras.Sector)
        Dim i As Integer = Array.IndexOf(P28_material_seccion, s.sMaterial_da_seccion_transversal)
        ' Opening factor O = Av·√h / At, set to 0 when At is not positive so nothing is divided by
        ' zero. Example: Av 10, h 2 and At 500 give O ≈ 0.0283.
        s.Coeficientes_de_aberturas_m1_2 = If(s.Superficie_total_da_envolvinte_At > 0, s.Superficie_das_aberturas_en_fachada_Av * Math.Sqrt(s.Altura_promedio_dos_ocos_verticais_h) / s.Superficie_total_da_envolvinte_At, 0)
        ' Index 2 (unprotected steel) scales with O, so the example above gives kc ≈ 13.7 × 0.0283
        ' ≈ 0.39. The other two materials give 1, and an unmatched text gives 0.
        s.Valor_material_da_seccion_transversal_Kc = If(i = 2, 13.7 * s.Coeficientes_de_aberturas_m1_2, If(i >= 0, 1.0, 0))
        i = Array.IndexOf(P28_material_incendiado, s.sMaterial_incendiado)
        s.Valor_material_incendiado_m = If(i >= 0, P28_m(i), 0)
        ' The enum sits one above the list index, so value 1 maps to P28_q2(0) = 0.78. Value 0
        ' gives index -1 and a coefficient of 0.
        i = CInt(s.Actividade_Q2q) - 1
        s.Valor_actividade_Q2q = If(i >= 0 And i < P28_q2.Length, P28_q2(i), 0)
        i = Array.IndexOf(P28_altura, s.sAltura_de_evacuacion_Qc)
        s.Valor_Altura_de_evacuacion_Qc = If(i >= 0, P28_qc(i), 0)
        ' Af is clamped to 25..10000, so the interpolation below never reads past either end of
        ' the table.
        Dim af As Double = Math.Min(Math.Max(s.Superficie_construida_do_solo_do_sector_Af, P28_Af(0)), P28_Af(P28_Af.Length - 1))
        i = 0
        ' Finds the segment that holds af, stopping at the last one (i at most 3) so that i + 1
        ' stays in range.
        While i < P28_Af.Length - 2 AndAlso af > P28_Af(i + 1)
            i += 1
        End While
        ' Linear interpolation: Af 1000 stops at i = 1 (the 250..2500 segment) and gives 1.5 + 0.4
        ' × 750 / 2250 ≈ 1.633. Af 10 is clamped to 25 and gives 1.1.
        s.Valor_superficie_Q1q = P28_q1(i) + (P28_q1(i + 1) - P28_q1(i)) * (af - P28_Af(i)) / (P28_Af(i + 1) - P28_Af(i))
    End Sub

    ''' <summary>
    ''' Equivalent time of fire exposure, DB-SI annex B: te = kb wf kc qf,d, with the design fire
    ''' load qf,d = qf,k m dq1 dq2 dn dc and the ventilation factor
    ''' wf = (6/H)^0.3 [0.62 + 90 (0.4 - av)^4 / (1 + bv ah)], at least 0.5, where av = Av/Af,
    ''' ah = Ah/Af and bv = 12.5 (1 + 10 av - av^2). In minutes, rounded.
    ''' </summary>
    Private Function Calcular_tempo_equivalente_de_exposicion_DB_SI(ByVal s As Estructuras.Sector) As Double
        ' Af and H are divisors below, so either being zero or negative returns 0 instead.
        If s.Superficie_construida_do_solo_do_sector_Af <= 0 Or s.Altura_H_do_sector_H <= 0 Then Return 0
        ' av is held to 0.025..0.25 before use, while ah is not limited.
        Dim av As Double = Math.Min(Math.Max(s.Superficie_das_aberturas_en_fachada_Av / s.Superficie_construida_do_solo_do_sector_Af, 0.025), 0.25)
        Dim ah As Double = s.Superficie_das_aberturas_en_teito_Ah / s.Superficie_construida_do_solo_do_sector_Af
        Dim bv As Double = 12.5 * (1 + 10 * av - av ^ 2)
        ' Example: Af 100, Av 20, Ah 0 and H 3 give av 0.2, bv 37 and wf = 2^0.3 × (0.62 + 90 ×
        ' 0.0016) ≈ 1.231 × 0.764 ≈ 0.94, which is above the 0.5 floor.
        Dim wf As Double = Math.Max((6 / s.Altura_H_do_sector_H) ^ 0.3 * (0.62 + 90 * (0.4 - av) ^ 4 / (1 + bv * ah)), 0.5)
        ' Any coefficient left at 0, such as a list with nothing chosen, makes qf,d, and with it
        ' the result, come out 0.
        Dim qfd As Double = s.Valor_densidade_de_carga_do_lume_Qfk * s.Valor_material_incendiado_m * s.Valor_superficie_Q1q * _
                            s.Valor_actividade_Q2q * s.Valor_medidas_activas_voluntarias_Qn * s.Valor_Altura_de_evacuacion_Qc
        ' With Kb 0.07, kc 1 and qf,d 480 this is 0.07 × 0.94 × 480 ≈ 31.6, rounded to 32.
        ' Math.Round sends exact halves to the even number.
        Return Math.Round(s.Coeficiente_de_conversion_Kb * wf * s.Valor_material_da_seccion_transversal_Kc * qfd)
    End Function
#End Region

#Region "paneis 28, 30 e 31"
    Private Sub Cargar_idioma_Panel28(ByVal idioma As Idiomas.IdiomasUtilidades.Idiomas)
        ' The lists are filled here so that they exist before any sector is loaded into the panel.
        Encher_listas_P28()
        Control_advertencia_P28_02.mensaxe = mostrar_mensaje(VALOR_MENSAXE_ADVERTENCIA_P28_02, False, MsgBoxStyle.Information, "")
        ' All five situation warnings get the same message.
        For Each c As control_advertencia In New control_advertencia() {Control_advertencia_P28_01A, Control_advertencia_P28_01B, Control_advertencia_P28_01C, Control_advertencia_P28_01D, Control_advertencia_P28_01E}
            c.mensaxe = mostrar_mensaje(VALOR_MENSAXE_ADVERTENCIA_P28_01, False, MsgBoxStyle.Information, "")
        Next
    End Sub

    Private Sub Cargar_idioma_Panel30(ByVal idioma As Idiomas.IdiomasUtilidades.Idiomas)
        ' The resource name is the base name plus the language's RTF extension, so each language
        ' needs its own embedded RTF. These panels stay visible only until the mouse leaves.
        Control_informacion_P30_01.Cargar_RTF(Get_Stream_Recurso_Incrustado(RTF_P30_01 & get_extenxion_rtf_del_idioma(idioma)), RichTextBoxStreamType.RichText, "", "", "", Form_Informacion_Rtf.visualizar_rtf.ata_que_o_rato_saia)
        Control_informacion_P30_02.Cargar_RTF(Get_Stream_Recurso_Incrustado(RTF_P30_02 & get_extenxion_rtf_del_idioma(idioma)), RichTextBoxStreamType.RichText, "", "", "", Form_Informacion_Rtf.visualizar_rtf.ata_que_o_rato_saia)
        Control_advertencia_P30_01.mensaxe = mostrar_mensaje(VALOR_MENSAXE_ADVERTENCIA_P30_01, False, MsgBoxStyle.Information, "")
        Control_advertencia_P30_02.mensaxe = mostrar_mensaje(VALOR_MENSAXE_ADVERTENCIA_P30_01, False, MsgBoxStyle.Information, "")
    End Sub

    Private Sub Cargar_idioma_Panel31(ByVal idioma As Idiomas.IdiomasUtilidades.Idiomas)
        Control_informacion_P31_01.Cargar_RTF(Get_Stream_Recurso_Incrustado(RTF_P31_01 & get_extenxion_rtf_del_idioma(idioma)), RichTextBoxStreamType.RichText, "", "", "", Form_Informacion_Rtf.visualizar_rtf.ata_que_o_rato_saia)
        Control_informacion_P31_02.Cargar_RTF(Get_Stream_Recurso_Incrustado(RTF_P31_02 & get_extenxion_rtf_del_idioma(idioma)), RichTextBoxStreamType.RichText, "", "", "", Form_Informacion_Rtf.visualizar_rtf.ata_que_o_rato_saia)
    End Sub

    Private Sub Ocultar_controis_panel30()
        ' Both warnings start hidden; Radio_P30_No_CheckedChanged shows them again when their No
        ' is checked.
        Control_advertencia_P30_01.Visible = False
        Control_advertencia_P30_02.Visible = False
    End Sub

    ''' <summary>
    ''' No to the protected stairs' structure R 30 (P30_02) or to the secondary elements (P30_03) shows the warning beside it, as in panels 24 to 27.
    ''' </summary>
    Private Sub Radio_P30_No_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Radio_P30_02_No.CheckedChanged, Radio_P30_03_No.CheckedChanged
        Control_advertencia_P30_01.Visible = Radio_P30_02_No.Checked
        Control_advertencia_P30_02.Visible = Radio_P30_03_No.Checked
    End Sub
#End Region

#Region "Eventos do panel 28 e dos controis"
    Private Sub Ctrl_listado_sectores_Cambiou_sector_seleccionado(ByVal c As Control_listado_sectores) Handles Ctrl_listado_sectores.Cambiou_sector_seleccionado
        ' Stored so that the panel's change handler later writes edits back to this same sector.
        pos_sector_listado_seleccionado = c.posicion_sector_seleccionado
        Cargar_datos_do_sector_do_listado(Ctrl_sectores.Elementos, pos_sector_listado_seleccionado)
    End Sub

    ''' <summary>
    ''' The structural fire data typed in panel 28 go to the sector chosen in the list, and its
    ''' equivalent exposure time is worked out again.
    ''' </summary>
    Private Sub Datos_do_sector_P28_cambiaron(ByVal sender As Object, ByVal e As EventArgs) Handles _
            Txt_P28_01_Coe_conversion.TextChanged, Txt_P28_02_Sup_Abe_fachada.TextChanged, Txt_P28_03_Sup_Abe_Teito.TextChanged, _
            Txt_P28_04_Sup_Con_solo.TextChanged, Txt_P28_05_Alt_H.TextChanged, Txt_P28_06_Sup_Tot_envolvente.TextChanged, _
            Txt_P28_07_Sup_sector.TextChanged, Txt_P28_07_altura_promedio_dos_ocos_verticais.TextChanged, Txt_P28_08_Den_Car_lume.TextChanged, _
            Txt_P28_10_Tem_Equ_Exp_lume_proxecto.TextChanged, _
            Cbx_P28_01_Det_automatica.CheckedChanged, Cbx_P28_02_Ala_Aut_Incendios.CheckedChanged, Cbx_P28_03_Ext_automatica.CheckedChanged, _
            Ccf_P28_03_Resistencia_01.SelectedIndexChanged, Ccf_P28_03_Resistencia_02.SelectedIndexChanged, Ccf_P28_03_Resistencia_03.SelectedIndexChanged, _
            Ccf_P28_03_Resistencia_04.SelectedIndexChanged, Ccf_P28_03_Resistencia_05.SelectedIndexChanged, Ccf_P28_04_Mat_sec_transversal.SelectedIndexChanged, _
            Ccf_P28_05_Mat_incendiado.SelectedIndexChanged, Ccf_P28_07_Actividade.SelectedIndexChanged, Ccf_P28_09_Alt_evacuacion.SelectedIndexChanged
        ' Every box is read on each event, so whichever control changed, the whole sector is
        ' rewritten from the panel.
        Dim ss As Estructuras.Sectores = Ctrl_sectores.Elementos
        Dim pos As Integer = pos_sector_listado_seleccionado
        ' Returns while a sector is being loaded, or when no valid sector is chosen (pos -1 or
        ' past the end of the list).
        If _cargando_P28 OrElse ss.sectores Is Nothing OrElse pos < 0 OrElse pos >= ss.sectores.Length Then Exit Sub
        With ss.sectores(pos)
            .Coeficiente_de_conversion_Kb = Numero_P28(Txt_P28_01_Coe_conversion.Text)
            .Superficie_das_aberturas_en_fachada_Av = Numero_P28(Txt_P28_02_Sup_Abe_fachada.Text)
            .Superficie_das_aberturas_en_teito_Ah = Numero_P28(Txt_P28_03_Sup_Abe_Teito.Text)
            .Superficie_construida_do_solo_do_sector_Af = Numero_P28(Txt_P28_04_Sup_Con_solo.Text)
            .Altura_H_do_sector_H = Numero_P28(Txt_P28_05_Alt_H.Text)
            .Superficie_total_da_envolvinte_At = Numero_P28(Txt_P28_06_Sup_Tot_envolvente.Text)
            .Altura_promedio_dos_ocos_verticais_h = Numero_P28(Txt_P28_07_altura_promedio_dos_ocos_verticais.Text)
            .Valor_densidade_de_carga_do_lume_Qfk = Numero_P28(Txt_P28_08_Den_Car_lume.Text)
            .Tempo_equivalente_de_exposicion_ao_lume = Numero_P28(Txt_P28_10_Tem_Equ_Exp_lume_proxecto.Text)
            .Medidas_activas_voluntarias_Deteccion_automatica = Cbx_P28_01_Det_automatica.Checked
            .Medidas_activas_voluntarias_Alarma_automatica = Cbx_P28_02_Ala_Aut_Incendios.Checked
            .Medidas_activas_voluntarias_Extincion_automatica = Cbx_P28_03_Ext_automatica.Checked
            ' Active measures lower the design fire load: detection 0.87, alarm 0.87, extinction 0.61.
            .Valor_Medidas_activas_voluntarias_Deteccion_automatica_Qn1 = IIf(.Medidas_activas_voluntarias_Deteccion_automatica, 0.87, 1.0)
            .Valor_Medidas_activas_voluntarias_Alarma_automatica_Qn2 = IIf(.Medidas_activas_voluntarias_Alarma_automatica, 0.87, 1.0)
            .Valor_Medidas_activas_voluntarias_Extincion_automatica_Qn3 = IIf(.Medidas_activas_voluntarias_Extincion_automatica, 0.61, 1.0)
            ' Qn is the product of the three factors: detection and alarm give 0.87 × 0.87 ≈
            ' 0.757, and adding extinction gives ≈ 0.462.
            .Valor_medidas_activas_voluntarias_Qn = .Valor_Medidas_activas_voluntarias_Deteccion_automatica_Qn1 * .Valor_Medidas_activas_voluntarias_Alarma_automatica_Qn2 * .Valor_Medidas_activas_voluntarias_Extincion_automatica_Qn3
            .sResistencia_ao_lume_dos_elementos_estructurais_01 = Ccf_P28_03_Resistencia_01.Text
            .sResistencia_ao_lume_dos_elementos_estructurais_02 = Ccf_P28_03_Resistencia_02.Text
            .sResistencia_ao_lume_dos_elementos_estructurais_03 = Ccf_P28_03_Resistencia_03.Text
            .sResistencia_ao_lume_dos_elementos_estructurais_04 = Ccf_P28_03_Resistencia_04.Text
            .sResistencia_ao_lume_dos_elementos_estructurais_05 = Ccf_P28_03_Resistencia_05.Text
            .sMaterial_da_seccion_transversal = Ccf_P28_04_Mat_sec_transversal.Text
            .sMaterial_incendiado = Ccf_P28_05_Mat_incendiado.Text
            .sAltura_de_evacuacion_Qc = Ccf_P28_09_Alt_evacuacion.Text
            ' No activity chosen (-1) is stored as 0, which the loader turns back into -1.
            .Actividade_Q2q = CType(Ccf_P28_07_Actividade.SelectedIndex + 1, Enumerados.Actividade_do_sector)
        End With
        ' The coefficients come after the fields above, because they are derived from the texts
        ' and surfaces just written. The time comes after the coefficients, because it multiplies
        ' them.
        Coeficientes_P28(ss.sectores(pos))
        Txt_P28_09_Tem_Equ_Exp_lume_DB_SI.Text = CStr(Calcular_tempo_equivalente_de_exposicion_DB_SI(ss.sectores(pos)))
        Modificado = True
    End Sub

    Private Sub Lkl_P29_01_LinkClicked(ByVal sender As Object, ByVal e As LinkLabelLinkClickedEventArgs) Handles Lkl_P29_01.LinkClicked
        ' A new window is created for each click, shown modally and disposed once closed,
        ' separately from the form_rtf field.
        Dim f As New Form_Informacion_Rtf(Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
        f.titulo_formulario = Lkl_P29_01.Text
        f.Titulo = f.titulo_formulario
        f.pe_de_paxina = ""
        f.Cargar_rtf(Get_Stream_Recurso_Incrustado(RTF_P28_01 & get_extenxion_rtf_del_idioma(idiomaToInt)), RichTextBoxStreamType.RichText)
        f.ShowDialog()
        f.Dispose()
    End Sub

    ''' <summary>
    ''' Changes in the rooms' exits go to the rooms (whose exits are saved and written in the
    ''' document), to the room's length row and to the panels (the lengths panel shows once a room
    ''' has exits); they, their lengths or the rooms of an installation leave the form to be saved.
    ''' </summary>
    Private Sub Cambiaron_as_saidas(ByVal c As Control_saidas_recinto, ByVal pos_r As Integer, ByVal pos_s As Integer) Handles _
            Ctrl_saidas_recintos.Evento_cambiou_o_nome_dunha_saida, Ctrl_saidas_recintos.Evento_cambiou_o_tipo_dunha_saida, Ctrl_saidas_recintos.Evento_cambiou_os_ocupantes_dunha_saida
        ' Every change to an exit takes the same path. The exit position is not needed, because
        ' the room's whole exit list is copied.
        Pasar_as_saidas(c, pos_r)
    End Sub

    Private Sub Cambiou_a_porta_dunha_saida(ByVal c As Control_saidas_recinto, ByVal pos_r As Integer, ByVal pos_s As Integer, ByVal valor As Boolean) Handles Ctrl_saidas_recintos.Evento_cambiou_a_porta_dunha_saida
        Pasar_as_saidas(c, pos_r)
    End Sub

    Private Sub Engadiuse_unha_saida(ByVal c As Control_saidas_recinto, ByVal pos_r As Integer, ByVal id_r As Integer) Handles Ctrl_saidas_recintos.Evento_Engadiuse_unha_saida
        Pasar_as_saidas(c, pos_r)
    End Sub

    Private Sub Eliminouse_unha_saida(ByVal c As Control_saidas_recinto, ByVal pos_r As Integer, ByVal id_r As Integer, ByVal id_s As Integer) Handles Ctrl_saidas_recintos.Evento_Eliminouse_unha_saida
        Pasar_as_saidas(c, pos_r)
    End Sub

    Private Sub Pasar_as_saidas(ByVal c As Control_saidas_recinto, ByVal pos_r As Integer)
        Dim rs As Estructuras.Recintos_novos = Ctrl_recintos.Recintos
        ' Rooms are matched by position: pos_r indexes both the exits control's rooms and
        ' Ctrl_recintos' rooms, so the two must list the same rooms in the same order.
        If rs.Recintos IsNot Nothing AndAlso pos_r > -1 AndAlso pos_r < rs.Recintos.Length Then
            rs.Recintos(pos_r).Saidas = c.Recintos.Recintos(pos_r).Saidas
            rs.Recintos(pos_r).iNumero_de_salidas = c.Recintos.Recintos(pos_r).iNumero_de_salidas
            ' The limits follow the number of exits, as choosing the room's use sets them
            Ctrl_recintos.Calcular_mini_uso(rs.Recintos(pos_r))
            ' The lengths control and the rest of the form are then refreshed with the updated
            ' room.
            Me.Ctrl_loxitudes_evacuacion.Actualizar_datos_dun_recinto(rs.Recintos(pos_r))
            Me.Actualizar_controis()
        End If
        ' Set even when pos_r is out of range and nothing was copied.
        Modificado = True
    End Sub

    ''' <summary>
    ''' A room's lengths go to the rooms (saved and written in the document), found by its ID, which
    ''' is its position among them.
    ''' </summary>
    Private Sub Cambiou_a_lonxitude(ByVal c As Control_loxitudes_evacuacion, ByVal pos_recinto As Integer) Handles _
            Ctrl_loxitudes_evacuacion.Evento_cambiou_a_lonxitude_dun_recinto, Ctrl_loxitudes_evacuacion.Evento_cambiou_a_lonxitude_dos_percorridos_dun_recinto
        ' The event's position indexes the lengths control's own list, while the room in
        ' Ctrl_recintos is found by its ID_recinto.
        Dim r As Estructuras.Recinto_novo = c.Recintos.Recintos(pos_recinto)
        Dim rs As Estructuras.Recintos_novos = Ctrl_recintos.Recintos
        ' An ID outside the room list leaves the rooms unchanged, though Modificado is still set
        ' below.
        If rs.Recintos IsNot Nothing AndAlso r.ID_recinto > -1 AndAlso r.ID_recinto < rs.Recintos.Length Then
            rs.Recintos(r.ID_recinto).dRecinto_lonxitude_max_proxecto = r.dRecinto_lonxitude_max_proxecto
            rs.Recintos(r.ID_recinto).dRecinto_lonxitude_max_dos_recorridos_proxecto = r.dRecinto_lonxitude_max_dos_recorridos_proxecto
        End If
        Modificado = True
    End Sub

    Private Sub Ctrl_dotacions_Evento_modificaronse_os_recintos_ou_os_locis(ByVal c As Control_dotacions) Handles Ctrl_dotacions.Evento_modificaronse_os_recintos_ou_os_locis, Ctrl_dotacions.Evento_modificouse_o_control, Ctrl_dotacions.Evento_eliminouse_elemento
        ' Any of the three installation events only marks the form as changed.
        Modificado = True
    End Sub

    Private Sub Ctrl_sectores_Evento_houbo_cambios(ByVal c As Control_sectores) Handles Ctrl_sectores.Evento_houbo_cambios
        Modificado = True
    End Sub
#End Region

#Region "Dotacions"
    ''' <summary>
    ''' The general installations of the building (DB-SI 4), with nothing installed yet.
    ''' </summary>
    Private Function Crear_dotacion_xeral_nova() As Estructuras.Dotacion
        Dim d As New Estructuras.Dotacion
        ' Both IDs are -1, a value no saved local or room gets, since their positions and IDs
        ' start at 0.
        d.ID_local = -1
        d.ID_recinto = -1
        d.eTipo_dotacion = Enumerados.Tipo_dotacion.O_XERAL
        ' The name comes from the message table in the current language, while sUso_previsto is
        ' the fixed text General.
        d.sNome_dotacion = cargar_mensaxe("dotacion_xeral", idiomaToInt)
        d.sTipo_dotacion = ""
        d.eUso_previsto = Enumerados.Usos_previstos_dotacion.General
        d.sUso_previsto = "General"
        ' Emergency lift, portable extinguishers, outdoor hydrants and automatic extinction start
        ' as Non; the others start as Sen_datos.
        d.eAscensor_de_emergencia = Enumerados.Tipo_estado_dotacion.Non
        d.eBocas_de_incendio = Enumerados.Tipo_estado_dotacion.Sen_datos
        d.eColumna_seca = Enumerados.Tipo_estado_dotacion.Sen_datos
        d.eExtintor_portatil = Enumerados.Tipo_estado_dotacion.Non
        d.eHidrantes_exteriores = Enumerados.Tipo_estado_dotacion.Non
        d.eInstalacion_automatica_extincion = Enumerados.Tipo_estado_dotacion.Non
        d.eSistema_alarma = Enumerados.Tipo_estado_dotacion.Sen_datos
        d.eSistema_deteccion = Enumerados.Tipo_estado_dotacion.Sen_datos
        d.eSistema_deteccion_y_alarma = Enumerados.Tipo_estado_dotacion.Sen_datos
        Return d
    End Function
#End Region

End Class
