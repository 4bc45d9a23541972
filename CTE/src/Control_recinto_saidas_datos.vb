' Shows one room as a row of read-only name and occupancy boxes and two No/Sí lists, all filled
' from the Recinto_novo assigned to Recinto. During that load, _cargando makes the lists' change
' handlers return at once. As a result, only the user's own choices write back into the held
' record and raise Evento_cambiou_ccf_01 or Evento_cambiou_ccf_02. Focus on any of the four boxes
' marks the row selected, paints it and raises Evento_elemento_seleccionado. Unselecting is left
' to the owner through Seleccionado.
Imports Tipos_de_datos

''' <summary>
''' One room row of Control_saidas_recinto: the room's name, whether evacuation has to climb more
''' than 2 m (ccf_01), whether the evacuation height stays within 28 m (ccf_02), and its
''' occupancy. Saidas holds the room's exits as the owner hands them in.
''' </summary>
Public Class Control_recinto_saidas_datos
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Each event passes the row itself, so one handler can serve every row and read its Recinto
    ''' and Posicion.
    ''' </summary>
    Public Event Evento_cambiou_ccf_01(ByVal c As Control_recinto_saidas_datos)
    Public Event Evento_cambiou_ccf_02(ByVal c As Control_recinto_saidas_datos)
    Public Event Evento_elemento_seleccionado(ByVal c As Control_recinto_saidas_datos)

    ''' <summary>
    ''' Set from the record each time Recinto is assigned; nothing else in the row writes it.
    ''' </summary>
    Public Saidas As Estructuras.Recinto_saidas

    Friend WithEvents Txt_nome_recinto As New TextBox
    Friend WithEvents Ccf_01 As New ComboBox
    Friend WithEvents Ccf_02 As New ComboBox
    Friend WithEvents Txt_num_personas As New TextBox
    Friend WithEvents Control_advertencia_01 As New controles.control_advertencia
    Private _recinto As Estructuras.Recinto_novo
    Private _posicion As Integer
    Private _seleccionado As Boolean = False
    ''' <summary>
    ''' True only inside the Recinto setter, where it makes the SelectedIndexChanged handlers return
    ''' without touching the record.
    ''' </summary>
    Private _cargando As Boolean = False
    Private _idioma As Idiomas.IdiomasUtilidades.Idiomas
    Private _Color_seleccionado As Color = Color.FromArgb(92, 120, 143)
    Private _Color_no_seleccionado As Color = Color.White

    Public Sub New()
        Txt_nome_recinto.Name = "Txt_nome_recinto"
        Ccf_01.Name = "Ccf_01"
        Ccf_02.Name = "Ccf_02"
        Txt_num_personas.Name = "Txt_num_personas"
        Control_advertencia_01.Name = "Control_advertencia_01"
        Me.Size = New Size(770, 24)
        Me.BackColor = _Color_no_seleccionado
        Txt_nome_recinto.SetBounds(0, 1, 250, 22)
        Txt_nome_recinto.ReadOnly = True
        Ccf_01.SetBounds(254, 1, 150, 22)
        Ccf_02.SetBounds(408, 1, 150, 22)
        ' Index 0 is "No" and index 1 is "Sí"; the setter and the handlers below rely on that
        ' order to map a flag to an index and back.
        For Each c As ComboBox In New ComboBox() {Ccf_01, Ccf_02}
            c.DropDownStyle = ComboBoxStyle.DropDownList
            c.Items.AddRange(New Object() {"No", "Sí"})
        Next
        Txt_num_personas.SetBounds(562, 1, 100, 22)
        Txt_num_personas.ReadOnly = True
        Control_advertencia_01.SetBounds(666, 1, 22, 22)
        Control_advertencia_01.Visible = False
        Me.Controls.AddRange(New Control() {Txt_nome_recinto, Ccf_01, Ccf_02, Txt_num_personas, Control_advertencia_01})
    End Sub

    Public Property Recinto() As Estructuras.Recinto_novo
        Get
            Return _recinto
        End Get
        Set(ByVal value As Estructuras.Recinto_novo)
            _cargando = True
            _recinto = value
            Saidas = value.Saidas
            Txt_nome_recinto.Text = value.Nome_recinto
            ' A true flag gives index 1, "Sí", and a false one gives 0, "No".
            Ccf_01.SelectedIndex = IIf(value.bSalvar_altura_de_2_m, 1, 0)
            Ccf_02.SelectedIndex = IIf(value.bAltura_de_evacuacion, 1, 0)
            Txt_num_personas.Text = CStr(value.iRecinto_num_persoas)
            _cargando = False
        End Set
    End Property

    Public Property ID_recinto() As Integer
        Get
            Return _recinto.ID_recinto
        End Get
        Set(ByVal value As Integer)
            _recinto.ID_recinto = value
        End Set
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
        End Set
    End Property

    Public Property Seleccionado() As Boolean
        Get
            Return _seleccionado
        End Get
        Set(ByVal value As Boolean)
            ' Only a change of state repaints. The event is raised on the step to selected only,
            ' so setting True on a row that is already selected raises nothing.
            If value And Not _seleccionado Then
                _seleccionado = True
                Me.BackColor = _Color_seleccionado
                RaiseEvent Evento_elemento_seleccionado(Me)
            ElseIf Not value And _seleccionado Then
                _seleccionado = False
                Me.BackColor = _Color_no_seleccionado
            End If
        End Set
    End Property

    ''' <summary>
    ''' The warning control is not in this list, so focusing it does not select the row.
    ''' </summary>
    Private Sub Algo_colle_o_foco(ByVal sender As Object, ByVal e As EventArgs) Handles Txt_nome_recinto.GotFocus, Ccf_01.GotFocus, Ccf_02.GotFocus, Txt_num_personas.GotFocus
        Seleccionado = True
    End Sub

    Private Sub Ccf_01_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Ccf_01.SelectedIndexChanged
        If _cargando Then Exit Sub
        ' Index 1 gives True and index 0 gives False; the change lands in _recinto, which the
        ' owner reads back through Recinto.
        _recinto.bSalvar_altura_de_2_m = (Ccf_01.SelectedIndex = 1)
        RaiseEvent Evento_cambiou_ccf_01(Me)
    End Sub

    Private Sub Ccf_02_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Ccf_02.SelectedIndexChanged
        If _cargando Then Exit Sub
        _recinto.bAltura_de_evacuacion = (Ccf_02.SelectedIndex = 1)
        RaiseEvent Evento_cambiou_ccf_02(Me)
    End Sub
End Class
