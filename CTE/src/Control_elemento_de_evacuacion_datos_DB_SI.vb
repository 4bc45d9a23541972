' One row of an evacuation-element table that edits an element's data and keeps its minimum width
' up to date. Setting Elemento_de_evacuacion fills the boxes while _cargando is True. User edits
' then go through Cambiou_un_dato, which reads every box back into _elemento, reruns
' Calcular_anchura and raises the modified event. Focus on an editable box only raises the
' selection event; the owner then sets Seleccionado, which recolours the row. Posicion keeps the
' row index and the element's iPosicion equal.
Imports Tipos_de_datos

''' <summary>
''' One row of Control_Elementos_de_evacuacion_DB_SI: an evacuation element (door, passage or
''' stair), the data its sizing formula asks for (P persons; for protected stairs E persons
''' and S m2 of stair surface), the minimum width that formula gives (DB-SI 3, table 4.1), the
''' answer on the other sizing criteria and the project's width.
''' </summary>
Public Class Control_elemento_de_evacuacion_datos_DB_SI
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Both events pass the row itself, so one handler in the owner can serve every row.
    ''' </summary>
    Public Event Evento_seleccionouse_o_control(ByVal sender As Control_elemento_de_evacuacion_datos_DB_SI)
    Public Event Evento_modificouse_o_control(ByVal sender As Control_elemento_de_evacuacion_datos_DB_SI)

    Friend WithEvents Txt_nome_elemento_de_evacuacion As New TextBox
    Friend Txt_tipo As New TextBox
    Friend WithEvents Txt_P As New TextBox
    Friend WithEvents Txt_E As New TextBox
    Friend WithEvents Txt_S As New TextBox
    Friend Txt_anchura As New TextBox
    Friend WithEvents Ccf_cumpre As New ComboBox
    Friend WithEvents Txt_anchura_proxecto As New TextBox
    Private _elemento As Estructuras.Elemento_de_evacuacion
    Private _posicion As Integer
    Private _seleccionado As Boolean = False
    ''' <summary>
    ''' True while the element is being written into the boxes, so the change handlers ignore those
    ''' programmatic edits.
    ''' </summary>
    Private _cargando As Boolean = False
    Private _idioma As Idiomas.IdiomasUtilidades.Idiomas
    Private _Color_seleccionado As Color = Color.FromArgb(92, 120, 143)
    Private _Color_no_seleccionado As Color = Color.White

    Public Sub New()
        Txt_nome_elemento_de_evacuacion.Name = "Txt_nome_elemento_de_evacuacion"
        Txt_tipo.Name = "Txt_tipo"
        Txt_P.Name = "Txt_P"
        Txt_E.Name = "Txt_E"
        Txt_S.Name = "Txt_S"
        Txt_anchura.Name = "Txt_anchura"
        Ccf_cumpre.Name = "Ccf_cumpre"
        Txt_anchura_proxecto.Name = "Txt_anchura_proxecto"
        ' Row layout: the boxes sit left to right across the 760 px width, each 22 px high at y =
        ' 1 inside the 24 px row.
        Me.Size = New Size(760, 24)
        Me.BackColor = _Color_no_seleccionado
        Txt_nome_elemento_de_evacuacion.SetBounds(0, 1, 152, 22)
        Txt_tipo.SetBounds(154, 1, 182, 22)
        Txt_tipo.ReadOnly = True
        Txt_P.SetBounds(338, 1, 38, 22)
        Txt_E.SetBounds(377, 1, 38, 22)
        Txt_S.SetBounds(416, 1, 38, 22)
        Txt_anchura.SetBounds(456, 1, 120, 22)
        Txt_anchura.ReadOnly = True
        Ccf_cumpre.SetBounds(578, 1, 98, 22)
        Ccf_cumpre.DropDownStyle = ComboBoxStyle.DropDownList
        ' The order matters: index 0 means not met and index 1 means met, as read and written by
        ' the setter and Cambiou_un_dato.
        Ccf_cumpre.Items.AddRange(New Object() {"No", "Sí"})
        Txt_anchura_proxecto.SetBounds(678, 1, 80, 22)
        Me.Controls.AddRange(New Control() {Txt_nome_elemento_de_evacuacion, Txt_tipo, Txt_P, Txt_E, Txt_S, Txt_anchura, Ccf_cumpre, Txt_anchura_proxecto})
    End Sub

    Public Property Elemento_de_evacuacion() As Estructuras.Elemento_de_evacuacion
        Get
            Return _elemento
        End Get
        Set(ByVal value As Estructuras.Elemento_de_evacuacion)
            ' Each Text or SelectedIndex assignment below fires a change event. Without the guard,
            ' Cambiou_un_dato would read half-filled boxes back into _elemento and raise a
            ' modified event during a load.
            _cargando = True
            _elemento = value
            Txt_nome_elemento_de_evacuacion.Text = value.sNome_elemento_de_evacucion
            Txt_tipo.Text = value.sTipo_elemento_de_evacuacion
            Txt_P.Text = CStr(value.iP_elemento_de_evacuacion)
            Txt_E.Text = CStr(value.iE_elemento_de_evacuacion)
            Txt_S.Text = CStr(value.dS_elemento_de_evacuacion)
            Txt_anchura_proxecto.Text = CStr(value.dAnchura_proxecto)
            ' True selects index 1 ("Sí") and False selects index 0 ("No").
            Ccf_cumpre.SelectedIndex = IIf(value.bCumpre_criterios_de_dimensionado, 1, 0)
            Calcular_anchura()
            _cargando = False
        End Set
    End Property

    ''' <summary>
    ''' Minimum width by DB-SI 3 table 4.1: doors and passages A = P/200 and never under 0.80 m;
    ''' unprotected stairs A = P/160; protected stairs E = 3 S + 160 A, so A = (E - 3 S)/160.
    ''' </summary>
    Private Sub Calcular_anchura()
        With _elemento
            Select Case .eTipo_elemento_de_evacuacion
                Case Enumerados.Tipos_elementos_de_evacuacion.Pasos, Enumerados.Tipos_elementos_de_evacuacion.Porta
                    ' In VB, / on integers gives a Double, so P = 180 gives 0.9 and stays 0.9; P =
                    ' 100 gives 0.5, which is raised to 0.8.
                    .dAnchura = Math.Max(.iP_elemento_de_evacuacion / 200, 0.8)
                    .sFormula = "A >= P / 200 >= 0,80 m"
                Case Enumerados.Tipos_elementos_de_evacuacion.Escaleira_no_protexida
                    .dAnchura = .iP_elemento_de_evacuacion / 160
                    .sFormula = "A >= P / 160"
                ' Every type other than doors, passages and unprotected stairs uses the
                ' protected-stair rule. For example, E = 300 and S = 20 give (300 - 60) / 160 =
                ' 1.5; E = 50 and S = 20 go negative and are held at 0.
                Case Else
                    .dAnchura = Math.Max((.iE_elemento_de_evacuacion - 3 * .dS_elemento_de_evacuacion) / 160, 0)
                    .sFormula = "E <= 3 S + 160 A"
            End Select
            ' Example: an unprotected stair with P = 250 gives 1.5625, which is stored and shown
            ' as 1.56.
            .dAnchura = Math.Round(.dAnchura, 2)
            Txt_anchura.Text = CStr(.dAnchura)
        End With
    End Sub

    Public Property ID_Escaleira() As Integer
        Get
            Return _elemento.iID_escaleira
        End Get
        Set(ByVal value As Integer)
            ' Changes only the stored element; no box shows this ID.
            _elemento.iID_escaleira = value
        End Set
    End Property

    Public Property ID_Porta() As Integer
        Get
            Return _elemento.iID_porta
        End Get
        Set(ByVal value As Integer)
            _elemento.iID_porta = value
        End Set
    End Property

    Public Property Posicion() As Integer
        Get
            Return _posicion
        End Get
        Set(ByVal value As Integer)
            _posicion = value
            _elemento.iPosicion = value
        End Set
    End Property

    Public Property idioma() As Idiomas.IdiomasUtilidades.Idiomas
        Get
            Return _idioma
        End Get
        Set(ByVal value As Idiomas.IdiomasUtilidades.Idiomas)
            _idioma = value
        End Set
    End Property

    Public Property Seleccionado() As Boolean
        Get
            Return _seleccionado
        End Get
        Set(ByVal value As Boolean)
            _seleccionado = value
            ' Only the colour changes; no event is raised here.
            If value Then Me.BackColor = _Color_seleccionado Else Me.BackColor = _Color_no_seleccionado
        End Set
    End Property

    ''' <summary>
    ''' The read-only type and width boxes are not in this list, so focusing them does not select
    ''' the row.
    ''' </summary>
    Private Sub Algo_colle_o_foco(ByVal sender As Object, ByVal e As EventArgs) Handles Txt_nome_elemento_de_evacuacion.GotFocus, Txt_P.GotFocus, Txt_E.GotFocus, Txt_S.GotFocus, Ccf_cumpre.GotFocus, Txt_anchura_proxecto.GotFocus
        RaiseEvent Evento_seleccionouse_o_control(Me)
    End Sub

    Private Sub Cambiou_un_dato(ByVal sender As Object, ByVal e As EventArgs) Handles Txt_nome_elemento_de_evacuacion.TextChanged, Txt_P.TextChanged, Txt_E.TextChanged, Txt_S.TextChanged, Ccf_cumpre.SelectedIndexChanged, Txt_anchura_proxecto.TextChanged
        ' Loads done through the Elemento_de_evacuacion setter end here.
        If _cargando Then Exit Sub
        Dim n As Integer
        Dim d As Double
        _elemento.sNome_elemento_de_evacucion = Txt_nome_elemento_de_evacuacion.Text
        ' TryParse leaves 0 on failure, so blank or non-numeric text is stored as 0. Parsing uses
        ' the current culture, the same one CStr uses when the setter fills the boxes.
        n = 0 : Integer.TryParse(Txt_P.Text, n) : _elemento.iP_elemento_de_evacuacion = n
        n = 0 : Integer.TryParse(Txt_E.Text, n) : _elemento.iE_elemento_de_evacuacion = n
        d = 0 : Double.TryParse(Txt_S.Text, d) : _elemento.dS_elemento_de_evacuacion = d
        d = 0 : Double.TryParse(Txt_anchura_proxecto.Text, d) : _elemento.dAnchura_proxecto = d
        _elemento.bCumpre_criterios_de_dimensionado = (Ccf_cumpre.SelectedIndex = 1)
        ' Recomputed before the event, so listeners reading Elemento_de_evacuacion already get the
        ' new width and formula.
        Calcular_anchura()
        RaiseEvent Evento_modificouse_o_control(Me)
    End Sub
End Class
