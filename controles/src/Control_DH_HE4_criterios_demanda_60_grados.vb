''' <summary>
''' A container control that keeps a vertical list of demand-criterion child controls alongside a
''' parallel array of the records they edit, both indexed by the same position. Rows are appended
''' through the add link, through engadir_criterio_demanda or through the Criterios setter, and each
''' row is stacked directly below the previous one. Change events from a row write the edited field
''' back into the record at that row's Posicion. A demand change re-sums all rows into TotalDemanda
''' and raises cambia_total_demanda. Deleting the selected row shifts later rows and records down
''' one slot, renumbers and relocates them, and then reselects a row.
''' </summary>
Public Class Control_DH_HE4_criterios_demanda_60_grados
    Private oConn_CAT As OleDb.OleDbConnection
    ''' <summary>
    ''' Index of the last row, not a count: -1 means empty, 0 means one row.
    ''' </summary>
    Private _num_criterios As Integer = -1

    ''' <summary>
    ''' Kept the same length as _criterios_demandas, with element i editing record i.
    ''' </summary>
    Public Ctr_criterios() As control_DH_HE4_criterio_demanda_60

    Private _criterios_demandas() As Tipos_de_datos.Estructuras.DB_HE4_criterio_demanda
    Private _Total_demanda As Double = 0
    ''' <summary>
    ''' -1 when no row is selected; while it is -1 the delete link cannot act.
    ''' </summary>
    Private _posicion_criterio_seleccionado As Integer = -1
    Private _criterio_seleccionado As Tipos_de_datos.Estructuras.DB_HE4_criterio_demanda
    Private _vacio As Boolean = True

    Public Event cambia_total_demanda(ByVal sender As Control_DH_HE4_criterios_demanda_60_grados)

    Public Property conexion_CAT() As OleDb.OleDbConnection
        Get
            Return oConn_CAT
        End Get
        Set(ByVal conex As OleDb.OleDbConnection)
            oConn_CAT = conex
        End Set
    End Property

    ''' <summary>
    ''' Setting this appends the given records after any rows already present instead of replacing
    ''' them.
    ''' </summary>
    Public Property Criterios() As Tipos_de_datos.Estructuras.DB_HE4_criterio_demanda()
        Get
            Return _criterios_demandas
        End Get
        Set(ByVal value As Tipos_de_datos.Estructuras.DB_HE4_criterio_demanda())
            cargar_criterios_na_lista(value)
        End Set
    End Property

    Public Property TotalDemanda() As Double
        Get
            Return _Total_demanda
        End Get
        Set(ByVal value As Double)
            _Total_demanda = value
        End Set
    End Property

    Private Sub LinkLabel_Engadir_Criterio_demanda_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel_Engadir_Criterio_demanda.LinkClicked
        engadir_criterio_demanda(criterio_demanda_vacio)
    End Sub

    ''' <summary>
    ''' Grows both arrays by one slot, creates and places a row, wires its events and loads the
    ''' criterio's values into it.
    ''' </summary>
    Public Sub engadir_criterio_demanda(ByVal criterio As Tipos_de_datos.Estructuras.DB_HE4_criterio_demanda)
        _num_criterios += 1
        _vacio = False

        ' For the first row the arrays are created fresh, since after deleting the last row they
        ' were set to Nothing.
        If _num_criterios = 0 Then
            ReDim Ctr_criterios(_num_criterios)
            ReDim _criterios_demandas(_num_criterios)
        Else
            ReDim Preserve Ctr_criterios(_num_criterios)
            ReDim Preserve _criterios_demandas(_num_criterios)
        End If


        Dim ctr_loc As Point
        ' Each row sits right under the previous one, e.g. a first row at Y=1 with height 30 puts
        ' the second at Y=31.
        If _num_criterios > 0 Then
            ctr_loc = New Point(0, Ctr_criterios(_num_criterios - 1).Location.Y + Ctr_criterios(_num_criterios - 1).Height)
        Else
            ctr_loc = New Point(0, 1)
        End If

        Ctr_criterios(_num_criterios) = New control_DH_HE4_criterio_demanda_60(conexion_CAT)
        Panel_criterio_demanda.Controls.Add(Ctr_criterios(_num_criterios))
        Ctr_criterios(_num_criterios).Location = ctr_loc
        ' Posicion must equal the array index, because every change handler uses it to find the
        ' record slot.
        Ctr_criterios(_num_criterios).Posicion = _num_criterios

        ' Handlers are attached before the values are assigned below, so any change event the row
        ' raises while loading reaches this control; the new record slot is written only through
        ' these handlers.
        AddHandler Ctr_criterios(_num_criterios).got_focus, AddressOf criterio_focus
        AddHandler Ctr_criterios(_num_criterios).cambia_criterio, AddressOf cambia_criterio
        AddHandler Ctr_criterios(_num_criterios).cambia_unidades_medida, AddressOf cambia_unidad
        AddHandler Ctr_criterios(_num_criterios).cambia_numero_unidades, AddressOf cambia_numero_unidades
        AddHandler Ctr_criterios(_num_criterios).cambia_litros, AddressOf cambia_litros
        AddHandler Ctr_criterios(_num_criterios).cambia_demanda, AddressOf cambia_demanda
        Ctr_criterios(_num_criterios).criterio = criterio.sCriterio_demanda
        Ctr_criterios(_num_criterios).medida = criterio.sUnidad_medida
        Ctr_criterios(_num_criterios).numero_unidades = criterio.dnumero_unidades
        Ctr_criterios(_num_criterios).litros = criterio.dLitros
        Ctr_criterios(_num_criterios).demanda = criterio.dDemanda

        Ctr_criterios(_num_criterios).Focus()
    End Sub

    ''' <summary>
    ''' A Nothing array adds no rows.
    ''' </summary>
    Public Sub cargar_criterios_na_lista(ByVal criterios() As Tipos_de_datos.Estructuras.DB_HE4_criterio_demanda)
        If Not criterios Is Nothing Then
            Dim criterio As Tipos_de_datos.Estructuras.DB_HE4_criterio_demanda
            For Each criterio In criterios
                engadir_criterio_demanda(criterio)
            Next
        End If
    End Sub

    Private Sub cambia_criterio(ByVal sender As control_DH_HE4_criterio_demanda_60)
        _criterios_demandas(sender.Posicion).sCriterio_demanda = sender.criterio
    End Sub

    Private Sub cambia_unidad(ByVal sender As control_DH_HE4_criterio_demanda_60)
        _criterios_demandas(sender.Posicion).sUnidad_medida = sender.medida
    End Sub

    Private Sub cambia_numero_unidades(ByVal sender As control_DH_HE4_criterio_demanda_60)
        _criterios_demandas(sender.Posicion).dnumero_unidades = sender.numero_unidades
    End Sub

    Private Sub cambia_litros(ByVal sender As control_DH_HE4_criterio_demanda_60)
        _criterios_demandas(sender.Posicion).dLitros = sender.litros
    End Sub

    ''' <summary>
    ''' Only a demand change recalculates the total; the other fields just update the record.
    ''' </summary>
    Private Sub cambia_demanda(ByVal sender As control_DH_HE4_criterio_demanda_60)
        _criterios_demandas(sender.Posicion).dDemanda = sender.demanda
        calcula_total_demandas()
    End Sub

    ''' <summary>
    ''' Reselects only when focus moves to a different row, which avoids rescanning every row on
    ''' each focus event.
    ''' </summary>
    Private Sub criterio_focus(ByVal sender As control_DH_HE4_criterio_demanda_60)
        If Not _posicion_criterio_seleccionado = sender.Posicion Then
            seleccionar_criterio(sender.Posicion)
        End If
    End Sub


    ''' <summary>
    ''' Blank record used for rows added from the link: zero amounts, empty texts and posicion -1.
    ''' </summary>
    Private Function criterio_demanda_vacio() As Tipos_de_datos.Estructuras.DB_HE4_criterio_demanda
        criterio_demanda_vacio.dDemanda = 0.0
        criterio_demanda_vacio.dLitros = 0.0
        criterio_demanda_vacio.dnumero_unidades = 0.0
        criterio_demanda_vacio.posicion = -1
        criterio_demanda_vacio.sCriterio_demanda = ""
        criterio_demanda_vacio.sUnidad_medida = ""
    End Function

    Private Sub LinkLabel_Eliminar_Criterio_demanda_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel_Eliminar_Criterio_demanda.LinkClicked
        ' Acts only when there is at least one row and one of them is selected.
        If _num_criterios >= 0 And _posicion_criterio_seleccionado > -1 Then
            Dim new_loc As Point = Ctr_criterios(_posicion_criterio_seleccionado).Location
            Dim ctr_eliminado As control_DH_HE4_criterio_demanda_60 = Ctr_criterios(_posicion_criterio_seleccionado)
            ' The row is removed from the panel and its handlers are detached before it is
            ' disposed, so it no longer reaches this control.
            Panel_criterio_demanda.Controls.Remove(ctr_eliminado)
            RemoveHandler ctr_eliminado.got_focus, AddressOf criterio_focus
            RemoveHandler ctr_eliminado.cambia_criterio, AddressOf cambia_criterio
            RemoveHandler ctr_eliminado.cambia_unidades_medida, AddressOf cambia_unidad
            RemoveHandler ctr_eliminado.cambia_numero_unidades, AddressOf cambia_numero_unidades
            RemoveHandler ctr_eliminado.cambia_litros, AddressOf cambia_litros
            RemoveHandler ctr_eliminado.cambia_demanda, AddressOf cambia_demanda
            ctr_eliminado.Dispose()
            _num_criterios -= 1
            If _num_criterios = -1 Then _vacio = True
            If _num_criterios >= 0 Then
                ' Shifts each later row and record down one slot while the arrays still have their
                ' old length, e.g. with rows 0..2 and row 1 deleted, _num_criterios is now 1 and
                ' the single pass copies slot 2 into slot 1.
                For i As Integer = _posicion_criterio_seleccionado To _num_criterios
                    Ctr_criterios(i) = Ctr_criterios(i + 1)
                    _criterios_demandas(i) = _criterios_demandas(i + 1)
                    _criterios_demandas(i).posicion = i
                    Ctr_criterios(i).Posicion = i
                    ' Each shifted row takes the previous row's position, beginning at the deleted
                    ' row's old location, which closes the gap.
                    Ctr_criterios(i).Location = new_loc

                    new_loc = New Point(0, new_loc.Y + Ctr_criterios(i).Size.Height)

                Next
                ' Drops the now-duplicated last slot.
                ReDim Preserve Ctr_criterios(_num_criterios)
                ReDim Preserve _criterios_demandas(_num_criterios)
                calcula_total_demandas()
            Else
                ' With the last row gone, the arrays and selection are cleared and the total is
                ' reset to 0 and announced directly, because calcula_total_demandas would need the
                ' array.
                Ctr_criterios = Nothing
                _criterios_demandas = Nothing
                _criterio_seleccionado = Nothing
                TotalDemanda = 0
                RaiseEvent cambia_total_demanda(Me)
            End If
            ' The same index now holds the row that followed the deleted one, so that row is
            ' selected. If the deleted row was last, the new last row is only focused, and with no
            ' rows left the selection is cleared.
            If _posicion_criterio_seleccionado <= _num_criterios Then
                seleccionar_criterio(_posicion_criterio_seleccionado)
                Ctr_criterios(_posicion_criterio_seleccionado).Focus()
            Else
                If _num_criterios >= 0 Then
                    Ctr_criterios(_num_criterios).Focus()
                Else
                    seleccionar_criterio(-1)
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Any index outside 0.._num_criterios, such as -1, leaves no row selected and the delete link
    ''' disabled.
    ''' </summary>
    Public Sub seleccionar_criterio(ByVal indice_criterio As Integer)
        _posicion_criterio_seleccionado = -1
        _criterio_seleccionado = Nothing
        LinkLabel_Eliminar_Criterio_demanda.Enabled = False
        ' With no rows (_num_criterios = -1) the loop does not run.
        For i As Integer = 0 To _num_criterios
            If i <> indice_criterio Then
                Ctr_criterios(i).Seleccion = False
            Else
                Ctr_criterios(i).Seleccion = True
                _posicion_criterio_seleccionado = i
                _criterio_seleccionado = _criterios_demandas(i)
                LinkLabel_Eliminar_Criterio_demanda.Enabled = True
            End If
        Next
    End Sub

    ''' <summary>
    ''' Sums dDemanda over every record, stores it in TotalDemanda and notifies listeners, e.g.
    ''' demands 2.5 and 4 give 6.5.
    ''' </summary>
    Private Sub calcula_total_demandas()
        Dim dTotal As Double
        For i As Integer = 0 To _criterios_demandas.Length - 1
            dTotal += _criterios_demandas(i).dDemanda
        Next
        TotalDemanda = dTotal

        RaiseEvent cambia_total_demanda(Me)
    End Sub


End Class
