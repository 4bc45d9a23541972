' Shows Texto inside Panel as one or more labels, and throws away and rebuilds those labels every
' time the control is resized. When both Texto and Textos_a_subliñar are set, the rebuild first
' finds where each search text occurs in Texto. Otherwise it places one borderless label holding
' the whole text. Changes to background colour and font are copied to Panel and to every label
' kept in _labels. The border style is applied to Panel only.
Imports System
Imports Idiomas.IdiomasUtilidades

Public Class Control_Label_Subrayada
    Private _labels() As Label = Nothing
    Private _textos_a_subliñar() As String = Nothing
    Private _texto As String = ""
    ''' <summary>
    ''' This field is filled from Me.Size when the object is created and is refreshed on every
    ''' resize.
    ''' </summary>
    Private _size_actual As Size = Me.Size
    Private _estiloDoBorde As System.Windows.Forms.BorderStyle = BorderStyle.FixedSingle
    Private _labels_a_subliñar() As Label = Nothing
    Private num_txt_a_subliñar As Integer = 0

#Region " Propiedades "
    Public Property Texto() As String
        Get
            Return _texto
        End Get
        Set(ByVal Value As String)
            _texto = Value
        End Set
    End Property
    Public Property Textos_a_subliñar() As String()
        Get
            Return _textos_a_subliñar
        End Get
        Set(ByVal Value As String())
            _textos_a_subliñar = Value
        End Set
    End Property
    Public Property EstiloDoBorde() As System.Windows.Forms.BorderStyle
        Get
            Return _estiloDoBorde
        End Get
        Set(ByVal Val As System.Windows.Forms.BorderStyle)
            _estiloDoBorde = Val
            ' The border goes on the containing Panel, so each label keeps the border it was
            ' created with.
            Me.Cambiar_o_borde_as_labels(Val)
        End Set
    End Property
#End Region

    Public Sub New()

        ' Esta chamada é exixida polo Diseñador de Windows Form.
        InitializeComponent()
        ' Engade calquera inicialización despois da chamada a InitializeComponent().

    End Sub


    Private Sub Control_Label_Subrayada_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        ' Resize is the only event that rebuilds the labels, so a change to Texto or
        ' Textos_a_subliñar shows only after the next resize.
        _size_actual = Me.Size
        construir_label_subliñada()
    End Sub

    Private Sub construir_label_subliñada()
        ' Disposing a child also removes it from Panel.Controls, so the count drops each time, the
        ' loop ends, and index 0 always points at the next child.
        While Me.Panel.Controls.Count > 0
            Me.Panel.Controls(0).Dispose()
        End While
        Me.Panel.Controls.Clear()
        ' A search list is only acted on when there is also some non-empty text to search.
        If (Not (_textos_a_subliñar Is Nothing) And Not _texto = "") Then
            Dim i As Integer
            Dim posicion() As Integer
            Dim texto_buscar As String
            Dim indice As Integer
            num_txt_a_subliñar = _textos_a_subliñar.Length
            i = 0

            'sacamos as poscións do array _textos_a_subliñar nas que aparecen os textos a subliñar
            ReDim _labels_a_subliñar(num_txt_a_subliñar - 1)
            ReDim posicion(num_txt_a_subliñar - 1)
            For Each texto_buscar In _textos_a_subliñar
                ' IndexOf returns the first match or -1; for example, "útil" in "Superficie útil"
                ' gives 11.
                posicion(i) = _texto.IndexOf(texto_buscar)
                i += 1
            Next

            If Not (posicion Is Nothing) Then
                For Each indice In posicion
                    If indice > -1 Then
                    End If
                Next
            Else
                ReDim _labels(0)
                _labels(0) = Crear_label(_texto, Me.BackColor, Me.Font, System.Windows.Forms.BorderStyle.None)
                _labels(0).Size = Me.Size
                Engadir_label(_labels(0), Panel, New Point(0, 0))
            End If
        Else
            ' Fallback: one label with the full text and no border fills the control from the
            ' origin. It is stored in _labels so the colour and font handlers can reach it.
            ReDim _labels(0)
            _labels(0) = Crear_label(_texto, Me.BackColor, Me.Font, System.Windows.Forms.BorderStyle.None)
            _labels(0).Size = Me.Size
            Engadir_label(_labels(0), Panel, New Point(0, 0))
        End If
    End Sub

    Private Sub Engadir_label(ByVal l As Label, ByVal c As Control, ByVal pos As Point)
        c.Controls.Add(l)
        l.Location = pos
    End Sub

    ''' <summary>
    ''' The new label gets no size here; each caller sets it.
    ''' </summary>
    Private Function Crear_label(ByVal texto As String, ByVal CorDeFondo As Color, ByVal Fonte As Font, ByVal borde As System.Windows.Forms.BorderStyle) As Label
        Dim l As New Label
        l.Text = texto
        l.BackColor = CorDeFondo
        l.Font = Fonte
        l.BorderStyle = borde
        Return l
    End Function

    Private Sub Cambiar_o_borde_as_labels(ByVal borde As System.Windows.Forms.BorderStyle)
        Me.Panel.BorderStyle = borde
    End Sub

    ''' <summary>
    ''' Panel and every label in _labels follow the control's new background colour.
    ''' </summary>
    Private Sub Control_Label_Subrayada_BackColorChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.BackColorChanged
        Me.Panel.BackColor = Me.BackColor
        If Not _labels Is Nothing Then
            Dim l As Label
            For Each l In _labels
                l.BackColor = Me.BackColor
            Next
        End If
    End Sub

    ''' <summary>
    ''' Panel and every label in _labels follow the control's new font.
    ''' </summary>
    Private Sub Control_Label_Subrayada_FontChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.FontChanged
        Me.Panel.Font = Me.Font
        If Not _labels Is Nothing Then
            Dim l As Label
            For Each l In _labels
                l.Font = Me.Font
            Next
        End If
    End Sub
End Class
