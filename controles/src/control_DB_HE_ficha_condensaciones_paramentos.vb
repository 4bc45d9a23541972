Imports Tipos_de_datos

''' <summary>
''' One row of the DB-HE condensation sheet (CTE's Form_DB_HE): the type of envelope element, the
''' hygrometry class of the building, the surface factors fRsi and fRsmin, and, for each of the
''' element's first seven layers, the saturation pressure Psat and the vapour pressure Pn at the
''' layer's inner face. calcula_Presions works them out from the element's build-up (Peche) and
''' the temperatures given by Ponher_Temperaturas, the way PanelGraficoPeches draws them: the
''' temperature falls through each layer in proportion to its thermal resistance, and the vapour
''' pressure in proportion to its thickness times its vapour resistivity. The warning shows where
''' there is condensation (fRsi below fRsmin, or Pn above Psat) or nothing to work out.
''' Every value the user or the calculation puts in a box is raised to the form as an event.
''' </summary>
Public Class control_DB_HE_ficha_condensaciones_paramentos
    Inherits System.Windows.Forms.UserControl

    Private Const NUMERO_CAPAS As Integer = 7

    Public Event CambiaTipo(ByVal menu As String, ByVal sender As Object)
    Public Event CambiaHigrometria(ByVal menu As String, ByVal sender As Object)
    Public Event CambiaFrsi(ByVal menu As String, ByVal sender As Object)
    Public Event CambiaFrsmin(ByVal menu As String, ByVal sender As Object)
    Public Event CambiaPsat_capa(ByVal menu As String, ByVal sender As Object, ByVal indice As Integer)
    Public Event CambiaPn_capa(ByVal menu As String, ByVal sender As Object, ByVal indice As Integer)
    Public Event EventEditaPeche(ByVal sender As Object)

    Public WithEvents ccf_tipos As New control_combo_flat
    Public WithEvents ccf_higrometria As New control_combo_flat
    Private WithEvents txt_frsi As New TextBox
    Private txt_frsmin As New TextBox
    Private txt_psat(NUMERO_CAPAS - 1) As TextBox
    Private txt_pn(NUMERO_CAPAS - 1) As TextBox
    Private aviso As New control_advertencia
    Private WithEvents lnk_editar As New LinkLabel

    ''' <summary>
    ''' The names of the build-ups that go with the items of ccf_tipos, in the same order.
    ''' </summary>
    Public array_Nomes_Peches() As String = New String() {}
    Public conexionP As OleDb.OleDbConnection

    Private _peche As Estructuras.peche
    Private _tipo As String = ""
    Private _frsmin As Double
    Private _t_exterior As Double
    Private _t_interior As Double
    Private _hr_exterior As Double
    ''' <summary>
    ''' While True the boxes are being filled by code, and only the value events are raised.
    ''' </summary>
    Private _enchendo As Boolean = False

    Public Sub New()
        MyBase.New()
        Me.Size = New Size(764, 56)
        ccf_tipos.SetBounds(0, 16, 170, 21)
        ccf_higrometria.SetBounds(174, 16, 40, 21)
        ccf_higrometria.DropDownStyle = ComboBoxStyle.DropDownList
        txt_frsi.SetBounds(218, 16, 44, 20)
        txt_frsmin.SetBounds(266, 16, 44, 20)
        txt_frsmin.ReadOnly = True
        Me.Controls.AddRange(New Control() {ccf_tipos, ccf_higrometria, txt_frsi, txt_frsmin})
        For i As Integer = 0 To NUMERO_CAPAS - 1
            txt_psat(i) = New TextBox With {.Tag = i + 1}
            txt_pn(i) = New TextBox With {.Tag = i + 1}
            txt_psat(i).SetBounds(314 + i * 56, 4, 52, 20)
            txt_pn(i).SetBounds(314 + i * 56, 28, 52, 20)
            AddHandler txt_psat(i).TextChanged, AddressOf txt_psat_TextChanged
            AddHandler txt_pn(i).TextChanged, AddressOf txt_pn_TextChanged
            Me.Controls.Add(txt_psat(i))
            Me.Controls.Add(txt_pn(i))
        Next
        aviso.SetBounds(708, 16, 24, 24)
        aviso.Visible = False
        lnk_editar.SetBounds(736, 18, 24, 20)
        lnk_editar.Text = "..."
        Me.Controls.Add(aviso)
        Me.Controls.Add(lnk_editar)
    End Sub

#Region "Propiedades"

    Public Property Peche() As Estructuras.peche
        Get
            Return _peche
        End Get
        Set(ByVal value As Estructuras.peche)
            _peche = value
        End Set
    End Property

    ''' <summary>
    ''' The type of element chosen; shown in ccf_tipos without raising CambiaTipo.
    ''' </summary>
    Public Property Tipo() As String
        Get
            Return _tipo
        End Get
        Set(ByVal value As String)
            _tipo = If(value, "")
            If ccf_tipos.Text <> _tipo Then
                _enchendo = True
                ccf_tipos.Text = _tipo
                _enchendo = False
            End If
        End Set
    End Property

    Public Property Higrotermia() As String
        Get
            Return ccf_higrometria.Text
        End Get
        Set(ByVal value As String)
            _enchendo = True
            ccf_higrometria.Text = If(value, "")
            _enchendo = False
        End Set
    End Property

    Public Property Frsi() As Double
        Get
            Return Valor(txt_frsi.Text)
        End Get
        Set(ByVal value As Double)
            txt_frsi.Text = value.ToString("0.00")
        End Set
    End Property

    Public Property Frsmin() As Double
        Get
            Return _frsmin
        End Get
        Set(ByVal value As Double)
            _frsmin = value
            txt_frsmin.Text = value.ToString("0.00")
            RaiseEvent CambiaFrsmin(txt_frsmin.Text, Me)
        End Set
    End Property

    Public Property Psat_1() As Double
        Get
            Return Valor(txt_psat(0).Text)
        End Get
        Set(ByVal value As Double)
            txt_psat(0).Text = value.ToString("0.00")
        End Set
    End Property
    Public Property Psat_2() As Double
        Get
            Return Valor(txt_psat(1).Text)
        End Get
        Set(ByVal value As Double)
            txt_psat(1).Text = value.ToString("0.00")
        End Set
    End Property
    Public Property Psat_3() As Double
        Get
            Return Valor(txt_psat(2).Text)
        End Get
        Set(ByVal value As Double)
            txt_psat(2).Text = value.ToString("0.00")
        End Set
    End Property
    Public Property Psat_4() As Double
        Get
            Return Valor(txt_psat(3).Text)
        End Get
        Set(ByVal value As Double)
            txt_psat(3).Text = value.ToString("0.00")
        End Set
    End Property
    Public Property Psat_5() As Double
        Get
            Return Valor(txt_psat(4).Text)
        End Get
        Set(ByVal value As Double)
            txt_psat(4).Text = value.ToString("0.00")
        End Set
    End Property
    Public Property Psat_6() As Double
        Get
            Return Valor(txt_psat(5).Text)
        End Get
        Set(ByVal value As Double)
            txt_psat(5).Text = value.ToString("0.00")
        End Set
    End Property
    Public Property Psat_7() As Double
        Get
            Return Valor(txt_psat(6).Text)
        End Get
        Set(ByVal value As Double)
            txt_psat(6).Text = value.ToString("0.00")
        End Set
    End Property

    Public Property Pn_1() As Double
        Get
            Return Valor(txt_pn(0).Text)
        End Get
        Set(ByVal value As Double)
            txt_pn(0).Text = value.ToString("0.00")
        End Set
    End Property
    Public Property Pn_2() As Double
        Get
            Return Valor(txt_pn(1).Text)
        End Get
        Set(ByVal value As Double)
            txt_pn(1).Text = value.ToString("0.00")
        End Set
    End Property
    Public Property Pn_3() As Double
        Get
            Return Valor(txt_pn(2).Text)
        End Get
        Set(ByVal value As Double)
            txt_pn(2).Text = value.ToString("0.00")
        End Set
    End Property
    Public Property Pn_4() As Double
        Get
            Return Valor(txt_pn(3).Text)
        End Get
        Set(ByVal value As Double)
            txt_pn(3).Text = value.ToString("0.00")
        End Set
    End Property
    Public Property Pn_5() As Double
        Get
            Return Valor(txt_pn(4).Text)
        End Get
        Set(ByVal value As Double)
            txt_pn(4).Text = value.ToString("0.00")
        End Set
    End Property
    Public Property Pn_6() As Double
        Get
            Return Valor(txt_pn(5).Text)
        End Get
        Set(ByVal value As Double)
            txt_pn(5).Text = value.ToString("0.00")
        End Set
    End Property
    Public Property Pn_7() As Double
        Get
            Return Valor(txt_pn(6).Text)
        End Get
        Set(ByVal value As Double)
            txt_pn(6).Text = value.ToString("0.00")
        End Set
    End Property

#End Region

#Region "Calculo"

    ''' <summary>
    ''' Exterior temperature and relative humidity (in %) of the place, and interior temperature.
    ''' </summary>
    Public Sub Ponher_Temperaturas(ByVal T_ext As Double, ByVal T_int As Double, ByVal Hr_ext As Double)
        _t_exterior = T_ext
        _t_interior = T_int
        _hr_exterior = Hr_ext
    End Sub

    ''' <summary>
    ''' fRsi = 1 - 0,25 U of the build-up (for a thermal bridge, of the bridge's own build-up);
    ''' the warning shows when it falls below fRsmin.
    ''' </summary>
    Public Sub calcula_Frsi(ByVal ponte_termico As Boolean)
        Frsi = 1 - 0.25 * _peche.Kc
        aviso_visible(Frsi < _frsmin)
    End Sub

    ''' <summary>
    ''' Works out fRsi and, layer by layer from the outside, the saturation and vapour pressures;
    ''' the interior relative humidity follows the hygrometry class (3 or less 55 %, 4 62 %, 5 70 %).
    ''' </summary>
    Public Sub calcula_Presions(ByVal ponte_termico As Boolean)
        calcula_Frsi(ponte_termico)
        Dim capas As Integer = Math.Min(_peche.num_materiais, NUMERO_CAPAS)
        If _peche.materiais Is Nothing Or capas = 0 Then
            borrar_presions(True)
            Exit Sub
        End If
        Dim salto As Double = _t_interior - _t_exterior
        Dim suma_sd As Double = 0
        For i As Integer = 0 To capas - 1
            suma_sd += _peche.materiais(i).grosor / 100 * Valor(_peche.materiais(i).resistividade)
        Next
        Dim hr_interior As Double = 55
        Select Case Val(ccf_higrometria.Text)
            Case 4
                hr_interior = 62
            Case 5
                hr_interior = 70
        End Select
        Dim p_exterior As Double = PanelGraficoPeches.pasar_Temp_a_presionSat(_t_exterior) * _hr_exterior / 100
        Dim p_interior As Double = PanelGraficoPeches.pasar_Temp_a_presionSat(_t_interior) * hr_interior / 100

        Dim temperatura As Double = _t_exterior + _peche.He * _peche.Kc * salto
        Dim presion As Double = p_exterior
        Dim condensa As Boolean = Frsi < _frsmin
        For i As Integer = 0 To NUMERO_CAPAS - 1
            If i < capas Then
                With _peche.materiais(i)
                    If .conductividade > 0 Then temperatura += .grosor / 100 / .conductividade * _peche.Kc * salto
                    If suma_sd > 0 Then presion += .grosor / 100 * Valor(.resistividade) / suma_sd * (p_interior - p_exterior)
                End With
                Dim psat As Double = PanelGraficoPeches.pasar_Temp_a_presionSat(temperatura)
                txt_psat(i).Text = psat.ToString("0.00")
                txt_pn(i).Text = presion.ToString("0.00")
                If presion > psat Then condensa = True
            Else
                txt_psat(i).Text = ""
                txt_pn(i).Text = ""
            End If
        Next
        aviso_visible(condensa)
    End Sub

    ''' <summary>
    ''' Empties the pressures; aviso says whether the warning is to show (a build-up with nothing
    ''' to work out) or not.
    ''' </summary>
    Public Sub borrar_presions(ByVal aviso As Boolean)
        For i As Integer = 0 To NUMERO_CAPAS - 1
            txt_psat(i).Text = ""
            txt_pn(i).Text = ""
        Next
        aviso_visible(aviso)
    End Sub

    Public Sub aviso_visible(ByVal visible As Boolean)
        aviso.Visible = visible
    End Sub

    ''' <summary>
    ''' Leaves the row as new: no type, no build-up, no values.
    ''' </summary>
    Public Sub limpar_calculo_condensacion()
        Tipo = ""
        _peche = New Estructuras.peche
        txt_frsi.Text = ""
        borrar_presions(False)
    End Sub

