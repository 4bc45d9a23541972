''' <summary>
''' Shows one row of three editable text fields and highlights the row by switching BackColor
''' between two configurable colors according to its selection state. Focus on the control or on any
''' of its three text boxes selects it. The selection event fires only when the state changes from
''' unselected to selected. Edits in the type and section boxes raise the modification event unless
''' Cargando_datos is true.
''' </summary>
Public Class Ctrl_seccion_item
#Region "Variables"
    Private _cor_seleccionado As Color
    Private _cor_no_seleccionado As Color

    Private _seleccionado As Boolean = False
    ''' <summary>
    ''' While true, text changes in the type and section boxes raise no modification event, so set
    ''' it before filling Tipo_de_conductor or Seccion from stored data and clear it afterwards.
    ''' </summary>
    Public Cargando_datos As Boolean = False


#End Region

#Region "Eventos"
    Public Event Evento_control_foi_seleccionado(ByVal c As Ctrl_seccion_item)
    Public Event Evento_control_foi_modificado(ByVal c As Ctrl_seccion_item)
#End Region

#Region "Propiedades generales"

    Public Property Denominacion() As String
        Get
            Return Txt_den_01.Text
        End Get
        Set(ByVal value As String)
            Txt_den_01.Text = value
        End Set
    End Property

    Public Property Tipo_de_conductor() As String
        Get
            Return Txt_tip_01.Text
        End Get
        Set(ByVal value As String)
            Txt_tip_01.Text = value
        End Set
    End Property

    Public Property Seccion() As String
        Get
            Return Txt_sec_01.Text
        End Get
        Set(ByVal value As String)
            Txt_sec_01.Text = value
        End Set
    End Property
    ''' <summary>
    ''' Assigning either color repaints at once through Actualizar_cor, so the new color applies to
    ''' the current state without toggling selection.
    ''' </summary>
    Public Property Cor_seleccionado() As Color
        Get
            Return _cor_seleccionado
        End Get
        Set(ByVal value As Color)
            _cor_seleccionado = value
            Actualizar_cor()
        End Set
    End Property

    Public Property Cor_no_seleccionado() As Color
        Get
            Return _cor_no_seleccionado
        End Get
        Set(ByVal value As Color)
            _cor_no_seleccionado = value
            Actualizar_cor()
        End Set
    End Property

    Public Property Seleccionado() As Boolean
        Get
            Return _seleccionado
        End Get
        Set(ByVal value As Boolean)

            ' Only a false-to-true change raises the selection event. Setting true again, or
            ' setting false, just stores the value and repaints.
            If _seleccionado = False And value = True Then
                _seleccionado = value
                Actualizar_cor()
                RaiseEvent Evento_control_foi_seleccionado(Me)
            Else
                _seleccionado = value
                Actualizar_cor()
            End If
        End Set
    End Property

#End Region
    ''' <summary>
    ''' The background follows _seleccionado alone, so this runs after every change to the flag or
    ''' to either color.
    ''' </summary>
    Private Sub Actualizar_cor()
        If _seleccionado = True Then
            Me.BackColor = _cor_seleccionado
        Else
            Me.BackColor = _cor_no_seleccionado
        End If
    End Sub
    Private Sub Ctrl_seccion_item_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.GotFocus, Txt_den_01.GotFocus, Txt_sec_01.GotFocus, Txt_tip_01.GotFocus
        ' Moving focus between boxes of an already selected row leaves it alone, so the event is
        ' not raised again.
        If _seleccionado = False Then Seleccionado = True
    End Sub
    Private Sub Txt_tip_01_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_tip_01.TextChanged
        If Cargando_datos = False Then RaiseEvent Evento_control_foi_modificado(Me)
    End Sub

    Private Sub Txt_sec_01_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_sec_01.TextChanged
        If Cargando_datos = False Then RaiseEvent Evento_control_foi_modificado(Me)
    End Sub
End Class
