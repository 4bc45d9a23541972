''' <summary>
''' Stacks a number of row controls vertically and relays each row's events upward, adding the
''' envelope type held in TipoEnvolvente and this container as sender. nuevo rebuilds the rows and
''' gives each one an id equal to its array index. Because of this, the id carried by any relayed
''' event can be passed straight back to Seleccionar or Deseleccionar to highlight that row. Type
''' lists and label alignment are pushed only to the rows that exist when those properties are set,
''' so rows made by a later nuevo call do not receive them.
''' </summary>
Public Class control_DB_HE_ficha_peches_tipos_envolvente

    'declaraciondefine de los eventos que volveran a la pantalla principal'
    Public Event evento_CambiaNome(ByVal tipo As Tipos_de_datos.Enumerados.Tipo_Paramento_Peche, ByVal id As Integer, ByVal sender As Object, ByVal nome As String)
    Public Event evento_Tipo(ByVal tipo As Tipos_de_datos.Enumerados.Tipo_Paramento_Peche, ByVal id As Integer, ByVal sender As Object, ByVal nome As String)
    Public Event evento_focus(ByVal tipo As Tipos_de_datos.Enumerados.Tipo_Paramento_Peche, ByVal id As Integer, ByVal sender As Object)
    Public Event evento_perde_foco(ByVal tipo As Tipos_de_datos.Enumerados.Tipo_Paramento_Peche, ByVal id As Integer, ByVal sender As Object)
    'definicion de los componentes'
    Public peches() As control_DB_HE_ficha_paramentos_peches
    Private _numPeches As Integer
    Private _tipoEnvolvente As Tipos_de_datos.Enumerados.Tipo_Paramento_Peche
    Private _tipos_peche() As String
    Private _porcentaxeOcos As String = ""
    Private _label_izda As Boolean = False
    Public Sub New()
        InitializeComponent()
        ' Starts with three rows.
        Me.nuevo(3)
    End Sub
    Public Sub nuevo(ByVal num_peches As Integer)
        'retirada de los elementos anteriores
        If Me.peches IsNot Nothing Then
            ' Each old row is unhooked before disposal so it can no longer call the relay
            ' handlers. It is also removed from Controls so it stops being drawn.
            For Each viejo As control_DB_HE_ficha_paramentos_peches In Me.peches
                If viejo IsNot Nothing Then
                    RemoveHandler viejo.focus_peche, AddressOf PecheObterFoco
                    RemoveHandler viejo.CambioNomepeche, AddressOf CambiaNomePeche
                    RemoveHandler viejo.CambioTipo, AddressOf CambiaTipo
                    RemoveHandler viejo.perde_focus, AddressOf perde_foco
                    Me.Controls.Remove(viejo)
                    viejo.Dispose()
                End If
            Next
        End If
        'redimensionado de la matriz mas el nuevo elemento
        Me._numPeches = num_peches
        ' Every slot from 0 to num_peches - 1 is overwritten below, so preserved entries never
        ' survive. A num_peches of 0 gives an empty array and no rows.
        ReDim Preserve Me.peches(num_peches - 1)
        'generacion de nuevos elementos
        Dim i As Integer
        Dim oque As control_DB_HE_ficha_paramentos_peches
        For i = 0 To num_peches - 1
            ' The loop index becomes the row id, matching the row's position in peches.
            oque = New control_DB_HE_ficha_paramentos_peches(i)
            ' Rows sit one row height apart after a 2-pixel margin; with a 24-pixel row, row 2 is
            ' placed at y = 50.
            oque.Location = New Point(2, 2 + i * oque.Height)
            oque.Name = "peche" & CStr(i)
            Me.peches(i) = oque
            AddHandler oque.focus_peche, AddressOf PecheObterFoco
            AddHandler oque.CambioNomepeche, AddressOf CambiaNomePeche
            AddHandler oque.CambioTipo, AddressOf CambiaTipo
            AddHandler oque.perde_focus, AddressOf perde_foco
            Me.Controls.Add(oque)
        Next
        Me.ResumeLayout(False)
    End Sub
    'declaracion de los eventos de la ventana de los peches'
    Private Sub PecheObterFoco(ByVal id As Integer)
        ' The row id is forwarded unchanged with the current envelope type, so changing
        ' TipoEnvolvente affects only later events.
        RaiseEvent evento_focus(Me._tipoEnvolvente, id, Me)
    End Sub
    Private Sub perde_foco(ByVal id As Integer)
        RaiseEvent evento_perde_foco(Me._tipoEnvolvente, id, Me)
    End Sub
    Private Sub CambiaNomePeche(ByVal nome As String, ByVal id As Integer)
        RaiseEvent evento_CambiaNome(Me._tipoEnvolvente, id, Me, nome)
    End Sub
    Private Sub CambiaTipo(ByVal nome As String, ByVal id As Integer)
        ' The row passes the selected type text, which is relayed here as nome.
        RaiseEvent evento_Tipo(Me._tipoEnvolvente, id, Me, nome)
    End Sub
    Public Property TipoEnvolvente() As Tipos_de_datos.Enumerados.Tipo_Paramento_Peche
        Get
            Return Me._tipoEnvolvente
        End Get
        Set(ByVal Value As Tipos_de_datos.Enumerados.Tipo_Paramento_Peche)
            Me._tipoEnvolvente = Value
        End Set
    End Property
    Public Property arrayTiposPeches() As String()
        Get
            Return Me._tipos_peche
        End Get
        Set(ByVal Value As String())
            Me._tipos_peche = Value
            ' Every row gets the same array; a one-element array makes each row show a fixed
            ' caption instead of a combo.
            If (Me._tipos_peche.Length > 0 And Me.peches.Length > 0) Then
                Dim i As Integer
                For i = 0 To Me.peches.Length - 1
                    Me.peches(i).cargaCombo(Me._tipos_peche)
                Next
            End If
        End Set
    End Property
    Public Property PorcentaxeOcos() As String
        Get
            Return Me._porcentaxeOcos
        End Get
        Set(ByVal Value As String)
            Me._porcentaxeOcos = Value
        End Set
    End Property
    Public Property label_izda() As Boolean
        Get
            Return Me._label_izda
        End Get
        Set(ByVal Value As Boolean)
            Me._label_izda = Value
            'dar valor a los controles que renderizan'
            Dim i As Integer
            For i = 0 To Me.peches.Length - 1
                ' Each row applies its own alignment and width rule.
                Me.peches(i).label_izda = Me._label_izda
            Next

        End Set
    End Property
    Public Sub Deseleccionar(ByVal id As Integer)
        ' Only emptiness is checked, so id must be between 0 and the row count minus one.
        If (Me.peches.Length > 0) Then
            Me.peches(id).BackColor = Color.White
            Me.peches(id).BorderStyle = System.Windows.Forms.BorderStyle.None
        End If
    End Sub
    Public Sub Seleccionar(ByVal id As Integer)
        If (Me.peches.Length > 0) Then
            ' A selected row is shown with a light blue-grey background and a single border;
            ' Deseleccionar restores white with no border.
            Me.peches(id).BackColor = Color.FromArgb(226, 236, 242)
            Me.peches(id).BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        End If
    End Sub
End Class
