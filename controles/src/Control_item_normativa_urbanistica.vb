' Shows one urban-planning parameter as an editable row of three text boxes bound to a
' Clase_parametro_urbanistico item. Assigning Parametro_urbanistico copies the item's Parametro,
' Normativa and Proxecto into the boxes. After that, each edit in a box is written straight back
' into that same item object and raises Evento_elemento_modificado. Focus on the control or any
' box selects the row, recolouring it and raising Evento_elemento_seleccionado. The
' _cargando_datos flag is shared by the load path and the change handlers, so the copy-in is not
' reported as a user edit.
Imports Tipos_de_datos.Clase_parametro_urbanistico
Public Class Control_item_normativa_urbanistica
    Inherits System.Windows.Forms.UserControl

#Region "        VARIABLES"

    Private _parametro_urbanistico As Tipos_de_datos.Clase_parametro_urbanistico
    
    ''' <summary>
    ''' Stays -1 until set through Posicion; the control only stores and returns it.
    ''' </summary>
    Private _posicion As Integer = -1
    Private _seleccionado As Boolean
    Private _color_seleccionado As Color = Color.FromArgb(&H5C, &H78, &H8F)
    Private _color_de_fondo As Color = Color.White
    Private _idioma As Idiomas.IdiomasUtilidades.Idiomas = Idiomas.IdiomasUtilidades.Idiomas.espanol
    Private _color_Readonly As Color = Color.FromArgb(&HE2, &HEC, &HF2)
    Private _color_no_Readonly As Color = Color.White
    ''' <summary>
    ''' Becomes True on the first edit after loading, and nothing in this class sets it back to
    ''' False.
    ''' </summary>
    Private _modificado As Boolean = False
    ''' <summary>
    ''' Starts True, so text changes before an item is assigned raise no modified event; only the
    ''' Parametro_urbanistico setter turns it off.
    ''' </summary>
    Private _cargando_datos As Boolean = True
#End Region

#Region "        PROPIEDADES        "

#Region "            DATOS            "

    ''' <summary>
    ''' Goes straight to the box, so a write after loading fires TextChanged, updates the bound item
    ''' and raises Evento_elemento_modificado just like typing would.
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

    Public Property Proyecto() As String
        Get
            Return Txt_proyecto.Text
        End Get
        Set(ByVal value As String)
            Txt_proyecto.Text = value
        End Set
    End Property

    Public Property Parametro_urbanistico() As Tipos_de_datos.Clase_parametro_urbanistico
        Get
            Return _parametro_urbanistico
        End Get
        Set(ByVal value As Tipos_de_datos.Clase_parametro_urbanistico)
            ' The guard must be on before the copy: each assignment below fires TextChanged, whose
            ' handler writes the same value back into the item and calls Foi_modificado, which
            ' then exits without raising anything.
            _cargando_datos = True
            _parametro_urbanistico = value
            ' value must not be Nothing, because its members are read here.
            Txt_parametro.Text = _parametro_urbanistico.Parametro
            Txt_normativa.Text = _parametro_urbanistico.Normativa
            Txt_proyecto.Text = _parametro_urbanistico.Proxecto
            ' From here on, any text change, whether typed or set through Parametro, Normativa or
            ' Proyecto, counts as a modification.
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
            ' Raises the event on every assignment of True, even when the row is already selected;
            ' only False is silent. Colour property changes show only at the next assignment here.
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
    ''' Alias of color_de_fondo, since both read and write _color_de_fondo.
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

    Private Sub Control_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_parametro.GotFocus, Me.GotFocus, Txt_normativa.GotFocus, Txt_proyecto.GotFocus
        ' Keeps focus moves between the boxes of a row that is already selected from raising
        ' Evento_elemento_seleccionado again.
        If _seleccionado = False Then
            Me.Seleccionado = True
        End If
    End Sub
    Private Sub Txt_cod_plano_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_parametro.MouseHover
        ' The tooltip is refreshed on each hover, so it always shows the box's current full text.
        ToolTip.SetToolTip(Txt_parametro, Txt_parametro.Text)
    End Sub
    Private Sub Txt_desc_plano_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_normativa.MouseHover
        ToolTip.SetToolTip(Txt_normativa, Txt_normativa.Text)
    End Sub
    Private Sub Txt_enlace_plano_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_proyecto.MouseHover
        ToolTip.SetToolTip(Txt_proyecto, Txt_proyecto.Text)
    End Sub

#Region " Notificacion de cambios "

    ''' <summary>
    ''' The handlers update the item before calling this, so listeners already see the new value
    ''' when the event arrives.
    ''' </summary>
    Private Sub Foi_modificado()
        If _cargando_datos Then Exit Sub
        _modificado = True
        RaiseEvent Evento_elemento_modificado(Me)
    End Sub

    Private Sub Txt_normativa_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_normativa.TextChanged
        ' Mutates the shared item object in place, so every holder of that reference sees the edit
        ' at once; Parametro_urbanistico must be assigned before any text change.
        _parametro_urbanistico.Normativa = Txt_normativa.Text
        Foi_modificado()
    End Sub

    Private Sub Txt_parametro_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_parametro.TextChanged
        _parametro_urbanistico.Parametro = Txt_parametro.Text
        Foi_modificado()
    End Sub

    Private Sub Txt_proyecto_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_proyecto.TextChanged
        _parametro_urbanistico.Proxecto = Txt_proyecto.Text
        Foi_modificado()
    End Sub
#End Region
#End Region

#Region "        EVENTOS        "

    ''' <summary>
    ''' Both events pass the control itself, so one handler can serve many rows.
    ''' </summary>
    Public Event Evento_elemento_seleccionado(ByVal control As Control_item_normativa_urbanistica)
    Public Event Evento_elemento_modificado(ByVal control As Control_item_normativa_urbanistica)

#End Region

End Class
