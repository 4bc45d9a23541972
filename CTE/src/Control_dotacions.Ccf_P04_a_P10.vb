' Edits the fire-protection equipment of the selected element in _elementos through the combo
' boxes of the use panels P04 to P10, and shows that element back in the combos and panel of its
' use. A combo handler writes its SelectedIndex into one field of the element at
' _posicion_elemento_seleccionado and calls Actualizar_datos_dotacion. That method sets every
' equipment combo from the element's fields, swaps _panel_actual for the panel of its use and
' raises Evento_modificouse_o_control. The shared _se_estan_cargando_elementos flag keeps the
' combo changes the refresh makes from being written back. Eliminar_recinto detaches the elements
' of a removed room, and a link opens an RTF help window on intended uses.
Imports Idiomas.IdiomasUtilidades
Imports Tipos_de_datos.Enumerados
Imports Tipos_de_datos.Estructuras
Partial Public Class Control_dotacions
    Inherits System.Windows.Forms.UserControl

#Region "Eventos"
    ''' <summary>
    ''' Every event passes the control itself as its only argument, so one handler can serve several
    ''' panels.
    ''' </summary>
    Public Delegate Sub Evento_modificouse_o_controlEventHandler(c As Control_dotacions)
    ''' <summary>
    ''' Handlers get the raising control itself rather than a sender and EventArgs, so they read its
    ''' state straight through that reference.
    ''' </summary>
    Public Delegate Sub Evento_modificaronse_os_recintos_ou_os_locisEventHandler(c As Control_dotacions)
    Public Delegate Sub Evento_engadiuse_elementoEventHandler(c As Control_dotacions)
    Public Delegate Sub Evento_eliminouse_elementoEventHandler(c As Control_dotacions)

#End Region

#Region "Miembros"
#End Region

#Region "Controles"
#End Region

