' Shows one urban-planning parameter as a two-box row (parametro and normativa) bound to a
' Clase_parametro_urbanistico item. Its Proxecto field is neither shown nor touched. Assigning
' Parametro_urbanistico copies the two fields into the boxes with _cargando_datos raised. Later
' edits write back into the same item and raise Evento_elemento_modificado. Focus selects the row
' and raises Evento_elemento_seleccionado.
Imports Tipos_de_datos.Clase_parametro_urbanistico
Public Class Control_item_normativa_urbanistica_02
    Inherits System.Windows.Forms.UserControl

#Region "        VARIABLES"

    Private _parametro_urbanistico As Tipos_de_datos.Clase_parametro_urbanistico
    
    ''' <summary>
    ''' Stays -1 until a caller sets Posicion; the control never changes it.
    ''' </summary>
    Private _posicion As Integer = -1
    Private _seleccionado As Boolean
    Private _color_seleccionado As Color = Color.FromArgb(&H5C, &H78, &H8F)
    Private _color_de_fondo As Color = Color.White
    Private _idioma As Idiomas.IdiomasUtilidades.Idiomas = Idiomas.IdiomasUtilidades.Idiomas.espanol
    Private _color_Readonly As Color = Color.FromArgb(&HE2, &HEC, &HF2)
    Private _color_no_Readonly As Color = Color.White
    ''' <summary>
    ''' Set True by the first edit after loading and never cleared here.
    ''' </summary>
    Private _modificado As Boolean = False
    ''' <summary>
    ''' True from construction, so text changes before an item is assigned stay silent; only the
    ''' Parametro_urbanistico setter clears it.
    ''' </summary>
    Private _cargando_datos As Boolean = True
#End Region

#Region "        PROPIEDADES        "

#Region "            DATOS            "

    ''' <summary>
    ''' A write fires TextChanged, so once loading is over, setting this raises
    ''' Evento_elemento_modificado as a typed change would.
    ''' </summary>
    Public Property Parametro() As String
        Get
            Return Txt_parametro.Text
        End Get
        Set(ByVal value As String)
            Txt_parametro.Text = value
        End Set
    End Property

    Public Property Normativa() As String
        Get
            Return Txt_normativa.Text
        End Get
        Set(ByVal value As String)
            Txt_normativa.Text = value
        End Set
    End Property

    Public Property Parametro_urbanistico() As Tipos_de_datos.Clase_parametro_urbanistico
        Get
            Return _parametro_urbanistico
        End Get
        Set(ByVal value As Tipos_de_datos.Clase_parametro_urbanistico)
            ' Raised first because both assignments below trigger TextChanged handlers that write
            ' the same text back and call Foi_modificado, which must exit early.
            _cargando_datos = True
            _parametro_urbanistico = value
            ' Reads members of value, so Nothing cannot be assigned.
            Txt_parametro.Text = _parametro_urbanistico.Parametro
            Txt_normativa.Text = _parametro_urbanistico.Normativa
            _cargando_datos = False
        End Set
    End Property

#End Region

#Region "            GUI            "

    Public Property Posicion() As Integer
        Get
            Return _posicion
        End Get
        Set(ByVal value As Integer)
            _posicion = value
        End Set
    End Property

    Public Property Seleccionado() As Boolean
        Get
            Return _seleccionado
        End Get
        Set(ByVal value As Boolean)
            _seleccionado = value
            ' Every assignment of True re-raises the event, even when the row is already selected,
            ' and new colours apply only when this runs again.
            If value Then
                Me.BackColor = _color_seleccionado
                RaiseEvent Evento_elemento_seleccionado(Me)
            Else
                Me.BackColor = _color_de_fondo
            End If
        End Set
    End Property

    Public Property color_de_fondo() As System.Drawing.Color
        Get
            Return _color_de_fondo
        End Get
        Set(ByVal value As System.Drawing.Color)
            _color_de_fondo = value
        End Set
    End Property

    Public Property color_seleccionado() As System.Drawing.Color
        Get
            Return _color_seleccionado
        End Get
        Set(ByVal value As System.Drawing.Color)
            _color_seleccionado = value
        End Set
    End Property

    ''' <summary>
    ''' Shares _color_de_fondo with color_de_fondo, so the two properties are interchangeable.
    ''' </summary>
    Public Property color_no_seleccionado() As System.Drawing.Color
        Get
            Return _color_de_fondo
        End Get
        Set(ByVal value As System.Drawing.Color)
            _color_de_fondo = value
        End Set
    End Property
#End Region
#End Region

#Region "        LISTA DE EVENTOS        "

    Private Sub Control_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_parametro.GotFocus, Me.GotFocus, Txt_normativa.GotFocus
        ' Without this check, each focus change between the two boxes would raise the selection
        ' event again.
        If _seleccionado = False Then
            Me.Seleccionado = True
        End If
    End Sub
    Private Sub Txt_cod_plano_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_parametro.MouseHover
        ' The tooltip is reset on every hover to the box's current text, so it follows edits.
        ToolTip.SetToolTip(Txt_parametro, Txt_parametro.Text)
    End Sub
    Private Sub Txt_desc_plano_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_normativa.MouseHover
        ToolTip.SetToolTip(Txt_normativa, Txt_normativa.Text)
    End Sub

#Region " Notificacion de cambios "

    ''' <summary>
    ''' Called after the item is updated, so Evento_elemento_modificado always reports an item that
    ''' already holds the new text.
    ''' </summary>
    Private Sub Foi_modificado()
        If _cargando_datos Then Exit Sub
        _modificado = True
        RaiseEvent Evento_elemento_modificado(Me)
    End Sub

    Private Sub Txt_normativa_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_normativa.TextChanged
        ' Writes into the shared item, and assumes one has been assigned.
        _parametro_urbanistico.Normativa = Txt_normativa.Text
        Foi_modificado()
    End Sub

    Private Sub Txt_parametro_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_parametro.TextChanged
        _parametro_urbanistico.Parametro = Txt_parametro.Text
        Foi_modificado()
    End Sub
#End Region
#End Region

#Region "        EVENTOS        "

    ''' <summary>
    ''' Each event hands over the control itself, so a container can tell which row fired.
    ''' </summary>
    Public Event Evento_elemento_modificado(ByVal control As Control_item_normativa_urbanistica_02)
    Public Event Evento_elemento_seleccionado(ByVal control As Control_item_normativa_urbanistica_02)

#End Region

End Class
