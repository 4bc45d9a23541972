' Manages the agent lists of this form: it saves and loads named agent lists in a database table,
' moves between the wizard's section panels, switches between the step-by-step layout and the
' single-panel layout, and runs the add and remove links of each agent list. Saving rebuilds a
' list's stored rows: it deletes every row for the list name and inserts one row per agent.
' Loading reads those rows back, fetches each agent's full record from Agentes_LOE and hands it to
' cargarAxente. Each add link opens the project agents dialog with the list's current agents as
' input and passes every agent it returns to cargarAxente for that same list. Navigation keeps the
' shared paneles array, the panel_actual index and the progress bar in step through Ir_ao_panel.
Imports System.Data
Imports OleDb
Imports Agentes

Partial Public Class frm_LE_Agentes
    Inherits formulario_resx.form_resx

    ''' <summary>
    ''' Looks up one agent by the id of the given object. It returns a new Agente filled from the
    ''' result, or Nothing when the query reports a message or finds no row. The argument is only
    ''' read for its id, so callers must use the returned object, as carga_listaAxente does by
    ''' reassigning its variable.
    ''' </summary>
    Private Function obtenerDatosAxente(ByVal oConexion As OleDbConnection, ByVal axente As Agentes.Agente) As Agentes.Agente
        Dim Acceso As New Acceso_datos.Acceso_datos
        Dim TAxente As DataSet
        Dim msg As String
        Dim objAxente As Agentes.Agente = Nothing

        Dim sql As String = "SELECT * FROM Agentes_LOE WHERE id = " & axente.id

        Acceso.conexion = oConexion
        ' ejecuta_consulta reports failure through msg. An unset String compares equal to "" in
        ' Visual Basic, so a msg left untouched counts as success below.
        TAxente = Acceso.ejecuta_consulta(sql, msg)

        If msg = "" Then
            ' The agent is built only when the query succeeded and returned at least one row.
            If TAxente.Tables(0).Rows.Count > 0 Then
                objAxente = New Agentes.Agente
                objAxente.cargar_dataset(TAxente, 0, 0)
                Return objAxente
            End If
        End If

        ' Reached only when msg was not empty or the table had no rows, so objAxente is still
        ' Nothing here.
        Return objAxente

    End Function
