' Implements a titled panel that switches between two stored sizes when its title label is
' clicked. Setting Collapsed stores the flag and calls Actualizar_estado_panel to apply the
' matching size and title icon. It then raises Evento_cambiou_de_estado so a containing panel can
' lay its children out again. A True value applies Tam_abierto and the opening icon, and False
' applies Tam_cerrado. The title properties keep a field and push each new value straight onto
' Lbl_titulo.
Option Explicit On
Option Strict On

Imports Idiomas

''' <summary>
''' Panel con título al que se puede contraer o expandir mediante
''' pulsación sobre el texto (La parte directamente superior al panel)
''' </summary>
Public Class PnlMenuDesplegable

    ''' <summary>
    ''' Registers the panel with the container passed in, so it is disposed together with the
    ''' container's other components.
    ''' </summary>
    Sub New(ByVal Container As System.ComponentModel.IContainer)
        Me.New()
        Container.Add(Me)
    End Sub

    Sub New()
        MyBase.New()
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call
    End Sub

    Public Property Titulo_texto() As String
        Get
            Return _titulo_texto
        End Get
        Set(ByVal Value As String)
            Me._titulo_texto = Value
            Lbl_titulo.Text = Me._titulo_texto
        End Set
    End Property

    Public Property Titulo_fuente() As System.Drawing.Font
        Get
            Return _titulo_fuente
        End Get
        Set(ByVal Value As System.Drawing.Font)
            Me._titulo_fuente = Value
            Lbl_titulo.Font = Me._titulo_fuente
        End Set
    End Property

    Public Property Titulo_fuente_color() As Color
        Get
            Return _titulo_fuente_color
        End Get
        Set(ByVal Value As Color)
            Me._titulo_fuente_color = Value
            Lbl_titulo.ForeColor = Me._titulo_fuente_color
        End Set
    End Property

    Public Property Titulo_color_fondo() As Color
        Get
            Return _titulo_Color_fondo
        End Get
        Set(ByVal Value As Color)
            Me._titulo_Color_fondo = Value
            Lbl_titulo.BackColor = Me._titulo_Color_fondo
        End Set
    End Property

    Public Property Titulo_TipoBorde() As BorderStyle
        Get
            Return _titulo_TipoBorde
        End Get
        Set(ByVal Value As BorderStyle)
            Me._titulo_TipoBorde = Value
            Me.Lbl_titulo.BorderStyle = Me._titulo_TipoBorde
        End Set
    End Property

#Region "Declaración de variables públicas"

    ' Cada vez que se cambia el estado del panel generamos evento
    Event Evento_cambiou_de_estado(ByVal c As PnlMenuDesplegable)

#End Region

#Region "Declaración de propiedades públicas"
    Public Property Collapsed() As Boolean
        Get
            Return _abierto
        End Get
        Set(ByVal Value As Boolean)
            ' The field is set before the update because Actualizar_estado_panel reads _abierto to
            ' choose the size and icon.
            _abierto = Value
            Actualizar_estado_panel()
            ' Raised on every assignment, even when the value does not change, so the container
            ' repositions its panels each time.
            RaiseEvent Evento_cambiou_de_estado(Me) ' Generamos el evento
        End Set
    End Property

    ''' <summary>
    ''' Changing a size re-applies the current state, so a new closed size shows only while the
    ''' panel is closed. No event is raised, so a container is not told to reposition.
    ''' </summary>
    Public Property Tam_cerrado() As System.Drawing.Size
        Get
            Return _tam_cerrado
        End Get
        Set(ByVal Value As System.Drawing.Size)
            _tam_cerrado = Value
            Actualizar_estado_panel()
        End Set
    End Property

    Public Property Tam_abierto() As System.Drawing.Size
        Get
            Return _tam_abierto
        End Get
        Set(ByVal Value As System.Drawing.Size)
            _tam_abierto = Value
            Actualizar_estado_panel()
        End Set
    End Property

    ''' <summary>
    ''' Image.FromStream needs its stream open for the image's whole life. So the new stream is kept
    ''' in _stream_imagen, and the old image and stream are disposed only after the label already
    ''' holds the new image.
    ''' </summary>
    Private Sub Actualizar_estado_panel()
        Dim imagen_anterior As System.Drawing.Image = Lbl_titulo.Image
        Dim stream_anterior As System.IO.Stream = _stream_imagen
        If _abierto Then
            Me.Size = _tam_abierto
            _stream_imagen = IdiomasUtilidades.Get_Stream_Recurso_Incrustado("Pnl_abrir_galberel.png")
            Lbl_titulo.Image = System.Drawing.Image.FromStream(_stream_imagen)
        Else
            Me.Size = _tam_cerrado
            _stream_imagen = IdiomasUtilidades.Get_Stream_Recurso_Incrustado("Pnl_pechar_galberel.png")
            Lbl_titulo.Image = System.Drawing.Image.FromStream(_stream_imagen)
        End If
        If imagen_anterior IsNot Nothing Then imagen_anterior.Dispose()
        If stream_anterior IsNot Nothing Then stream_anterior.Dispose()
    End Sub

    ''' <summary>
    ''' Goes through the property rather than the field so the size, icon and change event all
    ''' follow the click.
    ''' </summary>
    Private Sub Lbl_titulo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Lbl_titulo.Click
        Collapsed = Not _abierto
    End Sub

#End Region

#Region "Declaración de variables privadas"
    ' Estado del panel (abierto o cerrado)
    Private _abierto As Boolean = True

    ' Stream de la imagen actual del título (debe seguir abierto mientras se usa la imagen)
    Private _stream_imagen As System.IO.Stream = Nothing

    ' Tamaño del panel cuando es abierto
    Private _tam_abierto As New System.Drawing.Size(100, 100)

    ' Tamaño del panel cuando es cerrado
    Private _tam_cerrado As New System.Drawing.Size(100, 100)

    ' Propiedades del control
    Private _titulo_texto As String = "TITULO"
    Private _titulo_fuente As New Font("Microsoft Sans Serif", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
    Private _titulo_fuente_color As Color = Color.Black
    Private _titulo_Color_fondo As Color = Color.White
    Private _titulo_TipoBorde As BorderStyle = BorderStyle.None
#End Region

End Class
