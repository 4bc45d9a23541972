' Keeps one Recinto_saida value and shows it in four child controls laid out side by side in a
' 770-pixel row. The Saida setter fills those controls while _cargando is set, so the change
' handlers fired by that filling return early. After loading, each handler copies its control's
' value into _saida. Focus on any child sets Seleccionado, which recolours the row and raises the
' selection event only when the row goes from unselected to selected.
Imports Tipos_de_datos

''' <summary>
''' One exit row of Control_saidas_recinto: the exit's name, its kind, the occupants assigned to
''' it and whether it is a door. Each change updates Saida and raises its event.
''' </summary>
Public Class Control_datos_saida_recinto
    Inherits System.Windows.Forms.UserControl

    Public Event Evento_Cambiou_o_nome_da_saida(ByVal c As Control_datos_saida_recinto)
    Public Event Evento_Cambiou_o_tipo_da_saida(ByVal c As Control_datos_saida_recinto)
    Public Event Evento_Cambiou_os_ocupantes_da_saida(ByVal c As Control_datos_saida_recinto)
    Public Event Evento_Cambiou_porta_da_saida(ByVal c As Control_datos_saida_recinto)
    Public Event Evento_elemento_seleccionado(ByVal c As Control_datos_saida_recinto)

    Friend WithEvents Txt_nome_saida As New TextBox
    Friend WithEvents Ccf_tipo_saida As New ComboBox
    Friend WithEvents Txt_ocupantes As New TextBox
    Friend WithEvents Ccf_porta As New ComboBox
    Private _saida As Estructuras.Recinto_saida
    Private _posicion As Integer
    Private _seleccionado As Boolean = False
    ''' <summary>
    ''' True only inside the Saida setter. It is what lets programmatic filling of the controls pass
    ''' without counting as a user edit.
    ''' </summary>
    Private _cargando As Boolean = False
    Private _idioma As Idiomas.IdiomasUtilidades.Idiomas
    Private _Color_seleccionado As Color = Color.FromArgb(92, 120, 143)
    Private _Color_no_seleccionado As Color = Color.White

    Public Sub New()
        Txt_nome_saida.Name = "Txt_nome_saida"
        Ccf_tipo_saida.Name = "Ccf_tipo_saida"
        Txt_ocupantes.Name = "Txt_ocupantes"
        Ccf_porta.Name = "Ccf_porta"
        Me.Size = New Size(770, 24)
        Me.BackColor = _Color_no_seleccionado
        Txt_nome_saida.SetBounds(0, 1, 250, 22)
        Ccf_tipo_saida.SetBounds(254, 1, 200, 22)
        Ccf_tipo_saida.DropDownStyle = ComboBoxStyle.DropDownList
        Ccf_tipo_saida.Items.AddRange(New Object() {"Salida de recinto", "Salida de planta", "Salida de edificio"})
        Txt_ocupantes.SetBounds(458, 1, 100, 22)
        Ccf_porta.SetBounds(562, 1, 100, 22)
        Ccf_porta.DropDownStyle = ComboBoxStyle.DropDownList
        Ccf_porta.Items.AddRange(New Object() {"No", "Sí"})
        Me.Controls.AddRange(New Control() {Txt_nome_saida, Ccf_tipo_saida, Txt_ocupantes, Ccf_porta})
    End Sub

    Public Property Saida() As Estructuras.Recinto_saida
        Get
            Return _saida
        End Get
        Set(ByVal value As Estructuras.Recinto_saida)
            _cargando = True
            _saida = value
            Txt_nome_saida.Text = value.sSaida_nome
            ' IndexOf gives -1 when sSaida_tipo matches none of the three item texts, and index -1
            ' leaves the combo with no selection. For example, "Salida de planta" gives 1.
            Ccf_tipo_saida.SelectedIndex = Ccf_tipo_saida.Items.IndexOf(value.sSaida_tipo)
            Txt_ocupantes.Text = CStr(value.iSaida_ocupantes)
            ' True selects index 1 ("Sí") and False selects index 0 ("No").
            ' Ccf_porta_SelectedIndexChanged relies on this same mapping.
            Ccf_porta.SelectedIndex = IIf(value.bE_porta, 1, 0)
            _cargando = False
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
            ' Only real transitions act. Focusing a second child of a row that is already selected
            ' raises nothing, and deselecting raises no event at all.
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

    Private Sub Algo_colle_o_foco(ByVal sender As Object, ByVal e As EventArgs) Handles Txt_nome_saida.GotFocus, Ccf_tipo_saida.GotFocus, Txt_ocupantes.GotFocus, Ccf_porta.GotFocus
        Seleccionado = True
    End Sub

    Private Sub Txt_nome_saida_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Txt_nome_saida.TextChanged
        If _cargando Then Exit Sub
        _saida.sSaida_nome = Txt_nome_saida.Text
        RaiseEvent Evento_Cambiou_o_nome_da_saida(Me)
    End Sub

    Private Sub Ccf_tipo_saida_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Ccf_tipo_saida.SelectedIndexChanged
        If _cargando Then Exit Sub
        ' Both the item text and its index are stored. The index follows the item order: 0 is
        ' recinto, 1 is planta and 2 is edificio.
        _saida.sSaida_tipo = Ccf_tipo_saida.Text
        _saida.eSaida_tipo = Ccf_tipo_saida.SelectedIndex
        RaiseEvent Evento_Cambiou_o_tipo_da_saida(Me)
    End Sub

    Private Sub Txt_ocupantes_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Txt_ocupantes.TextChanged
        If _cargando Then Exit Sub
        Dim n As Integer = 0
        ' On a failed parse n is left at 0. Empty or non-numeric text such as "12a" therefore
        ' stores 0 occupants, while the text box still shows what was typed.
        Integer.TryParse(Txt_ocupantes.Text, n)
        _saida.iSaida_ocupantes = n
        RaiseEvent Evento_Cambiou_os_ocupantes_da_saida(Me)
    End Sub

    Private Sub Ccf_porta_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Ccf_porta.SelectedIndexChanged
        If _cargando Then Exit Sub
        ' Only index 1 ("Sí") counts as a door. Index 0, or -1 when nothing is selected, stores
        ' False.
        _saida.bE_porta = (Ccf_porta.SelectedIndex = 1)
        RaiseEvent Evento_Cambiou_porta_da_saida(Me)
    End Sub
End Class
