Imports System.IO
Imports Tipos_de_datos.Estructuras
Imports Tipos_de_datos

Public Class Control_item_plano
    Inherits System.Windows.Forms.UserControl
    'EVENTOS DEL CONTROL:
    ''' <summary>
    ''' Se lanza cuando se pincha sobre el item
    ''' </summary>
    ''' <param name="control">El control que está seleccionado</param>
    ''' <remarks>
    ''' </remarks>
    Public Event Evento_elemento_seleccionado(ByVal control As Control_item_plano)

#Region "Declaración de propiedades del Control_item_plano"

    ''' <summary>
    ''' El código del plano mostrado en el control
    ''' </summary>
    Public Property Codigo_plano() As String
        Set(ByVal Value As String)
            ' Unlike the Plano setter, this leaves the control marked as modified, because the
            ' TextChanged handler runs.
            Txt_cod_plano.Text = Value
        End Set
        Get
            Return Txt_cod_plano.Text
        End Get
    End Property

    ''' <summary>
    ''' La descripción del plano mostrada en el control
    ''' </summary>
    Public Property Descripcion_plano() As String
        Set(ByVal Value As String)
            Txt_desc_plano.Text = Value
        End Set
        Get
            Return Txt_desc_plano.Text
        End Get
    End Property

    ''' <summary>
    ''' El enlace al fichero del plano mostrado en el control
    ''' </summary>
    Public Property Enlace_plano() As String
        Set(ByVal Value As String)
            Txt_enlace_plano.Text = Value
        End Set
        Get
            Return Txt_enlace_plano.Text
        End Get
    End Property

    Private _plano As Estructura_plano
    ''' <summary>
    ''' La estructura que contiene los datos del plano
    ''' </summary>
    ''' <value>Set, Get</value>
    ''' <remarks>
    ''' </remarks>
    Public Property Plano() As Estructura_plano
        Set(ByVal Value As Estructura_plano)
            'Asigna al plano la estructura recibida
            _plano = Value
            'Asigna al textbox correspondiente los valores dela estructura
            Txt_cod_plano.Text = _plano.codigo_plano
            Txt_desc_plano.Text = _plano.descripcion_plano
            ' Each of these assignments raises TextChanged, which sets _modificado, so the flag is
            ' cleared only after all three fields are filled.
            Txt_enlace_plano.Text = _plano.enlace_plano
            ' El control no ha sido modificado
            _modificado = False
        End Set
        Get
            ' Edits made in the text boxes are never copied back into _plano, so this returns the
            ' values as last assigned; read Codigo_plano, Descripcion_plano and Enlace_plano for
            ' what is on screen.
            Return _plano
        End Get
    End Property

    Private _posicion As Integer = -1
    ''' <summary>
    ''' La posición del control
    ''' </summary>
    ''' <value>Set, Get</value>
    ''' <remarks>
    ''' </remarks>
    Public Property Posicion() As Integer
        Set(ByVal Value As Integer)
            _posicion = Value
        End Set
        Get
            Return _posicion
        End Get
    End Property

    Private _seleccionado As Boolean
    ''' <summary>
    ''' Propiedad que indica si el control está seleccionado o no
    ''' </summary>
    ''' <value>Set, Get</value>
    ''' <remarks>Si está seleccionado, se cambia el colorde fondo y se lanza el evento
    ''' "Evento_elemento_seleccionado". Si no lo está, se restituye el color de fondo original</remarks>
    Public Property Seleccionado() As Boolean
        Set(ByVal Value As Boolean)
            ' Assigning True raises the event even when the row is already selected; assigning
            ' False raises nothing.
            _seleccionado = Value
            'Si el control está seleccionado
            If Value = True Then
                'Coloreamos el control
                Me.BackColor = _color_seleccionado
                'Lanzamos el evento
                RaiseEvent Evento_elemento_seleccionado(Me)
            Else
                'Si el Control no está seleccionado, lo coloreamos con su color 
                'de fondo
                Me.BackColor = _color_de_fondo
            End If
        End Set
        Get
            Return _seleccionado
        End Get
    End Property

    Private _color_seleccionado As Color = Color.FromArgb(92, 120, 143)
    ''' <summary>
    ''' Propiedad que indica el color de fondo del control mientras no esté seleccionado
    ''' </summary>
    ''' <value></value>
    ''' <remarks></remarks>
    Public Property color_de_fondo() As Color
        Set(ByVal Value As Color)
            ' The new colour is not painted until Seleccionado is next set to False.
            _color_de_fondo = Value
        End Set
        Get
            Return (_color_de_fondo)
        End Get
    End Property

    Private _color_de_fondo As Color = Color.White
    ''' <summary>
    ''' Propiedad que indica el color de fondo que debe tener el control cuando esté
    ''' seleccionado
    ''' </summary>
    ''' <value></value>
    ''' <remarks></remarks>
    Public Property color_seleccionado() As Color
        Set(ByVal Value As Color)
            ' The new colour is not painted until Seleccionado is next set to True.
            _color_seleccionado = Value
        End Set
        Get
            Return _color_seleccionado
        End Get
    End Property

    ''' <summary>
    ''' Propiedad que equivale a color_de_fondo: el color de fondo del control
    ''' mientras no esté seleccionado
    ''' </summary>
    ''' <value></value>
    ''' <remarks></remarks>
    Public Property color_no_seleccionado() As Color
        Set(ByVal Value As Color)
            _color_de_fondo = Value
        End Set
        Get
            Return _color_de_fondo
        End Get
    End Property

    Private _idioma As Idiomas.IdiomasUtilidades.Idiomas = Idiomas.IdiomasUtilidades.Idiomas.Espanol


    Private _color_Readonly As Color = Color.FromArgb(226, 236, 242)

    Private _color_no_Readonly As Color = Color.White

