Option Explicit On
Option Strict On

''' <summary>
''' Panel que soporta controles del tipo PnlMenuDesplegable
''' que realiza sus espaciados debido a los cambios de tamaño
''' de los paneles PnlMenuDesplegable que tiene dentro de sí
''' </summary>
Public Class PnlFondoMenuDesplegable
    Inherits Panel

    Sub New(ByVal Container As System.ComponentModel.IContainer)
        Me.New()
        Container.Add(Me)
    End Sub

    Sub New()
        MyBase.New()
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call
    End Sub

    ''' <summary>
    ''' Stacks the visible panels from (6, 8) with an 8-pixel gap, in array order; hidden panels
    ''' take no space. Heights 24 and 72 put the panels at Y 8 and 40.
    ''' </summary>
    Private Sub Posicionar_paneis()
        Dim i As Integer
        If Not _paneis Is Nothing Then
            If _paneis.Length > 0 Then
                Dim posicion As New System.Drawing.Point(6, 8)
                For i = 0 To _paneis.Length - 1
                    If _paneis(i).Visible Then
                        _paneis(i).Location = posicion
                        posicion = New Drawing.Point(6, posicion.Y + _paneis(i).Height + 8)
                    End If
                Next i
            End If
        End If
    End Sub

    Private Sub Cargar_paneis()
        If Not Me.Controls Is Nothing Then
            If Me.Controls.Count > 0 Then
                Dim oPanel As PnlMenuDesplegable
                Dim id_panel As Integer = 0
                Dim i As Integer

                ' The array is rebuilt from empty on every control added, so its order always
                ' follows Controls.
                ReDim _paneis(-1)
                For i = 0 To Me.Controls.Count - 1
                    ' Only children whose type name ends in PnlMenuDesplegable are stacked; other
                    ' controls keep their own location.
                    If Me.Controls(i).GetType.ToString.ToLower.EndsWith("pnlmenudesplegable") Then
                        oPanel = CType(Me.Controls(i), PnlMenuDesplegable)

                        'Añadimos el control a un array de tipo panel 
                        id_panel = _paneis.Length
                        ReDim Preserve _paneis(id_panel)
                        _paneis(id_panel) = oPanel

                        AddHandler _paneis(id_panel).Evento_cambiou_de_estado, AddressOf CollapsiblePanel_CollapsedChange
                    End If
                Next i
            End If
        End If
    End Sub

    Protected Overrides Sub OnControlAdded(ByVal e As System.Windows.Forms.ControlEventArgs)
        MyBase.OnControlAdded(e)
        ' Load before positioning, because positioning reads only the array.
        Cargar_paneis()
        Posicionar_paneis()
    End Sub

    Private Sub CollapsiblePanel_CollapsedChange(ByVal sender As PnlMenuDesplegable)
        Posicionar_paneis()
    End Sub

    ' Array in which we store all the Collapsible Panels in this panelBar
    Private _paneis() As PnlMenuDesplegable = New PnlMenuDesplegable() {}

    ''' <summary>
    ''' A panel's Visible or size change raises no event, so call this afterwards to open or close
    ''' the gap.
    ''' </summary>
    Public Sub Refrescar_menu()
        MyBase.Refresh()
        Posicionar_paneis()
    End Sub
End Class
