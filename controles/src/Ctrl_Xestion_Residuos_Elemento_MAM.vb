''' <summary>
''' Shows one row of a waste list: a checkbox, code and description labels, and quantity and volume
''' text boxes, each mirrored in a private field. Property setters push values into the child
''' controls, and the controls' change handlers read the values back, store them and raise one of
''' the three events carrying this instance. Setting Cantidad, Volumen or Seleccionado therefore can
''' raise the matching event too. Resizing the control resizes Panel1, whose handler lays the
''' children out.
''' </summary>
Public Class Ctrl_Xestion_Residuos_Elemento_MAM

    Public Event eventoCambioVolumen(ByVal ElementoMAM As Ctrl_Xestion_Residuos_Elemento_MAM)
    Public Event eventoCambioCantidad(ByVal ElementoMAM As Ctrl_Xestion_Residuos_Elemento_MAM)
    Public Event eventoCambioCheck(ByVal ElementoMAM As Ctrl_Xestion_Residuos_Elemento_MAM)

    Private _codigo As String
    Private _descripcion As String
    Private _cantidad As Double
    Private _volumen As Double

    Private _nivel As Integer = 0
    Private _boolSeleccionado As Boolean = False


    Public Property sNomeCodigo() As String
        Get
            Return _codigo
        End Get
        Set(ByVal value As String)
            Me._codigo = value
            Me.lb_codigo.Text = Me._codigo
        End Set
    End Property
    Public Property sDescripcion() As String
        Get
            Return _descripcion
        End Get
        Set(ByVal value As String)
            Me._descripcion = value
            Me.lb_descripcion.Text = Me._descripcion
        End Set
    End Property
    Public Property iNivel() As Integer
        Get
            Return _nivel
        End Get
        Set(ByVal value As Integer)
            Me._nivel = value
        End Set
    End Property
    Public Property Cantidad() As Double
        Get
            Return Me._cantidad
        End Get
        Set(ByVal value As Double)
            Me._cantidad = value
            ' The Double becomes text by implicit conversion, and the assignment fires
            ' tb_Cantidad_TextChanged when the text differs, which parses it back and raises
            ' eventoCambioCantidad.
            Me.tb_Cantidad.Text = Me._cantidad
        End Set
    End Property
    Public Property Volumen() As Double
        Get
            Return Me._volumen
        End Get
        Set(ByVal value As Double)
            Me._volumen = value
            Me.tb_volumen.Text = Me._volumen

        End Set
    End Property
    ''' <summary>
    ''' Writing ck.Checked fires ck_CheckedChanged only when the state actually changes, so
    ''' assigning the current value raises no event.
    ''' </summary>
    Public Property Seleccionado() As Boolean
        Get
            Return Me._boolSeleccionado
        End Get
        Set(ByVal value As Boolean)
            _boolSeleccionado = value
            If Me._boolSeleccionado Then
                ck.Checked = True
            Else
                ck.Checked = False
            End If
        End Set
    End Property

    Private Sub Ctrl_Xestion_Residuos_Elemento_MAM_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        Me.Panel1.Size = Me.Size
    End Sub

    Private Sub Panel1_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Panel1.Resize
        With Panel1
            Me.ck.Height = .Height + 2
            Me.lb_codigo.Height = .Height + 2
            Me.lb_descripcion.Height = .Height + 2

            ' Description gets the width the other four children leave, plus 5; a panel 500 wide
            ' with widths 60, 20, 65 and 65 gives 295.
            Me.lb_descripcion.Width = .Width - Me.lb_codigo.Width - Me.ck.Width - Me.tb_Cantidad.Width - Me.tb_volumen.Width + 5

            ' Integer division: a 30-pixel panel gives Top 5.
            Me.tb_Cantidad.Top = Me.Panel1.Height \ 2 - 10
            Me.tb_volumen.Top = Me.Panel1.Height \ 2 - 10
            Me.tb_Cantidad.Top = Me.Panel1.Height \ 2 - 10

            Me.tb_volumen.Height = .Height + 2
            Me.tb_Cantidad.Height = .Height + 2
            ' Both boxes are placed from the right edge, 70 pixels apart, so they stay
            ' right-aligned as the row widens.
            Me.tb_volumen.Left = .Width - 72
            Me.tb_Cantidad.Left = .Width - 142

        End With
    End Sub

    Private Sub ck_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ck.CheckedChanged
        _boolSeleccionado = Me.ck.Checked
        RaiseEvent eventoCambioCheck(Me)
    End Sub

    Private Sub tb_Cantidad_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_Cantidad.TextChanged
        ' Text that fails to parse stores 0 while the box keeps what was typed.
        Me._cantidad = obten_doble(Me.tb_Cantidad.Text)
        RaiseEvent eventoCambioCantidad(Me)
    End Sub

    Private Sub tb_volumen_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_volumen.TextChanged
        Me._volumen = obten_doble(Me.tb_volumen.Text)
        RaiseEvent eventoCambioVolumen(Me)
    End Sub

    ''' <summary>
    ''' Any failure, including a Nothing argument, returns 0 instead of throwing.
    ''' </summary>
    Public Shared Function obten_doble(ByVal text As Object) As Double
        Dim t As String

        Try
            t = text.ToString
            ' Every dot becomes a comma before Double.Parse, which uses the current culture, so
            ' "2.5" gives 2.5 only where the comma is the decimal separator.
            t = t.Replace(".", ",")
            Return Double.Parse(t)
        Catch ex As Exception
            Return 0
        End Try

    End Function

End Class
