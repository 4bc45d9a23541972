''' <summary>
''' A user control that shows one name in a link label and reports what the user does with it to the
''' form that hosts it. Clicking the label, following its link or clicking the group box raises
''' evento_focus with this control's id and the control itself. Any change of the label text to a
''' non-empty value raises evento_CambiaNome, so setting Nombre also announces the new name. The
''' host calls Seleccionar and Deseleccionar to mark the control, and sets Color_Label to switch the
''' link colour.
''' </summary>
Public Class control_DB_HE_3_locales_descripcion

#Region "Eventos"

    ''' <summary>
    ''' Every click handler goes through here, so each focus notification carries the id value
    ''' current at that moment.
    ''' </summary>
    Private Sub PecheObterFoco(ByVal id As Integer)
        RaiseEvent evento_focus(id, Me)
    End Sub

    Public Event evento_focus(ByVal id As Integer, ByVal sender As Object)

    ''' <summary>
    ''' Reached only from the label's TextChanged handler, which passes the label's own text as
    ''' nome.
    ''' </summary>
    Private Sub CambiaNomeLocal(ByVal nome As String, ByVal id As Integer)
        RaiseEvent evento_CambiaNome(id, Me, nome)
    End Sub

    Public Event evento_CambiaNome(ByVal id As Integer, ByVal sender As Object, ByVal nome As String)

#End Region

#Region "Identificador"

    Private _identificador As Integer
    ''' <summary>
    ''' Read each time an event is raised, so the host should set it before the user can click; a
    ''' later change only affects later events.
    ''' </summary>
    Public Property id() As Integer
        Set(ByVal value As Integer)
            _identificador = value
        End Set
        Get
            Return _identificador
        End Get
    End Property

#End Region

#Region "Nome"

    Private _nome As String
    ''' <summary>
    ''' The label text is written here as well, and the label's TextChanged handler then raises
    ''' evento_CambiaNome, so assigning a new non-empty name notifies listeners too.
    ''' </summary>
    Public Property Nombre() As String
        Set(ByVal value As String)
            _nome = value

            Me.lb_nome_local.Text = _nome
        End Set
        Get
            Return _nome
        End Get
    End Property

#End Region

#Region "Color label"

    ''' <summary>
    ''' The numeric values match the Integer stored in color_fuente, so Color_Label can be given 1
    ''' or 2 directly.
    ''' </summary>
    Public Enum colores
        A_colorNegro = 1
        B_colorVerde = 2
    End Enum

    Private color_negro As System.Drawing.Color = System.Drawing.Color.Black
    Private color_verde As System.Drawing.Color = System.Drawing.Color.Green
    Private color_fuente As Integer = 1

    ''' <summary>
    ''' The value is stored as an Integer and converted to colores; a value other than 1 or 2 is
    ''' kept and returned by Get but leaves the link colour as it was.
    ''' </summary>
    Public Property Color_Label() As Integer
        Set(ByVal value As Integer)
            color_fuente = value

            CambiaColorFuente(color_fuente)
        End Set
        Get
            Return color_fuente
        End Get
    End Property

    ''' <summary>
    ''' For example, Color_Label = 2 reaches the B_colorVerde case and the link turns green.
    ''' </summary>
    Private Sub CambiaColorFuente(ByVal color As colores)
        Select Case color
            Case colores.A_colorNegro

                Me.lb_nome_local.LinkColor = color_negro

            Case colores.B_colorVerde

                Me.lb_nome_local.LinkColor = color_verde

        End Select
    End Sub
#End Region

    Private Sub lb_nome_local_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        PecheObterFoco(id)
    End Sub

    Private Sub lb_nome_local_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles lb_nome_local.TextChanged
        ' An empty text is skipped, so clearing the name raises no rename event.
        If sender.text <> "" Then
            CambiaNomeLocal(sender.text, id)
        End If

    End Sub


#Region "Seleccionar/deseleccionar"

    Public Sub Deseleccionar()
        ' Resets the background that Seleccionar changes, so the two calls toggle the marked
        ' state.
        Me.Groupb29.BackColor = Color.White
    End Sub

    Public Sub Seleccionar()
        Me.Groupb29.BackColor = Color.FromArgb(226, 236, 242)
    End Sub
#End Region

    Private Sub LinkLabel1_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lb_nome_local.LinkClicked
        PecheObterFoco(id)
    End Sub

    Private Sub lb_nome_local_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lb_nome_local.Click
        PecheObterFoco(id)
    End Sub

    Private Sub Groupb29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Groupb29.Click
        PecheObterFoco(id)
    End Sub

End Class