#Region "Comboboxes"

    ''' <summary>
    ''' Each handler below copies one combo's SelectedIndex into one field of the selected element.
    ''' The P04, P05, P07, P08, P09 and P10 groups write the same fields. eHidrantes_exteriores, for
    ''' example, is written by Ccf_P04_04, Ccf_P05_05, Ccf_P07_06, Ccf_P08_04, Ccf_P09_07 and
    ''' Ccf_P10_04. Whichever of them changed last decides the stored value.
    ''' </summary>
    Private Sub Ccf_P04_02_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Ccf_P04_02.SelectedIndexChanged
        ' With no element array there is nothing to write to, so the change is ignored.
        If Not _elementos Is Nothing Then
            ' Nothing is written when no element is selected, since negative positions such as -1
            ' fail this test. With And both comparisons are always evaluated.
            If _posicion_elemento_seleccionado > -1 And _posicion_elemento_seleccionado <= _num_elementos Then
                ' While _se_estan_cargando_elementos is True, index changes are neither stored nor
                ' counted as edits. Any code that sets a combo's index while the flag is False
                ' writes that index into the selected element and marks the panel modified.
                If Not _se_estan_cargando_elementos Then
                    ' The index is stored as it stands, so each combo's item order must follow the
                    ' numbering of the field it writes: the first item stores 0, the second 1. The
                    ' field is set before Actualizar_datos_dotacion so the refresh sees the new
                    ' value, and the modified flag is set only after both.
                    _elementos(_posicion_elemento_seleccionado).eSistema_deteccion_y_alarma = Ccf_P04_02.SelectedIndex
                    ' After the refresh, the other combos that show this field take the new index,
                    ' each raising SelectedIndexChanged. Their handlers return early because the
                    ' refresh has set the loading flag. This combo already holds the index, so
                    ' setting it again raises no event.
                    Actualizar_datos_dotacion()
                    ' Evento_modificouse_o_control is raised inside Actualizar_datos_dotacion, so
                    ' a listener runs before this line and sees _modificado still unchanged.
                    _modificado = True
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Example: picking the third item stores 2 in eAscensor_de_emergencia. The refresh then puts 2
    ''' into Ccf_P01_02, Ccf_P04_03 and Ccf_P07_05 where each list has more than two items, and
    ''' clears any list with two or fewer.
    ''' </summary>
    Private Sub Ccf_P04_03_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Ccf_P04_03.SelectedIndexChanged
        If Not _elementos Is Nothing Then
            If _posicion_elemento_seleccionado > -1 And _posicion_elemento_seleccionado <= _num_elementos Then
                If Not _se_estan_cargando_elementos Then
                    ' eAscensor_de_emergencia is also written by Ccf_P07_05.
                    _elementos(_posicion_elemento_seleccionado).eAscensor_de_emergencia = Ccf_P04_03.SelectedIndex
                    Actualizar_datos_dotacion()
                    _modificado = True
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Ccf_P01_03 also shows eHidrantes_exteriores, so a value chosen here appears there too
    ''' whenever its list is long enough.
    ''' </summary>
    Private Sub Ccf_P04_04_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Ccf_P04_04.SelectedIndexChanged
        If Not _elementos Is Nothing Then
            If _posicion_elemento_seleccionado > -1 And _posicion_elemento_seleccionado <= _num_elementos Then
                If Not _se_estan_cargando_elementos Then
                    _elementos(_posicion_elemento_seleccionado).eHidrantes_exteriores = Ccf_P04_04.SelectedIndex
                    Actualizar_datos_dotacion()
                    _modificado = True
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' If this combo's index becomes -1 while the loading flag is False, -1 is stored. The refresh
    ''' then clears every combo for eBocas_de_incendio, because -1 is below every Items.Count.
    ''' </summary>
    Private Sub Ccf_P05_01_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Ccf_P05_01.SelectedIndexChanged
        If Not _elementos Is Nothing Then
            If _posicion_elemento_seleccionado > -1 And _posicion_elemento_seleccionado <= _num_elementos Then
                If Not _se_estan_cargando_elementos Then
                    ' eBocas_de_incendio is also written by Ccf_P07_03, Ccf_P08_01, Ccf_P09_02 and
                    ' Ccf_P10_01. The last change wins.
                    _elementos(_posicion_elemento_seleccionado).eBocas_de_incendio = Ccf_P05_01.SelectedIndex
                    Actualizar_datos_dotacion()
                    _modificado = True
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' The refresh also fills Ccf_P04_01 from eColumna_seca, which makes it the
    ''' Residencial_vivienda panel's view of this same field.
    ''' </summary>
    Private Sub Ccf_P05_02_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Ccf_P05_02.SelectedIndexChanged
        If Not _elementos Is Nothing Then
            If _posicion_elemento_seleccionado > -1 And _posicion_elemento_seleccionado <= _num_elementos Then
                If Not _se_estan_cargando_elementos Then
                    ' eColumna_seca is also written by Ccf_P07_02, Ccf_P08_02, Ccf_P09_03 and
                    ' Ccf_P10_02. The last change wins.
                    _elementos(_posicion_elemento_seleccionado).eColumna_seca = Ccf_P05_02.SelectedIndex
                    Actualizar_datos_dotacion()
                    _modificado = True
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' eSistema_alarma is a separate field from eSistema_deteccion_y_alarma, which Ccf_P04_02,
    ''' Ccf_P07_04 and Ccf_P08_03 write. Changing one leaves the other as it was.
    ''' </summary>
    Private Sub Ccf_P05_03_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Ccf_P05_03.SelectedIndexChanged
        If Not _elementos Is Nothing Then
            If _posicion_elemento_seleccionado > -1 And _posicion_elemento_seleccionado <= _num_elementos Then
                If Not _se_estan_cargando_elementos Then
                    ' eSistema_alarma is also written by Ccf_P09_04.
                    _elementos(_posicion_elemento_seleccionado).eSistema_alarma = Ccf_P05_03.SelectedIndex
                    Actualizar_datos_dotacion()
                    _modificado = True
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' The refresh shows eSistema_deteccion only in Ccf_P05_04, Ccf_P09_05 and Ccf_P10_03.
    ''' </summary>
    Private Sub Ccf_P05_04_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Ccf_P05_04.SelectedIndexChanged
        If Not _elementos Is Nothing Then
            If _posicion_elemento_seleccionado > -1 And _posicion_elemento_seleccionado <= _num_elementos Then
                If Not _se_estan_cargando_elementos Then
                    ' eSistema_deteccion is also written by Ccf_P09_05 and Ccf_P10_03.
                    _elementos(_posicion_elemento_seleccionado).eSistema_deteccion = Ccf_P05_04.SelectedIndex
                    Actualizar_datos_dotacion()
                    _modificado = True
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' The P05 combos belong to the panel that Actualizar_datos_dotacion shows for the
    ''' Administrativo, Docente and Publica_concurrencia uses, so these writes serve all three.
    ''' </summary>
    Private Sub Ccf_P05_05_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Ccf_P05_05.SelectedIndexChanged
        If Not _elementos Is Nothing Then
            If _posicion_elemento_seleccionado > -1 And _posicion_elemento_seleccionado <= _num_elementos Then
                If Not _se_estan_cargando_elementos Then
                    _elementos(_posicion_elemento_seleccionado).eHidrantes_exteriores = Ccf_P05_05.SelectedIndex
                    Actualizar_datos_dotacion()
                    _modificado = True
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' The refresh also fills Ccf_P01_01 and Ccf_P02_01 from eExtintor_portatil. If this list is
    ''' longer than theirs, an index past the end of their lists leaves them blank.
    ''' </summary>
    Private Sub Ccf_P07_01_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Ccf_P07_01.SelectedIndexChanged
        If Not _elementos Is Nothing Then
            If _posicion_elemento_seleccionado > -1 And _posicion_elemento_seleccionado <= _num_elementos Then
                If Not _se_estan_cargando_elementos Then
                    ' eExtintor_portatil is also written by Ccf_P09_01.
                    _elementos(_posicion_elemento_seleccionado).eExtintor_portatil = Ccf_P07_01.SelectedIndex
                    Actualizar_datos_dotacion()
                    _modificado = True
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same write as Ccf_P05_02 for the hospitalario panel. The value stays in the element when the
    ''' shown panel changes.
    ''' </summary>
    Private Sub Ccf_P07_02_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Ccf_P07_02.SelectedIndexChanged
        If Not _elementos Is Nothing Then
            If _posicion_elemento_seleccionado > -1 And _posicion_elemento_seleccionado <= _num_elementos Then
                If Not _se_estan_cargando_elementos Then
                    _elementos(_posicion_elemento_seleccionado).eColumna_seca = Ccf_P07_02.SelectedIndex
                    Actualizar_datos_dotacion()
                    _modificado = True
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Writes the same eBocas_de_incendio field that Ccf_P03_01 shows on the high-risk premises
    ''' panel.
    ''' </summary>
    Private Sub Ccf_P07_03_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Ccf_P07_03.SelectedIndexChanged
        If Not _elementos Is Nothing Then
            If _posicion_elemento_seleccionado > -1 And _posicion_elemento_seleccionado <= _num_elementos Then
                If Not _se_estan_cargando_elementos Then
                    _elementos(_posicion_elemento_seleccionado).eBocas_de_incendio = Ccf_P07_03.SelectedIndex
                    Actualizar_datos_dotacion()
                    _modificado = True
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' eSistema_deteccion_y_alarma is also written by Ccf_P04_02 and Ccf_P08_03. The last change
    ''' wins.
    ''' </summary>
    Private Sub Ccf_P07_04_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Ccf_P07_04.SelectedIndexChanged
        If Not _elementos Is Nothing Then
            If _posicion_elemento_seleccionado > -1 And _posicion_elemento_seleccionado <= _num_elementos Then
                If Not _se_estan_cargando_elementos Then
                    _elementos(_posicion_elemento_seleccionado).eSistema_deteccion_y_alarma = Ccf_P07_04.SelectedIndex
                    Actualizar_datos_dotacion()
                    _modificado = True
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Same write as Ccf_P04_03. Both combos show the stored value after the refresh.
    ''' </summary>
    Private Sub Ccf_P07_05_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Ccf_P07_05.SelectedIndexChanged
        If Not _elementos Is Nothing Then
            If _posicion_elemento_seleccionado > -1 And _posicion_elemento_seleccionado <= _num_elementos Then
                If Not _se_estan_cargando_elementos Then
                    _elementos(_posicion_elemento_seleccionado).eAscensor_de_emergencia = Ccf_P07_05.SelectedIndex
                    Actualizar_datos_dotacion()
                    _modificado = True
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' One of the six writers of eHidrantes_exteriores listed above the first handler.
    ''' </summary>
    Private Sub Ccf_P07_06_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Ccf_P07_06.SelectedIndexChanged
        If Not _elementos Is Nothing Then
            If _posicion_elemento_seleccionado > -1 And _posicion_elemento_seleccionado <= _num_elementos Then
                If Not _se_estan_cargando_elementos Then
                    _elementos(_posicion_elemento_seleccionado).eHidrantes_exteriores = Ccf_P07_06.SelectedIndex
                    Actualizar_datos_dotacion()
                    _modificado = True
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Writes eBocas_de_incendio for the Residencial_publico panel, shared with the P05, P07, P09
    ''' and P10 combos.
    ''' </summary>
    Private Sub Ccf_P08_01_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Ccf_P08_01.SelectedIndexChanged
        If Not _elementos Is Nothing Then
            If _posicion_elemento_seleccionado > -1 And _posicion_elemento_seleccionado <= _num_elementos Then
                If Not _se_estan_cargando_elementos Then
                    _elementos(_posicion_elemento_seleccionado).eBocas_de_incendio = Ccf_P08_01.SelectedIndex
                    Actualizar_datos_dotacion()
                    _modificado = True
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Writes eColumna_seca, which is also shown by Ccf_P04_01.
    ''' </summary>
    Private Sub Ccf_P08_02_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Ccf_P08_02.SelectedIndexChanged
        If Not _elementos Is Nothing Then
            If _posicion_elemento_seleccionado > -1 And _posicion_elemento_seleccionado <= _num_elementos Then
                If Not _se_estan_cargando_elementos Then
                    _elementos(_posicion_elemento_seleccionado).eColumna_seca = Ccf_P08_02.SelectedIndex
                    Actualizar_datos_dotacion()
                    _modificado = True
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Writes the combined detection-and-alarm field, not eSistema_alarma or eSistema_deteccion.
    ''' </summary>
    Private Sub Ccf_P08_03_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Ccf_P08_03.SelectedIndexChanged
        If Not _elementos Is Nothing Then
            If _posicion_elemento_seleccionado > -1 And _posicion_elemento_seleccionado <= _num_elementos Then
                If Not _se_estan_cargando_elementos Then
                    _elementos(_posicion_elemento_seleccionado).eSistema_deteccion_y_alarma = Ccf_P08_03.SelectedIndex
                    Actualizar_datos_dotacion()
                    _modificado = True
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Writes eHidrantes_exteriores, which Ccf_P01_03 also displays.
    ''' </summary>
    Private Sub Ccf_P08_04_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Ccf_P08_04.SelectedIndexChanged
        If Not _elementos Is Nothing Then
            If _posicion_elemento_seleccionado > -1 And _posicion_elemento_seleccionado <= _num_elementos Then
                If Not _se_estan_cargando_elementos Then
                    _elementos(_posicion_elemento_seleccionado).eHidrantes_exteriores = Ccf_P08_04.SelectedIndex
                    Actualizar_datos_dotacion()
                    _modificado = True
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' The refresh also fills Ccf_P01_04 from eInstalacion_automatica_extincion.
    ''' </summary>
    Private Sub Ccf_P08_05_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Ccf_P08_05.SelectedIndexChanged
        If Not _elementos Is Nothing Then
            If _posicion_elemento_seleccionado > -1 And _posicion_elemento_seleccionado <= _num_elementos Then
                If Not _se_estan_cargando_elementos Then
                    ' eInstalacion_automatica_extincion is also written by Ccf_P09_06 and
                    ' Ccf_P10_05.
                    _elementos(_posicion_elemento_seleccionado).eInstalacion_automatica_extincion = Ccf_P08_05.SelectedIndex
                    Actualizar_datos_dotacion()
                    _modificado = True
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same field as Ccf_P07_01, shown as well in Ccf_P01_01 and Ccf_P02_01.
    ''' </summary>
    Private Sub Ccf_P09_01_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Ccf_P09_01.SelectedIndexChanged
        If Not _elementos Is Nothing Then
            If _posicion_elemento_seleccionado > -1 And _posicion_elemento_seleccionado <= _num_elementos Then
                If Not _se_estan_cargando_elementos Then
                    _elementos(_posicion_elemento_seleccionado).eExtintor_portatil = Ccf_P09_01.SelectedIndex
                    Actualizar_datos_dotacion()
                    _modificado = True
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Comercial panel writer of eBocas_de_incendio. The last change among the five writers wins.
    ''' </summary>
    Private Sub Ccf_P09_02_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Ccf_P09_02.SelectedIndexChanged
        If Not _elementos Is Nothing Then
            If _posicion_elemento_seleccionado > -1 And _posicion_elemento_seleccionado <= _num_elementos Then
                If Not _se_estan_cargando_elementos Then
                    _elementos(_posicion_elemento_seleccionado).eBocas_de_incendio = Ccf_P09_02.SelectedIndex
                    Actualizar_datos_dotacion()
                    _modificado = True
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Comercial panel writer of eColumna_seca.
    ''' </summary>
    Private Sub Ccf_P09_03_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Ccf_P09_03.SelectedIndexChanged
        If Not _elementos Is Nothing Then
            If _posicion_elemento_seleccionado > -1 And _posicion_elemento_seleccionado <= _num_elementos Then
                If Not _se_estan_cargando_elementos Then
                    _elementos(_posicion_elemento_seleccionado).eColumna_seca = Ccf_P09_03.SelectedIndex
                    Actualizar_datos_dotacion()
                    _modificado = True
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' The only other writer of eSistema_alarma is Ccf_P05_03.
    ''' </summary>
    Private Sub Ccf_P09_04_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Ccf_P09_04.SelectedIndexChanged
        If Not _elementos Is Nothing Then
            If _posicion_elemento_seleccionado > -1 And _posicion_elemento_seleccionado <= _num_elementos Then
                If Not _se_estan_cargando_elementos Then
                    _elementos(_posicion_elemento_seleccionado).eSistema_alarma = Ccf_P09_04.SelectedIndex
                    Actualizar_datos_dotacion()
                    _modificado = True
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Writes eSistema_deteccion, which Ccf_P05_04 and Ccf_P10_03 also show.
    ''' </summary>
    Private Sub Ccf_P09_05_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Ccf_P09_05.SelectedIndexChanged
        If Not _elementos Is Nothing Then
            If _posicion_elemento_seleccionado > -1 And _posicion_elemento_seleccionado <= _num_elementos Then
                If Not _se_estan_cargando_elementos Then
                    _elementos(_posicion_elemento_seleccionado).eSistema_deteccion = Ccf_P09_05.SelectedIndex
                    Actualizar_datos_dotacion()
                    ' This handler and the P09 and P10 handlers below set the Modificado property.
                    ' The P04 to P08 handlers set the _modificado field directly.
                    Me.Modificado = True
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Comercial panel writer of eInstalacion_automatica_extincion.
    ''' </summary>
    Private Sub Ccf_P09_06_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Ccf_P09_06.SelectedIndexChanged
        If Not _elementos Is Nothing Then
            If _posicion_elemento_seleccionado > -1 And _posicion_elemento_seleccionado <= _num_elementos Then
                If Not _se_estan_cargando_elementos Then
                    _elementos(_posicion_elemento_seleccionado).eInstalacion_automatica_extincion = Ccf_P09_06.SelectedIndex
                    Actualizar_datos_dotacion()
                    Me.Modificado = True
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Comercial panel writer of eHidrantes_exteriores.
    ''' </summary>
    Private Sub Ccf_P09_07_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Ccf_P09_07.SelectedIndexChanged
        If Not _elementos Is Nothing Then
            If _posicion_elemento_seleccionado > -1 And _posicion_elemento_seleccionado <= _num_elementos Then
                If Not _se_estan_cargando_elementos Then
                    _elementos(_posicion_elemento_seleccionado).eHidrantes_exteriores = Ccf_P09_07.SelectedIndex
                    Actualizar_datos_dotacion()
                    Me.Modificado = True
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Aparcamiento panel writer of eBocas_de_incendio.
    ''' </summary>
    Private Sub Ccf_P10_01_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Ccf_P10_01.SelectedIndexChanged
        If Not _elementos Is Nothing Then
            If _posicion_elemento_seleccionado > -1 And _posicion_elemento_seleccionado <= _num_elementos Then
                If Not _se_estan_cargando_elementos Then
                    _elementos(_posicion_elemento_seleccionado).eBocas_de_incendio = Ccf_P10_01.SelectedIndex
                    Actualizar_datos_dotacion()
                    Me.Modificado = True
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Aparcamiento panel writer of eColumna_seca.
    ''' </summary>
    Private Sub Ccf_P10_02_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Ccf_P10_02.SelectedIndexChanged
        If Not _elementos Is Nothing Then
            If _posicion_elemento_seleccionado > -1 And _posicion_elemento_seleccionado <= _num_elementos Then
                If Not _se_estan_cargando_elementos Then
                    _elementos(_posicion_elemento_seleccionado).eColumna_seca = Ccf_P10_02.SelectedIndex
                    Actualizar_datos_dotacion()
                    Me.Modificado = True
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Aparcamiento panel writer of eSistema_deteccion.
    ''' </summary>
    Private Sub Ccf_P10_03_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Ccf_P10_03.SelectedIndexChanged
        If Not _elementos Is Nothing Then
            If _posicion_elemento_seleccionado > -1 And _posicion_elemento_seleccionado <= _num_elementos Then
                If Not _se_estan_cargando_elementos Then
                    _elementos(_posicion_elemento_seleccionado).eSistema_deteccion = Ccf_P10_03.SelectedIndex
                    Actualizar_datos_dotacion()
                    Me.Modificado = True
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Aparcamiento panel writer of eHidrantes_exteriores.
    ''' </summary>
    Private Sub Ccf_P10_04_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Ccf_P10_04.SelectedIndexChanged
        If Not _elementos Is Nothing Then
            If _posicion_elemento_seleccionado > -1 And _posicion_elemento_seleccionado <= _num_elementos Then
                If Not _se_estan_cargando_elementos Then
                    _elementos(_posicion_elemento_seleccionado).eHidrantes_exteriores = Ccf_P10_04.SelectedIndex
                    Actualizar_datos_dotacion()
                    Me.Modificado = True
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Aparcamiento panel writer of eInstalacion_automatica_extincion.
    ''' </summary>
    Private Sub Ccf_P10_05_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Ccf_P10_05.SelectedIndexChanged
        If Not _elementos Is Nothing Then
            If _posicion_elemento_seleccionado > -1 And _posicion_elemento_seleccionado <= _num_elementos Then
                If Not _se_estan_cargando_elementos Then
                    _elementos(_posicion_elemento_seleccionado).eInstalacion_automatica_extincion = Ccf_P10_05.SelectedIndex
                    Actualizar_datos_dotacion()
                    Me.Modificado = True
                End If
            End If
        End If
    End Sub

