' Keeps an editable list of provision records (Dotacion) as rows of Control_dotacions_datos
' stacked vertically inside pnl_elementos, and loads the language-dependent help texts for the
' control. Two parallel arrays, _elementos and _controis_elementos, share the index range 0 to
' _num_elementos, where -1 means the list is empty, and each row's Posicion and each record's
' ID_dotacion always equal that index. Adding grows both arrays and stacks the new row under the
' last one, while removing shifts the later entries down and re-stacks them from the freed slot.
' Row events feed back into the arrays through the handlers, and _se_estan_cargando_elementos
' decides whether an addition counts as a user change that sets _modificado and raises an event.
Imports Tipos_de_datos
Imports Tipos_de_datos.Enumerados
Imports Tipos_de_datos.Estructuras
Imports Idiomas.IdiomasUtilidades

Partial Public Class Control_dotacions
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Stores the language, then loads five RTF help texts from the DB_SI_rtfs resource with a
    ''' header message for each, and hands each one to every information control of that group; the
    ''' tab title is passed empty and the message repeats the header.
    ''' </summary>
    Private Sub Cargar_idioma(ByVal idioma As Idiomas.IdiomasUtilidades.Idiomas)
        _idioma = idioma
        Dim titulo_RTF As String
        Dim titulo_pestana As String = ""
        Dim encabezado As String
        Dim mensaxe As String

        titulo_RTF = Idiomas.IdiomasUtilidades.leer_arquivo_resx("info_dotacion_ascensor_de_emerxencia",
                                                                  _idioma, "DB_SI_rtfs", False)
        encabezado = Idiomas.IdiomasUtilidades.cargar_mensaxe("379", idioma)
        mensaxe = encabezado

        Control_informacion_P01_01.Cargar_RTF(titulo_RTF, RichTextBoxStreamType.RichText, encabezado,
                                              titulo_pestana, mensaxe, controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
        Control_informacion_P04_02.Cargar_RTF(titulo_RTF, RichTextBoxStreamType.RichText, encabezado,
                                              titulo_pestana, mensaxe, controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
        Control_informacion_P07_03.Cargar_RTF(titulo_RTF, RichTextBoxStreamType.RichText, encabezado,
                                              titulo_pestana, mensaxe, controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)

        titulo_RTF = Idiomas.IdiomasUtilidades.leer_arquivo_resx("info_dotacion_columna_seca",
                                                                  _idioma, "DB_SI_rtfs", False)
        encabezado = Idiomas.IdiomasUtilidades.cargar_mensaxe("columna_seca", idioma)
        mensaxe = encabezado

        Control_informacion_P04_01.Cargar_RTF(titulo_RTF, RichTextBoxStreamType.RichText, encabezado,
                                              titulo_pestana, mensaxe, controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
        Control_informacion_P05_02.Cargar_RTF(titulo_RTF, RichTextBoxStreamType.RichText, encabezado,
                                              titulo_pestana, mensaxe, controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
        Control_informacion_P07_01.Cargar_RTF(titulo_RTF, RichTextBoxStreamType.RichText, encabezado,
                                              titulo_pestana, mensaxe, controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
        Control_informacion_P08_02.Cargar_RTF(titulo_RTF, RichTextBoxStreamType.RichText, encabezado,
                                              titulo_pestana, mensaxe, controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
        Control_informacion_P09_02.Cargar_RTF(titulo_RTF, RichTextBoxStreamType.RichText, encabezado,
                                              titulo_pestana, mensaxe, controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
        Control_informacion_P10_02.Cargar_RTF(titulo_RTF, RichTextBoxStreamType.RichText, encabezado,
                                              titulo_pestana, mensaxe, controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)

        titulo_RTF = Idiomas.IdiomasUtilidades.leer_arquivo_resx("info_dotacion_hidrantes_exteriores",
                                                                  _idioma, "DB_SI_rtfs", False)
        encabezado = Idiomas.IdiomasUtilidades.cargar_mensaxe("386", idioma)
        mensaxe = encabezado

        Control_informacion_P04_03.Cargar_RTF(titulo_RTF, RichTextBoxStreamType.RichText, encabezado,
                                              titulo_pestana, mensaxe, controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
        Control_informacion_P05_03.Cargar_RTF(titulo_RTF, RichTextBoxStreamType.RichText, encabezado,
                                              titulo_pestana, mensaxe, controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
        Control_informacion_P07_04.Cargar_RTF(titulo_RTF, RichTextBoxStreamType.RichText, encabezado,
                                              titulo_pestana, mensaxe, controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
        Control_informacion_P08_03.Cargar_RTF(titulo_RTF, RichTextBoxStreamType.RichText, encabezado,
                                              titulo_pestana, mensaxe, controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
        Control_informacion_P09_04.Cargar_RTF(titulo_RTF, RichTextBoxStreamType.RichText, encabezado,
                                              titulo_pestana, mensaxe, controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
        Control_informacion_P10_03.Cargar_RTF(titulo_RTF, RichTextBoxStreamType.RichText, encabezado,
                                              titulo_pestana, mensaxe, controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)

        titulo_RTF = Idiomas.IdiomasUtilidades.leer_arquivo_resx("info_dotacion_bocas_de_incendio",
                                                                  _idioma, "DB_SI_rtfs", False)
        encabezado = Idiomas.IdiomasUtilidades.cargar_mensaxe("boca_de_incendio", idioma)
        mensaxe = encabezado

        Control_informacion_P05_01.Cargar_RTF(titulo_RTF, RichTextBoxStreamType.RichText, encabezado,
                                              titulo_pestana, mensaxe, controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
        Control_informacion_P07_02.Cargar_RTF(titulo_RTF, RichTextBoxStreamType.RichText, encabezado,
                                              titulo_pestana, mensaxe, controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
        Control_informacion_P08_01.Cargar_RTF(titulo_RTF, RichTextBoxStreamType.RichText, encabezado,
                                              titulo_pestana, mensaxe, controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
        Control_informacion_P09_01.Cargar_RTF(titulo_RTF, RichTextBoxStreamType.RichText, encabezado,
                                              titulo_pestana, mensaxe, controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
        Control_informacion_P10_01.Cargar_RTF(titulo_RTF, RichTextBoxStreamType.RichText, encabezado,
                                              titulo_pestana, mensaxe, controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)

        titulo_RTF = Idiomas.IdiomasUtilidades.leer_arquivo_resx("info_dotacion_sistema_deteccion_incendio",
                                                                  _idioma, "DB_SI_rtfs", False)
        encabezado = Idiomas.IdiomasUtilidades.cargar_mensaxe("sistema_deteccion_incendio", idioma)
        mensaxe = encabezado

        Control_informacion_P09_03.Cargar_RTF(titulo_RTF, RichTextBoxStreamType.RichText, encabezado,
                                              titulo_pestana, mensaxe, controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)

        ' The question-mark help text depends on the work type: the three multi-dwelling types get
        ' variant A, and every other type, including single-family ones, gets variant B.
        Select Case _tipo_de_obra
            Case Tipos_de_datos.Enumerados.Tipo_de_obras.VIV_PLURI_OBR_NUEVA, Tipos_de_datos.Enumerados.Tipo_de_obras.VIV_PLURI_HISTORICO, Tipos_de_datos.Enumerados.Tipo_de_obras.VIV_PLURI_DOTACION
                Me.Ctrl_interrogacion_P01_01.mensaxe = Idiomas.IdiomasUtilidades.cargar_mensaxe("inte_dotacion_01_A", _idioma)
            Case Else
                Me.Ctrl_interrogacion_P01_01.mensaxe = Idiomas.IdiomasUtilidades.cargar_mensaxe("inte_dotacion_01_B", _idioma)
        End Select

    End Sub

    ''' <summary>
    ''' Clearing the loading flag before adding means this user-driven addition marks the control
    ''' modified and raises Evento_engadiuse_elemento.
    ''' </summary>
    Private Sub LinkLabel_Engadir_elemento_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_Engadir.LinkClicked
        _se_estan_cargando_elementos = False
        Me.Engadir_elemento(get_elemento_valeiro)
    End Sub

    ''' <summary>
    ''' Appends e as the new last entry and selects its row. _num_elementos is the last valid index,
    ''' so it moves from -1 to 0 for the first element, which creates fresh one-slot arrays; later
    ''' additions grow both arrays by one and keep their contents.
    ''' </summary>
    Private Sub Engadir_elemento(ByVal e As Dotacion)

        _num_elementos = _num_elementos + 1
        If _num_elementos = 0 Then
            ReDim _controis_elementos(_num_elementos)
            ReDim _elementos(_num_elementos)
        Else
            ReDim Preserve _controis_elementos(_num_elementos)
            ReDim Preserve _elementos(_num_elementos)
        End If

        Dim pt_localizacion_novo_elemento As Point
        Dim pt_indicacion_novo_elemento As Point

        ' The record's ID is its array index, so with three existing entries (indices 0 to 2) the
        ' new record gets ID 3.
        e.ID_dotacion = _num_elementos
        _elementos(_num_elementos) = e

        ' Rows are stacked with no gap: for example, if the previous row sits at Y=1 with Height
        ' 30, the new row goes to Y=31. The first row starts at Y=1 and marks the list as no
        ' longer empty.
        If _num_elementos > 0 Then
            pt_indicacion_novo_elemento = New Point(0, _controis_elementos(_num_elementos - 1).Location.Y +
                                                    _controis_elementos(_num_elementos - 1).Height())
            pt_localizacion_novo_elemento = pt_indicacion_novo_elemento
        Else
            pt_indicacion_novo_elemento = New Point(0, 1)
            pt_localizacion_novo_elemento = pt_indicacion_novo_elemento
            _vacio = False
        End If

        ' Posicion must match the array index, because the row handlers use it to locate the
        ' record in _elementos.
        _controis_elementos(_num_elementos) = New Control_dotacions_datos
        _controis_elementos(_num_elementos).Posicion = _num_elementos
        _controis_elementos(_num_elementos).Dotacion = _elementos(_num_elementos)

        _posicion_elemento_seleccionado = _num_elementos
        pnl_elementos.Controls.Add(_controis_elementos(_num_elementos))
        _controis_elementos(_num_elementos).Location = pt_localizacion_novo_elemento
        _controis_elementos(_num_elementos).Color_No_Seleccionado = Color.White
        _controis_elementos(_num_elementos).Color_Seleccionado = Color.FromArgb(92, 120, 143)

        ' These handlers keep _elementos in step with the row's edits and with the selection; each
        ' row gets its own handlers, so the rows report independently.
        AddHandler _controis_elementos(_num_elementos).Evento_houbo_cambios, AddressOf Handler_cambiou_os_datos_dun_elemento
        AddHandler _controis_elementos(_num_elementos).Evento_Control_seleccionado, AddressOf Handler_elemento_seleccionado

        _controis_elementos(_num_elementos).Seleccionado = True
        _controis_elementos(_num_elementos).Txt_nombre.Focus()

        Me.Actualizar_datos_dotacion()

        ' While records are being loaded, the flag is True, so loading existing data neither marks
        ' the control modified nor raises the add event.
        If _se_estan_cargando_elementos = False Then
            _modificado = True
            RaiseEvent Evento_engadiuse_elemento(Me)
        End If

    End Sub

    ''' <summary>
    ''' Only rows of type RECINTO_COMPROBAR_CTE, the type that get_elemento_valeiro creates, can be
    ''' removed; the general element and predefined premises or rooms only show a warning. Any other
    ''' type does nothing.
    ''' </summary>
    Private Sub LinkLabel_Eliminar_elemento_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_Eliminar.LinkClicked
        If _posicion_elemento_seleccionado > -1 And _posicion_elemento_seleccionado <= _num_elementos Then
            Select Case _elementos(_posicion_elemento_seleccionado).eTipo_dotacion
                Case Enumerados.Tipo_dotacion.RECINTO_COMPROBAR_CTE
                    Me.Eliminar_elemento(_posicion_elemento_seleccionado)
                Case Enumerados.Tipo_dotacion.O_XERAL
                    mostrar_mensaxe("El elemento general no se puede eliminar pues representa al edificio y siempre hay que definirlo", MsgBoxStyle.Exclamation, False)
                Case Enumerados.Tipo_dotacion.LOCAL_PREDEFINIDO, Enumerados.Tipo_dotacion.LOCAL_PREDEFINIDO_HOMOLOGADO
                    mostrar_mensaxe("No se puede eliminar un local previamente definido. Pulse añadir locales o recinto existentes y deseleccionelo.", MsgBoxStyle.Exclamation, False)
                Case Enumerados.Tipo_dotacion.RECINTO_PREDEFINIDO
                    mostrar_mensaxe("No se puede eliminar un recinto previamente definido. Pulse añadir locales o recinto existentes y deseleccionelo.", MsgBoxStyle.Exclamation, False)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Removes the entry at pos from both arrays and from the panel, then closes the gap.
    ''' Out-of-range positions are ignored.
    ''' </summary>
    Private Sub Eliminar_elemento(ByVal pos As Integer)
        If pos > -1 And pos <= _num_elementos Then

            ' The removed row's location becomes the place where the first shifted row is put, so
            ' the rows below it move up.
            Dim pt_indicacion_novo_elemento As Point = _controis_elementos(pos).Location
            Dim temp As Dotacion = _elementos(pos)

            pnl_elementos.Controls.Remove(_controis_elementos(pos))

            _num_elementos = _num_elementos - 1

            If _num_elementos = -1 Then
                _vacio = True
            End If

            ' Each later entry moves down one slot and gets its new index as ID and Posicion.
            ' Because slot i already holds the old row i+1, the Height read through i+1 is that
            ' same row's height. For example, removing index 1 of 0..2 moves old row 2 into slot 1
            ' at the removed row's location. When pos was the last index, the loop does not run.
            If _num_elementos >= 0 Then

                Dim pt_n As Point
                For i As Integer = pos To _num_elementos
                    _controis_elementos(i) = _controis_elementos(i + 1)
                    _elementos(i) = _elementos(i + 1)
                    _elementos(i).ID_dotacion = i

                    _controis_elementos(i).Posicion = i

                    _controis_elementos(i).Location = pt_indicacion_novo_elemento
                    pt_n = New Point(pt_indicacion_novo_elemento.X, pt_indicacion_novo_elemento.Y + _controis_elementos(i + 1).Height)
                    pt_indicacion_novo_elemento = pt_n
                Next

                ' Shrinking with Preserve drops the duplicated last slot that is left after the
                ' shift.
                ReDim Preserve _controis_elementos(_num_elementos)
                ReDim Preserve _elementos(_num_elementos)

                ' If the stored selection still falls in range, that row keeps focus; otherwise
                ' the selection moves to the new last row.
                If _posicion_elemento_seleccionado <= _num_elementos And _posicion_elemento_seleccionado > -1 Then
                    _controis_elementos(_posicion_elemento_seleccionado).Txt_nombre.Focus()
                Else
                    If _num_elementos >= 0 Then
                        _posicion_elemento_seleccionado = _num_elementos
                        _controis_elementos(_posicion_elemento_seleccionado).Txt_nombre.Focus()
                    End If
                End If

            Else

                ' When the last element is removed, both arrays are released and the selection is
                ' cleared, matching the empty state that Valeirar_control also produces.
                _controis_elementos = Nothing
                _elementos = Nothing
                _posicion_elemento_seleccionado = -1

                If TransPanel_02.Visible Then
                    TransPanel_02.ocultar_des()
                    Me.TransPanel_02.Visible = False
                End If

            End If

            ' Every successful removal counts as a modification, even during loading.
            _modificado = True
            RaiseEvent Evento_eliminouse_elemento(Me)
        End If
    End Sub

    ''' <summary>
    ''' Writes d into slot pos and refreshes the dependent data with the loading flag raised. The
    ''' previous flag value is saved and only reset if it was False, so a call made while a load is
    ''' already running leaves the flag set for the outer load.
    ''' </summary>
    Private Sub Cargar_os_datos_dun_elemento(ByRef d As Dotacion, ByVal pos As Integer)

        Dim estados_previos As Boolean = _se_estan_cargando_elementos

        _se_estan_cargando_elementos = True
        _elementos(pos) = d
        Me.Actualizar_datos_dotacion()

        'Se estado previo de bloqueo era false entón desbloqueo.
        If estados_previos = False Then
            _se_estan_cargando_elementos = False
        End If

    End Sub

    ''' <summary>
    ''' Selection from a row first updates the highlight and panel state, then reloads that row's
    ''' record so the dependent data follows the selected element.
    ''' </summary>
    Private Sub Handler_elemento_seleccionado(ByVal d As Control_dotacions_datos)
        Me.Seleccionar_o_elemento(d.Posicion)
        Cargar_os_datos_dun_elemento(_elementos(d.Posicion), d.Posicion)
    End Sub

    ''' <summary>
    ''' Copies only the fields the row can edit (names, types, use, evacuation heights, surface)
    ''' into the stored record, keeping its other fields such as IDs and equipment states, then
    ''' reloads it and reports the change.
    ''' </summary>
    Private Sub Handler_cambiou_os_datos_dun_elemento(ByVal d As Control_dotacions_datos)
        _elementos(d.Posicion).sNome_dotacion = d.Dotacion.sNome_dotacion
        _elementos(d.Posicion).sTipo_dotacion = d.Dotacion.sTipo_dotacion
        _elementos(d.Posicion).sUso_previsto = d.Dotacion.sUso_previsto
        _elementos(d.Posicion).eTipo_dotacion = d.Dotacion.eTipo_dotacion
        _elementos(d.Posicion).eUso_previsto = d.Dotacion.eUso_previsto
        _elementos(d.Posicion).dAltura_de_evacuacion_ascendente = d.Dotacion.dAltura_de_evacuacion_ascendente
        _elementos(d.Posicion).dAltura_de_evacuacion_descendente = d.Dotacion.dAltura_de_evacuacion_descendente
        _elementos(d.Posicion).dSuperficie = d.Dotacion.dSuperficie

        Cargar_os_datos_dun_elemento(Me._elementos(d.Posicion), d.Posicion)
        RaiseEvent Evento_modificouse_o_control(Me)
    End Sub

    ''' <summary>
    ''' Stores indice even when it is out of range or the list is empty; only a valid index changes
    ''' the highlights. Exactly the chosen row ends up selected, and every other row is deselected.
    ''' </summary>
    Public Sub Seleccionar_o_elemento(ByVal indice As Integer)
        _posicion_elemento_seleccionado = indice
        If _elementos IsNot Nothing And indice > -1 Then
            If indice < _elementos.Length Then
                For i As Integer = 0 To _elementos.Length - 1
                    If i <> indice Then
                        If _controis_elementos(i).Seleccionado Then
                            _controis_elementos(i).Seleccionado = False
                        End If
                    Else
                        ' TransPanel_02 is hidden first when it is already visible, so mostrar_des
                        ' always starts from the hidden state.
                        If TransPanel_02.Visible Then
                            TransPanel_02.ocultar_des()
                            Me.TransPanel_02.Visible = False
                        End If
                        Me.TransPanel_02.mostrar_des()
                        Me.TransPanel_02.Visible = True
                        If _controis_elementos(i).Seleccionado = False Then
                            _controis_elementos(i).Seleccionado = True
                        End If
                    End If
                Next
            End If
        End If
        ' The remove link is enabled for any non-negative stored index, and the remove handler
        ' checks the range again.
        If _posicion_elemento_seleccionado > -1 Then
            Lkl_Eliminar.Enabled = True
        Else
            Me.Lkl_Eliminar.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Adds each record in order, so each one gets an ID equal to its position in the list. A
    ''' Nothing array adds nothing, and whether these additions count as modifications depends on
    ''' the loading flag the caller has set.
    ''' </summary>
    Private Sub Cargar_os_elementos_na_lista(ByVal ds() As Dotacion)
        If ds IsNot Nothing Then
            For Each d As Dotacion In ds
                Engadir_elemento(d)
            Next
        End If
    End Sub

    ''' <summary>
    ''' Builds the default record for a new row: no linked premises or room (-1), zero heights and
    ''' surface, each equipment item marked either not installed or not required, and the removable
    ''' type RECINTO_COMPROBAR_CTE.
    ''' </summary>
    Private Function get_elemento_valeiro() As Dotacion
        Dim dv As New Dotacion

        dv.ID_local = -1
        dv.ID_recinto = -1
        dv.dAltura_de_evacuacion_ascendente = 0
        dv.dAltura_de_evacuacion_descendente = 0
        dv.dSuperficie = 0
        dv.eAscensor_de_emergencia = Tipo_estado_dotacion.NON_EXIXINTE
        dv.eBocas_de_incendio = Tipo_estado_dotacion.NON_INSTALADO
        dv.eColumna_seca = Tipo_estado_dotacion.NON_EXIXINTE
        dv.eExtintor_portatil = Enumerados.Tipo_estado_dotacion.NON_INSTALADO
        dv.eHidrantes_exteriores = Enumerados.Tipo_estado_dotacion.NON_EXIXINTE
        dv.eInstalacion_automatica_extincion = Enumerados.Tipo_estado_dotacion.NON_INSTALADO
        dv.eSistema_alarma = Enumerados.Tipo_estado_dotacion.NON_INSTALADO
        dv.eSistema_deteccion = Enumerados.Tipo_estado_dotacion.NON_INSTALADO
        dv.eSistema_deteccion_y_alarma = Enumerados.Tipo_estado_dotacion.NON_EXIXINTE
        dv.eTipo_dotacion = Enumerados.Tipo_dotacion.RECINTO_COMPROBAR_CTE

        ' The intended use follows the work type. Only the residential cases, including the
        ' fallback, also set the descriptive sUso_previsto text, so the other cases keep whatever
        ' default Dotacion gives that field.
        Select Case _tipo_de_obra
            Case Tipos_de_datos.Enumerados.Tipo_de_obras.VIV_PLURI_OBR_NUEVA, Tipos_de_datos.Enumerados.Tipo_de_obras.VIV_PLURI_DOTACION, Tipos_de_datos.Enumerados.Tipo_de_obras.VIV_PLURI_HISTORICO, Tipos_de_datos.Enumerados.Tipo_de_obras.VIV_UNIF_OBRANUEVA, Tipos_de_datos.Enumerados.Tipo_de_obras.VIV_UNIF_HISTORICO
                dv.eUso_previsto = Enumerados.Usos_previstos_dotacion.VIVENDA
                dv.sUso_previsto = "Residencial vivienda"
            Case Tipos_de_datos.Enumerados.Tipo_de_obras.TER_DOTACION, Tipos_de_datos.Enumerados.Tipo_de_obras.TER_ESPECIF_DOTACION, Tipos_de_datos.Enumerados.Tipo_de_obras.TER_OBR_NUEVA_DESCRIP
                dv.eUso_previsto = Enumerados.Usos_previstos_dotacion.TERCIARIO
            Case Tipos_de_datos.Enumerados.Tipo_de_obras.APARC_DOTACION
                dv.eUso_previsto = Enumerados.Usos_previstos_dotacion.APARCAMENTO
            Case Tipos_de_datos.Enumerados.Tipo_de_obras.COMERC_DOTACION
                dv.eUso_previsto = Enumerados.Usos_previstos_dotacion.COMERCIAL
            Case Tipos_de_datos.Enumerados.Tipo_de_obras.CONCEP_DOTACION
                dv.eUso_previsto = Enumerados.Usos_previstos_dotacion.OFICINAS
            Case Tipos_de_datos.Enumerados.Tipo_de_obras.HOSP_DOTACION
                dv.eUso_previsto = Enumerados.Usos_previstos_dotacion.RESIDENCIAL_PUBLICA
            Case Tipos_de_datos.Enumerados.Tipo_de_obras.IND_DOTACION
                dv.eUso_previsto = Enumerados.Usos_previstos_dotacion.INDUSTRIAL
            Case Else
                dv.eUso_previsto = Enumerados.Usos_previstos_dotacion.VIVENDA
                dv.sUso_previsto = "Residencial vivienda"
        End Select

        dv.sNome_dotacion = ""
        dv.sTipo_dotacion = ""

        Return dv

    End Function

    ''' <summary>
    ''' Removes every row from the panel and returns to the empty state (-1 count and selection, no
    ''' arrays). With _num_elementos at -1, the removal loop does not run.
    ''' </summary>
    Public Sub Valeirar_control()
        Dim i As Integer
        For i = 0 To _num_elementos
            pnl_elementos.Controls.Remove(_controis_elementos(i))
        Next

        TransPanel_02.ocultar_des()
        Me.TransPanel_02.Visible = False

        _num_elementos = -1
        _controis_elementos = Nothing
        _elementos = Nothing
        _posicion_elemento_seleccionado = -1
        _vacio = True

    End Sub

End Class
