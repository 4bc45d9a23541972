' A user control for editing one stair record (Escaleira). It edits the name, intended use,
' evacuation type, evacuation height and the project's chosen protection, and it shows the minimum
' protection derived from the first three. Setting the Escaleira property fills the controls with
' _cargando_datos raised, so the change handlers fired by that fill write into the record but do
' not set Modificado or raise change events. Each combo handler copies the selected text and index
' into the record. A change of use or evacuation type rebuilds the height list, which recomputes
' the minimum protection, which in turn shows or hides the warning by comparing the computed level
' (opcion) with the project's chosen index. Focus on any child sets Seleccionado, which recolours
' the control and raises the selection event.
Option Strict On

Imports Tipos_de_datos.Enumerados
Imports Tipos_de_datos.Estructuras
Imports Idiomas.IdiomasUtilidades
Imports funciones.funciones

Public Class Control_escaleira_datos_DB_SI

#Region "_Propiedades"
    ''' <summary>
    ''' The record under edit. The change handlers read and write it without checks, so it must be
    ''' assigned before any of them run.
    ''' </summary>
    Private _escaleira As Escaleira

    Public Property Escaleira() As Escaleira
        Get
            Escaleira = _escaleira
        End Get
        Set(ByVal value As Escaleira)
            ' The flag wraps the whole load so that TextChanged and SelectedIndexChanged, fired
            ' while the controls are filled, update the record without marking it modified or
            ' notifying listeners.
            _cargando_datos = True
            Cargar_escaleira(value)
            _cargando_datos = False
        End Set
    End Property

    ''' <summary>
    ''' Reads and writes the text box directly. Setting a name that differs from the record's fires
    ''' TextChanged, which marks the record modified and raises the data-changed event.
    ''' </summary>
    Public Property Nome_da_escaleira() As String
        Get
            Nome_da_escaleira = Txt_Nome_escaleira.Text
        End Get
        Set(ByVal value As String)
            Txt_Nome_escaleira.Text = value
        End Set
    End Property

    ''' <summary>
    ''' Works on the combo's index directly. Setting it fires the use handler, which can rebuild the
    ''' height list, and an index outside the item range makes the combo throw.
    ''' </summary>
    Public Property Uso_previsto_da_escaleira() As Integer
        Get
            Uso_previsto_da_escaleira = Ccf_Uso_previsto_de_escaleira.SelectedIndex
        End Get
        Set(ByVal value As Integer)
            Ccf_Uso_previsto_de_escaleira.SelectedIndex = value
        End Set
    End Property

    Private _Idioma As Idiomas.IdiomasUtilidades.Idiomas
    ''' <summary>
    ''' The setter delegates to Cargar_Idioma, which also rebuilds the height texts, so a record
    ''' must already be loaded before the language is set.
    ''' </summary>
    Public Property Idioma() As Idiomas.IdiomasUtilidades.Idiomas
        Get
            Idioma = _Idioma

        End Get
        Set(ByVal value As Idiomas.IdiomasUtilidades.Idiomas)
            Cargar_Idioma(value)
        End Set
    End Property

    ''' <summary>
    ''' Delegates to the loaded record and fails if none has been assigned yet.
    ''' </summary>
    Public Property Posicion() As Integer
        Get
            Posicion = _escaleira.Posicion
        End Get
        Set(ByVal value As Integer)
            _escaleira.Posicion = value
        End Set
    End Property

    ''' <summary>
    ''' Background used while the control is the selected one; Color_No_Seleccionado gives the other
    ''' state.
    ''' </summary>
    Private _Color_seleccionado As System.Drawing.Color = System.Drawing.Color.FromArgb(92, 120, 143)
    Public Property Color_Seleccionado() As System.Drawing.Color
        Get
            Color_Seleccionado = _Color_seleccionado
        End Get
        Set(ByVal value As System.Drawing.Color)
            _Color_seleccionado = value
        End Set
    End Property

    Private _Color_no_seleccionado As System.Drawing.Color = System.Drawing.Color.White
    Public Property Color_No_Seleccionado() As System.Drawing.Color
        Get
            Color_No_Seleccionado = _Color_no_seleccionado
        End Get
        Set(ByVal value As System.Drawing.Color)
            _Color_no_seleccionado = value
        End Set
    End Property

    Private _Seleccionado As Boolean = False
    Public Property Seleccionado() As Boolean
        Get
            Seleccionado = _Seleccionado
        End Get
        Set(ByVal value As Boolean)
            ' On selection the colour is applied before the event is raised, so listeners see the
            ' highlighted control. The event fires on every True assignment, including repeated
            ' focus on an already selected control, and never on False.
            If value = True Then
                Me.BackColor = _Color_seleccionado
                _Seleccionado = value
                ' The warning control's background is kept equal to the panel's in both branches
                ' so it blends with the current highlight.
                Control_advertencia.CorDeFondo = Me.BackColor
                RaiseEvent Evento_escaleira_seleccionada(Me)
            Else
                _Seleccionado = value
                Me.BackColor = _Color_no_seleccionado
                Control_advertencia.CorDeFondo = Me.BackColor
            End If
        End Set
    End Property

    Private _numero_de_alturas As Integer = 0

    Private _modificado As Boolean = False
    Public Property Modificado() As Boolean
        Get
            Modificado = _modificado
        End Get
        Set(ByVal value As Boolean)
            _modificado = value
        End Set
    End Property

    ''' <summary>
    ''' True only inside the Escaleira setter; the handlers check it to tell a load from a user
    ''' edit.
    ''' </summary>
    Private _cargando_datos As Boolean = False

    ''' <summary>
    ''' Computed minimum protection level: 0 for not protected, 1 for protected, 2 for specially
    ''' protected. It stays -1 until Calcular_proteccion_minima_DBSI first matches a case, and
    ''' Comprobar_advertencia compares it with the project's chosen index.
    ''' </summary>
    Private opcion As Integer = -1