#End Region

#Region "Otros"
    ''' <summary>
    ''' Reads and changes nothing in _elementos, so it works whether or not an element is selected.
    ''' </summary>
    Private Sub lkl_usos_previstos_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lkl_usos_previstos.LinkClicked
        ' The form is shown modally below, so the panel waits until the help window is closed.
        Dim form As New controles.Form_Informacion_Rtf(controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
        ' Message 341 in the current language gives the window title, which is also copied to
        ' Titulo.
        form.titulo_formulario = cargar_mensaxe(341, Me._idioma)
        form.Titulo = form.titulo_formulario
        ' The help window shows no footer text.
        form.pe_de_paxina = ""
        ' The resource name is the fixed base name plus the RTF extension for the current
        ' language. Each language therefore needs its own embedded file under that combined name,
        ' read as RichText.
        form.Cargar_rtf(Get_Stream_Recurso_Incrustado("DB_SI_usos_previstos" & get_extenxion_rtf_del_idioma(_idioma)), RichTextBoxStreamType.RichText)
        ' The dialog result is not checked. Closing the window by any means just returns here.
        form.ShowDialog()
    End Sub
#End Region

#Region "Funciones publicas"

    ''' <summary>
    ''' Elements of the removed room stay in the array, so positions and _num_elementos do not
    ''' change. Each one is detached by setting ID_recinto to -1 and resetting its type to
    ''' Ningunidentificado. If no elements are loaded, nothing happens. No event is raised here.
    ''' </summary>
    Public Sub Eliminar_recinto(r As Recinto_novo)
        ' When the array is Nothing, no element is examined and no refresh runs.
        If Not _elementos Is Nothing Then
            ' Scans the full array length, not only the first _num_elementos entries.
            For i As Integer = 0 To _elementos.Length - 1
                ' Matching goes only by ID. A room whose ID_recinto is -1 would match every
                ' element already detached and reset its type again.
                If _elementos(i).ID_recinto = r.ID_recinto Then
                    _elementos(i).ID_recinto = -1
                    ' Actualizar_datos_dotacion does not read eTipo_dotacion, so this reset does
                    ' not change what the combos or panel show.
                    _elementos(i).eTipo_dotacion = Tipo_dotacion.Ningunidentificado
                    ' Runs once for each matching element, so a room with three elements triggers
                    ' three refreshes.
                    Actualizar_datos_dotacion()
                End If
            Next i
        End If
    End Sub