#Region " Barra de progreso "


    ''' <summary>
    ''' Makes the panel whose Name equals nome_panel the current step. It searches the first
    ''' PasosTotales entries of paneles, skips null slots and stops at the first match. Nothing
    ''' changes when paneles is Nothing, when PasosTotales exceeds the array length, or when no name
    ''' matches.
    ''' </summary>
    Public Sub Ir_ao_panel(ByVal nome_panel As String)
        Dim pTotales As Integer = Me.progressCaracteristicas.PasosTotales
        If Not Me.paneles Is Nothing Then
            Dim i As Integer = -1
            ' Keeps j inside the array. With 18 steps and 19 panels, j runs from 0 to 17; with 20
            ' steps and 19 panels, the search is skipped entirely.
            If pTotales <= Me.paneles.Length Then
                For j As Integer = 0 To pTotales - 1
                    ' Null slots are skipped so that a partly filled paneles array does not throw
                    ' on .Name.
                    If Not Me.paneles(j) Is Nothing Then
                        If Me.paneles(j).Name = nome_panel Then
                            i = j
                            Exit For
                        End If
                    End If
                Next

                ' i is still -1 when no panel name matched, and then the current step stays as it
                ' was.
                If i > -1 Then
                    panel_actual = i
                    Me.paneles(Me.panel_actual).Visible = True
                    Me.paneles(Me.panel_actual).BringToFront()

                    ' Progress positions count from one while panel indices count from zero, so
                    ' finding the panel at index 4 sets position 5.
                    Me.progressCaracteristicas.PosicionActual = Me.panel_actual + 1
                    ' Called only when a panel was found, after panel_actual and the progress
                    ' position have been updated.
                    comprobar_lb_siguiente_y_anterior()

                End If
            End If
        End If
    End Sub


    ''' <summary>
    ''' Every one of the nine title panels carries links numbered 1 to 9, and link k on any of them
    ''' jumps to section k's title panel. So this handler serves link1 on all nine titles.
    ''' </summary>
    Private Sub Panel1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Lb_PanelTitulo1_link1.Click, _
                                                                                            Lb_PanelTitulo2_link1.Click, _
                                                                                            Lb_PanelTitulo3_link1.Click, _
                                                                                            Lb_PanelTitulo4_link1.Click, _
                                                                                            Lb_PanelTitulo5_link1.Click, _
                                                                                            Lb_PanelTitulo6_link1.Click, _
                                                                                            Lb_PanelTitulo7_link1.Click, _
                                                                                            Lb_PanelTitulo8_link1.Click, _
                                                                                            Lb_PanelTitulo9_link1.Click

        ' Navigation goes by the panel's Name, so the click does nothing unless that name appears
        ' among the first PasosTotales entries of paneles.
        Ir_ao_panel(Me.Panel_Titulo_seccion_01.Name)
    End Sub
    ''' <summary>
    ''' Link 2 on any title panel goes to section 2.
    ''' </summary>
    Private Sub Panel2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Lb_PanelTitulo1_link2.Click, _
                                                                                            Lb_PanelTitulo2_link2.Click, _
                                                                                            Lb_PanelTitulo3_link2.Click, _
                                                                                            Lb_PanelTitulo4_link2.Click, _
                                                                                            Lb_PanelTitulo5_link2.Click, _
                                                                                            Lb_PanelTitulo6_link2.Click, _
                                                                                            Lb_PanelTitulo7_link2.Click, _
                                                                                            Lb_PanelTitulo8_link2.Click, _
                                                                                            Lb_PanelTitulo9_link2.Click
        Ir_ao_panel(Me.Panel_Titulo_seccion_02.Name)

    End Sub
    Private Sub Panel3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Lb_PanelTitulo1_link3.Click, _
                                                                                            Lb_PanelTitulo2_link3.Click, _
                                                                                            Lb_PanelTitulo3_link3.Click, _
                                                                                            Lb_PanelTitulo4_link3.Click, _
                                                                                            Lb_PanelTitulo5_link3.Click, _
                                                                                            Lb_PanelTitulo6_link3.Click, _
                                                                                            Lb_PanelTitulo7_link3.Click, _
                                                                                            Lb_PanelTitulo8_link3.Click, _
                                                                                            Lb_PanelTitulo9_link3.Click

        Ir_ao_panel(Me.Panel_Titulo_seccion_03.Name)

    End Sub
    Private Sub Panel4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Lb_PanelTitulo1_link4.Click, _
                                                                                            Lb_PanelTitulo2_link4.Click, _
                                                                                            Lb_PanelTitulo3_link4.Click, _
                                                                                            Lb_PanelTitulo4_link4.Click, _
                                                                                            Lb_PanelTitulo5_link4.Click, _
                                                                                            Lb_PanelTitulo6_link4.Click, _
                                                                                            Lb_PanelTitulo7_link4.Click, _
                                                                                            Lb_PanelTitulo8_link4.Click, _
                                                                                            Lb_PanelTitulo9_link4.Click

        Ir_ao_panel(Me.Panel_Titulo_seccion_04.Name)

    End Sub
    Private Sub Panel5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Lb_PanelTitulo1_link5.Click, _
                                                                                            Lb_PanelTitulo2_link5.Click, _
                                                                                            Lb_PanelTitulo3_link5.Click, _
                                                                                            Lb_PanelTitulo4_link5.Click, _
                                                                                            Lb_PanelTitulo5_link5.Click, _
                                                                                            Lb_PanelTitulo6_link5.Click, _
                                                                                            Lb_PanelTitulo7_link5.Click, _
                                                                                            Lb_PanelTitulo8_link5.Click, _
                                                                                            Lb_PanelTitulo9_link5.Click

        Ir_ao_panel(Me.Panel_Titulo_seccion_05.Name)

    End Sub
    Private Sub Panel6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Lb_PanelTitulo1_link6.Click, _
                                                                                            Lb_PanelTitulo2_link6.Click, _
                                                                                            Lb_PanelTitulo3_link6.Click, _
                                                                                            Lb_PanelTitulo4_link6.Click, _
                                                                                            Lb_PanelTitulo5_link6.Click, _
                                                                                            Lb_PanelTitulo6_link6.Click, _
                                                                                            Lb_PanelTitulo7_link6.Click, _
                                                                                            Lb_PanelTitulo8_link6.Click, _
                                                                                            Lb_PanelTitulo9_link6.Click

        Ir_ao_panel(Me.Panel_Titulo_seccion_06.Name)

    End Sub
    Private Sub Panel7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Lb_PanelTitulo1_link7.Click, _
                                                                                            Lb_PanelTitulo2_link7.Click, _
                                                                                            Lb_PanelTitulo3_link7.Click, _
                                                                                            Lb_PanelTitulo4_link7.Click, _
                                                                                            Lb_PanelTitulo5_link7.Click, _
                                                                                            Lb_PanelTitulo6_link7.Click, _
                                                                                            Lb_PanelTitulo7_link7.Click, _
                                                                                            Lb_PanelTitulo8_link7.Click, _
                                                                                            Lb_PanelTitulo9_link7.Click

        Ir_ao_panel(Me.Panel_Titulo_seccion_07.Name)

    End Sub
    Private Sub Panel8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Lb_PanelTitulo1_link8.Click, _
                                                                                            Lb_PanelTitulo2_link8.Click, _
                                                                                            Lb_PanelTitulo3_link8.Click, _
                                                                                            Lb_PanelTitulo4_link8.Click, _
                                                                                            Lb_PanelTitulo5_link8.Click, _
                                                                                            Lb_PanelTitulo6_link8.Click, _
                                                                                            Lb_PanelTitulo7_link8.Click, _
                                                                                            Lb_PanelTitulo8_link8.Click, _
                                                                                            Lb_PanelTitulo9_link8.Click

        Ir_ao_panel(Me.Panel_Titulo_seccion_08.Name)

    End Sub
    ''' <summary>
    ''' Link 9 on any title panel goes to section 9, the last section.
    ''' </summary>
    Private Sub Panel9_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Lb_PanelTitulo1_link9.Click, _
                                                                                            Lb_PanelTitulo2_link9.Click, _
                                                                                            Lb_PanelTitulo3_link9.Click, _
                                                                                            Lb_PanelTitulo4_link9.Click, _
                                                                                            Lb_PanelTitulo5_link9.Click, _
                                                                                            Lb_PanelTitulo6_link9.Click, _
                                                                                            Lb_PanelTitulo7_link9.Click, _
                                                                                            Lb_PanelTitulo8_link9.Click, _
                                                                                            Lb_PanelTitulo9_link9.Click

        Ir_ao_panel(Me.Panel_Titulo_seccion_09.Name)

    End Sub

    ''' <summary>
    ''' Replaces everything stored under nome_lista in table nome_taboa with the agents now in
    ''' lista. Statement 0 deletes all rows for the list name and statement i+1 inserts agent i. A
    ''' list of two agents gives DELETE, INSERT, INSERT; an empty list gives only the DELETE, which
    ''' clears the stored list. All statements go to ejecuta_multiples_actualizaciones in one call,
    ''' in array order.
    ''' </summary>
    Private Sub garda_listaAxente(ByVal lista As ctrl_ListaAxente, ByVal nome_lista As String, ByVal nome_taboa As String, ByVal oConn As OleDb.OleDbConnection)
        Dim Acceso As New Acceso_datos.Acceso_datos
        Acceso.conexion = oConn
        Dim sql_statments(0) As String
        ' Apostrophes in the list name are doubled so the name stays a single SQL string literal;
        ' a name like A'B is written as A''B. The insert statements apply the same escaping.
        sql_statments(0) = "DELETE * FROM " + nome_taboa + " WHERE nomeLista='" + Replace(nome_lista, "'", "''") + "'"

        ' Creates the table with nomeLista and idAxente if it does not exist. This runs before any
        ' statement, so the first save on a database without the table still finds it.
        funciones.funciones.compruebaExisteTabla(nome_taboa, oConn, "(nomeLista text(255) NOT NULL , idAxente int)")
        If lista.AxentesLOE.Length > 0 Then
            For i As Integer = 0 To lista.AxentesLOE.Length - 1
                ' Grows the array by one slot on each pass and keeps the earlier statements. The
                ' array starts with length 1, so the first pass adds index 1, which matches i + 1
                ' for i = 0.
                ReDim Preserve sql_statments(sql_statments.Length)
                sql_statments(i + 1) = "INSERT INTO " + nome_taboa + " (nomeLista, idAxente) "

                sql_statments(i + 1) = sql_statments(i + 1) + " VALUES ('" + Replace(nome_lista, "'", "''") + "','" + funciones.funciones.FixNull(lista.AxentesLOE(i).axente.id) + "')"

            Next
        End If
        Acceso.ejecuta_multiples_actualizaciones(sql_statments)
    End Sub

    ''' <summary>
    ''' Reads the rows stored under nome_lista in nome_taboa. For each row with a non-empty
    ''' idAxente, it adds one entry to lista.AxentesLOE, fetches that agent's record and passes it
    ''' to cargarAxente. Existing entries are kept, not cleared. lista.AxentesLOE must already be an
    ''' array, possibly empty, because its Length is read before resizing. If the query reports a
    ''' message, the list is left as it was.
    ''' </summary>
    Private Sub carga_listaAxente(ByRef lista As ctrl_ListaAxente, ByVal nome_lista As String, ByVal nome_taboa As String, ByVal oConn As OleDb.OleDbConnection)
        Dim msg As String
        Dim sql As String
        Dim dt As System.Data.DataSet
        Dim Acceso As New Acceso_datos.Acceso_datos

        Acceso.conexion = oConn

        ' The same table check as in garda_listaAxente, so the select does not fail on a database
        ' that has never saved a list in this table.
        funciones.funciones.compruebaExisteTabla(nome_taboa, oConn, "(nomeLista text(255) NOT NULL , idAxente int)")

        sql = "select * from " + nome_taboa + " where nomeLista='" + Replace(nome_lista, "'", "''") + "'"
        dt = Acceso.ejecuta_consulta(sql, msg)

        If msg = "" Then
            Dim axente As New Agentes.Agente
            For j As Integer = 0 To dt.Tables(0).Rows.Count - 1
                ' Rows whose idAxente is null or empty after FixNull are skipped and add nothing
                ' to the list.
                If Not funciones.funciones.FixNull(dt.Tables(0).Rows(j)("idAxente")) = "" Then
                    axente = New Agentes.Agente

                    ' Adds one slot. A list of length 2 is resized to upper bound 2, giving length
                    ' 3, and the next lines fill the new slot through Length - 1, which is index
                    ' 2.
                    ReDim Preserve lista.AxentesLOE(lista.AxentesLOE.Length)
                    lista.AxentesLOE(lista.AxentesLOE.Length - 1).axente = New Agentes.Agente
                    ' The new slot holds an Agente with only the id; the separate axente copy is
                    ' the one sent to the lookup.
                    lista.AxentesLOE(lista.AxentesLOE.Length - 1).axente.id = funciones.funciones.FixNull(dt.Tables(0).Rows(j)("idAxente"))
                    axente.id = lista.AxentesLOE(lista.AxentesLOE.Length - 1).axente.id

                    ' The full record is fetched through the form's main connection _conexionP,
                    ' not the oConn argument. When no row exists for that id, the lookup returns
                    ' Nothing: the id-only slot stays in the array and cargarAxente is not called.
                    axente = Me.obtenerDatosAxente(Me._conexionP, axente)
                    If Not axente Is Nothing Then Me.cargarAxente(lista, axente)
                End If
            Next
        End If

    End Sub

