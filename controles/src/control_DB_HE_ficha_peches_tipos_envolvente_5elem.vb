''' <summary>
''' Stacks a column of Control_DB_HE_ficha_paramentos_peches rows (five from the constructor) and
''' passes their focus, name and type events to the host, tagged with this group's envelope type and
''' with itself as sender. nuevo tears down and rebuilds the rows. Combo items and label side are
''' copied into each row that exists when those properties are set, so they must be set again after
''' a rebuild. Seleccionar and Deseleccionar highlight or clear a row by its index.
''' </summary>
Public Class control_DB_HE_ficha_peches_tipos_envolvente_5elem


#Region "Constructor"

    Public Sub New()
        ' El Diseñador de Windows Forms requiere esta llamada.
        InitializeComponent()
        Me.nuevo(5)


    End Sub

    ''' <summary>
    ''' Handlers are detached and old rows are disposed before the array is resized, so no discarded
    ''' row can still raise events to this control.
    ''' </summary>
    Public Sub nuevo(num_peches As Integer)
        _numPeches = num_peches
        If peches IsNot Nothing Then
            For Each viejo As Control_DB_HE_ficha_paramentos_peches In peches
                If viejo IsNot Nothing Then
                    RemoveHandler viejo.focus_peche, AddressOf PecheObterFoco
                    RemoveHandler viejo.CambioNomepeche, AddressOf CambiaNomePeche
                    RemoveHandler viejo.CambioTipo, AddressOf CambiaTipo
                    Me.Controls.Remove(viejo)
                    viejo.Dispose()
                End If
            Next
        End If
        ' Rows from an earlier call are removed above before the new ones are made. A count of 0
        ' gives an empty array, which the selection methods check for.
        ReDim Preserve peches(num_peches - 1)
        Dim p As Control_DB_HE_ficha_paramentos_peches
        For i As Integer = 0 To num_peches - 1
            p = New Control_DB_HE_ficha_paramentos_peches(i)
            ' Rows are placed one below another from their own height. With a height of 30, row 2
            ' sits at y = 62.
            p.Location = New Point(2, 2 + i * p.Height)
            p.Name = "peche" & i
            peches(i) = p
            AddHandler p.focus_peche, AddressOf PecheObterFoco
            AddHandler p.CambioNomepeche, AddressOf CambiaNomePeche
            AddHandler p.CambioTipo, AddressOf CambiaTipo
            Me.Controls.Add(p)

        Next
        Me.ResumeLayout(False)
    End Sub

#End Region

#Region "Eventos peches"
    Public Event evento_focus(tipo As Tipos_de_datos.Enumerados.Tipo_Paramento_Peche, id As Integer, ByVal sender As Object)
    Public Event evento_CambiaNome(tipo As Tipos_de_datos.Enumerados.Tipo_Paramento_Peche, id As Integer, ByVal sender As Object, nome As String)
    Public Event evento_CambiaTipo(tipo As Tipos_de_datos.Enumerados.Tipo_Paramento_Peche, id As Integer, ByVal sender As Object, nome As String)

    ''' <summary>
    ''' Rows report only their index. These relays add _tipoEnvolvente and Me so a listener shared
    ''' by several groups can tell which group the row belongs to.
    ''' </summary>
    Private Sub PecheObterFoco(id As Integer)
        RaiseEvent evento_focus(_tipoEnvolvente, id, Me)
    End Sub

    Private Sub CambiaNomePeche(nome As String, id As Integer)
        RaiseEvent evento_CambiaNome(_tipoEnvolvente, id, Me, nome)
    End Sub

    Private Sub CambiaTipo(nome As String, id As Integer)
        RaiseEvent evento_CambiaTipo(_tipoEnvolvente, id, Me, nome)
    End Sub
#End Region

#Region "Propiedades"


    Private _numPeches As Integer

    Private _tipoEnvolvente As Tipos_de_datos.Enumerados.Tipo_Paramento_Peche
    ''' <summary>
    ''' The value is read each time a relayed event is raised, so a change applies only to later
    ''' events.
    ''' </summary>
    Property TipoEnvolvente As Tipos_de_datos.Enumerados.Tipo_Paramento_Peche
        Get
            Return _tipoEnvolvente
        End Get
        Set(value As Tipos_de_datos.Enumerados.Tipo_Paramento_Peche)
            _tipoEnvolvente = value
        End Set
    End Property


    Public peches As control_DB_HE_ficha_paramentos_peches()


    Private _tipos_peche As String()

    ''' <summary>
    ''' Each current row loads the whole list into its combo. An empty list leaves the rows as they
    ''' were.
    ''' </summary>
    Property arrayTiposPeches As String()
        Get
            Return _tipos_peche
        End Get
        Set(value As String())
            _tipos_peche = value
            If _tipos_peche.Length > 0 And peches.Length > 0 Then
                For i As Integer = 0 To peches.Length - 1
                    peches(i).cargaCombo(_tipos_peche)
                Next
            End If
        End Set
    End Property
    Private _porcentaxeOcos As String

    ''' <summary>
    ''' Porcentaxe aproximado de ocos
    ''' </summary>
    Public Property PorcentaxeOcos As String
        Get
            Return _porcentaxeOcos
        End Get
        Set(value As String)
            _porcentaxeOcos = value
        End Set
    End Property

    Private _label_izda As Boolean = False
    Public Property label_izda As Boolean
        Get
            Return _label_izda
        End Get
        Set(value As Boolean)
            _label_izda = value
            ' Copies the setting into every current row. Rows made later by nuevo do not get it.
            For i As Integer = 0 To peches.Length - 1
                peches(i).label_izda = _label_izda
            Next
        End Set
    End Property


#End Region


#Region "Seleccion paramentos"

    ''' <summary>
    ''' The Length check only covers an empty array. The id must still be between 0 and
    ''' peches.Length - 1.
    ''' </summary>
    Public Sub Deseleccionar(id As Integer)
        If peches.Length > 0 Then
            Me.peches(id).BackColor = Color.White
            Me.peches(id).BorderStyle = BorderStyle.None
        End If

    End Sub
    Public Sub Seleccionar(id As Integer)
        If peches.Length > 0 Then
            Me.peches(id).BackColor = Color.FromArgb(226, 236, 242)
            Me.peches(id).BorderStyle = BorderStyle.FixedSingle
        End If
    End Sub

#End Region

End Class
