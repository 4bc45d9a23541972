' Implements one row of a selectable list: a link label with a check box beside it, shown on a
' colored background. Assigning Seleccionado swaps the link color, background and border between
' two color pairs, and the four color properties repaint at once only when they match the current
' state. Rows can be chained into a hierarchy through SubListas and SuperLista. Mouse presses on
' the label and check-box changes are re-raised as events that carry the row itself, so a
' container can tell which row acted without inspecting the sender.
Option Strict Off
Option Explicit On

Public Class Ctrl_Elem_lista_pliego_cte

    Private _tPanel As TransPanel
    ''' <summary>
    ''' Child rows; assigning it does not set each child's SuperLista, so the caller must keep both
    ''' directions consistent.
    ''' </summary>
    Private _SubListas As Ctrl_Elem_lista_pliego_cte()
    Private _SuperLista As Ctrl_Elem_lista_pliego_cte
    Private _seleccionado As Boolean = False
    Private _color_seleccionado As System.Drawing.Color = Drawing.Color.Black
    Private _color_no_seleccionado As System.Drawing.Color = Drawing.Color.Black
    ''' <summary>
    ''' Defaults apply only once Seleccionado is assigned, since the constructor never pushes them
    ''' onto the control.
    ''' </summary>
    Private _color_fondo_seleccionado As System.Drawing.Color = Drawing.Color.FromArgb(92, 120, 143)
    Private _color_fondo_no_seleccionado As System.Drawing.Color = Drawing.Color.FromArgb(226, 236, 242)
    Private _resx As String = ""
    Private _RTF As String = ""
    Private _ocultaCheck As Boolean = False 'indica si debe ocultar o no el check para la seleccion del archivo

    Public Event Evento_LinkClicked(ByVal e As Ctrl_Elem_lista_pliego_cte)
    Public Event Evento_CheckedChanged(ByVal e As Ctrl_Elem_lista_pliego_cte)

