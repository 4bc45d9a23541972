' Manages an editable list of evacuation elements, drawing each element as a row control stacked
' down a panel and keeping a parallel array of element structures in step with those rows. Index i
' in both arrays is the same element, and its iPosicion and row Posicion are kept equal to i,
' while _num_elementos_de_evacuacion holds the highest index (-1 when empty). Rows report focus
' and edits back through events: focus drives the selection, and edits are copied into the
' structure array. Elements tied to a stair or door through iID_escaleira or iID_porta are refused
' by the delete link and are added, updated and removed by the public stair and door methods.
' Language changes relabel the captions and every row, and two links open embedded RTF help.
Imports Idiomas.IdiomasUtilidades
Imports Tipos_de_datos
Imports controles

Public Class Control_Elementos_de_evacuacion_DB_SI
    ''' <summary>
    ''' Base name of the embedded RTF help on element types; the language-specific extension is
    ''' appended when it is loaded.
    ''' </summary>
    Private RTF_INFORMACION_1 As String = "Rtf_Tipos_de_elementos_de_evacuacion"
    ''' <summary>
    ''' Base name of the embedded RTF help on occupant assignment criteria, used by both
    ''' question-label handlers.
    ''' </summary>
    Private RTF_INFORMACION_2 As String = "Rtf_Criterios_para_la_asignacion_de_ocupantes"
    ''' <summary>
    ''' Starts True, so a new control counts as changed; set True by the add link, by deletion and
    ''' by row edits, and exposed through Modificado for the host to read and reset.
    ''' </summary>
    Private _modificado As Boolean = True
    ''' <summary>
    ''' When True, row edits still reach the structure array but do not mark the control as
    ''' modified.
    ''' </summary>
    Private _cargando_datos As Boolean = False
#Region "Declaraciones"
    ''' <summary>
    ''' Holds the structure array that mirrors the row controls one-to-one by index.
    ''' </summary>
    Private _elementos_de_evacuacion As Tipos_de_datos.Estructuras.Elementos_de_evacuacion
    ''' <summary>
    ''' Row controls in display order; Nothing when the list is empty.
    ''' </summary>
    Private _controis_Elementos_de_evacuacion_DB_SI() As Control_elemento_de_evacuacion_datos_DB_SI = Nothing
    ''' <summary>
    ''' Highest valid index in both arrays, not a count: -1 means empty and 0 means one element.
    ''' </summary>
    Private _num_elementos_de_evacuacion As Integer = -1
    ''' <summary>
    ''' Index of the selected row, or -1 when none; only the selection routine and the empty cases
    ''' of deletion and loading write it.
    ''' </summary>
    Private _posicion_elemento_seleccionado As Integer = -1
    Private _idioma As Idiomas.IdiomasUtilidades.Idiomas = Idiomas.IdiomasUtilidades.Idiomas.Galego
#End Region
    Private WithEvents form_informacion As New Form_Informacion_Rtf(Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
#Region "Propiedades"
    ''' <summary>
    ''' Setting the language relabels this control and every existing row at once.
    ''' </summary>
    Public Property idioma() As Idiomas.IdiomasUtilidades.Idiomas
        Get
            Return _idioma
        End Get
        Set(ByVal value As Idiomas.IdiomasUtilidades.Idiomas)
            _idioma = value
            Cargar_idioma(_idioma)
        End Set
    End Property

    ''' <summary>
    ''' Setting the list rebuilds all rows from the given value; the adds then rebuild the stored
    ''' array, so read it back through this getter after loading.
    ''' </summary>
    Public Property Elementos_de_evacuacion() As Tipos_de_datos.Estructuras.Elementos_de_evacuacion
        Get
            Return _elementos_de_evacuacion
        End Get
        Set(ByVal value As Tipos_de_datos.Estructuras.Elementos_de_evacuacion)
            _elementos_de_evacuacion = value
            Cargar_elementos_de_evacuacion_na_lista(value)
        End Set
    End Property

    Public ReadOnly Property Posicion_elemento_seleccionado() As Integer
        Get
            Return _posicion_elemento_seleccionado
        End Get
    End Property

    Public Property Modificado() As Boolean
        Get
            Return _modificado
        End Get
        Set(ByVal value As Boolean)
            _modificado = value
        End Set
    End Property