#End Region
    ''' <summary>
    ''' Both radio buttons call the same routine. It reads the Checked state rather than the sender,
    ''' so either event gives the layout of whichever option is selected.
    ''' </summary>
    Private Sub Radio_01_texto_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_01_texto.CheckedChanged
        Sub_Radio_01_asistencia()
    End Sub
    Private Sub Radio_01_asistencia_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_01_asistencia.CheckedChanged
        Sub_Radio_01_asistencia()
    End Sub
    ''' <summary>
    ''' With assistance selected, the panels are chained in the order PanelAgente0, title 1,
    ''' PanelAgente1, title 2 and so on up to PanelAgente9; each Poner_Panel call pairs a panel with
    ''' the one before it. TPanel is then hidden and the progress bar and previous/next links are
    ''' shown. With text selected, the title panels and agent panels go through Quitar_Panel, the
    ''' step controls are hidden and TPanel is shown. If neither radio is checked, nothing changes.
    ''' </summary>
    Private Sub Sub_Radio_01_asistencia()
        If Me.Radio_01_asistencia.Checked Then
            Poner_Panel(Panel_Titulo_seccion_01, PanelAgente0)
            Poner_Panel(PanelAgente1, Panel_Titulo_seccion_01)
            Poner_Panel(Panel_Titulo_seccion_02, PanelAgente1)
            Poner_Panel(PanelAgente2, Panel_Titulo_seccion_02)
            Poner_Panel(Panel_Titulo_seccion_03, PanelAgente2)
            Poner_Panel(PanelAgente3, Panel_Titulo_seccion_03)
            Poner_Panel(Panel_Titulo_seccion_04, PanelAgente3)
            Poner_Panel(PanelAgente4, Panel_Titulo_seccion_04)
            Poner_Panel(Panel_Titulo_seccion_05, PanelAgente4)
            Poner_Panel(PanelAgente5, Panel_Titulo_seccion_05)
            Poner_Panel(Panel_Titulo_seccion_06, PanelAgente5)
            Poner_Panel(PanelAgente6, Panel_Titulo_seccion_06)
            Poner_Panel(Panel_Titulo_seccion_07, PanelAgente6)
            Poner_Panel(PanelAgente7, Panel_Titulo_seccion_07)
            Poner_Panel(Panel_Titulo_seccion_08, PanelAgente7)
            Poner_Panel(PanelAgente8, Panel_Titulo_seccion_08)
            Poner_Panel(Panel_Titulo_seccion_09, PanelAgente8)
            Poner_Panel(PanelAgente9, Panel_Titulo_seccion_09)

            ' TPanel gets ocultar_des before it is hidden; the text branch calls mostrar_des
            ' before showing it again.
            Me.TPanel.ocultar_des()
            Me.TPanel.Visible = False
            Me.progressCaracteristicas.Visible = True
            Me.Lkl_anterior.Visible = True
            Me.Lkl_seguinte.Visible = True
        ElseIf Me.Radio_01_texto.Checked Then
            Quitar_Panel(Panel_Titulo_seccion_01)
            Quitar_Panel(Panel_Titulo_seccion_02)
            Quitar_Panel(Panel_Titulo_seccion_03)
            Quitar_Panel(Panel_Titulo_seccion_04)
            Quitar_Panel(Panel_Titulo_seccion_05)
            Quitar_Panel(Panel_Titulo_seccion_06)
            Quitar_Panel(Panel_Titulo_seccion_07)
            Quitar_Panel(Panel_Titulo_seccion_08)
            Quitar_Panel(Panel_Titulo_seccion_09)

            Quitar_Panel(PanelAgente1)
            Quitar_Panel(PanelAgente2)
            Quitar_Panel(PanelAgente2)
            Quitar_Panel(PanelAgente3)
            Quitar_Panel(PanelAgente4)
            Quitar_Panel(PanelAgente5)
            Quitar_Panel(PanelAgente6)
            Quitar_Panel(PanelAgente7)
            Quitar_Panel(PanelAgente8)
            Quitar_Panel(PanelAgente9)

            ' In text mode the progress bar and the previous/next links are hidden together, so
            ' step navigation is not offered while TPanel is shown.
            Me.progressCaracteristicas.Visible = False
            Me.Lkl_anterior.Visible = False
            Me.Lkl_seguinte.Visible = False

            Me.TPanel.mostrar_des()
            Me.TPanel.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Removes an element through Ctrl_ListaAxente_DirectorObra's own Eliminar_elemento; which
    ''' element is removed is up to that control.
    ''' </summary>
    Private Sub Lkl_Eliminar_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_Eliminar_01.LinkClicked
        Ctrl_ListaAxente_DirectorObra.Eliminar_elemento()
    End Sub


    ''' <summary>
    ''' The project agents' dialog that each list's add link opens, in this window's language.
    ''' </summary>
    Private Function Novo_engadir_axentes() As Form_engadir_axentes_proxecto
        ' The result is assigned through the function's own name, so the new dialog is returned
        ' after its language directory and language have been set.
        Novo_engadir_axentes = New Form_engadir_axentes_proxecto
        Novo_engadir_axentes.add_dir_idiomas(dir_idiomas)
        Novo_engadir_axentes.cargar_idioma(idioma())
    End Function

    ''' <summary>
    ''' The add flow that every add link below repeats for a different list. The dialog gets the
    ''' main connection and the list's current AxentesLOE as input, and is shown only when
    ''' Cargar_os_axentes_da_bd_na_lista returns True. On OK, each agent in Agentes_resultado goes
    ''' to cargarAxente for this list. A cancel, a Nothing result or an empty array leaves the list
    ''' untouched.
    ''' </summary>
    Private Sub Lkl_Engadir_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_Engadir_01.LinkClicked
        Dim Formulario_engadir_axentes_proxecto As Form_engadir_axentes_proxecto = Novo_engadir_axentes()
        Dim Agentes() As Clase_estructuras_axente.Estructura_axente
        Formulario_engadir_axentes_proxecto.ConexionPrincipal = Me._conexionP
        Formulario_engadir_axentes_proxecto.Agentes_de_entrada = Ctrl_ListaAxente_DirectorObra.AxentesLOE
        ' When this returns False, the dialog is never shown and the click does nothing more.
        If Formulario_engadir_axentes_proxecto.Cargar_os_axentes_da_bd_na_lista Then


            ' ShowDialog blocks until the dialog closes, so cargarAxente runs only after the user
            ' confirms with OK.
            If Formulario_engadir_axentes_proxecto.ShowDialog = DialogResult.OK Then
                Agentes = Formulario_engadir_axentes_proxecto.Agentes_resultado
                If Not Agentes Is Nothing Then
                    If Agentes.Length > 0 Then
                        ' Agents are handed over one at a time, in the order the dialog returned
                        ' them.
                        For i As Integer = 0 To Agentes.Length - 1
                            Me.cargarAxente(Me.Ctrl_ListaAxente_DirectorObra, Agentes(i).axente)
                        Next
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' The same add flow for Ctrl_ListaAxente_Constructor, driven by the link numbered 02.
    ''' </summary>
    Private Sub Lkl_engadir_02_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_engadir_02.LinkClicked
        Dim Formulario_engadir_axentes_proxecto As Form_engadir_axentes_proxecto = Novo_engadir_axentes()
        Dim Agentes() As Clase_estructuras_axente.Estructura_axente
        Formulario_engadir_axentes_proxecto.ConexionPrincipal = Me._conexionP
        Formulario_engadir_axentes_proxecto.Agentes_de_entrada = Me.Ctrl_ListaAxente_Constructor.AxentesLOE
        If Formulario_engadir_axentes_proxecto.Cargar_os_axentes_da_bd_na_lista Then


            If Formulario_engadir_axentes_proxecto.ShowDialog = DialogResult.OK Then
                Agentes = Formulario_engadir_axentes_proxecto.Agentes_resultado
                If Not Agentes Is Nothing Then
                    If Agentes.Length > 0 Then
                        For i As Integer = 0 To Agentes.Length - 1
                            Me.cargarAxente(Me.Ctrl_ListaAxente_Constructor, Agentes(i).axente)
                        Next
                    End If
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Remove link for Ctrl_ListaAxente_Constructor.
    ''' </summary>
    Private Sub Lkl_eliminar_02_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_eliminar_02.LinkClicked
        Ctrl_ListaAxente_Constructor.Eliminar_elemento()
    End Sub

    ''' <summary>
    ''' The same add flow for Ctrl_ListaAxente_Proyectista, driven by the link numbered 03.
    ''' </summary>
    Private Sub Lkl_engadir_03_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_engadir_03.LinkClicked
        Dim Formulario_engadir_axentes_proxecto As Form_engadir_axentes_proxecto = Novo_engadir_axentes()
        Dim Agentes() As Clase_estructuras_axente.Estructura_axente

        Formulario_engadir_axentes_proxecto.ConexionPrincipal = Me._conexionP
        Formulario_engadir_axentes_proxecto.Agentes_de_entrada = Me.Ctrl_ListaAxente_Proyectista.AxentesLOE
        If Formulario_engadir_axentes_proxecto.Cargar_os_axentes_da_bd_na_lista Then


            If Formulario_engadir_axentes_proxecto.ShowDialog = DialogResult.OK Then
                Agentes = Formulario_engadir_axentes_proxecto.Agentes_resultado
                If Not Agentes Is Nothing Then
                    If Agentes.Length > 0 Then
                        For i As Integer = 0 To Agentes.Length - 1
                            Me.cargarAxente(Me.Ctrl_ListaAxente_Proyectista, Agentes(i).axente)
                        Next
                    End If
                End If
            End If

        End If
    End Sub
    ''' <summary>
    ''' Remove link for Ctrl_ListaAxente_Proyectista.
    ''' </summary>
    Private Sub Lkl_elimina_03_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_elimina_03.LinkClicked
        Ctrl_ListaAxente_Proyectista.Eliminar_elemento()
    End Sub
    ''' <summary>
    ''' The same add flow for Ctrl_ListaAxente1, driven by the link numbered 04.
    ''' </summary>
    Private Sub Lkl_engadir_04_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_engadir_04.LinkClicked
        Dim Formulario_engadir_axentes_proxecto As Form_engadir_axentes_proxecto = Novo_engadir_axentes()
        Dim Agentes() As Clase_estructuras_axente.Estructura_axente

        Formulario_engadir_axentes_proxecto.ConexionPrincipal = Me._conexionP
        Formulario_engadir_axentes_proxecto.Agentes_de_entrada = Me.Ctrl_ListaAxente1.AxentesLOE
        If Formulario_engadir_axentes_proxecto.Cargar_os_axentes_da_bd_na_lista Then


            If Formulario_engadir_axentes_proxecto.ShowDialog = DialogResult.OK Then
                Agentes = Formulario_engadir_axentes_proxecto.Agentes_resultado
                If Not Agentes Is Nothing Then
                    If Agentes.Length > 0 Then
                        For i As Integer = 0 To Agentes.Length - 1
                            Me.cargarAxente(Me.Ctrl_ListaAxente1, Agentes(i).axente)
                        Next
                    End If
                End If
            End If

        End If
    End Sub
    ''' <summary>
    ''' Remove link for Ctrl_ListaAxente1.
    ''' </summary>
    Private Sub Lkl_eliminar_04_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_eliminar_04.LinkClicked
        Ctrl_ListaAxente1.Eliminar_elemento()
    End Sub

    ''' <summary>
    ''' LinkLabel1 adds to Ctrl_ListaAxente_OutrosAxentes with the same flow; LinkLabel2 removes
    ''' from it.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Dim Formulario_engadir_axentes_proxecto As Form_engadir_axentes_proxecto = Novo_engadir_axentes()
        Dim Agentes() As Clase_estructuras_axente.Estructura_axente

        Formulario_engadir_axentes_proxecto.ConexionPrincipal = Me._conexionP
        Formulario_engadir_axentes_proxecto.Agentes_de_entrada = Me.Ctrl_ListaAxente_OutrosAxentes.AxentesLOE
        If Formulario_engadir_axentes_proxecto.Cargar_os_axentes_da_bd_na_lista Then


            If Formulario_engadir_axentes_proxecto.ShowDialog = DialogResult.OK Then
                Agentes = Formulario_engadir_axentes_proxecto.Agentes_resultado
                If Not Agentes Is Nothing Then
                    If Agentes.Length > 0 Then
                        For i As Integer = 0 To Agentes.Length - 1
                            Me.cargarAxente(Me.Ctrl_ListaAxente_OutrosAxentes, Agentes(i).axente)
                        Next
                    End If
                End If
            End If

        End If

    End Sub
    ''' <summary>
    ''' Remove link for Ctrl_ListaAxente_OutrosAxentes.
    ''' </summary>
    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        Ctrl_ListaAxente_OutrosAxentes.Eliminar_elemento()
    End Sub

    ''' <summary>
    ''' LinkLabel3 adds to Ctrl_ListaAxente_Propietarios with the same flow; LinkLabel4 removes from
    ''' it.
    ''' </summary>
    Private Sub LinkLabel3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        Dim Formulario_engadir_axentes_proxecto As Form_engadir_axentes_proxecto = Novo_engadir_axentes()
        Dim Agentes() As Clase_estructuras_axente.Estructura_axente

        Formulario_engadir_axentes_proxecto.ConexionPrincipal = Me._conexionP
        Formulario_engadir_axentes_proxecto.Agentes_de_entrada = Me.Ctrl_ListaAxente_Propietarios.AxentesLOE
        If Formulario_engadir_axentes_proxecto.Cargar_os_axentes_da_bd_na_lista Then


            If Formulario_engadir_axentes_proxecto.ShowDialog = DialogResult.OK Then
                Agentes = Formulario_engadir_axentes_proxecto.Agentes_resultado
                If Not Agentes Is Nothing Then
                    If Agentes.Length > 0 Then
                        For i As Integer = 0 To Agentes.Length - 1
                            Me.cargarAxente(Me.Ctrl_ListaAxente_Propietarios, Agentes(i).axente)
                        Next
                    End If
                End If
            End If

        End If
    End Sub
    ''' <summary>
    ''' Remove link for Ctrl_ListaAxente_Propietarios.
    ''' </summary>
    Private Sub LinkLabel4_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel4.LinkClicked
        Ctrl_ListaAxente_Propietarios.Eliminar_elemento()
    End Sub

    ''' <summary>
    ''' LinkLabel5 adds to Ctrl_ListaAxente_Suministrador with the same flow; LinkLabel6 removes
    ''' from it.
    ''' </summary>
    Private Sub LinkLabel5_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel5.LinkClicked
        Dim Formulario_engadir_axentes_proxecto As Form_engadir_axentes_proxecto = Novo_engadir_axentes()
        Dim Agentes() As Clase_estructuras_axente.Estructura_axente

        Formulario_engadir_axentes_proxecto.ConexionPrincipal = Me._conexionP
        Formulario_engadir_axentes_proxecto.Agentes_de_entrada = Me.Ctrl_ListaAxente_Suministrador.AxentesLOE
        If Formulario_engadir_axentes_proxecto.Cargar_os_axentes_da_bd_na_lista Then


            If Formulario_engadir_axentes_proxecto.ShowDialog = DialogResult.OK Then
                Agentes = Formulario_engadir_axentes_proxecto.Agentes_resultado
                If Not Agentes Is Nothing Then
                    If Agentes.Length > 0 Then
                        For i As Integer = 0 To Agentes.Length - 1
                            Me.cargarAxente(Me.Ctrl_ListaAxente_Suministrador, Agentes(i).axente)
                        Next
                    End If
                End If
            End If

        End If
    End Sub
    ''' <summary>
    ''' Remove link for Ctrl_ListaAxente_Suministrador.
    ''' </summary>
    Private Sub LinkLabel6_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel6.LinkClicked
        Ctrl_ListaAxente_Suministrador.Eliminar_elemento()
    End Sub


    ''' <summary>
    ''' LinkLabel7 adds to Ctrl_ListaAxente_ControlCalidad with the same flow; LinkLabel8 removes
    ''' from it.
    ''' </summary>
    Private Sub LinkLabel7_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel7.LinkClicked
        Dim Formulario_engadir_axentes_proxecto As Form_engadir_axentes_proxecto = Novo_engadir_axentes()
        Dim Agentes() As Clase_estructuras_axente.Estructura_axente

        Formulario_engadir_axentes_proxecto.ConexionPrincipal = Me._conexionP
        Formulario_engadir_axentes_proxecto.Agentes_de_entrada = Me.Ctrl_ListaAxente_ControlCalidad.AxentesLOE
        If Formulario_engadir_axentes_proxecto.Cargar_os_axentes_da_bd_na_lista Then

            If Formulario_engadir_axentes_proxecto.ShowDialog = DialogResult.OK Then

                Agentes = Formulario_engadir_axentes_proxecto.Agentes_resultado
                If Not Agentes Is Nothing Then
                    If Agentes.Length > 0 Then
                        For i As Integer = 0 To Agentes.Length - 1
                            Me.cargarAxente(Me.Ctrl_ListaAxente_ControlCalidad, Agentes(i).axente)
                        Next
                    End If
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Remove link for Ctrl_ListaAxente_ControlCalidad.
    ''' </summary>
    Private Sub LinkLabel8_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel8.LinkClicked
        Ctrl_ListaAxente_ControlCalidad.Eliminar_elemento()
    End Sub

    ''' <summary>
    ''' LinkLabel9 adds to Ctrl_ListaAxente_DirectorEjecucion_Obra with the same flow; LinkLabel10
    ''' removes from it.
    ''' </summary>
    Private Sub LinkLabel9_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel9.LinkClicked
        Dim Formulario_engadir_axentes_proxecto As Form_engadir_axentes_proxecto = Novo_engadir_axentes()
        Dim Agentes() As Clase_estructuras_axente.Estructura_axente

        Formulario_engadir_axentes_proxecto.ConexionPrincipal = Me._conexionP
        Formulario_engadir_axentes_proxecto.Agentes_de_entrada = Me.Ctrl_ListaAxente_DirectorEjecucion_Obra.AxentesLOE
        If Formulario_engadir_axentes_proxecto.Cargar_os_axentes_da_bd_na_lista Then


            If Formulario_engadir_axentes_proxecto.ShowDialog = DialogResult.OK Then

                Agentes = Formulario_engadir_axentes_proxecto.Agentes_resultado
                If Not Agentes Is Nothing Then
                    If Agentes.Length > 0 Then
                        For i As Integer = 0 To Agentes.Length - 1
                            Me.cargarAxente(Me.Ctrl_ListaAxente_DirectorEjecucion_Obra, Agentes(i).axente)
                        Next
                    End If
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Remove link for Ctrl_ListaAxente_DirectorEjecucion_Obra.
    ''' </summary>
    Private Sub LinkLabel10_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel10.LinkClicked
        Ctrl_ListaAxente_DirectorEjecucion_Obra.Eliminar_elemento()
    End Sub

    ''' <summary>
    ''' Delegate type, nested in the form class, for handlers that take a menu as a string.
    ''' </summary>
    Public Delegate Sub evento_estadoEventHandler(ByVal menu As String)


End Class