#End Region

#Region "Eventos"

    Private Sub ccf_tipos_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ccf_tipos.SelectedIndexChanged
        If _enchendo Then Exit Sub
        _tipo = ccf_tipos.Text
        RaiseEvent CambiaTipo(ccf_tipos.Text, Me)
    End Sub

    Private Sub ccf_higrometria_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ccf_higrometria.SelectedIndexChanged
        If _enchendo Then Exit Sub
        RaiseEvent CambiaHigrometria(ccf_higrometria.Text, Me)
    End Sub

    Private Sub txt_frsi_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txt_frsi.TextChanged
        RaiseEvent CambiaFrsi(txt_frsi.Text, Me)
    End Sub

    Private Sub txt_psat_TextChanged(ByVal sender As Object, ByVal e As EventArgs)
        RaiseEvent CambiaPsat_capa(sender.Text, Me, sender.Tag)
    End Sub

    Private Sub txt_pn_TextChanged(ByVal sender As Object, ByVal e As EventArgs)
        RaiseEvent CambiaPn_capa(sender.Text, Me, sender.Tag)
    End Sub

    Private Sub lnk_editar_LinkClicked(ByVal sender As Object, ByVal e As LinkLabelLinkClickedEventArgs) Handles lnk_editar.LinkClicked
        RaiseEvent EventEditaPeche(Me)
    End Sub

#End Region

    Private Shared Function Valor(ByVal texto As String) As Double
        Dim resultado As Double
        If Double.TryParse(texto, resultado) Then Return resultado
        Return 0
    End Function

End Class
