' Keeps an editable list of rooms and their ventilation openings, with one row control per room
' stacked in Pnl_controis and one shared detail panel showing the selected room. The Locais setter
' clears the rows and rebuilds them through Engadir_elemento. Clicking a row goes through
' Handles_Cambiou_o_elemento_seleccionado, which loads that room into the check boxes and text
' boxes. Edits in those boxes are written back to _elementos.vLocais at _posicion_control_actual,
' and Calcular_Area_DB_HS3 recomputes the required areas and flags rooms whose project area is too
' small. _controis and _elementos.vLocais are parallel arrays indexed by row position, and
' _cargando_datos keeps programmatic loads from marking the data as modified. Rooms whose ID_local
' is not -1 come from the needs programme: their names are read-only here, they cannot be deleted,
' and Actualizar_locais reconciles them.
Imports Tipos_de_datos
Imports Tipos_de_datos.Enumerados
Imports Tipos_de_datos.Estructuras
Imports formularios_dinamicos

Imports OleDb
Imports forms_comunes
Imports ACCESO_A_DATOS
Imports FuncionsGlobais
Imports Idiomas
Imports Idiomas.IdiomasUtilidades
Imports Tipos_de_datos.Enumerados.Tipo_de_obras

Imports System.IO
Imports DynamicReport


Imports System.Data.SqlClient
Imports controles

