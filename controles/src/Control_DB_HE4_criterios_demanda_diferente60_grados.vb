' Manages a vertically stacked, editable list of demand-criterion rows. Each row control sits in
' Ctr_criterios, and its record sits in _criterios_demandas at the same index. Rows come from
' stored records through Criterios or cargar_criterios_na_lista, or start blank from the add link.
' Each new control goes under the previous one, and its events go to handlers that copy the edited
' value into the record at the control's Posicion. Cold-water and reference temperatures are
' shared by all rows, and demand edits recompute the total and raise cambia_total_demanda.
' Deleting the selected row shifts later rows up and renumbers them, so Posicion must keep
' matching the array index.
Imports OleDb
Imports Tipos_de_datos
Public Class Control_DB_HE4_criterios_demanda_diferente60_grados

    Private oConn_CAT As OleDbConnection
    ''' <summary>
    ''' Holds the index of the last row, not a count: -1 means empty and 2 means three rows. Both
    ''' arrays are sized to this value by ReDim.
    ''' </summary>
    Private _num_criterios As Integer = -1
    ''' <summary>
    ''' Parallel to _criterios_demandas, so entry i is the control whose Posicion is i and whose
    ''' record is _criterios_demandas(i).
    ''' </summary>
    Private Ctr_criterios() As Control_DB_HE4_criterio_demanda_diferente60
    Private _criterios_demandas() As Estructuras.DB_HE4_criterio_demanda
    Private _Total_demanda As Double = 0
    ''' <summary>
    ''' Holds -1 while no row is selected. Only seleccionar_criterio changes it.
    ''' </summary>
    Private _posicion_criterio_seleccionado As Integer = -1
    Private _criterio_seleccionado As Estructuras.DB_HE4_criterio_demanda
    ''' <summary>
    ''' True while the list has no rows. Adding a row clears it, and deleting the last row sets it
    ''' again.
    ''' </summary>
    Private _vacio As Boolean = True

    ''' <summary>
    ''' Raised after the total is recomputed from all records, and also when a deletion empties the
    ''' list and the total is reset to 0.
    ''' </summary>
    Public Event cambia_total_demanda(ByVal sender As Control_DB_HE4_criterios_demanda_diferente60_grados)

    Public Property conexion_CAT() As OleDbConnection
        Get
            Return oConn_CAT
        End Get
        Set(ByVal value As OleDbConnection)
            oConn_CAT = value
        End Set
    End Property

    Public Property Criterios() As Estructuras.DB_HE4_criterio_demanda()
        Get
            Return _criterios_demandas
        End Get
        Set(ByVal value As Estructuras.DB_HE4_criterio_demanda())
            ' The setter appends the given records to the rows already shown. Passing Nothing adds
            ' nothing.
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

    Public Sub cargar_criterios_na_lista(ByVal criterios() As Estructuras.DB_HE4_criterio_demanda)
        If Not criterios Is Nothing Then
            For Each criterio As Estructuras.DB_HE4_criterio_demanda In criterios
                engadir_criterio_demanda(criterio)
            Next
        End If
    End Sub

    Private Sub LinkLabel_Engadir_Criterio_demanda_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel_Engadir_Criterio_demanda.LinkClicked
        engadir_criterio_demanda(criterio_demanda_vacio())
    End Sub

    Public Sub engadir_criterio_demanda(ByVal criterio As Estructuras.DB_HE4_criterio_demanda)
        ' Grows the list by one per call. The first call creates one-element arrays at index 0,
        ' and later calls keep existing entries through ReDim Preserve.
        _num_criterios += 1
        _vacio = False
        If _num_criterios = 0 Then
            ReDim Ctr_criterios(_num_criterios)
            ReDim _criterios_demandas(_num_criterios)
        Else
            ReDim Preserve Ctr_criterios(_num_criterios)
            ReDim Preserve _criterios_demandas(_num_criterios)
        End If
        _criterios_demandas(_num_criterios) = criterio
        ' The record's posicion is overwritten with its index, so the -1 of a blank record never
        ' stays in the list.
        _criterios_demandas(_num_criterios).posicion = _num_criterios

        Dim posicion As Point
        If _num_criterios > 0 Then
            ' For example, if row 0 is at Y=1 with height 30, row 1 goes to Y=31. The first row
            ' always starts at Y=1.
            posicion = New Point(0, Ctr_criterios(_num_criterios - 1).Location.Y + Ctr_criterios(_num_criterios - 1).Height)
        Else
            posicion = New Point(0, 1)
        End If

        ' The handlers wired below find their record by the control's Posicion, so Posicion is set
        ' before the control gets focus.
        Ctr_criterios(_num_criterios) = New Control_DB_HE4_criterio_demanda_diferente60(conexion_CAT)
        Panel_criterio_demanda.Controls.Add(Ctr_criterios(_num_criterios))
        Ctr_criterios(_num_criterios).Location = posicion
        Ctr_criterios(_num_criterios).Posicion = _num_criterios
        AddHandler Ctr_criterios(_num_criterios).got_focus, AddressOf criterio_focus
        AddHandler Ctr_criterios(_num_criterios).cambia_criterio, AddressOf cambia_criterio
        AddHandler Ctr_criterios(_num_criterios).cambia_unidades_medida, AddressOf cambia_unidad
        AddHandler Ctr_criterios(_num_criterios).cambia_numero_unidades, AddressOf cambia_numero_unidades
        AddHandler Ctr_criterios(_num_criterios).cambia_litros, AddressOf cambia_litros
        AddHandler Ctr_criterios(_num_criterios).cambia_temp_agua_fria, AddressOf cambia_T_agua_fria
        AddHandler Ctr_criterios(_num_criterios).cambia_temp_referencia, AddressOf cambia_T_referencia
        AddHandler Ctr_criterios(_num_criterios).cambia_demanda, AddressOf cambia_demanda
        ' A stored row shows its values, as in the list at 60 degrees.
        With Ctr_criterios(_num_criterios)
            .criterio = criterio.sCriterio_demanda
            .medida = criterio.sUnidad_medida
            .numero_unidades = criterio.dnumero_unidades
            .litros = criterio.dLitros
            .TemperaturaAguaFria = criterio.dTemp_Agua_Fria
            .TemperaturaReferencia = criterio.dTemp_Referencia
        End With
        ' Rows after the first show the first row's temperatures rather than those of the passed
        ' record, so the shared temperature display stays uniform.
        If _num_criterios > 0 Then
            Ctr_criterios(_num_criterios).TemperaturaReferencia = _criterios_demandas(0).dTemp_Referencia
            Ctr_criterios(_num_criterios).TemperaturaAguaFria = _criterios_demandas(0).dTemp_Agua_Fria
        End If
        Ctr_criterios(_num_criterios).Focus()
    End Sub

    Private Sub cambia_criterio(ByVal sender As Control_DB_HE4_criterio_demanda_diferente60)
        ' This handler and those below trust sender.Posicion to be the current array index, which
        ' the renumbering on deletion maintains.
        _criterios_demandas(sender.Posicion).sCriterio_demanda = sender.criterio
    End Sub

    Private Sub cambia_unidad(ByVal sender As Control_DB_HE4_criterio_demanda_diferente60)
        _criterios_demandas(sender.Posicion).sUnidad_medida = sender.medida
    End Sub

    Private Sub cambia_numero_unidades(ByVal sender As Control_DB_HE4_criterio_demanda_diferente60)
        _criterios_demandas(sender.Posicion).dnumero_unidades = sender.numero_unidades
    End Sub

    Private Sub cambia_litros(ByVal sender As Control_DB_HE4_criterio_demanda_diferente60)
        _criterios_demandas(sender.Posicion).dLitros = sender.litros
    End Sub

    ''' <summary>
    ''' The value is written to every record and pushed to every row control so all rows show
    ''' one temperature.
    ''' </summary>
    Private Sub cambia_T_agua_fria(ByVal sender As Control_DB_HE4_criterio_demanda_diferente60)
        Dim temperatura As Double = sender.TemperaturaAguaFria
        _criterios_demandas(sender.Posicion).dTemp_Agua_Fria = temperatura
        For i As Integer = 0 To Ctr_criterios.Length - 1
            Ctr_criterios(i).TemperaturaAguaFria = temperatura
            _criterios_demandas(i).dTemp_Agua_Fria = temperatura
        Next
    End Sub

    ''' <summary>
    ''' Works like the cold-water handler, but for the reference temperature: every row control and
    ''' record takes the sender's value.
    ''' </summary>
    Private Sub cambia_T_referencia(ByVal sender As Control_DB_HE4_criterio_demanda_diferente60)
        Dim temperatura As Double = sender.TemperaturaReferencia
        _criterios_demandas(sender.Posicion).dTemp_Referencia = temperatura
        For i As Integer = 0 To Ctr_criterios.Length - 1
            Ctr_criterios(i).TemperaturaReferencia = temperatura
            _criterios_demandas(i).dTemp_Referencia = temperatura
        Next
    End Sub

    Private Sub cambia_demanda(ByVal sender As Control_DB_HE4_criterio_demanda_diferente60)
        ' Only demand edits change the total, so only this handler recomputes it.
        _criterios_demandas(sender.Posicion).dDemanda = sender.demanda
        calcula_total_demandas()
    End Sub

    Private Sub criterio_focus(ByVal sender As Control_DB_HE4_criterio_demanda_diferente60)
        ' Re-selects only when focus moves to a different row, which avoids clearing and resetting
        ' every row's selection flag on each focus.
        If _posicion_criterio_seleccionado <> sender.Posicion Then
            seleccionar_criterio(sender.Posicion)
        End If
    End Sub

    Private Function criterio_demanda_vacio() As Estructuras.DB_HE4_criterio_demanda
        ' The temperatures are not set here, so a blank record keeps the structure's default of 0
        ' for them.
        Dim criterio As Estructuras.DB_HE4_criterio_demanda
        criterio.dDemanda = 0
        criterio.dLitros = 0
        criterio.dnumero_unidades = 0
        criterio.posicion = -1
        criterio.sCriterio_demanda = ""
        criterio.sUnidad_medida = ""
        Return criterio
    End Function

    Private Sub LinkLabel_Eliminar_Criterio_demanda_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel_Eliminar_Criterio_demanda.LinkClicked
        ' Runs only when at least one row exists and a row is selected. Otherwise the click does
        ' nothing.
        If _num_criterios >= 0 And _posicion_criterio_seleccionado > -1 Then
            ' The location is saved before removal so the first shifted row can take the freed
            ' spot.
            Dim posicion As Point = Ctr_criterios(_posicion_criterio_seleccionado).Location
            Dim ctr_eliminado As Control_DB_HE4_criterio_demanda_diferente60 = Ctr_criterios(_posicion_criterio_seleccionado)
            Panel_criterio_demanda.Controls.Remove(ctr_eliminado)
            ' The handlers are detached before Dispose so the removed control no longer calls into
            ' this list.
            RemoveHandler ctr_eliminado.got_focus, AddressOf criterio_focus
            RemoveHandler ctr_eliminado.cambia_criterio, AddressOf cambia_criterio
            RemoveHandler ctr_eliminado.cambia_unidades_medida, AddressOf cambia_unidad
            RemoveHandler ctr_eliminado.cambia_numero_unidades, AddressOf cambia_numero_unidades
            RemoveHandler ctr_eliminado.cambia_litros, AddressOf cambia_litros
            RemoveHandler ctr_eliminado.cambia_temp_agua_fria, AddressOf cambia_T_agua_fria
            RemoveHandler ctr_eliminado.cambia_temp_referencia, AddressOf cambia_T_referencia
            RemoveHandler ctr_eliminado.cambia_demanda, AddressOf cambia_demanda
            ctr_eliminado.Dispose()
            _num_criterios -= 1
            If _num_criterios = -1 Then _vacio = True
            If _num_criterios >= 0 Then
                ' For example, with rows 0 to 2, deleting row 1 makes _num_criterios 1. Then i=1
                ' copies row 2 into slot 1, renumbers it to 1, and moves it to the deleted row's
                ' Y. Deleting the last row runs no iteration.
                For i As Integer = _posicion_criterio_seleccionado To _num_criterios
                    Ctr_criterios(i) = Ctr_criterios(i + 1)
                    _criterios_demandas(i) = _criterios_demandas(i + 1)
                    _criterios_demandas(i).posicion = i
                    Ctr_criterios(i).Posicion = i
                    Ctr_criterios(i).Location = posicion
                    ' Each following row is placed directly under the one before it, using that
                    ' row's height.
                    posicion = New Point(0, posicion.Y + Ctr_criterios(i).Size.Height)
                Next
                ' Drops the last slot, which now duplicates the row shifted into the slot before
                ' it.
                ReDim Preserve Ctr_criterios(_num_criterios)
                ReDim Preserve _criterios_demandas(_num_criterios)
                calcula_total_demandas()
            Else
                ' Once the last row is gone, the arrays are cleared. The total is then set to 0
                ' and the event raised directly, because calcula_total_demandas reads the array
                ' length.
                Ctr_criterios = Nothing
                _criterios_demandas = Nothing
                Me._criterio_seleccionado = Nothing
                TotalDemanda = 0
                RaiseEvent cambia_total_demanda(Me)
            End If
            ' The selection stays at the same index, which now holds the row that moved up. If the
            ' deleted row was last, focus goes to the new last row. With nothing left, the
            ' selection is cleared and the delete link is disabled.
            If _posicion_criterio_seleccionado <= _num_criterios Then
                Ctr_criterios(_posicion_criterio_seleccionado).Focus()
                seleccionar_criterio(_posicion_criterio_seleccionado)
            ElseIf _num_criterios >= 0 Then
                Ctr_criterios(_num_criterios).Focus()
            Else
                seleccionar_criterio(-1)
            End If
        End If
    End Sub

    Public Sub seleccionar_criterio(ByVal indice_criterio As Integer)
        ' Everything is cleared first, so an index outside 0 to _num_criterios, such as -1, leaves
        ' no row selected and the delete link disabled.
        _posicion_criterio_seleccionado = -1
        Me._criterio_seleccionado = Nothing
        LinkLabel_Eliminar_Criterio_demanda.Enabled = False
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

    Private Sub calcula_total_demandas()
        Dim total As Double
        ' Sums the demand of every record. For example, demands of 10 and 20.5 give a total of
        ' 30.5.
        For i As Integer = 0 To _criterios_demandas.Length - 1
            total += _criterios_demandas(i).dDemanda
        Next
        TotalDemanda = total
        RaiseEvent cambia_total_demanda(Me)
    End Sub

End Class