#Region "Propiedades"
    Public Property Borde() As BorderStyle
        Get
            Borde = Me.Panel1.BorderStyle
        End Get
        Set(ByVal valor As BorderStyle)
            Me.Panel1.BorderStyle = valor
        End Set
    End Property

    Public Property TPanel() As TransPanel
        Get
            TPanel = _tPanel
        End Get
        Set(ByVal valor As TransPanel)
            _tPanel = valor
            ' With no TPanel the link area is zero-length, so no part of the label is clickable as
            ' a link.
            If valor Is Nothing Then
                Me.Lkl_01.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
            Else
                ' The link spans the text length at the moment of assignment; text set afterwards
                ' is not covered, so assign Texto first for the whole label to be linked.
                Me.Lkl_01.LinkArea = New System.Windows.Forms.LinkArea(0, Me.Lkl_01.Text.Length)
            End If
        End Set
    End Property

    Public Property SubListas() As Ctrl_Elem_lista_pliego_cte()
        Get
            SubListas = _SubListas
        End Get
        Set(ByVal valor As Ctrl_Elem_lista_pliego_cte())
            _SubListas = valor
        End Set
    End Property

    Public Property SuperLista() As Ctrl_Elem_lista_pliego_cte
        Get
            SuperLista = _SuperLista
        End Get
        Set(ByVal valor As Ctrl_Elem_lista_pliego_cte)
            _SuperLista = valor
        End Set
    End Property

    Public Property Seleccionado() As Boolean
        Get
            Seleccionado = _seleccionado
        End Get
        Set(ByVal valor As Boolean)
            _seleccionado = valor
            If _seleccionado = True Then
                Lkl_01.LinkColor = _color_seleccionado
                Me.BackColor = _color_fondo_seleccionado
                ' Borde is a WinForms BorderStyle, so 1 is FixedSingle and 0 below is None; the
                ' selected row is outlined and others are flat.
                Borde = 1
            Else
                Lkl_01.LinkColor = _color_no_seleccionado
                Me.BackColor = _color_fondo_no_seleccionado
                Borde = 0
            End If
        End Set
    End Property

    Public Property Etiqueta() As String
        Get
            Etiqueta = Lkl_01.Text
        End Get
        Set(ByVal valor As String)
            Lkl_01.Text = valor
        End Set
    End Property

    Public Property Texto() As String
        Get
            Texto = Lkl_01.Text
        End Get
        Set(ByVal valor As String)
            ' Goes through Etiqueta, so it writes the same label text, then runs the resize step.
            Etiqueta = valor
            Call redimensionar()
        End Set
    End Property

    Public Property EstadoCkb() As System.Windows.Forms.CheckState
        Get
            Return Ckb_01.CheckState
        End Get
        Set(ByVal valor As System.Windows.Forms.CheckState)
            ' Raises Evento_CheckedChanged only when the Checked value flips; Checked to
            ' Indeterminate leaves Checked True and raises nothing.
            Ckb_01.CheckState = valor
        End Set

    End Property

    Public Property Color_seleccionado() As System.Drawing.Color
        Get
            Return _color_seleccionado
        End Get
        Set(ByVal value As System.Drawing.Color)
            _color_seleccionado = value
            ' If the row is not selected, only the stored color changes; it appears the next time
            ' Seleccionado is set True.
            If _seleccionado Then
                Lkl_01.LinkColor = value
            End If
        End Set
    End Property

    Public Property Color_no_seleccionado() As System.Drawing.Color
        Get
            Return _color_no_seleccionado
        End Get
        Set(ByVal value As System.Drawing.Color)
            _color_no_seleccionado = value
            ' Mirrors Color_seleccionado: while selected, the new color waits until Seleccionado
            ' becomes False.
            If Not _seleccionado Then
                Lkl_01.LinkColor = value
            End If
        End Set
    End Property

    Public Property Color_fondo_seleccionado() As System.Drawing.Color
        Get
            Return _color_fondo_seleccionado
        End Get
        Set(ByVal value As System.Drawing.Color)
            _color_fondo_seleccionado = value
            If _seleccionado Then
                Me.BackColor = value
            End If
        End Set
    End Property

    Public Property Color_fondo_no_seleccionado() As System.Drawing.Color
        Get
            Return _color_fondo_no_seleccionado
        End Get
        Set(ByVal value As System.Drawing.Color)
            _color_fondo_no_seleccionado = value
            If Not _seleccionado Then
                Me.BackColor = value
            End If
        End Set
    End Property

    Public Property Resx() As String
        Get
            Return _resx
        End Get
        Set(ByVal value As String)
            _resx = value
        End Set
    End Property

    Public Property RTF() As String
        Get
            Return _RTF
        End Get
        Set(ByVal value As String)
            _RTF = value
        End Set
    End Property

    Public Property OcultaCheck() As Boolean
        Get
            Return _ocultaCheck
        End Get
        Set(ByVal value As Boolean)
            _ocultaCheck = value
            If _ocultaCheck Then
                Ckb_01.Visible = False
            Else
                Ckb_01.Visible = True
            End If
        End Set
    End Property

#End Region

    Public Sub New()

        ' Llamada necesaria para el Diseñador de Windows Forms
        InitializeComponent()

    End Sub

#Region "Privadas"
    Private Sub Ckb_01_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ckb_01.CheckedChanged
        ' Passes Me rather than sender so handlers receive the row, not the inner check box.
        RaiseEvent Evento_CheckedChanged(Me)
    End Sub

    ''' <summary>
    ''' MouseDown fires on any button press, before release, so right clicks and presses that are
    ''' dragged away also raise Evento_LinkClicked.
    ''' </summary>
    Private Sub Lkl_01_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Lkl_01.MouseDown
        RaiseEvent Evento_LinkClicked(Me)
    End Sub

    Private Sub redimensionar()
    End Sub

#End Region

End Class