#End Region
    ''' <summary>
    ''' Adds a blank free element, which also takes focus, and marks the control modified.
    ''' </summary>
    Private Sub LinkLabel_Engadir_elemento_de_evacuacion_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel_Engadir_elemento_de_evacuacion.LinkClicked
        Me.Engadir_novo_elemento_de_evacuacion(Me.Get_elemento_de_evacuacion_valeiro())
        _modificado = True
    End Sub
    ''' <summary>
    ''' The bounds check against the structure array guards against a stale selection. A row linked
    ''' to a door or stair is not deleted here; the user gets a message naming the section where it
    ''' is managed, so only free elements are removed.
    ''' </summary>
    Private Sub LinkLabel_Eliminar_Elemento_de_evacuacion_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel_Eliminar_Elemento_de_evacuacion.LinkClicked
        If _posicion_elemento_seleccionado > -1 AndAlso _posicion_elemento_seleccionado < _elementos_de_evacuacion.Elementos_de_evacuacion.Length Then
            If _elementos_de_evacuacion.Elementos_de_evacuacion(_posicion_elemento_seleccionado).iID_porta <> -1 Then
                mostrar_mensaxe("Para eliminar una puerta vaya al apartado 6 ""Puertas situadas en recorridos de evacuación"" en la sección 3 del DB SI", MsgBoxStyle.Information, False)
            ElseIf _elementos_de_evacuacion.Elementos_de_evacuacion(_posicion_elemento_seleccionado).iID_escaleira <> -1 Then
                mostrar_mensaxe("Para eliminar una escalera vaya al apartado 5 ""Protección de las escaleras"" en la sección 3 del DB SI", MsgBoxStyle.Information, False)
            Else
                Eliminar_elemento(_posicion_elemento_seleccionado)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Removes the row at pos and closes the gap: later rows move up one index and one slot,
    ''' keeping the index, iPosicion and Posicion equal. For example, with three rows (highest index
    ''' 2) and pos 1, the count becomes 1, the row formerly at 2 moves to index 1 at the old
    ''' location of row 1, and both arrays are trimmed to upper bound 1. An out-of-range pos does
    ''' nothing.
    ''' </summary>
    Private Sub Eliminar_elemento(ByVal pos As Integer)
        If Me._num_elementos_de_evacuacion >= pos And pos > -1 Then
            ' The removed row's location becomes the slot for the first shifted row.
            Dim p As Point = Me._controis_Elementos_de_evacuacion_DB_SI(pos).Location
            Me.Pnl_datos_elementos_de_evacuacion.Controls.Remove(Me._controis_Elementos_de_evacuacion_DB_SI(pos))
            Me._controis_Elementos_de_evacuacion_DB_SI(pos).Dispose()
            Me._num_elementos_de_evacuacion = Me._num_elementos_de_evacuacion - 1
            'redimensionar o array E mover
            If Me._num_elementos_de_evacuacion >= 0 Then
                ' Each row takes location p and the next slot starts at its bottom edge, so rows
                ' restack with no gap even if their heights differ.
                For i As Integer = pos To Me._num_elementos_de_evacuacion
                    Me._controis_Elementos_de_evacuacion_DB_SI(i) = Me._controis_Elementos_de_evacuacion_DB_SI(i + 1)
                    Me._elementos_de_evacuacion.Elementos_de_evacuacion(i) = Me._elementos_de_evacuacion.Elementos_de_evacuacion(i + 1)
                    Me._elementos_de_evacuacion.Elementos_de_evacuacion(i).iPosicion = i
                    Me._controis_Elementos_de_evacuacion_DB_SI(i).Posicion = i
                    Me._controis_Elementos_de_evacuacion_DB_SI(i).Location = p
                    p = New Point(0, p.Y + Me._controis_Elementos_de_evacuacion_DB_SI(i).Size.Height)
                Next
                ' Trimming only after the shift drops the now-duplicated last entry.
                ReDim Preserve Me._controis_Elementos_de_evacuacion_DB_SI(Me._num_elementos_de_evacuacion)
                ReDim Preserve Me._elementos_de_evacuacion.Elementos_de_evacuacion(Me._num_elementos_de_evacuacion)
            Else
                ' Deleting the last element leaves both arrays Nothing, the same empty state that
                ' loading a Nothing list gives.
                Me._controis_Elementos_de_evacuacion_DB_SI = Nothing
                Me._elementos_de_evacuacion.Elementos_de_evacuacion = Nothing
            End If
            ' After deletion the same index now holds the following row, so the selection stays at
            ' that index. If the selection now falls past the end, the new last row is selected,
            ' and with no rows left the selection is cleared.
            If _posicion_elemento_seleccionado <= _num_elementos_de_evacuacion And _posicion_elemento_seleccionado > -1 Then
                ' The row now at this index is marked selected before it takes focus.
                Me.Seleccionar_o_elemento_de_evacuacion(_posicion_elemento_seleccionado)
                Me._controis_Elementos_de_evacuacion_DB_SI(_posicion_elemento_seleccionado).Txt_nome_elemento_de_evacuacion.Focus()
            ElseIf Me._num_elementos_de_evacuacion >= 0 Then
                Me.Seleccionar_o_elemento_de_evacuacion(Me._num_elementos_de_evacuacion)
                Me._controis_Elementos_de_evacuacion_DB_SI(Me._num_elementos_de_evacuacion).Txt_nome_elemento_de_evacuacion.Focus()
            Else
                ' With the list empty the selection loop does not run, so this only disables the
                ' delete link.
                Me.Seleccionar_o_elemento_de_evacuacion(-1)
                Me._posicion_elemento_seleccionado = -1
            End If
            _modificado = True
        End If
    End Sub
    ''' <summary>
    ''' Raised by a row when it is selected; skipping an already-selected row avoids a needless pass
    ''' over all rows.
    ''' </summary>
    Private Sub Elemento_de_Evacuacion_got_focus(ByVal sender As Control_elemento_de_evacuacion_datos_DB_SI)
        If _posicion_elemento_seleccionado <> sender.Posicion Then Seleccionar_o_elemento_de_evacuacion(sender.Posicion)
    End Sub
    ''' <summary>
    ''' Copies the row's element back into the structure array at the row's own index, which stays
    ''' valid because deletion renumbers Posicion.
    ''' </summary>
    Private Sub Elemento_de_evacuacion_tivo_cambios(ByVal sender As Control_elemento_de_evacuacion_datos_DB_SI)
        Me._elementos_de_evacuacion.Elementos_de_evacuacion(sender.Posicion) = sender.Elemento_de_evacuacion
        If Not _cargando_datos Then _modificado = True
    End Sub
    ''' <summary>
    ''' Appends ele as the last element with a new row. The first element gets freshly sized arrays
    ''' rather than preserved ones, which is what lets loading reset the count to -1 and start over
    ''' without stale entries.
    ''' </summary>
    Public Sub Engadir_novo_elemento_de_evacuacion(ByVal ele As Estructuras.Elemento_de_evacuacion)

        Me._num_elementos_de_evacuacion = Me._num_elementos_de_evacuacion + 1
        If Me._num_elementos_de_evacuacion = 0 Then
            ReDim Me._controis_Elementos_de_evacuacion_DB_SI(Me._num_elementos_de_evacuacion)
            ReDim Me._elementos_de_evacuacion.Elementos_de_evacuacion(Me._num_elementos_de_evacuacion)

        Else
            ReDim Preserve Me._controis_Elementos_de_evacuacion_DB_SI(Me._num_elementos_de_evacuacion)
            ReDim Preserve Me._elementos_de_evacuacion.Elementos_de_evacuacion(Me._num_elementos_de_evacuacion)

        End If

        ' The element's position is its index, the same invariant that deletion maintains.
        ele.iPosicion = Me._num_elementos_de_evacuacion
        Dim p As Point
        ' Each new row starts at the bottom edge of the previous one, so a previous row at Y 1
        ' with height 25 places this one at Y 26. The first row sits at Y 1.
        If Me._num_elementos_de_evacuacion > 0 Then
            p = New Point(0, Me._controis_Elementos_de_evacuacion_DB_SI(Me._num_elementos_de_evacuacion - 1).Location.Y + Me._controis_Elementos_de_evacuacion_DB_SI(Me._num_elementos_de_evacuacion - 1).Height)
        Else
            p = New Point(0, 1)
        End If
        Me._controis_Elementos_de_evacuacion_DB_SI(Me._num_elementos_de_evacuacion) = New Control_elemento_de_evacuacion_datos_DB_SI
        ' The language is set before the row joins the panel, so the row shows in the current
        ' language from the start.
        Me._controis_Elementos_de_evacuacion_DB_SI(Me._num_elementos_de_evacuacion).idioma = Me._idioma
        Me.Pnl_datos_elementos_de_evacuacion.Controls.Add(Me._controis_Elementos_de_evacuacion_DB_SI(Me._num_elementos_de_evacuacion))
        Me._controis_Elementos_de_evacuacion_DB_SI(Me._num_elementos_de_evacuacion).Location = p
        Me._controis_Elementos_de_evacuacion_DB_SI(Me._num_elementos_de_evacuacion).Elemento_de_evacuacion = ele
        ' The array takes the element as read back from the row rather than ele itself, so both
        ' hold the row's version.
        Me._elementos_de_evacuacion.Elementos_de_evacuacion(Me._num_elementos_de_evacuacion) = Me._controis_Elementos_de_evacuacion_DB_SI(Me._num_elementos_de_evacuacion).Elemento_de_evacuacion
        Me._controis_Elementos_de_evacuacion_DB_SI(Me._num_elementos_de_evacuacion).Posicion = Me._num_elementos_de_evacuacion
        ' The handlers are attached after Posicion is set, since both use the sender's Posicion as
        ' the array index.
        AddHandler Me._controis_Elementos_de_evacuacion_DB_SI(Me._num_elementos_de_evacuacion).Evento_seleccionouse_o_control, AddressOf Elemento_de_Evacuacion_got_focus
        AddHandler Me._controis_Elementos_de_evacuacion_DB_SI(Me._num_elementos_de_evacuacion).Evento_modificouse_o_control, AddressOf Elemento_de_evacuacion_tivo_cambios

        Me._controis_Elementos_de_evacuacion_DB_SI(Me._num_elementos_de_evacuacion).Txt_nome_elemento_de_evacuacion.Focus()
    End Sub
    ''' <summary>
    ''' Rebuilds all rows from elems. It clears the selection while the count is -1, so the
    ''' selection loop touches no old rows, then disposes the old rows. It then appends each element
    ''' in order, which reassigns iPosicion to 0, 1, 2 and so on. A Nothing array leaves the control
    ''' empty.
    ''' </summary>
    Private Sub Cargar_elementos_de_evacuacion_na_lista(ByVal elems As Tipos_de_datos.Estructuras.Elementos_de_evacuacion)
        Me._num_elementos_de_evacuacion = -1
        Me.Seleccionar_o_elemento_de_evacuacion(-1)
        If Not Me._controis_Elementos_de_evacuacion_DB_SI Is Nothing Then
            For Each x As Control_elemento_de_evacuacion_datos_DB_SI In Me._controis_Elementos_de_evacuacion_DB_SI
                Pnl_datos_elementos_de_evacuacion.Controls.Remove(x)
                x.Dispose()
            Next
        End If
        If Not elems.Elementos_de_evacuacion Is Nothing Then
            For Each e As Estructuras.Elemento_de_evacuacion In elems.Elementos_de_evacuacion
                Engadir_novo_elemento_de_evacuacion(e)
            Next
        Else
            Me._controis_Elementos_de_evacuacion_DB_SI = Nothing
            Me._elementos_de_evacuacion.Elementos_de_evacuacion = Nothing
            Me._posicion_elemento_seleccionado = -1
        End If
    End Sub

    ''' <summary>
    ''' Marks only the row at the given index as selected and enables the delete link only in that
    ''' case; an index of -1 or one out of range deselects every row and leaves the link disabled.
    ''' </summary>
    Private Sub Seleccionar_o_elemento_de_evacuacion(ByVal indice_elemento_de_evacuacion As Integer)
        Me._posicion_elemento_seleccionado = -1
        Me.LinkLabel_Eliminar_Elemento_de_evacuacion.Enabled = False
        For i As Integer = 0 To Me._num_elementos_de_evacuacion
            If Not i = indice_elemento_de_evacuacion Then
                Me._controis_Elementos_de_evacuacion_DB_SI(i).Seleccionado = False
            Else
                Me._controis_Elementos_de_evacuacion_DB_SI(i).Seleccionado = True
                Me._posicion_elemento_seleccionado = i
                Me.LinkLabel_Eliminar_Elemento_de_evacuacion.Enabled = True
            End If
        Next
    End Sub
    ''' <summary>
    ''' Builds a free element of type Pasos; -1 in both iID_porta and iID_escaleira marks it as tied
    ''' to neither a door nor a stair, which is what lets the delete link remove it.
    ''' </summary>
    Private Function Get_elemento_de_evacuacion_valeiro() As Tipos_de_datos.Estructuras.Elemento_de_evacuacion
        Dim ele As New Tipos_de_datos.Estructuras.Elemento_de_evacuacion
        ele.dAnchura = 0
        ele.dAnchura_proxecto = 0
        ele.bCumpre_criterios_de_dimensionado = True
        ele.iE_elemento_de_evacuacion = 0
        ele.dH_elemento_de_evacuacion = 0
        ele.sNome_elemento_de_evacucion = ""
        ele.iP_elemento_de_evacuacion = 0
        ele.eTipo_elemento_de_evacuacion = Enumerados.Tipos_elementos_de_evacuacion.Pasos
        ele.sTipo_elemento_de_evacuacion = "Pasos"
        ele.iID_porta = -1
        ele.iID_escaleira = -1
        Return ele
    End Function


    ''' <summary>
    ''' Shows the occupant-assignment help in a modal form, titled from message 301 and loaded from
    ''' the embedded RTF for the current language.
    ''' </summary>
    Private Sub Lbl_Info_Preguntas_elemento_de_evacuacion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim f As New Form_Informacion_Rtf(Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
        f.titulo_formulario = Idiomas.IdiomasUtilidades.cargar_mensaxe(301, _idioma)
        f.Titulo = f.titulo_formulario
        f.pe_de_paxina = ""
        f.Cargar_rtf(Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(Me.RTF_INFORMACION_2 & Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(_idioma)), RichTextBoxStreamType.RichText)
        f.ShowDialog()

    End Sub
    ''' <summary>
    ''' Sets the fixed captions from numbered messages in the given language, then passes the stored
    ''' language to every existing row.
    ''' </summary>
    Private Sub Cargar_idioma(ByVal idioma As Idiomas.IdiomasUtilidades.Idiomas)
        Me.LinkLabel_Eliminar_Elemento_de_evacuacion.Text = Idiomas.IdiomasUtilidades.cargar_mensaxe("309", idioma)
        Me.LinkLabel_Engadir_elemento_de_evacuacion.Text = Idiomas.IdiomasUtilidades.cargar_mensaxe("310", idioma)
        Me.lbl_nome_elemento_de_evacuacion.Text = Idiomas.IdiomasUtilidades.cargar_mensaxe("311", idioma)
        Me.Lbl_Tipo_elemento_de_evacuacion.Text = Idiomas.IdiomasUtilidades.cargar_mensaxe("312", idioma)
        Me.Lbl_Pregunta_elemento_de_evacuacion.Text = Idiomas.IdiomasUtilidades.cargar_mensaxe("313", idioma)
        Me.Lbl_Anchura_elemento_de_evacuacion.Text = Idiomas.IdiomasUtilidades.cargar_mensaxe("314", idioma)
        Me.Lbl_Cumple_elemento_de_evacuacion.Text = Idiomas.IdiomasUtilidades.cargar_mensaxe("315", idioma)
        Me.Lbl_anchura_proxecto_elemento_de_evacuacion.Text = Idiomas.IdiomasUtilidades.cargar_mensaxe("316", idioma)
        If Not Me._controis_Elementos_de_evacuacion_DB_SI Is Nothing Then
            For Each c As Control_elemento_de_evacuacion_datos_DB_SI In Me._controis_Elementos_de_evacuacion_DB_SI
                c.idioma = Me._idioma
            Next
        End If

    End Sub
    ''' <summary>
    ''' Opens the element-types help modally and disposes the form once it is closed.
    ''' </summary>
    Private Sub Lbl_Tipo_elemento_de_evacuacion_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lbl_Tipo_elemento_de_evacuacion.LinkClicked
        Dim f As New Form_Informacion_Rtf(Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
        f.titulo_formulario = Idiomas.IdiomasUtilidades.cargar_mensaxe(300, _idioma)
        f.Titulo = f.titulo_formulario
        f.pe_de_paxina = ""
        f.Cargar_rtf(Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(Me.RTF_INFORMACION_1 & Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(_idioma)), RichTextBoxStreamType.RichText)
        f.ShowDialog()
        f.Dispose()
    End Sub
    ''' <summary>
    ''' Shows the same help as the question label, opened from the link and disposed after closing.
    ''' </summary>
    Private Sub Lbl_Pregunta_elemento_de_evacuacion_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lbl_Pregunta_elemento_de_evacuacion.LinkClicked
        Dim f As New Form_Informacion_Rtf(Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
        f.titulo_formulario = Idiomas.IdiomasUtilidades.cargar_mensaxe(301, _idioma)
        f.Titulo = f.titulo_formulario
        f.pe_de_paxina = ""
        f.Cargar_rtf(Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(Me.RTF_INFORMACION_2 & Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(_idioma)), RichTextBoxStreamType.RichText)
        f.ShowDialog()
        f.Dispose()
    End Sub

    ''' <summary>
    ''' Converts a stair into an element linked by its Posicion, named after the stair, with
    ''' measurements zeroed. The type comes from the stair's minimum project protection: a protected
    ''' stair counts as protected only if its evacuation type is also protected, and otherwise it is
    ''' listed as non-protected. Any other protection value leaves the type fields unset.
    ''' </summary>
    Private Function Get_elemento_de_escaleira(ByVal e As Estructuras.Escaleira) As Estructuras.Elemento_de_evacuacion
        Dim elem As New Estructuras.Elemento_de_evacuacion
        elem.iID_escaleira = e.Posicion
        elem.iID_porta = -1
        elem.dAnchura = 0
        elem.dAnchura_proxecto = 0
        elem.bCumpre_criterios_de_dimensionado = True
        elem.iE_elemento_de_evacuacion = 0
        elem.dH_elemento_de_evacuacion = 0
        elem.sNome_elemento_de_evacucion = e.Nome_escaleira
        elem.iP_elemento_de_evacuacion = 0
        Select Case e.eProteccion_minima_proxecto
            Case Enumerados.Escaleiras_Tipo_de_escaleira.Protexida
                If e.eTipo_de_evacuacion = Enumerados.Escaleiras_Tipo_de_evacuacion.Protexida Then
                    elem.eTipo_elemento_de_evacuacion = Enumerados.Tipos_elementos_de_evacuacion.Escaleira_protexida
                    elem.sTipo_elemento_de_evacuacion = cargar_mensaxe("elementos_de_evacuacion_02", Me._idioma)
                Else
                    elem.eTipo_elemento_de_evacuacion = Enumerados.Tipos_elementos_de_evacuacion.Escaleira_no_protexida
                    elem.sTipo_elemento_de_evacuacion = cargar_mensaxe("elementos_de_evacuacion_01", Me._idioma)
                End If
            Case Enumerados.Escaleiras_Tipo_de_escaleira.Especialmente_protexida
                elem.eTipo_elemento_de_evacuacion = Enumerados.Tipos_elementos_de_evacuacion.Escaleira_especialmente_protexida
                elem.sTipo_elemento_de_evacuacion = cargar_mensaxe("elementos_de_evacuacion_03", Me._idioma)
            Case Enumerados.Escaleiras_Tipo_de_escaleira.Estanca
                elem.eTipo_elemento_de_evacuacion = Enumerados.Tipos_elementos_de_evacuacion.Escaleira_estanca
                elem.sTipo_elemento_de_evacuacion = cargar_mensaxe("elementos_de_evacuacion_04", Me._idioma)
        End Select
        Return elem
    End Function
    ''' <summary>
    ''' Converts a door into an element linked by its Posicion and named after the door, with
    ''' measurements, dS and the formula cleared and the type set to Porta.
    ''' </summary>
    Private Function Get_elemento_de_porta(ByVal e As Estructuras.Porta_de_evacuacion) As Estructuras.Elemento_de_evacuacion
        Dim elem As New Estructuras.Elemento_de_evacuacion
        elem.iID_porta = e.Posicion
        elem.iID_escaleira = -1
        elem.dAnchura = 0
        elem.dAnchura_proxecto = 0
        elem.bCumpre_criterios_de_dimensionado = True
        elem.iE_elemento_de_evacuacion = 0
        elem.dH_elemento_de_evacuacion = 0
        elem.sNome_elemento_de_evacucion = e.Nome_porta_de_evacuacion
        elem.iP_elemento_de_evacuacion = 0
        elem.dS_elemento_de_evacuacion = 0
        elem.sFormula = ""

        elem.eTipo_elemento_de_evacuacion = Enumerados.Tipos_elementos_de_evacuacion.Porta
        elem.sTipo_elemento_de_evacuacion = cargar_mensaxe("elementos_de_evacuacion_porta", Me._idioma)
        Return elem
    End Function
    ''' <summary>
    ''' Removes the element linked to stair e, then lowers by one every stair link above e.Posicion,
    ''' on both the array and the rows, so the links follow the shifted stair list. For example,
    ''' with stairs 0, 1 and 2 and stair 1 removed, the element linked to 2 becomes linked to 1.
    ''' </summary>
    Public Sub Eliminar_escaleira(ByVal e As Estructuras.Escaleira)
        If Not Me._elementos_de_evacuacion.Elementos_de_evacuacion Is Nothing Then
            For Each ele As Estructuras.Elemento_de_evacuacion In Me._elementos_de_evacuacion.Elementos_de_evacuacion
                If ele.iID_escaleira > -1 Then
                    If ele.iID_escaleira = e.Posicion Then
                        Eliminar_elemento(ele.iPosicion)
                    End If
                End If
            Next
            Dim i, j As Integer
            For i = 0 To Me._num_elementos_de_evacuacion
                If Me._elementos_de_evacuacion.Elementos_de_evacuacion(i).iID_escaleira > e.Posicion Then
                    j = i
                    Me._elementos_de_evacuacion.Elementos_de_evacuacion(j).iID_escaleira -= 1
                    Me._controis_Elementos_de_evacuacion_DB_SI(j).ID_Escaleira -= 1
                End If
            Next
        End If
    End Sub
    ''' <summary>
    ''' Removes every stair-linked element. Each deletion reallocates and renumbers the arrays, so
    ''' the scan stops after one removal and starts again from the beginning; the loop ends on a
    ''' pass that finds none, or once the array is Nothing.
    ''' </summary>
    Public Sub Eliminar_escaleiras()
        Dim t As Boolean
        Do
            t = False
            If Not Me._elementos_de_evacuacion.Elementos_de_evacuacion Is Nothing Then
                For Each e As Estructuras.Elemento_de_evacuacion In Me._elementos_de_evacuacion.Elementos_de_evacuacion
                    If e.iID_escaleira > -1 Then
                        Eliminar_elemento(e.iPosicion)
                        t = True
                        Exit For
                    End If
                Next
            End If
        Loop While t = True
    End Sub
    ''' <summary>
    ''' Appends the stair as a new element at the end of the list.
    ''' </summary>
    Public Sub Engadir_escaleira(ByVal e As Estructuras.Escaleira)
        Dim elem As Estructuras.Elemento_de_evacuacion
        elem = Get_elemento_de_escaleira(e)
        Engadir_novo_elemento_de_evacuacion(elem)
    End Sub
    ''' <summary>
    ''' Updates the element linked to stair e, or adds one if none is linked. Name and type are
    ''' rebuilt from the stair, while anchura, project anchura, the compliance flag, E and H are
    ''' carried over from the row, so user-entered values survive a stair edit.
    ''' </summary>
    Public Sub Actualizar_escaleira(ByVal e As Estructuras.Escaleira)
        Dim elem, elem2 As Estructuras.Elemento_de_evacuacion
        If Not Me._elementos_de_evacuacion.Elementos_de_evacuacion Is Nothing Then
            For Each ele As Estructuras.Elemento_de_evacuacion In Me._elementos_de_evacuacion.Elementos_de_evacuacion
                If ele.iID_escaleira = e.Posicion Then
                    elem = Get_elemento_de_escaleira(e)
                    elem.iPosicion = ele.iPosicion
                    elem2 = Me._controis_Elementos_de_evacuacion_DB_SI(ele.iPosicion).Elemento_de_evacuacion
                    elem.dAnchura = elem2.dAnchura
                    elem2 = Me._controis_Elementos_de_evacuacion_DB_SI(ele.iPosicion).Elemento_de_evacuacion
                    elem.dAnchura_proxecto = elem2.dAnchura_proxecto
                    elem2 = Me._controis_Elementos_de_evacuacion_DB_SI(ele.iPosicion).Elemento_de_evacuacion
                    elem.bCumpre_criterios_de_dimensionado = elem2.bCumpre_criterios_de_dimensionado
                    elem2 = Me._controis_Elementos_de_evacuacion_DB_SI(ele.iPosicion).Elemento_de_evacuacion
                    elem.iE_elemento_de_evacuacion = elem2.iE_elemento_de_evacuacion
                    elem2 = Me._controis_Elementos_de_evacuacion_DB_SI(ele.iPosicion).Elemento_de_evacuacion
                    elem.dH_elemento_de_evacuacion = elem2.dH_elemento_de_evacuacion
                    ' Both the row and the array get the merged element, so they stay identical.
                    Me._controis_Elementos_de_evacuacion_DB_SI(ele.iPosicion).Elemento_de_evacuacion = elem
                    Me._elementos_de_evacuacion.Elementos_de_evacuacion(ele.iPosicion) = elem
                    Exit Sub
                End If
            Next
        End If
        Engadir_escaleira(e)
    End Sub
    ''' <summary>
    ''' Door counterpart of the stair removal: removes the element linked to door p, then lowers by
    ''' one every door link above p.Posicion on both the array and the rows.
    ''' </summary>
    Public Sub Eliminar_porta(ByVal p As Estructuras.Porta_de_evacuacion)
        If Not Me._elementos_de_evacuacion.Elementos_de_evacuacion Is Nothing Then
            For Each ele As Estructuras.Elemento_de_evacuacion In Me._elementos_de_evacuacion.Elementos_de_evacuacion
                If ele.iID_porta <> -1 Then
                    If ele.iID_porta = p.Posicion Then
                        Eliminar_elemento(ele.iPosicion)
                    End If
                End If
            Next
            Dim i, j As Integer
            For i = 0 To Me._num_elementos_de_evacuacion
                If Me._elementos_de_evacuacion.Elementos_de_evacuacion(i).iID_porta > p.Posicion Then
                    j = i
                    Me._elementos_de_evacuacion.Elementos_de_evacuacion(j).iID_porta -= 1
                    Me._controis_Elementos_de_evacuacion_DB_SI(j).ID_Porta -= 1
                End If
            Next
        End If
    End Sub
    ''' <summary>
    ''' Removes every door-linked element, restarting the scan after each removal because deletion
    ''' reallocates and renumbers the arrays.
    ''' </summary>
    Public Sub Eliminar_portas()
        Dim t As Boolean
        Do
            t = False
            If Not Me._elementos_de_evacuacion.Elementos_de_evacuacion Is Nothing Then
                For Each e As Estructuras.Elemento_de_evacuacion In Me._elementos_de_evacuacion.Elementos_de_evacuacion
                    If e.iID_porta > -1 Then
                        Eliminar_elemento(e.iPosicion)
                        t = True
                        Exit For
                    End If
                Next
            End If
        Loop While t = True
    End Sub
    ''' <summary>
    ''' Appends the door as a new element at the end of the list.
    ''' </summary>
    Public Sub Engadir_Porta(ByVal p As Estructuras.Porta_de_evacuacion)
        Dim elem As Estructuras.Elemento_de_evacuacion
        elem = Get_elemento_de_porta(p)
        Engadir_novo_elemento_de_evacuacion(elem)
    End Sub
    ''' <summary>
    ''' Updates the element linked to door p, or appends one when none matches. Anchura, project
    ''' anchura, the compliance flag, E and H are kept from the row, while name and type come from
    ''' the door.
    ''' </summary>
    Public Sub Actualizar_porta(ByVal p As Estructuras.Porta_de_evacuacion)
        Dim elem, elem2 As Estructuras.Elemento_de_evacuacion
        If Not Me._elementos_de_evacuacion.Elementos_de_evacuacion Is Nothing Then
            For Each ele As Estructuras.Elemento_de_evacuacion In Me._elementos_de_evacuacion.Elementos_de_evacuacion
                If ele.iID_porta = p.Posicion Then
                    elem = Get_elemento_de_porta(p)
                    elem.iPosicion = ele.iPosicion
                    elem2 = Me._controis_Elementos_de_evacuacion_DB_SI(ele.iPosicion).Elemento_de_evacuacion
                    elem.dAnchura = elem2.dAnchura
                    elem2 = Me._controis_Elementos_de_evacuacion_DB_SI(ele.iPosicion).Elemento_de_evacuacion
                    elem.dAnchura_proxecto = elem2.dAnchura_proxecto
                    elem2 = Me._controis_Elementos_de_evacuacion_DB_SI(ele.iPosicion).Elemento_de_evacuacion
                    elem.bCumpre_criterios_de_dimensionado = elem2.bCumpre_criterios_de_dimensionado
                    elem2 = Me._controis_Elementos_de_evacuacion_DB_SI(ele.iPosicion).Elemento_de_evacuacion
                    elem.iE_elemento_de_evacuacion = elem2.iE_elemento_de_evacuacion
                    elem2 = Me._controis_Elementos_de_evacuacion_DB_SI(ele.iPosicion).Elemento_de_evacuacion
                    elem.dH_elemento_de_evacuacion = elem2.dH_elemento_de_evacuacion
                    Me._controis_Elementos_de_evacuacion_DB_SI(ele.iPosicion).Elemento_de_evacuacion = elem
                    Me._elementos_de_evacuacion.Elementos_de_evacuacion(ele.iPosicion) = elem
                    Exit Sub
                End If
            Next
        End If
        Engadir_Porta(p)
    End Sub
End Class