#End Region

    Private _modificado As Boolean = False
    ''' <summary>
    ''' Añade al TextBox un manejador del evento "TextChanged", mediante el cual
    ''' se detecta si el control ha sido modificado 
    ''' </summary>
    ''' <param name="sender">Quien generó el evento</param>
    ''' <param name="e">Los argumentos del evento</param>
    ''' <remarks>Al crearse un nuevo plano en la ventana de planos, se usa este
    '''evento para detectar que se ha modificado un control. Asimismo, cuando 
    '''se registra el plano en la BBDD, el evento detecta que el campo ya ha sido
    ''' salvaguardado y lo pone a undo para detectar futuras modificaciones con este
    ''' evento</remarks>
    Private Sub Texto_modificado_TextChanged(ByVal sender As Object, _
    ByVal e As System.EventArgs) Handles Txt_cod_plano.TextChanged, _
    Txt_desc_plano.TextChanged, Txt_enlace_plano.TextChanged
        ' Programmatic changes count too; only assigning Plano clears the flag.
        _modificado = True
    End Sub

    ''' <summary>
    ''' Cuando el control tiene el foco lo selecciona
    ''' </summary>
    Private Sub Control_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.GotFocus,
    Txt_cod_plano.GotFocus, Txt_desc_plano.GotFocus, Txt_enlace_plano.GotFocus,
    btn_examinar.GotFocus
        ' Focus moves between the row and its child controls, so without this check every move
        ' would raise Evento_elemento_seleccionado again.
        If _seleccionado = False Then
            Me.Seleccionado = True
        End If
    End Sub

    Private Sub Txt_cod_plano_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_cod_plano.MouseHover
        ' The tooltip is set on each hover so it shows the current text, which can be longer than
        ' the box shows.
        ToolTip.SetToolTip(Me.Txt_cod_plano, Me.Txt_cod_plano.Text)
    End Sub
    Private Sub Txt_desc_plano_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_desc_plano.MouseHover
        ToolTip.SetToolTip(Me.Txt_desc_plano, Me.Txt_desc_plano.Text)
    End Sub

    Private Sub Txt_enlace_plano_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_enlace_plano.MouseHover
        ToolTip.SetToolTip(Me.Txt_enlace_plano, Me.Txt_enlace_plano.Text)
    End Sub

    Private Sub btn_examinar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_examinar.Click
        'Construye el cuadro de diálogo para ABRIR fichero y muestralo
        Dim OFD As New OpenFileDialog
        Dim okfinal As DialogResult

        ' direccion del fichero actual
        Dim dirActual As String
        dirActual = Directory.GetCurrentDirectory()


        okfinal = OFD.ShowDialog
        ' On Cancel the link keeps its previous value and the control is not marked as modified.
        If okfinal = DialogResult.OK Then
            'Asignamos al textbox del enlace el fichero elegido
            Txt_enlace_plano.Text = OFD.FileName
        End If
        ' The open dialog can change the process's current directory, so the directory captured
        ' before showing it is put back here whether or not a file was chosen.
        Directory.SetCurrentDirectory(dirActual)
        OFD.Dispose()
    End Sub

End Class