Public Class Control_locais_aberturas_ventilacion_HS3
    Dim C_TIPOS_USOS As String() = {"204", "205", "206", "207", "208", "209", "210", "211", "212", "213", "214", "215", "216", "217", "218", "219", "locais_uso_16", "locais_uso_17", "locais_uso_18", "locais_uso_19", "locais_uso_20", "locais_uso_21", "locais_uso_22", "2180"}
    ''' <summary>
    ''' Base names of embedded RTF help resources; each Lkl_* handler appends the current language's
    ''' extension before loading the stream.
    ''' </summary>
    Dim RTF_INFORMACION_01 As String = "DB_HS3_tipo_uso_c_a_v"
    Dim RTF_INFORMACION_02 As String = "DB_HS3_qv_c_a_v"
    Dim RTF_INFORMACION_03 As String = "DB_HS3_qva_c_a_v"
    Dim RTF_INFORMACION_04 As String = "DB_HS3_qve_c_a_v"
    Dim RTF_INFORMACION_05 As String = "DB_HS3_qvp_c_a_v"
    Dim RTF_INFORMACION_06 As String = "DB_HS3_area_efectiva_hs3_c_a_v"
    Dim RTF_INFORMACION_07 As String = "DB_HS3_area_efectiva_01_c_a_v"
    Dim RTF_INFORMACION_08 As String = "DB_HS3_area_efectiva_02_c_a_v"
    ''' <summary>
    ''' Data being edited. vLocais(i) always matches row _controis(i), and its iposicion field holds
    ''' that same index i.
    ''' </summary>
    Private _elementos As Tipo_locais_aberturas_ventilacion_HS3
    ''' <summary>
    ''' Listado de control ''' foto ''' dos elementos caso de haberos
    ''' </summary>
    ''' <remarks></remarks>
    Private _controis() As Control_local_aberturas_ventilacion_HS3_datos
    ''' <summary>
    ''' Index of the last row, not the count: -1 means empty, and 2 means three rows.
    ''' </summary>
    Private _num_elementos As Integer = -1
    ''' <summary>
    ''' Iémola para o control de idioma
    ''' </summary>
    ''' <remarks></remarks>
    Private _idioma As IdiomasUtilidades.Idiomas
    ''' <summary>
    ''' Index of the selected row, or -1 for none. Every check box and text box handler writes into
    ''' vLocais at this index.
    ''' </summary>
    Private _posicion_control_actual As Integer = -1
    ''' <summary>
    ''' Written through the Modificado property, so Evento_modificouse fires only on the
    ''' False-to-True change.
    ''' </summary>
    Private _modificado As Boolean = False
    ''' <summary>
    ''' True while values are pushed into controls from code. Change handlers still update the data
    ''' but skip setting Modificado and raising events.
    ''' </summary>
    Private _cargando_datos As Boolean = False
    ''' <summary>
    ''' Control necesario para diferencias a hora de resetear a memoria do sistema pois so quero resetar
    ''' a primeira comvez que di engadir desde que inicio unha revision
    ''' </summary>
    ''' <remarks></remarks>
    Private _eliminar As Boolean = False
    Private _tipo_de_obra As Enumerados.Tipo_de_obras = Enumerados.Tipo_de_obras.ampliacion_a_cambiado_uso
    ''' <summary>
    ''' Rooms of the needs programme; Actualizar_locais matches their iId against ID_local.
    ''' </summary>
    Private _locais_programa_necesidades() As Tipos_de_datos.Estructuras.Tipo_Item_local
    ''' <summary>
    ''' Connection handed to the room picker dialog in Lkl_engadir_locais_existentes_LinkClicked.
    ''' </summary>
    Public conP As OleDbConnection
    ''' <summary>
    ''' When False, assigning Locais neither clears nor rebuilds the rows.
    ''' </summary>
    Public Cargar_controis As Boolean = True
    Dim _mostrar_advertencia As Boolean = False

    'TIPOS DE EVENTOS PUZLICOS
    Public Event Evento_cambiou_os_datos_do_elemento_seleccionado(ByVal c As Control_locais_aberturas_ventilacion_HS3)
    ''' <summary>
    ''' Raised only when Modificado goes from False to True;
    ''' Evento_cambiou_os_datos_do_elemento_seleccionado is raised on name, use or opening-type
    ''' changes made outside a load.
    ''' </summary>
    Public Event Evento_modificouse(ByVal c As Control_locais_aberturas_ventilacion_HS3)

    ''' <summary>
    ''' Propiedades para obtener ou dar os datos os locais a partir de estrctura Tipo_locais_aberturas_ventilacion_HS3
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property Locais() As Tipo_locais_aberturas_ventilacion_HS3
        Get
            Return _elementos
        End Get
        Set(ByVal value As Tipo_locais_aberturas_ventilacion_HS3)
            ' The flag stays up for the whole rebuild, so Engadir_elemento does not set Modificado
            ' for rows that are only being loaded.
            _cargando_datos = True
            If Me.Cargar_controis = True Then
                ' Clearing first restarts positions at 0. The rooms of value then re-enter
                ' _elementos.vLocais one by one through Engadir_elemento.
                Me.Valeirar_control()
                Me.Cargar_os_elementos_na_lista(value)
            End If

            ' Reset unconditionally, even when the rebuild was skipped.
            _cargando_datos = False
        End Set
    End Property

    Public Property Locais_programa_de_necesidades() As Tipo_Item_local()
        Get
            Return _locais_programa_necesidades
        End Get
        Set(ByVal value() As Tipo_Item_local)

            ' The array is stored before reconciling because Actualizar_locais looks rooms up in
            ' it.
            _locais_programa_necesidades = value

            ' Rewrites or clears the ID_local of existing rooms, then rebuilds all rows through
            ' the Locais setter.
            Me.Actualizar_locais()

        End Set
    End Property


    ''' <summary>
    ''' Esta propiedade indícanos se o conjunto de datos que amosa o control foron modificados,
    ''' comunmente utilizarase para deferenciar a hora de ocultar ou non determinados elemntos
    ''' nomeamente para a revisión
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property Modificado() As Boolean
        Get
            Return _modificado
        End Get
        Set(ByVal value As Boolean)
            ' Three edits in a row raise one event; it fires again only after something sets
            ' Modificado back to False.
            If value = True And _modificado = False Then
                RaiseEvent Evento_modificouse(Me)
            End If
            _modificado = value
        End Set
    End Property
    Public Property Idioma() As IdiomasUtilidades.Idiomas
        Get
            Return _idioma
        End Get
        Set(ByVal value As IdiomasUtilidades.Idiomas)
            _idioma = value
            ' Refreshes the link texts in the new language.
            Me.Cargar_idioma(value)
        End Set
    End Property
    Public Property Tipo_de_obra() As Enumerados.Tipo_de_obras
        Get
            Return _tipo_de_obra
        End Get
        Set(ByVal value As Enumerados.Tipo_de_obras)
            _tipo_de_obra = value
        End Set
    End Property
    ''' <summary>
    ''' The delete link starts disabled because there is no row to delete until Engadir_elemento
    ''' enables it.
    ''' </summary>
    Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        '' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        Lkl_Eliminar.Enabled = False
    End Sub
    Private Sub LinkLabel_Engadir_elemento_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_Engadir.LinkClicked

        ' A click is a user action, so the flag is cleared to let Engadir_elemento mark the
        ' control as modified.
        _cargando_datos = False

        ' A blank room has ID_local -1, so its name box is editable (ro False) and the delete link
        ' accepts it.
        Engadir_elemento(Me.get_elemento_valeiro, False)
        Me.Modificado = True
    End Sub
    ''' <summary>
    ''' Engade un elemento a o listado
    ''' </summary>
    ''' <param name="e">Elemento que engadimos</param>
    ''' <param name="ro">Indica se este permitido ou non o control teste</param>
    ''' <remarks></remarks>
    Private Sub Engadir_elemento(ByVal e As Tipo_local_aberturas_ventilacion_HS3, ByVal ro As Boolean)

        ' The counter becomes the new last index and both arrays grow to match. With two rows
        ' (_num_elementos 1) it becomes 2 and each array holds three slots.
        _num_elementos += 1

        If _num_elementos = 0 Then
            ReDim _controis(_num_elementos)
            ReDim _elementos.vLocais(_num_elementos)
        Else
            ReDim Preserve _controis(_num_elementos)
            ReDim Preserve _elementos.vLocais(_num_elementos)
        End If

        ' The new room and the new row share index _num_elementos. The parallel-array rule depends
        ' on this.
        _elementos.vLocais(_num_elementos) = e

        ' iPosicion_local always ends on the last room added.
        _elementos.iPosicion_local = _num_elementos
        _elementos.vLocais(_num_elementos).iposicion = _num_elementos


        Dim punto As System.Drawing.Point
        Dim ptn As System.Drawing.Point

        'AQUI SOUBEMOS SE CONTEGOS YA NOS CONTROLES DESDE O PRINCIPIO POR QUE SEMPRE QUE CARGUEMOS 
        If _num_elementos > 0 Then
            ' Each row goes just below the previous one. If the previous row is at Y 31 and is 30
            ' high, the new one goes to Y 61; the first row goes to Y 1.
            punto = New System.Drawing.Point(0, _controis(_num_elementos - 1).Location.Y + _controis(_num_elementos - 1).Height)
            ptn = punto
        Else
            punto = New System.Drawing.Point(0, 1)
            ptn = punto
        End If
        Me._controis(_num_elementos) = New Control_local_aberturas_ventilacion_HS3_datos

        ' The row's own loading flag is raised while its name and use are set and lowered again
        ' afterwards.
        _controis(_num_elementos).Cargando_datos = True

        Me._controis(_num_elementos).Posicion = _num_elementos


        '''' os seguintes comandos sonse onde queremos que aparezan os controles na primeira vez que os cargemos
        Me._controis(_num_elementos).Texto_01 = e.sNome_local
        Me._controis(_num_elementos).iTipo_de_uso = e.eUso_local
        Me._controis(_num_elementos).Color_No_Seleccionado = Color.White
        Me._controis(_num_elementos).Color_Seleccionado = Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        ' Rooms from the needs programme are passed with ro True, so their names cannot be typed
        ' over.
        Me._controis(_num_elementos).Txt_01_readonly = ro

        _controis(_num_elementos).Cargando_datos = False
        '' engadimoslleo control ao panel
        Me.Pnl_controis.Controls.Add(Me._controis(_num_elementos))

        ''establecemoslle a propiedade 
        _posicion_control_actual = _num_elementos
        '''' asignamoslle o manejador de evento que se crea no control
        AddHandler Me._controis(_num_elementos).Evento_modificouse, AddressOf Handles_Cambiou_o_control_seleccionado

        ' Row changes reach Handles_Cambiou_o_control_seleccionado and clicks reach
        ' Handles_Cambiou_o_elemento_seleccionado. Eliminar_elemento and Valeirar_control detach
        ' both handlers before disposing the row.
        AddHandler Me._controis(_num_elementos).Evento_elemento_seleccionado, AddressOf Handles_Cambiou_o_elemento_seleccionado


        ' The row is placed only after it joined the panel and its handlers were attached.
        Me._controis(_num_elementos).Location = punto

        ' The newest row becomes the selected one, matching _posicion_control_actual set above.
        Me._controis(_num_elementos).Seleccionado = True

        Me._controis(_num_elementos).Txt_01.Focus()

        ' With at least one row present, deleting becomes possible.
        Me.Lkl_Eliminar.Enabled = True

        ' During Locais loads the flag is True and Modificado is left alone.
        If _cargando_datos = False Then
            Me.Modificado = True
        End If


    End Sub

    Private Sub Lkl_Eliminar_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_Eliminar.LinkClicked

        ' Acts only when a row is selected and its index is inside the current list.
        If _posicion_control_actual > -1 And _posicion_control_actual <= _num_elementos Then

            ' ID_local -1 marks a room added by hand here. Rooms linked to the needs programme are
            ' refused with an information message instead.
            If Me._elementos.vLocais(_posicion_control_actual).ID_local = -1 Then

                Eliminar_elemento(Me._posicion_control_actual)

                Me.Modificado = True

            Else
                mostrar_mensaxe("eliminar_local_programa_necesidades", _idioma, MsgBoxStyle.Information, "", True)

            End If


        End If

    End Sub
    ''' <summary>
    ''' Elimina un elemento do listado 
    ''' </summary>
    ''' <param name="pos">Posición do elemento que se quere eliminar</param>
    ''' <remarks></remarks>
    Private Sub Eliminar_elemento(ByVal pos As Integer)

        ' Guard: the list is not empty and pos is a valid row index.
        If _num_elementos >= 0 And pos > -1 And pos <= _num_elementos Then

            ' The removed row's position is kept so the next row can move up into it.
            Dim punto As System.Drawing.Point = Me._controis(pos).Location
            Me.Pnl_controis.Controls.Remove(Me._controis(pos))
            RemoveHandler Me._controis(pos).Evento_modificouse, AddressOf Handles_Cambiou_o_control_seleccionado
            RemoveHandler Me._controis(pos).Evento_elemento_seleccionado, AddressOf Handles_Cambiou_o_elemento_seleccionado
            ' The row is detached from the panel and its events before being disposed, so no
            ' handler runs on a disposed control.
            Me._controis(pos).Dispose()

            ' After the decrement the old last index is _num_elementos + 1, so reading i + 1 in
            ' the loop stays within the arrays.
            _num_elementos -= 1

            If _num_elementos >= 0 Then


                ''estes elementos que quedan dos que eliminamos
                ''temos que colocalos no seu sitio e actualizar a posición
                Dim i As Integer
                Dim ptn As System.Drawing.Point

                ' Every later row and room shifts down one index, its Posicion and iposicion are
                ' renumbered, and it is placed at the running point. With rows at Y 1, 31 and 61
                ' (height 30), deleting row 1 moves the old row 2 to index 1 at Y 31.
                For i = pos To _num_elementos
                    _controis(i) = _controis(i + 1)
                    _elementos.vLocais(i) = _elementos.vLocais(i + 1)
                    _controis(i).Posicion = i
                    _elementos.vLocais(i).iposicion = i

                    Me._controis(i).Location = punto
                    ' _controis(i) and _controis(i + 1) are now the same control, so the step is
                    ' that row's own height.
                    ptn = New System.Drawing.Point(punto.X, punto.Y + _controis(i + 1).Height)

                    punto = ptn
                Next
                ' The trailing slot is now a duplicate of the previous one and is cut off, keeping
                ' both arrays of equal length.
                ReDim Preserve _controis(_num_elementos)
                ReDim Preserve _elementos.vLocais(_num_elementos)

                ' The selection stays at the same index, which now holds the following row. If the
                ' deleted row was the last one, it moves to the new last row.
                If pos <= _num_elementos And pos > -1 Then

                    _posicion_control_actual = pos
                    _eliminar = True

                    Me._controis(pos).Txt_01.Focus()
                ElseIf _num_elementos >= 0 Then

                    _posicion_control_actual = _num_elementos
                    _eliminar = True
                    Me._controis(_posicion_control_actual).Txt_01.Focus()
                End If

            Else
                ' The list is empty: both arrays are dropped, nothing is selected, and the detail
                ' panel is hidden because it has no room to show.
                _controis = Nothing
                _elementos = Nothing

                _posicion_control_actual = -1
                Me.Lkl_Eliminar.Enabled = False
                If Me.TransPanel_02.Visible = True Then
                    Me.TransPanel_02.ocultar_des()
                    Me.TransPanel_02.Visible = False
                End If

            End If
            ' Through the property, so the event is raised only if the control was not modified
            ' before.
            If _modificado = False Then
                Me.Modificado = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Carga os datos seleccionados no panel cos datos dun elemento da lista
    ''' </summary>
    ''' <param name="e">Elemento con o que imos cargar o panel de datos</param>
    ''' <remarks></remarks>
    Private Sub Cargar_os_datos_dun_elemento(ByRef e As Tipo_local_aberturas_ventilacion_HS3)
        ' The row to refresh comes from the room's own iposicion field.
        Dim i As Integer = e.iposicion
        ' The caller's flag is saved. Setting the boxes below fires their handlers, which then
        ' update data without marking modified. The flag is restored only if it was off, so a load
        ' started by the Locais setter stays marked.
        Dim cargando As Boolean = _cargando_datos
        _cargando_datos = True
        Me._controis(i).Cargando_datos = True

        Me._controis(i).Texto_01 = e.sNome_local
        Me._controis(i).iTipo_de_uso = e.eUso_local

        Me._controis(i).Cargando_datos = False

        ' The CheckedChanged handlers fire here and write into vLocais at
        ' _posicion_control_actual. The caller must therefore set that index before calling.
        Me.Ckb_01.Checked = e.bTipo_abertura_01
        Me.Ckb_02.Checked = e.bTipo_abertura_02
        Me.Ckb_03.Checked = e.bTipo_abertura_03
        Me.Ckb_04.Checked = e.bTipo_abertura_04

        ' The format gives at most two decimals and at least one integer digit: 3.456 becomes
        ' "3.46" and 0 becomes "0". Reparsing equal text leaves the stored value unchanged.
        Me.Txt_01_01.Text = Strings.Format(e.dQv_01, "##########0.##")
        Me.Txt_02_01.Text = Strings.Format(e.dQva_01, "##########0.##")
        Me.Txt_04_01.Text = Strings.Format(e.dArea_proyecto_01, "##########0.##")

        Me.Txt_01_02.Text = Strings.Format(e.dQv_02, "##########0.##")
        Me.Txt_02_02.Text = Strings.Format(e.dQve_02, "##########0.##")
        Me.Txt_04_02.Text = Strings.Format(e.dArea_proyecto_02, "##########0.##")

        Me.Txt_01_03.Text = Strings.Format(e.dQvp_03, "##########0.##")

        Me.Txt_04_03.Text = Strings.Format(e.dArea_proyecto_03, "##########0.##")

        Me.Txt_01_04.Text = Strings.Format(e.dQv_04, "##########0.##")

        Me.Txt_04_04.Text = Strings.Format(e.dArea_proyecto_04, "##########0.##")

        ' Recomputes the required areas and warnings for the freshly loaded room.
        Me.Calcular_Area_DB_HS3(e)

        If cargando = False Then

            _cargando_datos = False
        End If

    End Sub
    Private Sub Handles_Cambiou_o_elemento_seleccionado(ByVal l As Control_local_aberturas_ventilacion_HS3_datos)
        Dim pos As Integer = l.Posicion

        ' Clears the first other row found selected and stops there, because at most one other row
        ' is expected to be selected.
        For i As Integer = 0 To _num_elementos

            If Not pos = i And _controis(i).Seleccionado = True Then
                _controis(i).Seleccionado = False

                Exit For


            End If
        Next
        ' The detail panel is hidden and then shown again, including when it was already visible
        ' for another room.
        If Me.TransPanel_02.Visible = True Then
            Me.TransPanel_02.ocultar_des()
            Me.TransPanel_02.Visible = False
        End If
        Me.TransPanel_02.mostrar_des()

        Me.TransPanel_02.Visible = True
        ' The index is set before loading because the box handlers triggered by the load write to
        ' it.
        Me._posicion_control_actual = l.Posicion
        Me.Cargar_os_datos_dun_elemento(Me._elementos.vLocais(l.Posicion))

    End Sub

    ' ''' <summary>
    ' ''' Detecta si o usuario cambiou o necexio o uso dun local e actualiza a propiedade de 
    ' ''' local tipo de uso que indica o control correspondente de entre os
    ' ''' </summary>
    ' ''' <param name="ctrl"></param>
    ' ''' <remarks></remarks>
    Private Sub Handles_Cambiou_o_control_seleccionado(ByVal ctrl As Control_local_aberturas_ventilacion_HS3_datos)
        ' Reacts only for the selected row, and only when its name or use differs from the stored
        ' room. This stops echoes of values just loaded into the row.
        If Not _controis Is Nothing Then
            If Me._posicion_control_actual = ctrl.Posicion Then
                If Not ctrl.Texto_01 = Me._elementos.vLocais(ctrl.Posicion).sNome_local Or Not ctrl.iTipo_de_uso = Me._elementos.vLocais(ctrl.Posicion).eUso_local Then
                    Me._elementos.vLocais(ctrl.Posicion).sNome_local = ctrl.Texto_01
                    Me._elementos.vLocais(ctrl.Posicion).eUso_local = ctrl.iTipo_de_uso
                    ' The use text is copied along with the enum so both stay consistent.
                    Me._elementos.vLocais(ctrl.Posicion).sUso_local = ctrl.sTipo_de_uso

                    ' Programmatic loads update the room silently; user edits mark modified and
                    ' notify listeners.
                    If Me._cargando_datos = False Then
                        Me.Modificado = True
                        RaiseEvent Evento_cambiou_os_datos_do_elemento_seleccionado(Me)

                    End If

                End If

            End If

        End If


    End Sub
    Private Sub Cargar_os_elementos_na_lista(ByVal ls As Tipo_locais_aberturas_ventilacion_HS3)

        ' An empty list leaves the control with no rows.
        If Not ls.vLocais Is Nothing Then

            For Each e As Tipo_local_aberturas_ventilacion_HS3 In ls.vLocais

                ' Rooms with a programme ID get a read-only name; hand-added ones (ID -1) stay
                ' editable.
                If Not e.ID_local = -1 Then

                    Engadir_elemento(e, True)

                Else
                    Engadir_elemento(e, False)


                End If
            Next

        End If


    End Sub
    ''' <summary>
    ''' Devolve un elemento valeiro que sirve para engadir á listaxe
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function get_elemento_valeiro() As Tipo_local_aberturas_ventilacion_HS3
        ' Blank room: all flows and areas 0, no opening types ticked, use dormitorio with its
        ' display text, ID_local -1 so the room counts as hand-added.
        Dim e As New Tipo_local_aberturas_ventilacion_HS3

        e.dArea_DBHS3_01 = 0
        e.dArea_DBHS3_02 = 0
        e.dArea_DBHS3_03 = 0
        e.dArea_DBHS3_04 = 0
        e.dArea_proyecto_01 = 0
        e.dArea_proyecto_02 = 0
        e.dArea_proyecto_03 = 0
        e.dArea_proyecto_04 = 0
        e.dQv_01 = 0
        e.dQv_02 = 0
        e.dQv_04 = 0
        e.dQva_01 = 0
        e.dQve_02 = 0
        e.dQvp_03 = 0
        e.bTipo_abertura_01 = False
        e.sTipo_abertura_01 = ""
        e.bTipo_abertura_02 = False
        e.sTipo_abertura_02 = ""
        e.bTipo_abertura_03 = False
        e.sTipo_abertura_03 = ""
        e.bTipo_abertura_04 = False
        e.sTipo_abertura_04 = ""
        e.eUso_local = Enumerados.Usos_dos_locales_ventilacion.dormitorio
        e.ID_local = -1
        e.ID_local_HS3 = 0
        e.sUso_local = "Dormitorios"
        Return e
    End Function
    ''' <summary>
    ''' Valeira o control de datos de manera que non existen elementos
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub Valeirar_control()

        Dim i As Integer
        ' With _num_elementos at -1 the loop does not run.
        For i = 0 To _num_elementos
            Me.Pnl_controis.Controls.Remove(Me._controis(i))
            RemoveHandler Me._controis(i).Evento_modificouse, AddressOf Handles_Cambiou_o_control_seleccionado
            RemoveHandler Me._controis(i).Evento_elemento_seleccionado, AddressOf Handles_Cambiou_o_elemento_seleccionado
            Me._controis(i).Dispose()
        Next
        ' The detail panel is hidden because no room remains selected.
        Me.TransPanel_02.ocultar_des()
        Me.TransPanel_02.Visible = False

        ' Empty state: no rows, no rooms, no selection. Engadir_elemento starts again from index
        ' 0.
        _num_elementos = -1
        _controis = Nothing
        _elementos.vLocais = Nothing
        _elementos.iPosicion_local = -1
        _posicion_control_actual = -1
    End Sub

    ''' <summary>
    ''' Texts come from language message keys; only the three links listed here are translated.
    ''' </summary>
    Private Sub Cargar_idioma(ByVal idioma As IdiomasUtilidades.Idiomas)
        Lkl_Engadir.Text = IdiomasUtilidades.cargar_mensaxe("310", idioma)
        Lkl_Eliminar.Text = IdiomasUtilidades.cargar_mensaxe("309", idioma)
        Lkl_engadir_locais_existentes.Text = IdiomasUtilidades.cargar_mensaxe("engadir_locais_existentes", idioma)
    End Sub

    Private Sub Lkl_04_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        Dim f As New Form_Informacion_Rtf(Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)

        f.titulo_formulario = IdiomasUtilidades.cargar_mensaxe("478", _idioma)
        f.Titulo = f.titulo_formulario
        f.pe_de_paxina = ""

        ' The dialog stays open until the user closes it, and this call blocks until then.
        f.Cargar_rtf(IdiomasUtilidades.Get_Stream_Recurso_Incrustado("" + IdiomasUtilidades.get_extenxion_rtf_del_idioma(_idioma)), RichTextBoxStreamType.RichText)
        f.ShowDialog()
    End Sub

    ''' <summary>A room of the list is selected: the boxes' handlers have a row to write to (none before the first is added).</summary>
    Private Function Hai_local_actual() As Boolean
        Return _elementos.vLocais IsNot Nothing AndAlso _posicion_control_actual >= 0 AndAlso _posicion_control_actual < _elementos.vLocais.Length
    End Function

    Private Sub Txt_01_01_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_01_01.TextChanged
        If Not Hai_local_actual() Then Exit Sub

        Dim d As Double

        Try
            ' The dot is turned into the culture's decimal separator before parsing. Under a culture whose decimal
            ' separator is the comma, "12.5" and "12,5" both read as 12.5. Empty or non-numeric
            ' text throws, and the field is rewritten with the stored value. That assignment
            ' raises TextChanged again, which then parses and finds no difference.
            d = Double.Parse(Txt_01_01.Text.Replace(".", System.Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator))
        Catch ex As Exception
            Txt_01_01.Text = Strings.Format(_elementos.vLocais(_posicion_control_actual).dQv_01, "##########0.##")
            Exit Sub
        End Try

        ' Only a real change is stored, recomputed and marked. When the rewritten text parses to
        ' the same value, nothing happens.
        If d <> _elementos.vLocais(_posicion_control_actual).dQv_01 Then
            _elementos.vLocais(_posicion_control_actual).dQv_01 = d
            Me.Calcular_Area_DB_HS3(_elementos.vLocais(_posicion_control_actual))

            ' The new value is stored even during a load; only the modified flag is skipped.
            If _cargando_datos = False Then
                Me.Modificado = True

            End If

        End If
    End Sub

    Private Sub Txt_02_01_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_02_01.TextChanged
        If Not Hai_local_actual() Then Exit Sub

        Dim d As Double

        Try
            ' The dot is replaced by a comma before the culture-dependent parse. Text that fails
            ' to parse is overwritten with the stored flow.
            d = Double.Parse(Txt_02_01.Text.Replace(".", ","))
        Catch ex As Exception
            Txt_02_01.Text = Strings.Format(_elementos.vLocais(_posicion_control_actual).dQva_01, "##########0.##")
            Exit Sub
        End Try

        ' Same pattern as the other boxes: store, recompute the admission area, mark modified
        ' outside loads.
        If d <> _elementos.vLocais(_posicion_control_actual).dQva_01 Then
            _elementos.vLocais(_posicion_control_actual).dQva_01 = d
            Me.Calcular_Area_DB_HS3(_elementos.vLocais(_posicion_control_actual))


            If _cargando_datos = False Then
                Me.Modificado = True
            End If


        End If
    End Sub

    ''' <summary>
    ''' Project area for admission openings, which Calcular_Area_DB_HS3 compares against the
    ''' required area.
    ''' </summary>
    Private Sub Txt_04_01_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_04_01.TextChanged
        If Not Hai_local_actual() Then Exit Sub
        Dim d As Double

        Try
            d = Double.Parse(Txt_04_01.Text.Replace(".", ","))
        Catch ex As Exception
            Txt_04_01.Text = Strings.Format(_elementos.vLocais(_posicion_control_actual).dArea_proyecto_01, "##########0.##")
            Exit Sub
        End Try

        If d <> _elementos.vLocais(_posicion_control_actual).dArea_proyecto_01 Then
            _elementos.vLocais(_posicion_control_actual).dArea_proyecto_01 = d
            Me.Calcular_Area_DB_HS3(_elementos.vLocais(_posicion_control_actual))

            If _cargando_datos = False Then
                Me.Modificado = True
            End If


        End If
    End Sub

    ''' <summary>
    ''' ByRef, so the computed dArea_DBHS3_* values land in the vLocais entry passed in. Only ticked
    ''' opening types are computed; an unticked type keeps its stored area, text box and warning
    ''' visibility as they were.
    ''' </summary>
    Private Sub Calcular_Area_DB_HS3(ByRef e As Tipo_local_aberturas_ventilacion_HS3)
        Dim v01 As Boolean = False
        Dim v02 As Boolean = False
        Dim v03 As Boolean = False
        Dim v04 As Boolean = False

        Dim valor01 As Double
        Dim valor02 As Double

        ' '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ' de admision
        ' '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        If Ckb_01.Checked = True Then

            ' Admission area is the larger of 4 × qv and 4 × qva. qv 10 and qva 12 give 40 and 48,
            ' so 48.
            valor01 = 4.0 * e.dQv_01
            valor02 = 4.0 * e.dQva_01
            e.dArea_DBHS3_01 = valor01

            If valor02 > e.dArea_DBHS3_01 Then
                e.dArea_DBHS3_01 = valor02
            End If
            Me.Txt_03_01.Text = Strings.Format(e.dArea_DBHS3_01, "#########0.##")

            ' The warning shows when the required area exceeds the project area. 48 required
            ' against 45 in the project shows it; 48 against 48 does not.
            If e.dArea_DBHS3_01 > e.dArea_proyecto_01 Then
                Me.Control_advertencia_01.Visible = True
                v01 = True
            Else
                Me.Control_advertencia_01.Visible = False
            End If

        End If
        ' '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ' de extraccion
        ' '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        If Ckb_02.Checked = True Then

            ' Extraction area is the larger of 4 × qv and 4 × qve. qv 5 and qve 3 give 20 and 12,
            ' so 20.
            valor01 = 4.0 * e.dQv_02
            valor02 = 4.0 * e.dQve_02
            e.dArea_DBHS3_02 = valor01

            If valor02 > e.dArea_DBHS3_02 Then
                e.dArea_DBHS3_02 = valor02
            End If
            Me.Txt_03_02.Text = Strings.Format(e.dArea_DBHS3_02, "#########0.##")

            If e.dArea_DBHS3_02 > e.dArea_proyecto_02 Then
                Me.Control_advertencia_02.Visible = True
                v02 = True
            Else
                Me.Control_advertencia_02.Visible = False
            End If

        End If
        ' '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ' de paso
        ' '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        If Ckb_03.Checked = True Then

            ' Transfer area has a floor of 70. qvp 5 gives 8 × 5 = 40, so 70 is kept; qvp 12 gives
            ' 96, which replaces it.
            valor01 = 70.0
            valor02 = 8.0 * e.dQvp_03
            e.dArea_DBHS3_03 = valor01

            If valor02 > e.dArea_DBHS3_03 Then
                e.dArea_DBHS3_03 = valor02
            End If
            Me.Txt_03_03.Text = Strings.Format(e.dArea_DBHS3_03, "#########0.##")

            If e.dArea_DBHS3_03 > e.dArea_proyecto_03 Then
                Me.Control_advertencia_03.Visible = True
                v03 = True
            Else
                Me.Control_advertencia_03.Visible = False
            End If

        End If
        ' '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ' mixtas
        ' '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        If Ckb_04.Checked = True Then

            ' Mixed openings need 8 × qv with no floor: qv 10 gives 80.
            valor01 = 8.0 * e.dQv_04
            e.dArea_DBHS3_04 = valor01

            Me.Txt_03_04.Text = Strings.Format(e.dArea_DBHS3_04, "#########0.##")

            If e.dArea_DBHS3_04 > e.dArea_proyecto_04 Then
                Me.Control_advertencia_04.Visible = True
                v04 = True
            Else
                Me.Control_advertencia_04.Visible = False

            End If

        End If
        ' The row warning is set on the selected row (_posicion_control_actual), not on
        ' e.iposicion. It is on when any ticked type falls short.
        If v01 Or v02 Or v03 Or v04 Then

            If Not _controis Is Nothing Then
                If _posicion_control_actual > -1 And _posicion_control_actual < _controis.Length Then
                    _controis(_posicion_control_actual).Mostrar_advertencia = True
                End If
            End If

        Else


            If Not _controis Is Nothing Then
                If _posicion_control_actual > -1 And _posicion_control_actual < _controis.Length Then
                    _controis(_posicion_control_actual).Mostrar_advertencia = False
                End If
            End If


        End If

    End Sub

    Private Sub Lkl_engadir_locais_existentes_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_engadir_locais_existentes.LinkClicked

        ' The picker receives the current rooms, the needs programme rooms and the connection. It
        ' returns a list whose entries carry bCheckeado.
        Dim f As New Form_mostrar_locais_aberturas_ventilacion()
        f.Locais_in = _elementos
        f.Locais_necesidades = _locais_programa_necesidades
        f.conP = Me.conP

        ' Nothing changes unless the dialog closes with OK and reports a change.
        If f.ShowDialog = Windows.Forms.DialogResult.OK Then
            If f.Modificado = True Then
                'AQUI RECIBIMOS OS LOCAIS SENCIALMENTE asignamoslle os locais definidos no p. nece. ainda que tivéramos engadido usuarios
                'tendo engadido usuarios
                ' aqui recorremolos todos os locais do h3 e do proy e ao pasar polos cathos locais comparamos
                ' se toca ben estos locais tanto no proyecto como enel hs3 poden estar no hs3 sen estar no proy
                ' isto ven tanto dabaixo canto devandeiros e d telera
                Dim l As Tipo_locais_aberturas_ventilacion_HS3 = f.Locais_HS3_OUT

                ' When rows exist, each returned room is matched by ID_local. A match that is
                ' unticked is removed; an unticked room with no match is ignored; a ticked room
                ' with no match is added read-only.
                If Not _controis Is Nothing Then

                    Dim num_elem_h3 As Integer
                    Dim num_elem_pro As Integer
                    Dim posion_elem As Integer
                    Dim i As Integer, n As Integer, j As Integer

                    If Not l.vLocais Is Nothing Then
                        num_elem_h3 = l.vLocais.Length
                        num_elem_pro = Me._elementos.vLocais.Length
                        posion_elem = -1
                        ' aqui bucamos tanxibilidade
                        For i = 0 To num_elem_h3 - 1

                            ' The current length is read on every pass because the removals and
                            ' additions inside the loop change it. vLocais may also become Nothing
                            ' once the last room is removed.
                            posion_elem = -1
                            If Me._elementos.vLocais Is Nothing Then
                                num_elem_pro = 0
                            Else
                                num_elem_pro = Me._elementos.vLocais.Length
                            End If
                            For j = 0 To num_elem_pro - 1

                                ' The first room with the same ID_local wins, and the search stops
                                ' there.
                                If Me._elementos.vLocais(j).ID_local = l.vLocais(i).ID_local Then
                                    posion_elem = j
                                    Exit For
                                End If
                            Next
                            ' aqui non queremo bucar temos para eliono
                            If posion_elem > -1 Then

                                If Not l.vLocais(i).bCheckeado Then
                                    ' si no hs3 ven desmarcado e esta no proyecto debemolo de eliminar
                                    Eliminar_elemento(posion_elem)

                                End If
                            Else
                                '  Aqui temos que ollar se debemos ngeñadilo ou ben non existe
                                'solo o proxectovemos se o non vemos ngeñadilo
                                If l.vLocais(i).bCheckeado Then
                                    ' Added as read-only. With _cargando_datos off,
                                    ' Engadir_elemento also marks modified.
                                    Me.Engadir_elemento(l.vLocais(i), True)
                                End If

                            End If

                        Next

                    End If
                Else


                    ' No rows yet: every ticked returned room is appended in order.
                    If Not l.vLocais Is Nothing Then

                        Dim num_elem_h3 As Integer = l.vLocais.Length
                        Dim i As Integer

                        For i = 0 To num_elem_h3 - 1
                            If l.vLocais(i).bCheckeado Then
                                Me.Engadir_elemento(l.vLocais(i), True)
                            End If

                        Next

                    End If


                End If


                ' Marked modified after any accepted change, even if no room was added or removed.
                Me.Modificado = True

            End If


        End If

    End Sub
    ''' <summary>
    ''' Lle paasa un conjunto de locais aberturas_ventilacion no programa de necesidades que se <br/>
    '''  teñen definido ateríor ora o metelos na propiedade local onde pasaríamos o array de loca ora metelos como
    ''' parametro nas funcions correspondentes
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Actualizar_locais()
        ' For rooms linked to the programme, the programme is searched by iId. A room found there
        ' takes the programme name; a room not found there, or any room when there is no
        ' programme, gets ID_local -1 and becomes an editable, deletable hand-added room.
        If Not Me._elementos.vLocais Is Nothing Then
            Dim num As Integer = Me._elementos.vLocais.Length - 1
            Dim i As Integer

            For i = 0 To num
                ' Rooms already at -1 are not looked up in the programme.
                If Me._elementos.vLocais(i).ID_local > -1 Then


                    If Not _locais_programa_necesidades Is Nothing Then

                        Dim file As Integer = _locais_programa_necesidades.Length
                        Dim esta As Boolean = False
                        Dim j As Integer
                        Dim pos As Integer = -1

                        For j = 0 To file - 1

                            ' The first matching programme room is used.
                            If Me._elementos.vLocais(i).ID_local = _locais_programa_necesidades(j).iId Then
                                esta = True
                                pos = j

                                Exit For
                            End If

                        Next

                        If esta = False Then

                            ' A room whose programme entry vanished, say ID 7, becomes -1, so the
                            ' rebuild below gives it an editable name and lets it be deleted.
                            Me._elementos.vLocais(i).ID_local = -1

                        Else

                            If pos > -1 Then
                                ' The name follows the programme even if it had been stored
                                ' differently.
                                Me._elementos.vLocais(i).sNome_local = _locais_programa_necesidades(pos).sNombre_local
                            End If

                        End If


                    Else

                        ' Without a programme, every linked room becomes hand-added.
                        Me._elementos.vLocais(i).ID_local = -1

                    End If
                End If
            Next
        End If

        ' Reassigning through the setter rebuilds every row from the reconciled data, so read-only
        ' names follow the new IDs.
        Me.Locais = Me._elementos

    End Sub

    Private Sub Ckb_01_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ckb_01.CheckedChanged
        ' The guard depends on a row being selected; the room at that index is updated.
        If _posicion_control_actual > -1 And _posicion_control_actual < _controis.Length Then

            ' The check box caption is stored with the flag as the opening type's text.
            Me._elementos.vLocais(Me._posicion_control_actual).sTipo_abertura_01 = Me.Ckb_01.Text
            Me._elementos.vLocais(Me._posicion_control_actual).bTipo_abertura_01 = Me.Ckb_01.Checked

            ' The input panel for this opening type is shown only while the type is ticked.
            If Me.Ckb_01.Checked = True Then
                Me.TPanel_01_01.mostrar_des()
                Me.TPanel_01_01.Visible = True
            Else

                Me.TPanel_01_01.ocultar_des()
                Me.TPanel_01_01.Visible = False

            End If

            ' Recomputed even during loads, so warnings match the loaded room.
            Me.Calcular_Area_DB_HS3(Me._elementos.vLocais(Me._posicion_control_actual))

            ' Only user clicks mark modified and notify listeners.
            If Me._cargando_datos = False Then

                Me.Modificado = True

                RaiseEvent Evento_cambiou_os_datos_do_elemento_seleccionado(Me)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Same steps as Ckb_01 for the extraction type: store caption and flag, toggle TPanel_01_02,
    ''' recompute, notify outside loads.
    ''' </summary>
    Private Sub Ckb_02_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ckb_02.CheckedChanged
        If Me._posicion_control_actual > -1 And Me._posicion_control_actual < _controis.Length Then

            Me._elementos.vLocais(Me._posicion_control_actual).sTipo_abertura_02 = Me.Ckb_02.Text
            Me._elementos.vLocais(Me._posicion_control_actual).bTipo_abertura_02 = Me.Ckb_02.Checked
            If Me.Ckb_02.Checked = True Then
                Me.TPanel_01_02.mostrar_des()
                Me.TPanel_01_02.Visible = True
            Else

                Me.TPanel_01_02.ocultar_des()
                Me.TPanel_01_02.Visible = False

            End If
            Me.Calcular_Area_DB_HS3(Me._elementos.vLocais(Me._posicion_control_actual))
            If Me._cargando_datos = False Then

                Me.Modificado = True

                RaiseEvent Evento_cambiou_os_datos_do_elemento_seleccionado(Me)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same steps for the transfer type and its panel TPanel_01_03.
    ''' </summary>
    Private Sub Ckb_03_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ckb_03.CheckedChanged
        If Me._posicion_control_actual > -1 And Me._posicion_control_actual < _controis.Length Then

            Me._elementos.vLocais(Me._posicion_control_actual).sTipo_abertura_03 = Me.Ckb_03.Text
            Me._elementos.vLocais(Me._posicion_control_actual).bTipo_abertura_03 = Me.Ckb_03.Checked

            If Me.Ckb_03.Checked = True Then
                Me.TPanel_01_03.mostrar_des()
                Me.TPanel_01_03.Visible = True

            Else

                Me.TPanel_01_03.ocultar_des()
                Me.TPanel_01_03.Visible = False

            End If
            Me.Calcular_Area_DB_HS3(Me._elementos.vLocais(Me._posicion_control_actual))
            If Me._cargando_datos = False Then
                Me.Modificado = True
                RaiseEvent Evento_cambiou_os_datos_do_elemento_seleccionado(Me)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same steps for the mixed type and its panel TPanel_01_04.
    ''' </summary>
    Private Sub Ckb_04_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ckb_04.CheckedChanged
        If Me._posicion_control_actual > -1 And Me._posicion_control_actual < _controis.Length Then

            Me._elementos.vLocais(Me._posicion_control_actual).sTipo_abertura_04 = Me.Ckb_04.Text
            Me._elementos.vLocais(Me._posicion_control_actual).bTipo_abertura_04 = Me.Ckb_04.Checked
            If Me.Ckb_04.Checked = True Then
                Me.TPanel_01_04.mostrar_des()
                Me.TPanel_01_04.Visible = True
            Else

                Me.TPanel_01_04.ocultar_des()
                Me.TPanel_01_04.Visible = False

            End If
            Me.Calcular_Area_DB_HS3(Me._elementos.vLocais(Me._posicion_control_actual))
            If Me._cargando_datos = False Then
                Me.Modificado = True
                RaiseEvent Evento_cambiou_os_datos_do_elemento_seleccionado(Me)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Extraction-type qv. Unparsable text is replaced with the stored value; only a change
    ''' triggers recompute and the modified flag.
    ''' </summary>
    Private Sub Txt_01_02_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_01_02.TextChanged
        If Not Hai_local_actual() Then Exit Sub
        Dim d As Double

        Try
            d = Double.Parse(Txt_01_02.Text.Replace(".", ","))
        Catch ex As Exception
            Txt_01_02.Text = Strings.Format(_elementos.vLocais(_posicion_control_actual).dQv_02, "##########0.##")
            Exit Sub
        End Try

        If d <> _elementos.vLocais(_posicion_control_actual).dQv_02 Then
            _elementos.vLocais(_posicion_control_actual).dQv_02 = d
            Me.Calcular_Area_DB_HS3(_elementos.vLocais(_posicion_control_actual))

            If _cargando_datos = False Then

                Me.Modificado = True

            End If
        End If

    End Sub

    ''' <summary>
    ''' Extraction flow qve; the larger of 4 × qv and 4 × qve decides the required area.
    ''' </summary>
    Private Sub Txt_02_02_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_02_02.TextChanged
        If Not Hai_local_actual() Then Exit Sub
        Dim d As Double

        Try
            d = Double.Parse(Txt_02_02.Text.Replace(".", ","))
        Catch ex As Exception
            Txt_02_02.Text = Strings.Format(_elementos.vLocais(_posicion_control_actual).dQve_02, "##########0.##")
            Exit Sub
        End Try

        If d <> _elementos.vLocais(_posicion_control_actual).dQve_02 Then
            _elementos.vLocais(_posicion_control_actual).dQve_02 = d
            Me.Calcular_Area_DB_HS3(_elementos.vLocais(_posicion_control_actual))

            If _cargando_datos = False Then

                Me.Modificado = True

            End If


        End If

    End Sub

    ''' <summary>
    ''' Project area for extraction, compared against dArea_DBHS3_02.
    ''' </summary>
    Private Sub Txt_04_02_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_04_02.TextChanged
        If Not Hai_local_actual() Then Exit Sub
        Dim d As Double

        Try
            d = Double.Parse(Txt_04_02.Text.Replace(".", ","))
        Catch ex As Exception
            Txt_04_02.Text = Strings.Format(_elementos.vLocais(_posicion_control_actual).dArea_proyecto_02, "##########0.##")
            Exit Sub
        End Try

        If d <> _elementos.vLocais(_posicion_control_actual).dArea_proyecto_02 Then
            _elementos.vLocais(_posicion_control_actual).dArea_proyecto_02 = d
            Me.Calcular_Area_DB_HS3(_elementos.vLocais(_posicion_control_actual))

            If _cargando_datos = False Then
                Me.Modificado = True
            End If

        End If

    End Sub

    ''' <summary>
    ''' Transfer flow qvp; the required area is 8 × qvp but never below 70.
    ''' </summary>
    Private Sub Txt_01_03_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_01_03.TextChanged
        If Not Hai_local_actual() Then Exit Sub
        Dim d As Double

        Try
            d = Double.Parse(Txt_01_03.Text.Replace(".", ","))
        Catch ex As Exception
            Txt_01_03.Text = Strings.Format(_elementos.vLocais(_posicion_control_actual).dQvp_03, "##########0.##")
            Exit Sub
        End Try

        If d <> _elementos.vLocais(_posicion_control_actual).dQvp_03 Then
            _elementos.vLocais(_posicion_control_actual).dQvp_03 = d
            Me.Calcular_Area_DB_HS3(_elementos.vLocais(_posicion_control_actual))


            If _cargando_datos = False Then

                Me.Modificado = True

            End If


        End If

    End Sub

    ''' <summary>
    ''' Project area for transfer openings, compared against dArea_DBHS3_03.
    ''' </summary>
    Private Sub Txt_04_03_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_04_03.TextChanged
        If Not Hai_local_actual() Then Exit Sub
        Dim d As Double

        Try
            d = Double.Parse(Txt_04_03.Text.Replace(".", ","))
        Catch ex As Exception
            Txt_04_03.Text = Strings.Format(_elementos.vLocais(_posicion_control_actual).dArea_proyecto_03, "##########0.##")
            Exit Sub
        End Try

        If d <> _elementos.vLocais(_posicion_control_actual).dArea_proyecto_03 Then
            _elementos.vLocais(_posicion_control_actual).dArea_proyecto_03 = d
            Me.Calcular_Area_DB_HS3(_elementos.vLocais(_posicion_control_actual))

            If _cargando_datos = False Then
                Me.Modificado = True
            End If

        End If

    End Sub

    ''' <summary>
    ''' Mixed-type qv; the required area is 8 × this value.
    ''' </summary>
    Private Sub Txt_01_04_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_01_04.TextChanged
        If Not Hai_local_actual() Then Exit Sub

        Dim d As Double

        Try
            d = Double.Parse(Txt_01_04.Text.Replace(".", ","))
        Catch ex As Exception
            Txt_01_04.Text = Strings.Format(_elementos.vLocais(_posicion_control_actual).dQv_04, "##########0.##")
            Exit Sub
        End Try

        If d <> _elementos.vLocais(_posicion_control_actual).dQv_04 Then
            _elementos.vLocais(_posicion_control_actual).dQv_04 = d
            Me.Calcular_Area_DB_HS3(_elementos.vLocais(_posicion_control_actual))


            If _cargando_datos = False Then
                Me.Modificado = True

            End If


        End If
    End Sub

    ''' <summary>
    ''' Project area for mixed openings, compared against dArea_DBHS3_04.
    ''' </summary>
    Private Sub Txt_04_04_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_04_04.TextChanged
        If Not Hai_local_actual() Then Exit Sub
        Dim d As Double

        Try
            d = Double.Parse(Txt_04_04.Text.Replace(".", ","))
        Catch ex As Exception
            Txt_04_04.Text = Strings.Format(_elementos.vLocais(_posicion_control_actual).dArea_proyecto_04, "##########0.##")
            Exit Sub
        End Try
        If d <> _elementos.vLocais(_posicion_control_actual).dArea_proyecto_04 Then

            _elementos.vLocais(_posicion_control_actual).dArea_proyecto_04 = d
            Me.Calcular_Area_DB_HS3(_elementos.vLocais(_posicion_control_actual))

            If _cargando_datos = False Then
                Me.Modificado = True
            End If

        End If
    End Sub

    ''' <summary>
    ''' Each help link opens a modal RTF dialog built from its resource name plus the language
    ''' extension, with empty title and footer.
    ''' </summary>
    Private Sub Lkl_05_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_05.LinkClicked
        Dim f As New Form_Informacion_Rtf(Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)

        f.titulo_formulario = ""
        f.Titulo = f.titulo_formulario
        f.pe_de_paxina = ""

        f.Cargar_rtf(IdiomasUtilidades.Get_Stream_Recurso_Incrustado(Me.RTF_INFORMACION_01 + IdiomasUtilidades.get_extenxion_rtf_del_idioma(_idioma)), RichTextBoxStreamType.RichText)
        f.ShowDialog()
    End Sub

    ''' <summary>
    ''' Three links share the same help text.
    ''' </summary>
    Private Sub Lkl_06_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_06_03.LinkClicked, Lkl_06_02.LinkClicked, Lkl_06_01.LinkClicked
        Dim f As New Form_Informacion_Rtf(Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)

        f.titulo_formulario = ""
        f.Titulo = f.titulo_formulario
        f.pe_de_paxina = ""

        f.Cargar_rtf(IdiomasUtilidades.Get_Stream_Recurso_Incrustado(Me.RTF_INFORMACION_02 + IdiomasUtilidades.get_extenxion_rtf_del_idioma(_idioma)), RichTextBoxStreamType.RichText)
        f.ShowDialog()

    End Sub

    Private Sub Lkl_07_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_07.LinkClicked
        Dim f As New Form_Informacion_Rtf(Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)

        f.titulo_formulario = ""
        f.Titulo = f.titulo_formulario
        f.pe_de_paxina = ""

        f.Cargar_rtf(IdiomasUtilidades.Get_Stream_Recurso_Incrustado(Me.RTF_INFORMACION_03 + IdiomasUtilidades.get_extenxion_rtf_del_idioma(_idioma)), RichTextBoxStreamType.RichText)
        f.ShowDialog()
    End Sub

    Private Sub Lkl_08_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_08.LinkClicked
        Dim f As New Form_Informacion_Rtf(Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)

        f.titulo_formulario = ""
        f.Titulo = f.titulo_formulario
        f.pe_de_paxina = ""

        f.Cargar_rtf(IdiomasUtilidades.Get_Stream_Recurso_Incrustado(Me.RTF_INFORMACION_04 + IdiomasUtilidades.get_extenxion_rtf_del_idioma(_idioma)), RichTextBoxStreamType.RichText)
        f.ShowDialog()
    End Sub

    Private Sub Lkl_09_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_09.LinkClicked
        Dim f As New Form_Informacion_Rtf(Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)

        f.titulo_formulario = ""
        f.Titulo = f.titulo_formulario
        f.pe_de_paxina = ""

        f.Cargar_rtf(IdiomasUtilidades.Get_Stream_Recurso_Incrustado(Me.RTF_INFORMACION_05 + IdiomasUtilidades.get_extenxion_rtf_del_idioma(_idioma)), RichTextBoxStreamType.RichText)
        f.ShowDialog()
    End Sub

    ''' <summary>
    ''' The four area links of the opening types share one help text.
    ''' </summary>
    Private Sub Lkl_10_01_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_10_04.LinkClicked, Lkl_10_03.LinkClicked, Lkl_10_02.LinkClicked, Lkl_10_01.LinkClicked
        Dim f As New Form_Informacion_Rtf(Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)

        f.titulo_formulario = ""
        f.Titulo = f.titulo_formulario
        f.pe_de_paxina = ""

        f.Cargar_rtf(IdiomasUtilidades.Get_Stream_Recurso_Incrustado(Me.RTF_INFORMACION_06 + IdiomasUtilidades.get_extenxion_rtf_del_idioma(_idioma)), RichTextBoxStreamType.RichText)
        f.ShowDialog()
    End Sub
    Private Sub Lkl_11_01_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_11_01.LinkClicked
        Dim f As New Form_Informacion_Rtf(Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)

        f.titulo_formulario = ""
        f.Titulo = f.titulo_formulario
        f.pe_de_paxina = ""

        f.Cargar_rtf(IdiomasUtilidades.Get_Stream_Recurso_Incrustado(Me.RTF_INFORMACION_07 + IdiomasUtilidades.get_extenxion_rtf_del_idioma(_idioma)), RichTextBoxStreamType.RichText)
        f.ShowDialog()
    End Sub

    Private Sub Lkl_11_02_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_11_02.LinkClicked
        Dim f As New Form_Informacion_Rtf(Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)

        f.titulo_formulario = ""
        f.Titulo = f.titulo_formulario
        f.pe_de_paxina = ""

        f.Cargar_rtf(IdiomasUtilidades.Get_Stream_Recurso_Incrustado(Me.RTF_INFORMACION_08 + IdiomasUtilidades.get_extenxion_rtf_del_idioma(_idioma)), RichTextBoxStreamType.RichText)
        f.ShowDialog()
    End Sub

End Class
