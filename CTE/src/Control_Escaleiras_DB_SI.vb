' Edits a list of staircases as a vertical stack of Control_escaleira_datos_DB_SI panels inside
' pnl_datos_escaleiras, kept index-for-index in step with the Escaleiras array of _escaleiras.
' Adding grows both arrays and places the new panel below the last one. Deleting disposes the
' selected panel, shifts the later entries down one slot, moves their panels up and truncates both
' arrays. Each panel's Posicion is its index in both arrays, which is how a panel's change
' notification is written back to the right slot. Assigning Escaleiras rebuilds everything with
' _cargando_datos set, and setting Idioma reloads help texts and pushes the language to the
' panels.
Imports Tipos_de_datos
Imports Idiomas.IdiomasUtilidades
Public Class Control_escaleiras_DB_SI

    ''' <summary>
    ''' Base name of the embedded RTF resource shown in Control_informacion_02; a language-specific
    ''' extension is appended to it when loading.
    ''' </summary>
    Private C_RTF_INFO_TIPO_ESCALEIRA As String = "RTF_Tipos_de_escaleira"

    Private _escaleiras As Tipos_de_datos.Estructuras.Escaleiras
    ''' <summary>
    ''' Parallel to _escaleiras.Escaleiras: slot i holds the panel showing staircase i, and both
    ''' arrays always have num_escaleiras + 1 elements.
    ''' </summary>
    Private Controis_escaleiras() As Control_escaleira_datos_DB_SI
    ''' <summary>
    ''' Index of the last staircase, not a count; -1 means the list is empty and both arrays are
    ''' Nothing.
    ''' </summary>
    Private num_escaleiras As Integer = -1
    ''' <summary>
    ''' -1 when nothing is selected; the delete link is enabled only while this is above -1.
    ''' </summary>
    Private _posicion_escaleira_seleccionada As Integer = -1
    Private _idioma As Idiomas.IdiomasUtilidades.Idiomas
    Private _modificado As Boolean = False
    ''' <summary>
    ''' True while Escaleiras is being assigned, so that change events raised by panels during the
    ''' rebuild neither set Modificado nor raise Evento_houbo_trocos_nunha_escaleira.
    ''' </summary>
    Private _cargando_datos As Boolean = False
    ''' <summary>
    ''' Decides the default intended use given to staircases created through the add link (see
    ''' Get_escaleira_valeira).
    ''' </summary>
    Private _tipo_de_obra As Tipos_de_datos.Enumerados.Tipo_de_obras = Tipos_de_datos.Enumerados.Tipo_de_obras.casas_unifamiliares
    ''' <summary>
    ''' Carries a copy of the staircase that was removed, taken before the arrays are shifted.
    ''' </summary>
    Event Evento_eliminar_escaleira(c As Control_escaleiras_DB_SI, e As Tipos_de_datos.Estructuras.Escaleira)
    ''' <summary>
    ''' Raised only for user edits, not while data is being loaded.
    ''' </summary>
    Event Evento_houbo_trocos_nunha_escaleira(c As Control_escaleiras_DB_SI, e As Tipos_de_datos.Estructuras.Escaleira)
    Event Evento_engadir_escaleira(c As Control_escaleiras_DB_SI, e As Tipos_de_datos.Estructuras.Escaleira)
    Public Property Escaleiras() As Tipos_de_datos.Estructuras.Escaleiras
        Get
            Return _escaleiras
        End Get
        Set(ByVal Value As Tipos_de_datos.Estructuras.Escaleiras)
            ' The flag must be set before clearing and reloading, because adding panels and
            ' assigning their Escaleira may fire the data-change handlers.
            _cargando_datos = True
            ' Clears the old panels and resets the selection before the new value replaces
            ' _escaleiras.
            Me.Valeirar_control_escaleiras()
            _escaleiras = Value
            Cargar_escaleiras_na_lista(_escaleiras)
            _cargando_datos = False
        End Set
    End Property
    Public Property Idioma As Idiomas.IdiomasUtilidades.Idiomas
        Get
            Return _idioma
        End Get
        Set(ByVal valor As Idiomas.IdiomasUtilidades.Idiomas)
            ' Cargar_idioma stores the value in _idioma as its first step, then reloads all
            ' language-dependent texts.
            Cargar_idioma(valor)
        End Set
    End Property
    Public Property Tipo_de_obra() As Tipos_de_datos.Enumerados.Tipo_de_obras
        Get
            Return _tipo_de_obra
        End Get
        Set(ByVal value As Tipos_de_datos.Enumerados.Tipo_de_obras)
            _tipo_de_obra = value
        End Set
    End Property

    Public ReadOnly Property Posicion_escaleira_seleccionada() As Integer
        Get
            Return _posicion_escaleira_seleccionada
        End Get
    End Property
    Public Property Modificado As Boolean
        Get
            Return _modificado
        End Get
        Set(ByVal n As Boolean)
            _modificado = n
        End Set
    End Property
    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub LinkLabel_Engadir_escaleira_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel_Engadir_escaleira.LinkClicked
        ' Starts from a staircase filled with defaults that depend on Tipo_de_obra.
        Dim Caracteristicas_escaleira = Get_escaleira_valeira()
        Engadir_nova_escaleira(Caracteristicas_escaleira)
        Modificado = True
        ' Passes the staircase at the current selection index, so it relies on that index pointing
        ' at a valid slot.
        RaiseEvent Evento_engadir_escaleira(Me, _escaleiras.Escaleiras(_posicion_escaleira_seleccionada))
    End Sub
    Private Sub LinkLabel_Eliminar_escaleira_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel_Eliminar_escaleira.LinkClicked
        ' Acts only when at least one staircase exists and one is selected.
        If (num_escaleiras >= 0 And _posicion_escaleira_seleccionada > -1) Then
            ' Keeps the removed panel's position as the starting point for moving the later panels
            ' up.
            Dim pt = Controis_escaleiras(_posicion_escaleira_seleccionada).Location
            Me.pnl_datos_escaleiras.Controls.Remove(Controis_escaleiras(_posicion_escaleira_seleccionada))
            Controis_escaleiras(_posicion_escaleira_seleccionada).Dispose()
            num_escaleiras = num_escaleiras - 1
            ' Captured before the shift so the event still reports the removed staircase.
            Dim esc As Tipos_de_datos.Estructuras.Escaleira = _escaleiras.Escaleiras(_posicion_escaleira_seleccionada)
            Dim ei_pt As Point
            If (num_escaleiras >= 0) Then
                esc = _escaleiras.Escaleiras(_posicion_escaleira_seleccionada)
                ' Shifts each later entry down one slot. With three staircases and index 0
                ' selected, num_escaleiras becomes 1, entries 1 and 2 move to 0 and 1, and each
                ' panel is placed at pt, which then advances by that panel's height. If the last
                ' entry is deleted the loop does not run and only the truncation below applies.
                For i = _posicion_escaleira_seleccionada To num_escaleiras
                    Controis_escaleiras(i) = Controis_escaleiras(i + 1)
                    _escaleiras.Escaleiras(i) = _escaleiras.Escaleiras(i + 1)
                    _escaleiras.Escaleiras(i).Posicion = i
                    Controis_escaleiras(i).Posicion = i
                    Controis_escaleiras(i).Location = pt
                    ei_pt = New Point(pt.X, pt.Y + Controis_escaleiras(i + 1).Height)
                    pt = ei_pt
                Next
                ' Drops the now-duplicated final slot from both arrays.
                ReDim Preserve Controis_escaleiras(num_escaleiras)
                ReDim Preserve _escaleiras.Escaleiras(num_escaleiras)
            Else
                ' Removing the only staircase leaves both arrays Nothing, matching the empty state
                ' that Engadir_nova_escaleira expects.
                Controis_escaleiras = Nothing
                _escaleiras.Escaleiras = Nothing
            End If
            ' Focuses the panel that now occupies the deleted slot, or the new last panel when the
            ' deleted one was last; with none left the selection is cleared.
            If (_posicion_escaleira_seleccionada <= num_escaleiras And _posicion_escaleira_seleccionada > -1) Then
                Controis_escaleiras(_posicion_escaleira_seleccionada).Txt_Nome_escaleira.Focus()
            ElseIf (num_escaleiras >= 0) Then
                Controis_escaleiras(num_escaleiras).Txt_Nome_escaleira.Focus()
            Else
                Me.seleccionar_a_escaleira(-1)
            End If
            Modificado = True
            RaiseEvent Evento_eliminar_escaleira(Me, esc)
        End If
    End Sub
    Private Sub Engadir_nova_escaleira(ByVal e As Tipos_de_datos.Estructuras.Escaleira)
        ' Grows both arrays by one; the first add uses a plain ReDim because there is no earlier
        ' array to preserve.
        num_escaleiras = num_escaleiras + 1
        If (num_escaleiras = 0) Then
            ReDim Controis_escaleiras(num_escaleiras)
            ReDim _escaleiras.Escaleiras(num_escaleiras)
        Else
            ReDim Preserve Controis_escaleiras(num_escaleiras)
            ReDim Preserve _escaleiras.Escaleiras(num_escaleiras)
        End If
        Controis_escaleiras(num_escaleiras) = New Control_escaleira_datos_DB_SI
        Dim pt As Point
        Dim pt_ant As Point
        ' Stacks the new panel directly under the previous one. For example, a previous panel at Y
        ' = 1 with height 80 puts the new one at Y = 81; the first panel goes at (0, 1).
        If (num_escaleiras > 0) Then
            pt = New Point(0, Controis_escaleiras(num_escaleiras - 1).Location.Y + Controis_escaleiras(num_escaleiras - 1).Height)
            pt_ant = pt
        Else
            pt = New Point(0, 1)
            pt_ant = pt
        End If
        Me.pnl_datos_escaleiras.Controls.Add(Controis_escaleiras(num_escaleiras))
        Controis_escaleiras(num_escaleiras).Location = pt
        Controis_escaleiras(num_escaleiras).Posicion = num_escaleiras
        ' The staircase's Posicion is set to the same index as its panel, so that handlers can
        ' write edits back into _escaleiras.Escaleiras.
        e.Posicion = num_escaleiras
        Controis_escaleiras(num_escaleiras).Escaleira = e
        _escaleiras.Escaleiras(num_escaleiras) = e
        ' Both the data-change and the height-change events go to the same handler, which copies
        ' the panel's staircase back and, outside loading, marks the control modified.
        AddHandler Controis_escaleiras(num_escaleiras).Evento_cambiou_os_datos_da_escaleira_seleccionada, AddressOf Cambiou_os_datos_dunha_escaleira
        AddHandler Controis_escaleiras(num_escaleiras).Evento_cambiou_a_altura_da_escaleira_seleccionada, AddressOf Cambiou_os_datos_dunha_escaleira
        AddHandler Controis_escaleiras(num_escaleiras).Evento_escaleira_seleccionada, AddressOf Cambiou_a_escaleira_seleccionada
        Controis_escaleiras(num_escaleiras).Txt_Nome_escaleira.Focus()

    End Sub
    Private Sub Cambiou_os_datos_dunha_escaleira(ByVal c_d_e As Control_escaleira_datos_DB_SI)
        ' Writes the panel's current staircase into the array slot named by its Posicion, even
        ' while loading, so the array stays in step with the panels.
        _escaleiras.Escaleiras(c_d_e.Posicion) = c_d_e.Escaleira
        If (Not _cargando_datos) Then
            Modificado = True
            RaiseEvent Evento_houbo_trocos_nunha_escaleira(Me, c_d_e.Escaleira)
        End If
    End Sub
    ''' <summary>
    ''' Does the same write-back as the data handler, but raises no event.
    ''' </summary>
    Private Sub Cambiou_a_altura_dunha_escaleira(ByVal c_d_e As Control_escaleira_datos_DB_SI)
        _escaleiras.Escaleiras(c_d_e.Posicion) = c_d_e.Escaleira
        If (Not _cargando_datos) Then
            Modificado = True
        End If
    End Sub
    Private Sub Cambiou_a_escaleira_seleccionada(ByVal c_d_e As Control_escaleira_datos_DB_SI)
        Me.seleccionar_a_escaleira(c_d_e.Posicion)
    End Sub
    Private Sub Handler_escaleira_modificada(ByVal c_d_e As Control_escaleira_datos_DB_SI)
        Me.Modificado = True
    End Sub
    ''' <summary>
    ''' Turns off every other panel's Seleccionado flag and turns it on for the chosen one, writing
    ''' a flag only when its value changes. The loop is skipped when the index is already selected
    ''' or is -1, so passing -1 clears the stored index and disables the delete link but leaves the
    ''' panels' flags as they were.
    ''' </summary>
    Public Sub seleccionar_a_escaleira(ByVal indice_escaleira As Integer)
        Me.LinkLabel_Eliminar_escaleira.Enabled = False
        If (_posicion_escaleira_seleccionada <> indice_escaleira And indice_escaleira > -1) Then
            For i = 0 To num_escaleiras
                If (i <> indice_escaleira) Then
                    If (Controis_escaleiras(i).Seleccionado = True) Then
                        Controis_escaleiras(i).Seleccionado = False
                    End If
                Else
                    If (Controis_escaleiras(i).Seleccionado = False) Then
                        Controis_escaleiras(i).Seleccionado = True
                    End If
                End If
            Next
        End If
        _posicion_escaleira_seleccionada = indice_escaleira
        If (_posicion_escaleira_seleccionada > -1) Then
            Me.LinkLabel_Eliminar_escaleira.Enabled = True
        Else
            Me.LinkLabel_Eliminar_escaleira.Enabled = False
        End If


    End Sub
    Private Sub Cargar_escaleiras_na_lista(ByVal escaleiras As Tipos_de_datos.Estructuras.Escaleiras)
        Valeirar_control_escaleiras()
        ' A Nothing array loads nothing, leaving the control empty after the clear.
        If (Not escaleiras.Escaleiras Is Nothing) Then
            num_escaleiras = -1
            For Each e As Tipos_de_datos.Estructuras.Escaleira In escaleiras.Escaleiras
                ' Each entry is re-added in order, so its Posicion is overwritten with its new
                ' index.
                Engadir_nova_escaleira(e)
            Next
        End If
    End Sub
    Private Function Get_escaleira_valeira() As Tipos_de_datos.Estructuras.Escaleira
        Dim myEscaleira As Tipos_de_datos.Estructuras.Escaleira
        myEscaleira.eAltura_de_evacuacion = 0
        myEscaleira.sAltura_de_evacuacion = cargar_mensaxe("altura_evacuacion_12", _idioma)
        myEscaleira.Nome_escaleira = ""
        myEscaleira.Posicion = -1
        myEscaleira.sProteccion_minima_DBSI = "No protegida"
        ' Maps the type of work to an intended use. For example, centros_comerciais gives
        ' Comercial; only the residential branch and Case Else also set the sUso_previsto text.
        Select Case _tipo_de_obra
            Case Enumerados.Tipo_de_obras.casas_unifamiliares, Enumerados.Tipo_de_obras.vivendas_plurifamiliares, Enumerados.Tipo_de_obras.hospedaxes, Enumerados.Tipo_de_obras.residencias_de_anciaos_ou_persoas_dependentes, Enumerados.Tipo_de_obras.residencia_de_estudantes
                myEscaleira.eUso_previsto = Tipos_de_datos.Enumerados.Escaleiras_Usos_previstos.Residencial_vivienda
                myEscaleira.sUso_previsto = "Residencial vivienda"
            Case Enumerados.Tipo_de_obras.hoteis, Enumerados.Tipo_de_obras.hospitais, Enumerados.Tipo_de_obras.clinicas, Enumerados.Tipo_de_obras.garaxes
                myEscaleira.eUso_previsto = Tipos_de_datos.Enumerados.Escaleiras_Usos_previstos.Administrativo2
            Case Enumerados.Tipo_de_obras.centros_comerciais
                myEscaleira.eUso_previsto = Tipos_de_datos.Enumerados.Escaleiras_Usos_previstos.Comercial
            Case Enumerados.Tipo_de_obras.coliseos, Enumerados.Tipo_de_obras.centros_de_ocio
                myEscaleira.eUso_previsto = Tipos_de_datos.Enumerados.Escaleiras_Usos_previstos.Pública_concurrencia
            Case Enumerados.Tipo_de_obras.aparcamentos
                myEscaleira.eUso_previsto = Tipos_de_datos.Enumerados.Escaleiras_Usos_previstos.Usos_restantes
            Case Else
                myEscaleira.eUso_previsto = Tipos_de_datos.Enumerados.Escaleiras_Usos_previstos.Residencial_vivienda
                myEscaleira.sUso_previsto = "Residencial vivienda"
        End Select
        myEscaleira.eTipo_de_evacuacion = Tipos_de_datos.Enumerados.Escaleiras_Tipo_de_evacuacion.Evacuacion_ascendente
        myEscaleira.sTipo_de_evacuacion = "Evacuación ascendente"
        myEscaleira.eProteccion_minima_proxecto = Tipos_de_datos.Enumerados.Escaleiras_Tipo_de_escaleira.No_protexida
        Return myEscaleira
    End Function
    Public Sub Valeirar_control_escaleiras()
        ' With an empty list (num_escaleiras = -1) the loop runs zero times, so clearing an empty
        ' control does nothing but reset the fields.
        For i = 0 To num_escaleiras
            Me.pnl_datos_escaleiras.Controls.Remove(Controis_escaleiras(i))
            Controis_escaleiras(i).Dispose()
        Next
        num_escaleiras = -1
        Controis_escaleiras = Nothing
        _escaleiras.Escaleiras = Nothing
        _posicion_escaleira_seleccionada = -1

    End Sub
    Private Sub Cargar_idioma(ByVal idioma As Idiomas.IdiomasUtilidades.Idiomas)
        Dim tmpstr As String
        Dim tmpkey As String
        Dim txtnull As String
        Dim strstream As System.IO.Stream
        ' Stored first because the resource and message lookups below read _idioma.
        Me._idioma = idioma
        '*********************************
        tmpstr = leer_arquivo_resx("info_escaleiras_01", _idioma, "DB_SI_rtfs", False)
        tmpkey = ""
        txtnull = ""
        Me.Control_informacion_01.Cargar_RTF(tmpstr, System.Windows.Forms.RichTextBoxStreamType.RichText, tmpkey, txtnull, tmpkey, controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
        '*********************************
        strstream = Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(C_RTF_INFO_TIPO_ESCALEIRA & Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(_idioma))
        tmpkey = cargar_mensaxe(342, _idioma)
        txtnull = ""
        Me.Control_informacion_02.Cargar_RTF(strstream, System.Windows.Forms.RichTextBoxStreamType.RichText, tmpkey, txtnull, tmpkey, controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
        '*********************************
        strstream = Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado("DB_SI_Taboa_5_1" & Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(_idioma))
        tmpkey = ""
        txtnull = ""
        Me.Control_informacion_03.Cargar_RTF(strstream, System.Windows.Forms.RichTextBoxStreamType.RichText, tmpkey, txtnull, tmpkey, controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)

        '*********************************
        Me.LinkLabel_Engadir_escaleira.Text = cargar_mensaxe(310, idioma)
        Me.LinkLabel_Eliminar_escaleira.Text = cargar_mensaxe(309, idioma)

        '*********************************
        If Not (Controis_escaleiras Is Nothing) Then
            For Each coi As Control_escaleira_datos_DB_SI In Me.Controis_escaleiras
                coi.Idioma = idioma
            Next
        End If
    End Sub

    Private Sub lkl_usos_previstos_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lkl_usos_previstos.LinkClicked
        ' Opens a modal window with the intended-use RTF for the current language and disposes it
        ' once it is closed.
        Dim tmp As New controles.Form_Informacion_Rtf(controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
        tmp.titulo_formulario = cargar_mensaxe(341, _idioma)
        tmp.Titulo = tmp.titulo_formulario
        tmp.pe_de_paxina = ""
        tmp.Cargar_rtf(Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado("DB_SI_usos_previstos" & Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(_idioma)), System.Windows.Forms.RichTextBoxStreamType.RichText)
        tmp.ShowDialog()
        tmp.Dispose()
    End Sub
End Class
