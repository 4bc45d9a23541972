' Lets the user edit one room record: its name, surface, use type, activity zone, square metres
' per person and number of people. Picking a use type fills the zone list with localized zone
' texts. Picking a zone sets the density. The density and the surface give the people count by
' ceiling division. Every handler reads and writes the held Recinto_novo and raises a change event
' carrying the control itself. _carga_de_datos stays True while fields are filled by code, so
' those fills do not set Modificado. Focus on the control or any of its fields marks it selected.
Imports Tipos_de_datos.Estructuras
Imports Tipos_de_datos.Enumerados
Imports Idiomas.IdiomasUtilidades
Imports System.Drawing

Public Class Control_datos_crear_recinto

    ''' <summary>
    ''' Each event passes the control itself, so one listener attached to several room controls can
    ''' tell which one changed.
    ''' </summary>
    Public Event Evento_elemento_seleccionado(ByVal ctrl_recinto As Control_datos_crear_recinto)
    Public Event Evento_cambiou_numero_de_persoas(ByVal ctrl_recinto As Control_datos_crear_recinto)
    Public Event Evento_cambiou_a_superficie_do_recinto(ByVal ctrl_recinto As Control_datos_crear_recinto)
    Public Event Evento_cambiou_o_tipo_de_uso_do_recinto(ByVal ctrl_recinto As Control_datos_crear_recinto)
    Public Event Evento_cambiou_a_zona_do_recinto(ByVal ctrl_recinto As Control_datos_crear_recinto)
    Public Event Evento_cambiou_o_nome_do_recinto(ByVal ctrl_recinto As Control_datos_crear_recinto)
    Public Event Evento_cambiou_o_m2_do_recinto(ByVal ctrl_recinto As Control_datos_crear_recinto)

    ''' <summary>
    ''' Room record being edited; the Recinto setter replaces it, and every change handler below
    ''' reads and writes its fields.
    ''' </summary>
    Private _recinto As Recinto_novo
    ''' <summary>
    ''' Setting the language does more than store it: Cargar_idioma rebuilds the use list and
    ''' reloads the record's values into the fields.
    ''' </summary>
    Property idioma() As Idiomas.IdiomasUtilidades.Idiomas
        Get
            Return _idioma
        End Get
        Set(ByVal Value As Idiomas.IdiomasUtilidades.Idiomas)
            Cargar_idioma(Value)
        End Set
    End Property
    ''' <summary>
    ''' The combo index is the use type; setting it fires ccf_tipo_uso_SelectedIndexChanged, which
    ''' rebuilds the zone list.
    ''' </summary>
    Property Tipo_de_Uso() As Integer
        Get
            Return ccf_tipo_uso.SelectedIndex
        End Get
        Set(ByVal Value As Integer)
            ccf_tipo_uso.SelectedIndex = Value
        End Set
    End Property
    ''' <summary>
    ''' Dots are turned into commas before parsing, so "12.5" and "12,5" give the same result under
    ''' a comma-decimal culture. Unparseable or empty text returns 0.0 instead of throwing.
    ''' </summary>
    Property Superficie() As Double
        Get
            Try
                Return Double.Parse(Replace(Me.Txt_recinto_superficie.Text, ".", ","))
            Catch ex As Exception
                Return 0.0
            End Try
        End Get
        Set(ByVal Value As Double)
            Me.Txt_recinto_superficie.Text = Replace(Value.ToString, ".", ",")
        End Set
    End Property
    ''' <summary>
    ''' Text that is not a whole number, including empty text, reads as 0.
    ''' </summary>
    Property Numero_de_personas() As Integer
        Get
            Try
                Return Integer.Parse(Me.Txt_recinto_NumPersonas.Text)
            Catch ex As Exception
                Return 0
            End Try
        End Get
        Set(ByVal Value As Integer)
            Txt_recinto_NumPersonas.Text = Value
        End Set
    End Property
    ''' <summary>
    ''' The loading flag is raised around Cargar_recinto because filling the fields fires their
    ''' change handlers. Those handlers must not set Modificado for values that came from the record
    ''' itself.
    ''' </summary>
    Property Recinto() As Recinto_novo
        Get
            Return _recinto
        End Get
        Set(ByVal Value As Recinto_novo)
            _carga_de_datos = True
            _recinto = Value
            Cargar_recinto(Value)
            _carga_de_datos = False
        End Set
    End Property
    Property Posicion() As Integer
        Get
            Return _posicion
        End Get
        Set(ByVal Value As Integer)
            _posicion = Value
        End Set
    End Property
    Property ID_recinto() As Integer
        Get
            Return _recinto.ID_recinto
        End Get
        Set(ByVal Value As Integer)
            _recinto.ID_recinto = Value
        End Set
    End Property
    ''' <summary>
    ''' Colour and state change only on a real transition, and the selection event is raised only
    ''' when going from unselected to selected. Repeated focus therefore does not raise it again.
    ''' The information control's background is synced on every assignment.
    ''' </summary>
    Property Seleccionado() As Boolean
        Get
            Return _seleccionado
        End Get
        Set(ByVal Value As Boolean)
            If Value And Not _seleccionado Then
                Me.BackColor = _color_seleccionado
                _seleccionado = Value
                RaiseEvent Evento_elemento_seleccionado(Me)
            ElseIf Not Value And _seleccionado Then
                Me.BackColor = _color_de_fondo
                _seleccionado = Value
            End If
            Me.Control_informacion.CorDeFondo = Me.BackColor
        End Set
    End Property
    Property color_de_fondo() As Color
        Get
            Return _color_de_fondo
        End Get
        Set(ByVal Value As Color)
            _color_de_fondo = Value
        End Set
    End Property
    Property color_seleccionado() As Color
        Get
            Return _color_seleccionado
        End Get
        Set(ByVal Value As Color)
            _color_seleccionado = Value
        End Set
    End Property
    Property Modificado() As Boolean
        Get
            Return _modificado
        End Get
        Set(ByVal Value As Boolean)
            _modificado = Value
        End Set
    End Property
    ''' <summary>
    ''' ccf_tipo_uso_SelectedIndexChanged also sets this visibility, so a later use change overrides
    ''' what is set here.
    ''' </summary>
    Property Mostrar_informacion() As Boolean
        Get
            Return Control_informacion.Visible
        End Get
        Set(ByVal Value As Boolean)
            Control_informacion.Visible = Value
        End Set
    End Property
    ''' <summary>
    ''' True only when the chosen zone switched the record to seat-based counting, which is zone
    ''' index 17 under use 7.
    ''' </summary>
    ReadOnly Property Calculo_por_asientos() As Boolean
        Get
            Return _recinto.bCalculo_por_asiento
        End Get
    End Property

    ''' <summary>
    ''' -1 means no position has been assigned yet.
    ''' </summary>
    Private _posicion As Integer = -1
    Private _tipo_de_uso As Integer = -1
    Private _seleccionado As Boolean = False
    Private _color_seleccionado As Color = Color.FromArgb(92, 120, 143)
    Private _color_de_fondo As Color = Color.White
    Private _idioma As Idiomas.IdiomasUtilidades.Idiomas = Idiomas.IdiomasUtilidades.Idiomas.Galego
    Private _form_informacion As New controles.Form_Informacion_Rtf(controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)

    ''' <summary>
    ''' Background colours for the density box when it is read-only or editable; the zone handler
    ''' uses the same literal values.
    ''' </summary>
    Private _color_Readonly As Color = Color.FromArgb(226, 236, 242)
    Private _color_no_Readonly As Color = Color.White
    Private _modificado As Boolean = False
    ''' <summary>
    ''' Starts True, so changes made before the first Recinto or idioma assignment do not mark the
    ''' control as modified.
    ''' </summary>
    Private _carga_de_datos As Boolean = True

    Public Sub New()
        MyBase.New()

        ' El Diseñador de Windows Forms requiere esta llamada.
        InitializeComponent()
        ' Fills the use list in the default language, so the combo has entries before any language
        ' or record is set.
        Cargar_Tipos_de_usos()

    End Sub

    ''' <summary>
    ''' Reloads the information texts from message keys, rebuilds the use list, then re-applies the
    ''' record so its use and zone are selected again in the new language. All of this runs under
    ''' the loading flag.
    ''' </summary>
    Private Sub Cargar_idioma(ByVal idioma As Idiomas.IdiomasUtilidades.Idiomas)
        Dim titulo As String
        _idioma = idioma
        titulo = cargar_mensaxe(262, idioma)
        Me.Control_informacion.Cargar_Texto(cargar_mensaxe(261, idioma), titulo, "", titulo, controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
        _carga_de_datos = True
        Me.Cargar_Tipos_de_usos()
        Me.Cargar_recinto(Me._recinto)
        _carga_de_datos = False
    End Sub

    ''' <summary>
    ''' Loads ten entries keyed "recinto_uso_1" to "recinto_uso_10", so combo indexes 0 to 9 line up
    ''' with eRecinto_uso. The drop-down width only grows to fit the widest text and never shrinks
    ''' below its current value.
    ''' </summary>
    Private Sub Cargar_Tipos_de_usos()
        Dim ancho As Integer
        Dim texto_mensaxe As String
        Dim clave_mensaxe As String
        ' A Graphics object from the combo is needed to measure the texts in its font; it is
        ' disposed after the loop.
        Dim g As Graphics = Me.ccf_tipo_uso.CreateGraphics()
        clave_mensaxe = "recinto_uso_"
        Me.ccf_tipo_uso.Items.Clear()
        For i As Integer = 1 To 10
            texto_mensaxe = cargar_mensaxe(clave_mensaxe & i, _idioma)
            Me.ccf_tipo_uso.Items.Add(texto_mensaxe)
            ancho = g.MeasureString(texto_mensaxe, Me.ccf_tipo_uso.Font).Width
            If ancho > Me.ccf_tipo_uso.DropDownWidth Then
                Me.ccf_tipo_uso.DropDownWidth = ancho
            End If
        Next i
        g.Dispose()
    End Sub

    ''' <summary>
    ''' In seat mode the density value holds persons per seat and is parsed as a whole number; if it
    ''' does not parse, the previous count is kept. Otherwise the result is the ceiling of surface
    ''' over density. For example, 45 m2 at 2.0 m2 per person gives 22.5, rounded up to 23. Use 0
    ''' always gives 0.
    ''' </summary>
    Private Sub Calcular_Numero_de_personas()
        Dim personas As Integer
        If _recinto.bCalculo_por_asiento Then
            Try
                personas = Integer.Parse(_recinto.dRecinto_m2_persoas) 'persoas por asento
            Catch ex As Exception
                personas = _recinto.iRecinto_num_persoas
            End Try
        Else
            Try
                If _recinto.eRecinto_uso = 0 Then
                    personas = 0
                Else
                    ' With a density of 0 the division yields infinity or NaN. The conversion to
                    ' Integer then throws, and the catch keeps the stored count.
                    personas = Math.Ceiling(_recinto.dRecinto_superficie / _recinto.dRecinto_m2_persoas)
                End If
            Catch ex As Exception
                personas = _recinto.iRecinto_num_persoas
            End Try
        End If
        ' The text is written before the field, so Txt_recinto_NumPersonas_TextChanged still sees
        ' a different value and raises Evento_cambiou_numero_de_persoas. Storing the field first
        ' would suppress that event.
        Txt_recinto_NumPersonas.Text = personas
        _recinto.iRecinto_num_persoas = personas
    End Sub

    ''' <summary>
    ''' Focus on the control or any of its input fields selects this room.
    ''' </summary>
    Private Sub control_datos_densidade_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.GotFocus, Ccf_recinto_zona.GotFocus, ccf_tipo_uso.GotFocus, Txt_nome_recinto.GotFocus, Txt_recinto_m2Persona.GotFocus, Txt_recinto_superficie.GotFocus, Txt_recinto_NumPersonas.GotFocus
        Me.Seleccionado = True
    End Sub
    ''' <summary>
    ''' Fills name and surface; the surface uses at least one and at most two decimals. The density
    ''' box is not written here; it is filled by the zone handler when the use and zone selections
    ''' fire.
    ''' </summary>
    Private Sub Cargar_recinto(ByVal r As Recinto_novo)

        Me.Txt_nome_recinto.Text = r.Nome_recinto
        Me.Txt_recinto_superficie.Text = Format(r.dRecinto_superficie, "#0.0#")
        ' A negative use means none is chosen, so the use combo is left as it is.
        If r.eRecinto_uso > -1 Then
            Me.ccf_tipo_uso.SelectedIndex = CInt(r.eRecinto_uso)
        End If
        ' The zone list depends on the current use, so a stored zone index past the end of that
        ' list falls back to the first zone.
        If (r.eRecinto_zona_de_actividade > -1 And Me.Ccf_recinto_zona.Items.Count > r.eRecinto_zona_de_actividade) Then
            Me.Ccf_recinto_zona.SelectedIndex = r.eRecinto_zona_de_actividade
        Else
            Me.Ccf_recinto_zona.SelectedIndex = 0
        End If
    End Sub
    ''' <summary>
    ''' Non-integer text is replaced with the stored count and the handler exits; that rewrite
    ''' re-enters the handler with valid text. Modificado and the event follow only a real change of
    ''' the number.
    ''' </summary>
    Private Sub Txt_recinto_NumPersonas_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_recinto_NumPersonas.TextChanged
        Dim numero As Integer = 0
        Try
            numero = Integer.Parse(Txt_recinto_NumPersonas.Text)
        Catch ex As Exception
            Txt_recinto_NumPersonas.Text = _recinto.iRecinto_num_persoas
            Exit Sub
        End Try
        If numero <> _recinto.iRecinto_num_persoas Then
            _recinto.iRecinto_num_persoas = numero
            If Not _carga_de_datos Then Modificado = True
            RaiseEvent Evento_cambiou_numero_de_persoas(Me)
        End If
    End Sub

    ''' <summary>
    ''' Invalid text is replaced by the stored density. On any valid parse the people count is
    ''' recomputed and the event is raised, even when the value did not change.
    ''' </summary>
    Private Sub Txt_recinto_m2Persona_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_recinto_m2Persona.TextChanged
        Dim m2p As Double
        Try
            m2p = Double.Parse(Replace(Txt_recinto_m2Persona.Text, ".", ","))
        Catch ex As Exception
            Me.Txt_recinto_m2Persona.Text = Format(_recinto.dRecinto_m2_persoas, "#######0.##")
            Exit Sub
        End Try
        If m2p <> _recinto.dRecinto_m2_persoas Then
            _recinto.dRecinto_m2_persoas = m2p
            If Not _carga_de_datos Then Modificado = True
        End If
        Me.Calcular_Numero_de_personas()
        RaiseEvent Evento_cambiou_o_m2_do_recinto(Me)
    End Sub

    ''' <summary>
    ''' Modificado is set only on a real change, but the surface is stored, the people count
    ''' recomputed and the event raised on every valid parse.
    ''' </summary>
    Private Sub Txt_recinto_superficie_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_recinto_superficie.TextChanged
        Dim superficie As Double
        Try
            superficie = Double.Parse(Replace(Txt_recinto_superficie.Text, ".", ","))
        Catch ex As Exception
            Me.Txt_recinto_superficie.Text = Format(_recinto.dRecinto_superficie, "#########0.##")
            Exit Sub
        End Try
        If superficie <> _recinto.dRecinto_superficie Then
            If Not _carga_de_datos Then Modificado = True
        End If
        _recinto.dRecinto_superficie = superficie
        Me.Calcular_Numero_de_personas()
        RaiseEvent Evento_cambiou_a_superficie_do_recinto(Me)

    End Sub

    ''' <summary>
    ''' Maps the use index to a range of zone message keys, plus optional extra keys added after the
    ''' range. Use 5 loads keys 10 to 13, giving zone indexes 0 to 3. Use 6 loads 14 to 18 plus 38,
    ''' giving six entries. Use 7 loads 19 to 35 plus 39, giving 18 entries; the last one, index 17,
    ''' is the seat-count zone.
    ''' </summary>
    Private Sub ccf_tipo_uso_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ccf_tipo_uso.SelectedIndexChanged
        Dim i As Integer = Me.ccf_tipo_uso.SelectedIndex
        If i > -1 Then
            Me._recinto.eRecinto_uso = CType(i, recinto_tipo_de_uso)
            Me._recinto.sRecinto_uso = Me.ccf_tipo_uso.SelectedItem
            Select Case i
                Case 0
                    Cargar_zonas(1, 1)
                Case 1
                    Cargar_zonas(2, 2)
                Case 2
                    Cargar_zonas(3, 5)
                Case 3
                    Cargar_zonas(6, 7)
                Case 4
                    Cargar_zonas(8, 9)
                Case 5
                    Cargar_zonas(10, 13)
                Case 6
                    Dim otras As Integer() = New Integer() {38}
                    Cargar_zonas(14, 18, otras)
                Case 7
                    Dim otras As Integer() = New Integer() {39}
                    Cargar_zonas(19, 35, otras)
                Case 8
                    Cargar_zonas(36, 36)
                Case 9
                    Cargar_zonas(37, 37)
            End Select
            ' The information control is shown only for use 3.
            Select Case i
                Case 3
                    Me.Control_informacion.Visible = True
                Case Else
                    Me.Control_informacion.Visible = False
            End Select
            ' Cargar_zonas above has already fired the zone handler and its events regardless of
            ' the loading flag. Only the use event and Modificado are held back while loading.
            If Not _carga_de_datos Then
                Modificado = True
                RaiseEvent Evento_cambiou_o_tipo_de_uso_do_recinto(Me)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Clears the zone combo, adds keys inicio to fin inclusive, then any extra keys in the given
    ''' order. Selecting index 0 at the end fires Ccf_recinto_zona_SelectedIndexChanged, so density
    ''' and people are recomputed for the new use.
    ''' </summary>
    Private Sub Cargar_zonas(ByVal inicio As Integer, ByVal fin As Integer, Optional ByVal outras() As Integer = Nothing)
        Dim s As String
        Me.Ccf_recinto_zona.Items.Clear()
        Me.Ccf_recinto_zona.Text = ""
        For i As Integer = inicio To fin
            s = cargar_mensaxe("recinto_zona_" & i, _idioma)
            Me.Ccf_recinto_zona.Items.Add(s)
        Next i
        If Not outras Is Nothing Then
            For Each i As Integer In outras
                s = cargar_mensaxe("recinto_zona_" & i, _idioma)
                Me.Ccf_recinto_zona.Items.Add(s)
            Next i
        End If
        Me.Ccf_recinto_zona.DropDownWidth = Me.Ccf_recinto_zona.Width
        Me.Ccf_recinto_zona.DropDownWidth = funciones.funciones.Calcular_ancho_do_control_combo_flat(Me.Ccf_recinto_zona)
        Me.Ccf_recinto_zona.SelectedIndex = 0
    End Sub
    ''' <summary>
    ''' The seat flag is cleared first, so only zone 17 of use 7 can leave it set. Each use and zone
    ''' pair sets a fixed density. Unlisted pairs and use 9 keep the previous density; for example,
    ''' use 3 zone 1 sets 40.0.
    ''' </summary>
    Private Sub Ccf_recinto_zona_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ccf_recinto_zona.SelectedIndexChanged
        Dim i As Integer = Me.Ccf_recinto_zona.SelectedIndex
        _recinto.bCalculo_por_asiento = False
        ' After the list is cleared the index is -1. The seat flag is still cleared, the count
        ' still recomputed and the event still raised, but the record's zone is left untouched.
        If i > -1 Then
            If Me._recinto.eRecinto_uso > -1 Then
                Me._recinto.eRecinto_zona_de_actividade = i
                Me._recinto.sRecinto_zona_de_actividade = Me.Ccf_recinto_zona.SelectedItem
                Select Case Me._recinto.eRecinto_uso
                    Case 0
                        Me._recinto.dRecinto_m2_persoas = 0.0
                    Case 1
                        Me._recinto.dRecinto_m2_persoas = 20.0
                    Case 2
                        Select Case i
                            Case 0
                                Me._recinto.dRecinto_m2_persoas = 20.0
                            Case 1
                                Me._recinto.dRecinto_m2_persoas = 1.0
                            Case 2
                                Me._recinto.dRecinto_m2_persoas = 2.0
                        End Select
                    Case 3
                        Select Case i
                            Case 0
                                Me._recinto.dRecinto_m2_persoas = 15.0
                            Case 1
                                Me._recinto.dRecinto_m2_persoas = 40.0
                        End Select
                    Case 4
                        Select Case i
                            Case 0
                                Me._recinto.dRecinto_m2_persoas = 10.0
                            Case 1
                                Me._recinto.dRecinto_m2_persoas = 2.0
                        End Select
                    Case 5
                        Select Case i
                            Case 0
                                Me._recinto.dRecinto_m2_persoas = 10.0
                            Case 1
                                Me._recinto.dRecinto_m2_persoas = 5.0
                            Case 2
                                Me._recinto.dRecinto_m2_persoas = 1.5
                            Case 3
                                Me._recinto.dRecinto_m2_persoas = 2.0
                        End Select
                    Case 6
                        Select Case i
                            Case 0
                                Me._recinto.dRecinto_m2_persoas = 2.0
                            Case 1
                                Me._recinto.dRecinto_m2_persoas = 3.0
                            Case 2
                                Me._recinto.dRecinto_m2_persoas = 2.0
                            Case 3
                                Me._recinto.dRecinto_m2_persoas = 3.0
                            Case 4, 5
                                Me._recinto.dRecinto_m2_persoas = 5.0
                        End Select
                    Case 7
                        Select Case i
                            Case 0
                                Me._recinto.dRecinto_m2_persoas = 0.5
                            Case 1
                                Me._recinto.dRecinto_m2_persoas = 0.25
                            Case 2
                                Me._recinto.dRecinto_m2_persoas = 0.5
                            Case 3
                                Me._recinto.dRecinto_m2_persoas = 1.0
                            Case 4
                                Me._recinto.dRecinto_m2_persoas = 5.0
                            Case 5
                                Me._recinto.dRecinto_m2_persoas = 1.5
                            Case 6
                                Me._recinto.dRecinto_m2_persoas = 2.0
                            Case 7
                                Me._recinto.dRecinto_m2_persoas = 4.0
                            Case 8
                                Me._recinto.dRecinto_m2_persoas = 3.0
                            Case 9
                                Me._recinto.dRecinto_m2_persoas = 1.0
                            Case 10
                                Me._recinto.dRecinto_m2_persoas = 1.2
                            Case 11
                                Me._recinto.dRecinto_m2_persoas = 1.5
                            Case 12
                                Me._recinto.dRecinto_m2_persoas = 2.0
                            Case 13
                                Me._recinto.dRecinto_m2_persoas = 2.0
                            Case 14
                                Me._recinto.dRecinto_m2_persoas = 2.0
                            Case 15
                                Me._recinto.dRecinto_m2_persoas = 10.0
                            Case 16
                                Me._recinto.dRecinto_m2_persoas = 10.0
                            Case 17
                                Me._recinto.bCalculo_por_asiento = True
                        End Select
                    Case 8
                        Me._recinto.dRecinto_m2_persoas = 40.0
                    Case 9

                End Select
                ' The density can be typed by hand only for use 9 or in seat mode; otherwise the
                ' box is read-only and tinted.
                If Me._recinto.eRecinto_uso = 9 Or Me._recinto.bCalculo_por_asiento Then
                    Me.Txt_recinto_m2Persona.ReadOnly = False
                    Me.Txt_recinto_m2Persona.BackColor = Color.White
                Else
                    Me.Txt_recinto_m2Persona.ReadOnly = True
                    Me.Txt_recinto_m2Persona.BackColor = Color.FromArgb(226, 236, 242)
                End If
                ' Writing the density text fires Txt_recinto_m2Persona_TextChanged, which parses
                ' it back, recomputes people and raises the m2 event before the zone event below.
                Me.Txt_recinto_m2Persona.Text = Format(Me._recinto.dRecinto_m2_persoas, "####0.0#")
                If Not _carga_de_datos Then Modificado = True
            End If
        End If
        ' Runs even when no zone is selected, so the count always reflects the record's current
        ' density and surface.
        Calcular_Numero_de_personas()
        RaiseEvent Evento_cambiou_a_zona_do_recinto(Me)
    End Sub

    ''' <summary>
    ''' The name is stored only for user edits, because during loading the box is being filled from
    ''' the record's own name.
    ''' </summary>
    Private Sub Txt_nome_recinto_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_nome_recinto.TextChanged
        If Not _carga_de_datos Then
            Me._recinto.Nome_recinto = Txt_nome_recinto.Text
            Modificado = True
            RaiseEvent Evento_cambiou_o_nome_do_recinto(Me)
        End If
    End Sub
End Class
