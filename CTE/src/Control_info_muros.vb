' Shows a list of walls as a vertical stack of item rows inside the panel pnl_datos, one row per
' wall with a name label and a coefficient label. Assigning the Muros property first clears every
' existing row and then rebuilds the stack from the given collection, skipping walls whose name is
' empty. The array _controis and the counter _num_elementos together track the rows, with -1
' meaning no row exists yet.
Imports Tipos_de_datos
Imports Idiomas.IdiomasUtilidades
Public Class Control_info_muros
    Inherits System.Windows.Forms.UserControl

#Region "Eventos"

    Public Event Evento_modificouse(ByVal c As Control_info_muros)
    Public Event Evento_engadiuse_elemento(ByVal c As Control_info_muros)

    Public Event Evento_eliminouse_elemento(ByVal c As Control_info_muros)

    Public Event Evento_cambiou_os_datos_do_elemento_seleccionado(ByVal c As Control_info_muros)


#End Region ' Eventos

#Region "Métodos"

    ''' <summary>
    ''' Index of the last row in _controis, so it is the row count minus one; -1 marks an empty list
    ''' and tells Engadir_elemento to create a fresh array instead of growing the old one.
    ''' </summary>
    Private _num_elementos As Integer = -1
    Private _controis As Control_item_info_muro()
    Private _idioma As Idiomas.IdiomasUtilidades.Idiomas = Idiomas.IdiomasUtilidades.Idiomas.Galego
    ''' <summary>
    ''' Walls are added in the order they appear in the collection, so that order becomes the
    ''' top-to-bottom order of the rows.
    ''' </summary>
    Private Sub Cargar_os_elementos_na_lista(ByVal ls As Estructuras.Item_muros)

        If ls.Muros Is Nothing Then Exit Sub 'Si non hay cargado ningún muro

        Dim mur As Estructuras.Item_muro

        For Each mur In ls.Muros

            If mur.Nome_muro <> "" Then
                'Engadimos o muro
                Engadir_elemento(mur)

            End If
        Next
    End Sub

    ''' <summary>
    ''' Grows _controis by one slot and places the new row directly under the previous one with no
    ''' gap; for example, a previous row at Y 1 with height 20 puts the new row at Y 21.
    ''' </summary>
    Private Sub Engadir_elemento(ByVal e As Estructuras.Item_muro)
        If _num_elementos = -1 Then
            _num_elementos = 0
            ReDim _controis(_num_elementos)
        Else
            _num_elementos = _num_elementos + 1
            ReDim Preserve _controis(_num_elementos)

        End If

        Dim pos As Point

        If _num_elementos > 0 Then
            pos = New Point(0, _controis(_num_elementos - 1).Location.Y + _controis(_num_elementos - 1).Height)
        Else
            pos = New Point(0, 1)
        End If


        _controis(_num_elementos) = New Control_item_info_muro
        _controis(_num_elementos).Lbl_Nome.Text = e.Nome_muro

        _controis(_num_elementos).Lbl_coef.Text = e.sGrado_impermeabilidade_muro

        Me.pnl_datos.Controls.Add(_controis(_num_elementos))

        _controis(_num_elementos).Location = pos


    End Sub

    ''' <summary>
    ''' Removes and disposes every row but keeps the array itself; resetting _num_elementos to -1
    ''' makes the next addition replace that array with a new one-slot array.
    ''' </summary>
    Public Sub Valeirar_control()
        _num_elementos = -1
        If _controis Is Nothing = False Then


            For i As Integer = 0 To _controis.Length - 1

                Me.pnl_datos.Controls.Remove(_controis(i))
                _controis(i).Dispose()
            Next

        End If

    End Sub
    ''' <summary>
    ''' The control keeps no reference to the collection, only the rows built from it, so each
    ''' assignment replaces the whole display.
    ''' </summary>
    Public WriteOnly Property Muros() As Estructuras.Item_muros
        Set(ByVal value As Estructuras.Item_muros)
            Valeirar_control()
            Cargar_os_elementos_na_lista(value)
        End Set
    End Property

    Public Property Idioma() As Idiomas.IdiomasUtilidades.Idiomas
        Get
            Return Me._idioma
        End Get
        Set(ByVal Value As Idiomas.IdiomasUtilidades.Idiomas)
            Me._idioma = Value
            Cargar_idioma(Value)
        End Set
    End Property

    Private Sub Cargar_idioma(ByVal novo_idioma As Idiomas.IdiomasUtilidades.Idiomas)

    End Sub

#End Region 'Métodos
End Class