#End Region
    ''' <summary>
    ''' Shows the equipment of the selected element in every combo that stands for it (no answer
    ''' where it is none of the combo's), holding back the change handlers, shows the panel of its
    ''' use's questions in place of the one shown before, and tells the host that the control changed.
    ''' </summary>
    Private Sub Actualizar_datos_dotacion()
        ' Uses the same bounds as the handlers: the position may be from 0 up to and including
        ' _num_elementos. OrElse stops at the first failing test, so _elementos is not indexed
        ' when it is Nothing.
        If _elementos Is Nothing OrElse _posicion_elemento_seleccionado < 0 OrElse _posicion_elemento_seleccionado > _num_elementos Then Exit Sub
        ' The previous flag is kept so the method can be called during a load. The flag then stays
        ' True on return and no event is raised. Called from a handler, with the flag False, the
        ' method restores False and raises the event.
        Dim cargando As Boolean = _se_estan_cargando_elementos
        ' Setting the combos below raises SelectedIndexChanged on each one whose index changes.
        ' With the flag True those handlers store nothing, so one field is not written back by
        ' several combos at once.
        _se_estan_cargando_elementos = True
        With _elementos(_posicion_elemento_seleccionado)
            ' A value that is not below the list's Items.Count becomes -1, which shows no
            ' selection. Example: with 3 items, a stored 2 selects the third item and a stored 3
            ' clears the combo. A stored -1 also passes the test and clears it.
            Ccf_P01_01.SelectedIndex = If(.eExtintor_portatil < Ccf_P01_01.Items.Count, .eExtintor_portatil, -1)
            Ccf_P01_02.SelectedIndex = If(.eAscensor_de_emergencia < Ccf_P01_02.Items.Count, .eAscensor_de_emergencia, -1)
            Ccf_P01_03.SelectedIndex = If(.eHidrantes_exteriores < Ccf_P01_03.Items.Count, .eHidrantes_exteriores, -1)
            Ccf_P01_04.SelectedIndex = If(.eInstalacion_automatica_extincion < Ccf_P01_04.Items.Count, .eInstalacion_automatica_extincion, -1)
            ' Several combos show the same field, such as eExtintor_portatil in P01_01, P02_01,
            ' P07_01 and P09_01, so all views of a field agree after each refresh.
            Ccf_P02_01.SelectedIndex = If(.eExtintor_portatil < Ccf_P02_01.Items.Count, .eExtintor_portatil, -1)
            Ccf_P03_01.SelectedIndex = If(.eBocas_de_incendio < Ccf_P03_01.Items.Count, .eBocas_de_incendio, -1)
            Ccf_P04_01.SelectedIndex = If(.eColumna_seca < Ccf_P04_01.Items.Count, .eColumna_seca, -1)
            Ccf_P04_02.SelectedIndex = If(.eSistema_deteccion_y_alarma < Ccf_P04_02.Items.Count, .eSistema_deteccion_y_alarma, -1)
            Ccf_P04_03.SelectedIndex = If(.eAscensor_de_emergencia < Ccf_P04_03.Items.Count, .eAscensor_de_emergencia, -1)
            Ccf_P04_04.SelectedIndex = If(.eHidrantes_exteriores < Ccf_P04_04.Items.Count, .eHidrantes_exteriores, -1)
            Ccf_P05_01.SelectedIndex = If(.eBocas_de_incendio < Ccf_P05_01.Items.Count, .eBocas_de_incendio, -1)
            Ccf_P05_02.SelectedIndex = If(.eColumna_seca < Ccf_P05_02.Items.Count, .eColumna_seca, -1)
            Ccf_P05_03.SelectedIndex = If(.eSistema_alarma < Ccf_P05_03.Items.Count, .eSistema_alarma, -1)
            Ccf_P05_04.SelectedIndex = If(.eSistema_deteccion < Ccf_P05_04.Items.Count, .eSistema_deteccion, -1)
            Ccf_P05_05.SelectedIndex = If(.eHidrantes_exteriores < Ccf_P05_05.Items.Count, .eHidrantes_exteriores, -1)
            Ccf_P07_01.SelectedIndex = If(.eExtintor_portatil < Ccf_P07_01.Items.Count, .eExtintor_portatil, -1)
            Ccf_P07_02.SelectedIndex = If(.eColumna_seca < Ccf_P07_02.Items.Count, .eColumna_seca, -1)
            Ccf_P07_03.SelectedIndex = If(.eBocas_de_incendio < Ccf_P07_03.Items.Count, .eBocas_de_incendio, -1)
            Ccf_P07_04.SelectedIndex = If(.eSistema_deteccion_y_alarma < Ccf_P07_04.Items.Count, .eSistema_deteccion_y_alarma, -1)
            Ccf_P07_05.SelectedIndex = If(.eAscensor_de_emergencia < Ccf_P07_05.Items.Count, .eAscensor_de_emergencia, -1)
            Ccf_P07_06.SelectedIndex = If(.eHidrantes_exteriores < Ccf_P07_06.Items.Count, .eHidrantes_exteriores, -1)
            Ccf_P08_01.SelectedIndex = If(.eBocas_de_incendio < Ccf_P08_01.Items.Count, .eBocas_de_incendio, -1)
            Ccf_P08_02.SelectedIndex = If(.eColumna_seca < Ccf_P08_02.Items.Count, .eColumna_seca, -1)
            Ccf_P08_03.SelectedIndex = If(.eSistema_deteccion_y_alarma < Ccf_P08_03.Items.Count, .eSistema_deteccion_y_alarma, -1)
            Ccf_P08_04.SelectedIndex = If(.eHidrantes_exteriores < Ccf_P08_04.Items.Count, .eHidrantes_exteriores, -1)
            Ccf_P08_05.SelectedIndex = If(.eInstalacion_automatica_extincion < Ccf_P08_05.Items.Count, .eInstalacion_automatica_extincion, -1)
            Ccf_P09_01.SelectedIndex = If(.eExtintor_portatil < Ccf_P09_01.Items.Count, .eExtintor_portatil, -1)
            Ccf_P09_02.SelectedIndex = If(.eBocas_de_incendio < Ccf_P09_02.Items.Count, .eBocas_de_incendio, -1)
            Ccf_P09_03.SelectedIndex = If(.eColumna_seca < Ccf_P09_03.Items.Count, .eColumna_seca, -1)
            Ccf_P09_04.SelectedIndex = If(.eSistema_alarma < Ccf_P09_04.Items.Count, .eSistema_alarma, -1)
            Ccf_P09_05.SelectedIndex = If(.eSistema_deteccion < Ccf_P09_05.Items.Count, .eSistema_deteccion, -1)
            Ccf_P09_06.SelectedIndex = If(.eInstalacion_automatica_extincion < Ccf_P09_06.Items.Count, .eInstalacion_automatica_extincion, -1)
            Ccf_P09_07.SelectedIndex = If(.eHidrantes_exteriores < Ccf_P09_07.Items.Count, .eHidrantes_exteriores, -1)
            Ccf_P10_01.SelectedIndex = If(.eBocas_de_incendio < Ccf_P10_01.Items.Count, .eBocas_de_incendio, -1)
            Ccf_P10_02.SelectedIndex = If(.eColumna_seca < Ccf_P10_02.Items.Count, .eColumna_seca, -1)
            Ccf_P10_03.SelectedIndex = If(.eSistema_deteccion < Ccf_P10_03.Items.Count, .eSistema_deteccion, -1)
            Ccf_P10_04.SelectedIndex = If(.eHidrantes_exteriores < Ccf_P10_04.Items.Count, .eHidrantes_exteriores, -1)
            Ccf_P10_05.SelectedIndex = If(.eInstalacion_automatica_extincion < Ccf_P10_05.Items.Count, .eInstalacion_automatica_extincion, -1)
            ' _panel_actual must already refer to a panel before the first call, since it is
            ' hidden before being replaced.
            _panel_actual.Visible = False
            ' If eUso_previsto matches none of the cases, _panel_actual keeps the panel just
            ' hidden, and the line after the Select makes that same panel visible again. The shown
            ' panel then stays as it was.
            Select Case .eUso_previsto
                Case Usos_previstos_dotacion.General : _panel_actual = Pnl_01_Xeral
                Case Usos_previstos_dotacion.LOC_CRE_RIE_ESP_ALT : _panel_actual = Pnl_02_LocaisRiscoBaixoMedio
                Case Usos_previstos_dotacion.LRE : _panel_actual = Pnl_03_LocaisRiscoAlto
                Case Usos_previstos_dotacion.Residencial_vivienda : _panel_actual = Pnl_04_ResidencialVivenda
                ' Three uses share one panel, so they share the P05 combos and the fields those
                ' combos write.
                Case Usos_previstos_dotacion.Administrativo, Usos_previstos_dotacion.Docente, Usos_previstos_dotacion.Publica_concurrencia : _panel_actual = Pnl_05_Administrativo_Docente_PublicaConcurrencia
                Case Usos_previstos_dotacion.hospitalario : _panel_actual = Pnl_07_Hospitalario
                Case Usos_previstos_dotacion.Residencial_publico : _panel_actual = Pnl_08_ResidencialPublico
                Case Usos_previstos_dotacion.Comercial : _panel_actual = Pnl_09_Comercial
                Case Usos_previstos_dotacion.Aparcamiento : _panel_actual = Pnl_P10_aparcamiento
            End Select
            _panel_actual.Visible = True
        End With
        ' Restored only after all combos are set and the panel swapped, so no handler stores a
        ' value while the refresh is halfway done.
        _se_estan_cargando_elementos = cargando
        ' Raised once per call, after the combos and panel already show the element, so a listener
        ' sees the finished display.
        If Not cargando Then RaiseEvent Evento_modificouse_o_control(Me)
    End Sub

End Class
