' Shows one occupancy row built from an Estructuras.Densidade_de_ocupacion: the use and zone
' texts, the surface, the m2 per person and the number of persons. Only the surface box can be
' edited. Assigning Densidade_de_ocupacion fills the boxes and runs Calcular, which takes the m2
' per person from the use type and divides the surface by it, rounding up. Editing the surface
' writes it back into the held structure, recalculates, and raises the surface and persons events.
' Focus on the surface marks the row selected and raises Densidade_got_focus; nothing here clears
' the selection, so the container has to.
Imports Tipos_de_datos

''' <summary>
''' One row of Control_densidades_de_ocupacion_SI: a use, its zone, the surface, the m2 per person
''' of DB-SI 3 table 2.1 for that use and the persons it gives, rounded up.
''' </summary>
Public Class control_datos_densidade
    Inherits System.Windows.Forms.UserControl

    Public Event Densidade_got_focus(ByVal c As control_datos_densidade)
    Public Event Cambiou_Numero_de_persoas(ByVal c As control_datos_densidade)
    Public Event Cambiou_a_superficie(ByVal c As control_datos_densidade)

    Friend Txt_uso As New TextBox
    Friend Txt_zona As New TextBox
    Friend WithEvents Txt_superficie As New TextBox
    Friend Txt_m2_persoa As New TextBox
    Friend Txt_numero_persoas As New TextBox
    Private _densidade As Estructuras.Densidade_de_ocupacion
    Private _posicion As Integer
    Private _seleccionado As Boolean = False
    Private _cargando As Boolean = False
    Private _idioma As Idiomas.IdiomasUtilidades.Idiomas
    Private _Color_seleccionado As Color = Color.FromArgb(92, 120, 143)
    Private _Color_no_seleccionado As Color = Color.White

    Public Sub New()
        Txt_uso.Name = "Txt_uso"
        Txt_zona.Name = "Txt_zona"
        Txt_superficie.Name = "Txt_superficie"
        Txt_m2_persoa.Name = "Txt_m2_persoa"
        Txt_numero_persoas.Name = "Txt_numero_persoas"
        Me.Size = New Size(700, 24)
        Me.BackColor = _Color_no_seleccionado
        Txt_uso.SetBounds(0, 1, 200, 22)
        Txt_zona.SetBounds(202, 1, 200, 22)
        Txt_superficie.SetBounds(404, 1, 90, 22)
        Txt_m2_persoa.SetBounds(496, 1, 90, 22)
        Txt_numero_persoas.SetBounds(588, 1, 90, 22)
        ' Every box except the surface is read-only, since their values come from the use type and
        ' from Calcular.
        For Each t As TextBox In New TextBox() {Txt_uso, Txt_zona, Txt_m2_persoa, Txt_numero_persoas}
            t.ReadOnly = True
        Next
        Me.Controls.AddRange(New Control() {Txt_uso, Txt_zona, Txt_superficie, Txt_m2_persoa, Txt_numero_persoas})
    End Sub

    ''' <summary>
    ''' m2 per person of the use (DB-SI 3 table 2.1): offices, 10.
    ''' </summary>
    Public Shared Function Get_m2_persoa(ByVal tipo As Enumerados.tipos_de_usos) As Double
        ' Only the offices use has a figure; any other use returns 0, which Calcular turns into 0
        ' persons instead of dividing by zero.
        Select Case tipo
            Case Enumerados.tipos_de_usos.Servicio_Administrativo_Y_De_Gestion_De_Edificios_U_Oficinas_En_General
                Return 10
        End Select
        Return 0
    End Function

    Public Shared Function Get_Texto_Uso(ByVal tipo As Enumerados.tipos_de_usos, ByVal idioma As Idiomas.IdiomasUtilidades.Idiomas) As String
        ' The texts are fixed Spanish strings, and a use that is not listed gives an empty string.
        Select Case tipo
            Case Enumerados.tipos_de_usos.Servicio_Administrativo_Y_De_Gestion_De_Edificios_U_Oficinas_En_General
                Return "Administrativo"
        End Select
        Return ""
    End Function

    Public Shared Function Get_Texto_Zona(ByVal tipo As Enumerados.tipos_de_usos, ByVal idioma As Idiomas.IdiomasUtilidades.Idiomas) As String
        Select Case tipo
            Case Enumerados.tipos_de_usos.Servicio_Administrativo_Y_De_Gestion_De_Edificios_U_Oficinas_En_General
                Return "Plantas o zonas de oficinas"
        End Select
        Return ""
    End Function

    Public Property Densidade_de_ocupacion() As Estructuras.Densidade_de_ocupacion
        Get
            Return _densidade
        End Get
        Set(ByVal value As Estructuras.Densidade_de_ocupacion)
            ' Writing Txt_superficie below fires its TextChanged; this flag makes that handler
            ' exit, so loading a row raises no change events.
            _cargando = True
            _densidade = value
            Txt_uso.Text = value.uso
            Txt_zona.Text = value.zona
            Txt_superficie.Text = CStr(value.superfice)
            ' Calcular overwrites whatever m2_persona and numero_personas the assigned value
            ' carried, deriving both from tipo_uso and superfice.
            Calcular()
            _cargando = False
        End Set
    End Property

    Private Sub Calcular()
        _densidade.m2_persona = Get_m2_persoa(_densidade.tipo_uso)
        If _densidade.m2_persona > 0 Then
            ' The count is rounded up so that a part of a person counts as one: 125 m2 at 10 m2
            ' per person is 12.5, which gives 13.
            _densidade.numero_personas = CInt(Math.Ceiling(_densidade.superfice / _densidade.m2_persona))
        Else
            _densidade.numero_personas = 0
        End If
        Txt_m2_persoa.Text = CStr(_densidade.m2_persona)
        Txt_numero_persoas.Text = CStr(_densidade.numero_personas)
    End Sub

    Public ReadOnly Property Superficie() As Double
        Get
            Return _densidade.superfice
        End Get
    End Property

    Public ReadOnly Property Numero_de_personas() As Integer
        Get
            Return _densidade.numero_personas
        End Get
    End Property

    Public Property Posicion() As Integer
        Get
            Return _posicion
        End Get
        Set(ByVal value As Integer)
            _posicion = value
        End Set
    End Property

    Public Property idioma() As Idiomas.IdiomasUtilidades.Idiomas
        Get
            Return _idioma
        End Get
        Set(ByVal value As Idiomas.IdiomasUtilidades.Idiomas)
            _idioma = value
            ' The texts are rebuilt from tipo_uso, so set this after Densidade_de_ocupacion; that
            ' setter writes value.uso and value.zona into the boxes and would replace these.
            _densidade.uso = Get_Texto_Uso(_densidade.tipo_uso, value)
            _densidade.zona = Get_Texto_Zona(_densidade.tipo_uso, value)
            Txt_uso.Text = _densidade.uso
            Txt_zona.Text = _densidade.zona
        End Set
    End Property

    Public Property Seleccionado() As Boolean
        Get
            Return _seleccionado
        End Get
        Set(ByVal value As Boolean)
            _seleccionado = value
            If value Then Me.BackColor = _Color_seleccionado Else Me.BackColor = _Color_no_seleccionado
        End Set
    End Property

    Private Sub Txt_superficie_GotFocus(ByVal sender As Object, ByVal e As EventArgs) Handles Txt_superficie.GotFocus
        ' Only focus on the surface box selects the row; the read-only boxes do not.
        Seleccionado = True
        RaiseEvent Densidade_got_focus(Me)
    End Sub

    Private Sub Txt_superficie_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Txt_superficie.TextChanged
        If _cargando Then Exit Sub
        Dim d As Double = 0
        ' Text that does not parse, including an empty box, leaves d at 0, so the row is marked
        ' vacio and its persons drop to 0.
        Double.TryParse(Txt_superficie.Text, d)
        _densidade.superfice = d
        _densidade.vacio = d <= 0
        Calcular()
        ' Both events fire on every edit, even when the count does not change: 121 m2 and 125 m2
        ' both give 13 persons.
        RaiseEvent Cambiou_a_superficie(Me)
        RaiseEvent Cambiou_Numero_de_persoas(Me)
    End Sub
End Class