#End Region

#Region "_Eventos"

    Public Event Evento_escaleira_seleccionada(ByVal c_r As Control_escaleira_datos_DB_SI)
    ''' <summary>
    ''' Raised for edits to name, use, evacuation type or project protection; height edits raise the
    ''' next event instead.
    ''' </summary>
    Public Event Evento_cambiou_os_datos_da_escaleira_seleccionada(ByVal c_r As Control_escaleira_datos_DB_SI)
    Public Event Evento_cambiou_a_altura_da_escaleira_seleccionada(ByVal c_r As Control_escaleira_datos_DB_SI)

#End Region

#Region "_Metodos"

    ''' <summary>
    ''' The controls are filled in dependency order: name, use, evacuation type, then heights (which
    ''' need both), then project protection. A negative stored index falls back to item 0. That
    ''' makes the handler see a new value and write it into the record, so calling this method
    ''' directly rather than through the Escaleira property can set Modificado and raise change
    ''' events.
    ''' </summary>
    Public Sub Cargar_escaleira(ByVal e As Escaleira)
        _escaleira = e
        Txt_Nome_escaleira.Text = _escaleira.Nome_escaleira
        If _escaleira.eUso_previsto > -1 Then
            Ccf_Uso_previsto_de_escaleira.SelectedIndex = _escaleira.eUso_previsto
        Else
            Ccf_Uso_previsto_de_escaleira.SelectedIndex = 0
        End If
        If _escaleira.eTipo_de_evacuacion > -1 Then
            Ccf_tipo_de_evacuacion.SelectedIndex = _escaleira.eTipo_de_evacuacion
        Else
            Ccf_tipo_de_evacuacion.SelectedIndex = 0
        End If

        ' Heights are rebuilt here even if the use or type handler already did so, because those
        ' handlers skip the rebuild when the stored index was unchanged.
        Cargar_alturas_de_evacuacion()
        ' Set last so that, if its handler runs, Comprobar_advertencia compares against an opcion
        ' already computed for this record.
        If _escaleira.eProteccion_minima_proxecto > -1 Then
            Ccf_p_minima_proxecto.SelectedIndex = _escaleira.eProteccion_minima_proxecto
        Else
            Ccf_p_minima_proxecto.SelectedIndex = 0
        End If
    End Sub

    ''' <summary>
    ''' Fills the height combo with the bands valid for the current evacuation type and use,
    ''' reselects the stored height if it still fits, then recomputes the minimum protection. A type
    ''' or use not matched below leaves the existing items in place.
    ''' </summary>
    Private Sub Cargar_alturas_de_evacuacion()
        Dim numero_de_alturas As Integer = 0
        ' Every matched branch clears both items and Text, so no text from an earlier list remains
        ' once the items change.
        Select Case _escaleira.eTipo_de_evacuacion
            Case Escaleiras_Tipo_de_evacuacion.Ascendente
                Select Case _escaleira.eUso_previsto
                    Case Escaleiras_Usos_previstos.Aparcamiento
                        Ccf_altura_de_evacuacion.Items.Clear()
                        Ccf_altura_de_evacuacion.Text = ""
                    Case Else
                        Ccf_altura_de_evacuacion.Items.Clear()
                        Ccf_altura_de_evacuacion.Text = ""
                        ' Item texts come from cargar_mensaxe in the current _Idioma. Calculation
                        ' uses only the index, so the same position means the same band in every
                        ' language.
                        Ccf_altura_de_evacuacion.Items.Add(cargar_mensaxe("altura_evacuacion_11", _Idioma))
                        Ccf_altura_de_evacuacion.Items.Add(cargar_mensaxe("altura_evacuacion_12", _Idioma))
                        Ccf_altura_de_evacuacion.Items.Add(cargar_mensaxe("altura_evacuacion_13", _Idioma))
                        Ccf_altura_de_evacuacion.Items.Add(cargar_mensaxe("altura_evacuacion_14", _Idioma))
                End Select
            Case Escaleiras_Tipo_de_evacuacion.Descendente
                Select Case _escaleira.eUso_previsto
                    Case Escaleiras_Usos_previstos.Residencial_Vivienda
                        Ccf_altura_de_evacuacion.Items.Clear()
                        Ccf_altura_de_evacuacion.Text = ""
                        Ccf_altura_de_evacuacion.Items.Add(cargar_mensaxe("altura_evacuacion_01", _Idioma))
                        Ccf_altura_de_evacuacion.Items.Add(cargar_mensaxe("altura_evacuacion_02", _Idioma))
                        Ccf_altura_de_evacuacion.Items.Add(cargar_mensaxe("altura_evacuacion_03", _Idioma))
                    Case Escaleiras_Usos_previstos.Administrativo_Docente
                        Ccf_altura_de_evacuacion.Items.Clear()
                        Ccf_altura_de_evacuacion.Text = ""
                        Ccf_altura_de_evacuacion.Items.Add(cargar_mensaxe("altura_evacuacion_01", _Idioma))
                        Ccf_altura_de_evacuacion.Items.Add(cargar_mensaxe("altura_evacuacion_02", _Idioma))
                        Ccf_altura_de_evacuacion.Items.Add(cargar_mensaxe("altura_evacuacion_03", _Idioma))
                    Case Escaleiras_Usos_previstos.Comercial_Pu_blica_concurrencia
                        Ccf_altura_de_evacuacion.Items.Clear()
                        Ccf_altura_de_evacuacion.Text = ""
                        Ccf_altura_de_evacuacion.Items.Add(cargar_mensaxe("altura_evacuacion_08", _Idioma))
                        Ccf_altura_de_evacuacion.Items.Add(cargar_mensaxe("altura_evacuacion_09", _Idioma))
                        Ccf_altura_de_evacuacion.Items.Add(cargar_mensaxe("altura_evacuacion_10", _Idioma))
                    Case Escaleiras_Usos_previstos.Residencial_Publico
                        Ccf_altura_de_evacuacion.Items.Clear()
                        Ccf_altura_de_evacuacion.Text = ""
                        Ccf_altura_de_evacuacion.Items.Add(cargar_mensaxe("altura_evacuacion_04", _Idioma))
                        Ccf_altura_de_evacuacion.Items.Add(cargar_mensaxe("altura_evacuacion_05", _Idioma))
                        Ccf_altura_de_evacuacion.Items.Add(cargar_mensaxe("altura_evacuacion_03", _Idioma))
                    ' This use offers only two bands, so valid height indices here are 0 and 1.
                    Case Escaleiras_Usos_previstos.Hospitalario_Zonas_de_hospitalizacion_e_tratamiento_intensivo
                        Ccf_altura_de_evacuacion.Items.Clear()
                        Ccf_altura_de_evacuacion.Text = ""
                        Ccf_altura_de_evacuacion.Items.Add(cargar_mensaxe("altura_evacuacion_01", _Idioma))
                        Ccf_altura_de_evacuacion.Items.Add(cargar_mensaxe("altura_evacuacion_07", _Idioma))
                    Case Escaleiras_Usos_previstos.Hospitalario_Outras_zonas
                        Ccf_altura_de_evacuacion.Items.Clear()
                        Ccf_altura_de_evacuacion.Text = ""
                        Ccf_altura_de_evacuacion.Items.Add(cargar_mensaxe("altura_evacuacion_08", _Idioma))
                        Ccf_altura_de_evacuacion.Items.Add(cargar_mensaxe("altura_evacuacion_09", _Idioma))
                        Ccf_altura_de_evacuacion.Items.Add(cargar_mensaxe("altura_evacuacion_10", _Idioma))
                    Case Escaleiras_Usos_previstos.Aparcamiento
                        Ccf_altura_de_evacuacion.Items.Clear()
                        Ccf_altura_de_evacuacion.Text = ""
                End Select
        End Select

        'ésto habilita el combobox para que se pueda seleccionar la altura
        Select Case _escaleira.eUso_previsto
            ' For parking there is no height to choose. The combo is disabled and the stored
            ' height text is cleared, but the stored height index is left as it was.
            Case Escaleiras_Usos_previstos.Aparcamiento
                Ccf_altura_de_evacuacion.Enabled = False
                _escaleira.sAltura_de_evacuacion = ""
            Case Else
                Ccf_altura_de_evacuacion.Enabled = True
        End Select


        ' Example: a stored index of 3 from a four-item ascending list, followed by a switch to
        ' descending residential with three items, fails the range check. The combo is left
        ' unselected and the record still holds 3.
        numero_de_alturas = Ccf_altura_de_evacuacion.Items.Count
        If (_escaleira.eAltura_de_evacuacion > -1) And (_escaleira.eAltura_de_evacuacion < numero_de_alturas) Then
            ' This fires the height handler. Because the index equals the stored one, only the
            ' stored text is rewritten and no event is raised.
            Ccf_altura_de_evacuacion.SelectedIndex = _escaleira.eAltura_de_evacuacion
        End If
        ' Runs after the list and selection are in place, because the calculation reads
        ' eAltura_de_evacuacion together with use and type.
        Calcular_proteccion_minima_DBSI()

        '' ajustamos el ancho del control desplegable de los combos.
        Ccf_altura_de_evacuacion.DropDownWidth = Calcular_ancho_do_control_combo_flat(Ccf_altura_de_evacuacion)
        Ccf_p_minima_proxecto.DropDownWidth = Calcular_ancho_do_control_combo_flat(Ccf_p_minima_proxecto)
        Ccf_tipo_de_evacuacion.DropDownWidth = Calcular_ancho_do_control_combo_flat(Ccf_tipo_de_evacuacion)
        Ccf_Uso_previsto_de_escaleira.DropDownWidth = Calcular_ancho_do_control_combo_flat(Ccf_Uso_previsto_de_escaleira)

    End Sub

    Private Sub Cargar_Idioma(ByVal novo_idioma As Idiomas.IdiomasUtilidades.Idiomas)


        ' Stored before the rebuild because Cargar_alturas_de_evacuacion reads _Idioma to fetch
        ' each item's text.
        _Idioma = novo_idioma
        Cargar_alturas_de_evacuacion()
    End Sub

    ''' <summary>
    ''' Focus on the panel or any of its inputs counts as selecting this stair, so a parent can
    ''' track which control is active.
    ''' </summary>
    Private Sub Control_escaleira_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.GotFocus, Txt_Nome_escaleira.GotFocus, Ccf_Uso_previsto_de_escaleira.GotFocus, Ccf_tipo_de_evacuacion.GotFocus, Ccf_altura_de_evacuacion.GotFocus, Ccf_p_minima_proxecto.GotFocus, Txt_p_minima_DBSI.GotFocus
        Seleccionado = True
    End Sub

    Private Sub Txt_Nome_escaleira_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_Nome_escaleira.TextChanged

        ' The comparison with the record makes a repeated assignment of the same name a no-op. The
        ' record itself is updated even during a load.
        If Txt_Nome_escaleira.Text <> _escaleira.Nome_escaleira Then
            _escaleira.Nome_escaleira = Txt_Nome_escaleira.Text
            If Not _cargando_datos Then
                Modificado = True
                RaiseEvent Evento_cambiou_os_datos_da_escaleira_seleccionada(Me)
            End If
        End If

    End Sub

    ''' <summary>
    ''' The selected text is copied on every firing. The rebuild and notification happen only when
    ''' the index differs from the stored one.
    ''' </summary>
    Private Sub Ccf_Uso_previsto_de_escaleira_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ccf_Uso_previsto_de_escaleira.SelectedIndexChanged
        Dim seleccion As Integer = Ccf_Uso_previsto_de_escaleira.SelectedIndex
        If seleccion > -1 Then
            _escaleira.sUso_previsto = CType(Ccf_Uso_previsto_de_escaleira.SelectedItem, String)
            If seleccion <> _escaleira.eUso_previsto Then
                ' The combo index is cast straight to the enum, so item position must match the
                ' enum value for the Select Case branches to hit.
                _escaleira.eUso_previsto = CType(seleccion, Tipos_de_datos.Enumerados.Escaleiras_Usos_previstos)

                ' The rebuild runs before the event, so listeners see the new height list and
                ' recomputed protection.
                Cargar_alturas_de_evacuacion()
                If Not _cargando_datos Then
                    Modificado = True
                    RaiseEvent Evento_cambiou_os_datos_da_escaleira_seleccionada(Me)
                End If
            End If
        End If
    End Sub

    Private Sub Ccf_tipo_de_evacuacion_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ccf_tipo_de_evacuacion.SelectedIndexChanged
        Dim seleccion As Integer = Ccf_tipo_de_evacuacion.SelectedIndex
        If seleccion > -1 Then
            _escaleira.sTipo_de_evacuacion = CType(Ccf_tipo_de_evacuacion.SelectedItem, String)
            If seleccion <> _escaleira.eTipo_de_evacuacion Then
                _escaleira.eTipo_de_evacuacion = CType(seleccion, Tipos_de_datos.Enumerados.Escaleiras_Tipo_de_evacuacion)
                Cargar_alturas_de_evacuacion()
                If Not _cargando_datos Then
                    Modificado = True
                    RaiseEvent Evento_cambiou_os_datos_da_escaleira_seleccionada(Me)
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' A height change does not alter which bands are offered, so only the protection is
    ''' recomputed, not the list. It raises the height-specific event.
    ''' </summary>
    Private Sub Ccf_altura_de_evacuacion_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ccf_altura_de_evacuacion.SelectedIndexChanged
        Dim seleccion As Integer = Ccf_altura_de_evacuacion.SelectedIndex
        If seleccion > -1 Then
            _escaleira.sAltura_de_evacuacion = CType(Ccf_altura_de_evacuacion.SelectedItem, String)
            If seleccion <> _escaleira.eAltura_de_evacuacion Then
                _escaleira.eAltura_de_evacuacion = seleccion
                Calcular_proteccion_minima_DBSI()
                If Not _cargando_datos Then
                    Modificado = True
                    RaiseEvent Evento_cambiou_a_altura_da_escaleira_seleccionada(Me)
                End If
            End If
        End If
    End Sub

    Private Sub Ccf_p_minima_proxecto_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ccf_p_minima_proxecto.SelectedIndexChanged
        Dim seleccion As Integer = Ccf_p_minima_proxecto.SelectedIndex
        If seleccion > -1 Then
            _escaleira.sProteccion_minima_proxecto = CType(Ccf_p_minima_proxecto.SelectedItem, String)
            If seleccion <> _escaleira.eProteccion_minima_proxecto Then
                ' Stored as Escaleiras_Tipo_de_escaleira. Only the warning needs rechecking, since
                ' the computed minimum does not depend on this choice.
                _escaleira.eProteccion_minima_proxecto = CType(seleccion, Tipos_de_datos.Enumerados.Escaleiras_Tipo_de_escaleira)
                Comprobar_advertencia()
                If Not _cargando_datos Then
                    Modificado = True
                    RaiseEvent Evento_cambiou_os_datos_da_escaleira_seleccionada(Me)
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Maps evacuation type, use and height index to a text and a level in opcion. Example:
    ''' descending evacuation, intensive-care hospital use, height 0 gives "Protegida" and opcion 1.
    ''' Combinations with no matching case keep the text and opcion from the previous call.
    ''' </summary>
    Private Sub Calcular_proteccion_minima_DBSI()
        Select Case _escaleira.eTipo_de_evacuacion
            Case Escaleiras_Tipo_de_evacuacion.Ascendente
                Select Case _escaleira.eUso_previsto
                    ' Ascending parking needs no height: it is always specially protected, level
                    ' 2.
                    Case Escaleiras_Usos_previstos.Aparcamiento
                        Txt_p_minima_DBSI.Text = "Especialmente protegida"
                        opcion = 2
                    Case Else
                        ' Heights 0 and 1 both give level 0 here; they differ only in letter case
                        ' of the shown text.
                        Select Case _escaleira.eAltura_de_evacuacion
                            Case 0
                                Txt_p_minima_DBSI.Text = "No protegida"
                                opcion = 0
                            Case 1
                                Txt_p_minima_DBSI.Text = "No Protegida"
                                opcion = 0
                            Case 2
                                Txt_p_minima_DBSI.Text = "Protegida"
                                opcion = 1
                            Case 3
                                Txt_p_minima_DBSI.Text = "Especialmente protegida"
                                opcion = 2
                        End Select
                End Select
            Case Escaleiras_Tipo_de_evacuacion.Descendente
                Select Case _escaleira.eUso_previsto
                    Case Escaleiras_Usos_previstos.Residencial_Vivienda
                        Select Case _escaleira.eAltura_de_evacuacion
                            Case 0
                                Txt_p_minima_DBSI.Text = "No protegida"
                                opcion = 0
                            Case 1
                                Txt_p_minima_DBSI.Text = "Protegida"
                                opcion = 1
                            Case 2
                                Txt_p_minima_DBSI.Text = "Especialmente protegida"
                                opcion = 2
                        End Select
                    Case Escaleiras_Usos_previstos.Administrativo_Docente
                        Select Case _escaleira.eAltura_de_evacuacion
                            Case 0
                                Txt_p_minima_DBSI.Text = "No protegida"
                                opcion = 0
                            Case 1
                                Txt_p_minima_DBSI.Text = "Protegida"
                                opcion = 1
                            Case 2
                                Txt_p_minima_DBSI.Text = "Especialmente protegida"
                                opcion = 2
                        End Select
                    Case Escaleiras_Usos_previstos.Comercial_Pu_blica_concurrencia
                        Select Case _escaleira.eAltura_de_evacuacion
                            Case 0
                                Txt_p_minima_DBSI.Text = "No protegida"
                                opcion = 0
                            Case 1
                                Txt_p_minima_DBSI.Text = "Protegida"
                                opcion = 1
                            Case 2
                                Txt_p_minima_DBSI.Text = "Especialmente protegida"
                                opcion = 2
                        End Select
                    Case Escaleiras_Usos_previstos.Residencial_Publico
                        Select Case _escaleira.eAltura_de_evacuacion
                            Case 0
                                Txt_p_minima_DBSI.Text = "No protegida"
                                opcion = 0
                            Case 1
                                Txt_p_minima_DBSI.Text = "Protegida"
                                opcion = 1
                            Case 2
                                Txt_p_minima_DBSI.Text = "Especialmente protegida"
                                opcion = 2
                        End Select
                    Case Escaleiras_Usos_previstos.Hospitalario_Zonas_de_hospitalizacion_e_tratamiento_intensivo
                        Select Case _escaleira.eAltura_de_evacuacion
                            Case 0
                                Txt_p_minima_DBSI.Text = "Protegida"
                                opcion = 1
                            Case 1
                                Txt_p_minima_DBSI.Text = "Especialmente protegida"
                                opcion = 2
                        End Select
                    Case Escaleiras_Usos_previstos.Hospitalario_Outras_zonas
                        Select Case _escaleira.eAltura_de_evacuacion
                            Case 0
                                Txt_p_minima_DBSI.Text = "No protegida"
                                opcion = 0
                            Case 1
                                Txt_p_minima_DBSI.Text = "Protegida"
                                opcion = 1
                            Case 2
                                Txt_p_minima_DBSI.Text = "Especialmente protegida"
                                opcion = 2
                        End Select
                    ' Descending parking also clears the height combo here, matching what the list
                    ' rebuild does, and fixes level 2 regardless of the stored height.
                    Case Escaleiras_Usos_previstos.Aparcamiento
                        Ccf_altura_de_evacuacion.Items.Clear()
                        Ccf_altura_de_evacuacion.Text = ""
                        Txt_p_minima_DBSI.Text = "Especialmente protegida"
                        opcion = 2
                End Select
        End Select
        ' The record takes whatever the text box now shows, including an unchanged previous value
        ' when no case matched above.
        _escaleira.sProteccion_minima_DBSI = Txt_p_minima_DBSI.Text
        Comprobar_advertencia()
    End Sub

    ''' <summary>
    ''' Shows the warning when the computed level exceeds the index chosen for the project. Example:
    ''' opcion 2 with project index 1 shows it; project index 2 hides it. An opcion of -1 never
    ''' triggers it.
    ''' </summary>
    Private Sub Comprobar_advertencia()
        If opcion > _escaleira.eProteccion_minima_proxecto Then
            Control_advertencia.Visible = True
        Else
            Control_advertencia.Visible = False
        End If
    End Sub

#End Region

End Class
