' Edits one specification document, either as an assisted pick of general and particular condition
' templates with licence data (Radio_01_asistencia) or as free text in TextControl_011
' (Radio_01_texto), and turns it into an RTF the user can view. Navigation moves over the paneles
' array, kept in step with progressCaracteristicas, and the radio handlers add or remove the two
' template panels. Saving first stores every control value, then writes mode-specific tables and
' builds RTF. The RTF build copies a template, writes an XML of project data and runs an XSLT into
' a *_gen.rtf, then merges the general and particular outputs. Loading reads the same tables back,
' and closing saves again while modificado is set.
Imports funciones
Imports controles
Imports forms_comunes
Imports formulario_resx
Imports Acceso_datos
Imports VisualizadorRTF

Public Class Form_Proyecto_Ejecucion_pliego_CTE

    ''' <summary>
    ''' Raised with "memoria" after each save so the listener can refresh its menu tree.
    ''' </summary>
    Public Event evento_estado(ByVal menu As String)

    ''' <summary>
    ''' Shared error text: each ejecuta_consulta call sets it, and the next branch decides from it
    ''' whether a table or row exists.
    ''' </summary>
    Private error_txt As String
    ''' <summary>
    ''' Project database; every table this form reads or writes goes through this connection.
    ''' </summary>
    Public oConn_P As OleDb.OleDbConnection
    ''' <summary>
    ''' Only checked for Nothing before project data is loaded; no query here uses it.
    ''' </summary>
    Public oConn_G As OleDb.OleDbConnection
    ''' <summary>
    ''' Passed to get_fichero_rtf and get_directorio_rtf to look up output file names and folders,
    ''' and to clase_xml.
    ''' </summary>
    Public oConn_CAT As OleDb.OleDbConnection
    ''' <summary>
    ''' Accessor used by the save methods; grabar_datas runs on whatever connection the earlier save
    ''' steps left on it.
    ''' </summary>
    Private acceso_bd As New Acceso_datos.Acceso_datos
    Public ruta_proyecto As String
    ''' <summary>
    ''' Set by edit handlers and cleared after a full save or load; the Closing handler saves only
    ''' while it is True.
    ''' </summary>
    Private modificado As Boolean = False
    ''' <summary>
    ''' The one open viewer; a new preview closes the previous instance first.
    ''' </summary>
    Private form_visualizador As VisualizadorRTF.visualizadorRTF
    ''' <summary>
    ''' Output names shared between methods: ficheroP and ficheroG hold the particular and general
    ''' base names, fichero the form's own. directorio is overwritten by each generator, so it holds
    ''' whatever the last lookup returned.
    ''' </summary>
    Private fichero, ficheroP, ficheroG, directorio As String
    ''' <summary>
    ''' Project and agent text filled by cargar_datos_proxecto and cargar_agentes just before each
    ''' XML is written.
    ''' </summary>
    Private sProxecto, sConcello, sSituacion, sPromotores, sContratistas, sArquitectos, sAparejador, sDescripcion, sLicencia As String
    '--------------------------------
    '  Guardado
    '   deletes 
    '   inserts 

    Private paneles(0) As System.Windows.Forms.Panel
    ''' <summary>
    ''' Zero-based index into paneles; the progress control shows it as PosicionActual, one higher.
    ''' </summary>
    Private panel_actual As Integer
    Private Version As String = ""
    ''' <summary>
    ''' Base file name that montar_xml_texto uses temporarily in place of fichero.
    ''' </summary>
    Public Plantilla As String = "Plantilla"

    Public Sub New()
        MyBase.New()
        InitializeComponent()
        ' Closing and the preview button are wired here by AddHandler rather than by Handles
        ' clauses.
        AddHandler MyBase.Closing, AddressOf Form_Proyecto_Ejecucion_pliego_CTE_Closing
        AddHandler btn_visualizar.Click, AddressOf btn_visualizar_Click
    End Sub

    '------------------------------------------
    Private Sub LinkLabel_anterior_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_anterior.LinkClicked
        ' Going back is ignored on the first panel, but the progress bar and link visibility are
        ' still refreshed below.
        If Me.panel_actual > 0 Then
            Me.panel_actual -= 1
            ' Every panel is hidden before the target one is shown, so at most one is visible
            ' after navigation.
            For i As Integer = 0 To paneles.Length - 1
                paneles(i).Visible = False
            Next
            Me.paneles(Me.panel_actual).Visible = True
            paneles(Me.panel_actual).BringToFront()
        End If
        ' Converts the zero-based index to the one-based step, for example panel_actual 1 shows
        ' step 2.
        Me.progressCaracteristicas.PosicionActual = Me.panel_actual + 1
        Me.comprobar_lb_siguiente_y_anterior()
    End Sub
    Private Sub LinkLabel_siguiente_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_seguinte.LinkClicked
        ' Mirror of the back link: the last index of paneles is the upper limit.
        If Me.panel_actual < Me.paneles.Length - 1 Then
            Me.panel_actual += 1
            For i As Integer = 0 To paneles.Length - 1
                paneles(i).Visible = False
            Next
            Me.paneles(Me.panel_actual).Visible = True
            paneles(Me.panel_actual).BringToFront()
        End If
        Me.progressCaracteristicas.PosicionActual = Me.panel_actual + 1
        Me.comprobar_lb_siguiente_y_anterior()
    End Sub

    Private Sub progressCaracteristicas_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles progressCaracteristicas.MouseDown
        Dim anch, nb_pasos, ipaso As Integer
        ' The clicked step is worked out from the click position over equal-width slices of the
        ' control.
        anch = sender.size.width
        nb_pasos = progressCaracteristicas.PasosTotales
        ' Example: width 300 with 3 steps gives slices of 100, and a click at x=250 gives 2.5,
        ' which floors to step index 2, the third panel.
        ipaso = Math.Floor(e.X / (anch / nb_pasos))
        ' Out-of-range positions and clicks on the current panel change nothing beyond the refresh
        ' below.
        If ipaso < Me.progressCaracteristicas.PasosTotales And ipaso >= 0 And Not (ipaso = Me.panel_actual) Then
            Me.panel_actual = ipaso
            For i As Integer = 0 To paneles.Length - 1
                paneles(i).Visible = False
            Next
            Me.paneles(Me.panel_actual).Visible = True
            paneles(Me.panel_actual).BringToFront()
        End If

        Me.progressCaracteristicas.PosicionActual = Me.panel_actual + 1
        Me.comprobar_lb_siguiente_y_anterior()
    End Sub
    Private Sub comprobar_lb_siguiente_y_anterior()
        ' Hides the next link on the last step and the back link on the first, and hides the whole
        ' bar when there is only one step.
        If Me.progressCaracteristicas.PosicionActual = Me.progressCaracteristicas.PasosTotales Then
            Me.Lkl_seguinte.Visible = False
        Else
            Me.Lkl_seguinte.Visible = True
        End If
        If Me.progressCaracteristicas.PosicionActual = 1 Then
            Me.Lkl_anterior.Visible = False
        Else
            Me.Lkl_anterior.Visible = True
        End If
        If Me.progressCaracteristicas.PasosTotales <= 1 Then
            Me.progressCaracteristicas.Visible = False
        Else
            Me.progressCaracteristicas.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Inserts p into paneles directly after p_anterior. Nothing happens if p is already present,
    ''' which stops duplicates, or if p_anterior is absent.
    ''' </summary>
    Private Sub Poner_Panel(ByVal p As System.Windows.Forms.Panel, ByVal p_anterior As System.Windows.Forms.Panel)
        Dim index As Integer
        Dim index_anterior As Integer
        index = Array.IndexOf(Me.paneles, p)
        index_anterior = Array.IndexOf(Me.paneles, p_anterior)
        If index = -1 And index_anterior > -1 Then
            Dim ilen As Integer
            ilen = Me.paneles.Length
            ' ReDim Preserve with the old length as upper bound grows the array by exactly one
            ' slot.
            ReDim Preserve Me.paneles(ilen)
            ' Shifts the entries after p_anterior one place right, walking from the end. Example:
            ' [Panel0] plus Panel1 after Panel0 gives ilen 1, the loop runs from 1 down to 2 and
            ' so never runs, and Panel1 goes into slot 1.
            For i As Integer = ilen To (index_anterior + 2) Step -1
                Me.paneles(i) = Me.paneles(i - 1)
            Next
            ' Sent to the back so the newly added panel does not cover the one currently shown.
            p.SendToBack()
            p.Visible = True
            Me.paneles(index_anterior + 1) = p
            ' Keeps the step count equal to the array length, which the mouse and link handlers
            ' depend on.
            Me.progressCaracteristicas.PasosTotales = Me.paneles.Length
            Me.comprobar_lb_siguiente_y_anterior()
        End If
    End Sub
    ''' <summary>
    ''' Removes p from paneles and hides it; a panel not in the array is ignored.
    ''' </summary>
    Private Sub Quitar_Panel(ByVal p As System.Windows.Forms.Panel)
        Dim index As Integer
        index = Array.IndexOf(Me.paneles, p)
        If index > -1 Then
            Me.paneles(index).Visible = False
            Dim ilen As Integer
            ilen = Me.paneles.Length
            ' Shifts the entries left over the removed slot. Example: [Panel0, Panel1, Panel2]
            ' without Panel1 becomes [Panel0, Panel2, Panel2] before the resize.
            For i As Integer = index To ilen - 2
                Me.paneles(i) = Me.paneles(i + 1)
            Next
            ' Upper bound ilen-2 drops the last, now duplicated, entry, so the array shrinks by
            ' one.
            ReDim Preserve Me.paneles(ilen - 2)
            Me.progressCaracteristicas.PasosTotales = Me.paneles.Length
            Me.comprobar_lb_siguiente_y_anterior()
        End If
    End Sub
    '-----------------------------------------------------------------
    '   Menú
    '-----------------------------------------------------------------

    Private Sub btn_grabar_datos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_grabar_datos.Click
        ' The previous cursor is kept so it can be restored once the save finishes.
        Dim myCursor As System.Windows.Forms.Cursor
        myCursor = Me.Cursor
        Me.Cursor = System.Windows.Forms.Cursors.WaitCursor

        grabar_estado()

        Me.Cursor = myCursor

    End Sub
    ''' <summary>
    ''' Saves the data, then records state value 1 for this form and language.
    ''' </summary>
    Private Sub grabar_estado()
        Me.grabar_datos()
        funciones.funciones.grabar_estado(Me.Id_Form, Me.idiomaToInt, 1, oConn_P)
        'esto es para actualizar el arbol del menu
        RaiseEvent evento_estado("memoria")
    End Sub
    ''' <summary>
    ''' Same as grabar_estado, but records state value 2; used by the finalise button.
    ''' </summary>
    Private Sub grabar_estado_finalizar()
        Me.grabar_datos()
        funciones.funciones.grabar_estado(Me.Id_Form, Me.idiomaToInt, 2, oConn_P)
        'esto es para actualizar el arbol del menu
        RaiseEvent evento_estado("memoria")
    End Sub

    Private Sub btn_finalizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_finalizar.Click
        Dim myCursor As System.Windows.Forms.Cursor
        myCursor = Me.Cursor
        Me.Cursor = System.Windows.Forms.Cursors.WaitCursor

        Me.grabar_estado_finalizar()
        Me.Cursor = myCursor
    End Sub

    Private Sub ck_edificacion_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ck_edificacion.CheckedChanged
        ' Any change to a template checkbox marks the form as unsaved.
        modificado = True
    End Sub

    Private Sub ck_urbanizacion_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ck_urbanizacion.CheckedChanged
        modificado = True
    End Sub
    '-----------------------------------------------

    Private Sub lb_cierra_form_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lb_cierra_form.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Saves the whole form. Control values always go to the table named after the form plus
    ''' "_controis", and the rest depends on the selected mode. If neither radio is checked, only
    ''' that first step runs.
    ''' </summary>
    Private Sub grabar_datos()
        Clase_paneis_estaticos.Gardar_valores_na_taboa_dun_formulario(Me, Me.oConn_P, Me.Name & "_controis")
        If Me.Radio_01_asistencia.Checked = True Then
            Me.grabar_datos_xerais()
            Me.grabar_datos_particulares()
            Me.grabar_datas()
            ' RTF is generated only when at least one of the four template checkboxes is ticked.
            If ck_edificacion.Checked = True Or ck_urbanizacion.Checked = True Or ck_edificacion_particulares.Checked = True Or ck_urbanizacion_particulares.Checked = True Then
                Xerar_e_xuntar_rtfs()
            Else
                ' With no template ticked, message 140 is shown and the method leaves before
                ' clearing modificado, so closing the form will try to save again.
                mostrar_mensaje(140, True, MsgBoxStyle.Information, "")
                Exit Sub
            End If
        ElseIf Me.Radio_01_texto.Checked = True Then
            ' Text mode stores the edited text and rebuilds the RTF from it.
            Me.grabar_datos_textcontrol()
            Me.Xerar_rtf_texto()
        End If
        Me.modificado = False
    End Sub
    Private Sub grabar_datos_textcontrol()
        Dim controis(0) As controles.TextControl_01
        controis(0) = Me.TextControl_011

        ' Stores under <project>\07 BD\Textos\<form name>, the same folder the Load handler reads
        ' from first.
        funciones.funciones.Gardar_TextControis(controis, ruta_proyecto & System.IO.Path.DirectorySeparatorChar & "07 BD" & System.IO.Path.DirectorySeparatorChar & "Textos" & System.IO.Path.DirectorySeparatorChar & Me.Name)
    End Sub
    ''' <summary>
    ''' Upserts the "edificacion" and "urbanizacion" rows of pliego_condiciones_generales from the
    ''' two general checkboxes. If the first probe query fails, the table is treated as missing,
    ''' created, and both rows are inserted.
    ''' </summary>
    Private Sub grabar_datos_xerais()
        Dim sSql As String
        Dim ds As DataSet
        Me.acceso_bd.conexion = Me.oConn_P
        ds = acceso_bd.ejecuta_consulta("select * from pliego_condiciones_generales", error_txt)
        If error_txt = "" Then
            ds = acceso_bd.ejecuta_consulta("select * from pliego_condiciones_generales where incorporacion = ""edificacion""", error_txt)
            If error_txt = "" Then
                ' Exactly one row leads to an UPDATE. Any other count, including zero, inserts
                ' another row.
                If ds.Tables(0).Rows.Count = 1 Then
                    sSql = "UPDATE pliego_condiciones_generales SET " & _
                    " valor = " & ck_edificacion.Checked & _
                    " where incorporacion = ""edificacion"""
                    error_txt = Me.acceso_bd.ejecuta_actualizacion(sSql)
                Else
                    sSql = "INSERT INTO pliego_condiciones_generales" & _
                    " (incorporacion, valor) values (""edificacion""," & ck_edificacion.Checked & ")"
                    error_txt = Me.acceso_bd.ejecuta_actualizacion(sSql)

                End If
            Else
                sSql = "INSERT INTO pliego_condiciones_generales" & _
               " (incorporacion, valor) VALUES (""edificacion""," & _
               ck_edificacion.Checked & ")"
                error_txt = Me.acceso_bd.ejecuta_actualizacion(sSql)
            End If
            ds = acceso_bd.ejecuta_consulta("select * from pliego_condiciones_generales where incorporacion = ""urbanizacion""", error_txt)
            If error_txt = "" Then
                If ds.Tables(0).Rows.Count = 1 Then
                    sSql = "UPDATE pliego_condiciones_generales SET " & _
                    " valor = " & ck_urbanizacion.Checked & _
                    " where incorporacion = ""urbanizacion"""
                    error_txt = Me.acceso_bd.ejecuta_actualizacion(sSql)
                Else
                    sSql = "INSERT INTO pliego_condiciones_generales " & _
                    "(incorporacion, valor) VALUES (""urbanizacion""," & ck_urbanizacion.Checked & ")"
                    error_txt = Me.acceso_bd.ejecuta_actualizacion(sSql)
                End If
            Else
                sSql = "INSERT INTO pliego_condiciones_generales" & _
               " (incorporacion, valor) VALUES (""urbanizacion""," & _
               ck_urbanizacion.Checked & ")"
                error_txt = Me.acceso_bd.ejecuta_actualizacion(sSql)
            End If
        Else
            ' Table created with a 50-character key and a BIT value, then filled with the current
            ' checkbox states.
            error_txt = Me.acceso_bd.ejecuta_actualizacion("CREATE TABLE pliego_condiciones_generales" & _
            " (incorporacion TEXT (50) , valor BIT)")
            sSql = "INSERT INTO pliego_condiciones_generales" & _
              " (incorporacion, valor) VALUES (""edificacion""," & _
              ck_edificacion.Checked & ")"
            error_txt = Me.acceso_bd.ejecuta_actualizacion(sSql)
            sSql = "INSERT INTO pliego_condiciones_generales" & _
              " (incorporacion, valor) VALUES (""urbanizacion""," & _
              ck_urbanizacion.Checked & ")"
            error_txt = Me.acceso_bd.ejecuta_actualizacion(sSql)
        End If
    End Sub
    ''' <summary>
    ''' Same upsert as grabar_datos_xerais, but on pliego_condiciones_particulares and fed by the
    ''' particular checkboxes.
    ''' </summary>
    Private Sub grabar_datos_particulares()
        Dim sSql As String
        Dim ds As DataSet
        Me.acceso_bd.conexion = Me.oConn_P
        ds = acceso_bd.ejecuta_consulta("select * from pliego_condiciones_particulares", error_txt)
        If error_txt = "" Then
            ds = acceso_bd.ejecuta_consulta("select * from pliego_condiciones_particulares where incorporacion = ""edificacion""", error_txt)
            If error_txt = "" Then
                ' One existing row means UPDATE, anything else INSERT.
                If ds.Tables(0).Rows.Count = 1 Then
                    sSql = "UPDATE pliego_condiciones_particulares SET " & _
                    " valor = " & ck_edificacion_particulares.Checked & _
                    " where incorporacion = ""edificacion"""
                    error_txt = Me.acceso_bd.ejecuta_actualizacion(sSql)
                Else
                    sSql = "INSERT INTO pliego_condiciones_particulares" & _
                    " (incorporacion, valor) values (""edificacion""," & ck_edificacion_particulares.Checked & ")"
                    error_txt = Me.acceso_bd.ejecuta_actualizacion(sSql)

                End If
            Else
                sSql = "INSERT INTO pliego_condiciones_particulares" & _
               " (incorporacion, valor) VALUES (""edificacion""," & _
               ck_edificacion_particulares.Checked & ")"
                error_txt = Me.acceso_bd.ejecuta_actualizacion(sSql)
            End If
            ds = acceso_bd.ejecuta_consulta("select * from pliego_condiciones_particulares where incorporacion = ""urbanizacion""", error_txt)
            If error_txt = "" Then
                If ds.Tables(0).Rows.Count = 1 Then
                    sSql = "UPDATE pliego_condiciones_particulares SET " & _
                    " valor = " & ck_urbanizacion_particulares.Checked & _
                    " where incorporacion = ""urbanizacion"""
                    error_txt = Me.acceso_bd.ejecuta_actualizacion(sSql)
                Else
                    sSql = "INSERT INTO pliego_condiciones_particulares " & _
                    "(incorporacion, valor) VALUES (""urbanizacion""," & ck_urbanizacion_particulares.Checked & ")"
                    error_txt = Me.acceso_bd.ejecuta_actualizacion(sSql)
                End If
            Else
                sSql = "INSERT INTO pliego_condiciones_particulares" & _
               " (incorporacion, valor) VALUES (""urbanizacion""," & _
               ck_urbanizacion_particulares.Checked & ")"
                error_txt = Me.acceso_bd.ejecuta_actualizacion(sSql)
            End If
        Else
            ' Missing table: create it and insert both keys.
            error_txt = Me.acceso_bd.ejecuta_actualizacion("CREATE TABLE pliego_condiciones_particulares" & _
            " (incorporacion TEXT (50) , valor BIT)")
            sSql = "INSERT INTO pliego_condiciones_particulares" & _
              " (incorporacion, valor) VALUES (""edificacion""," & _
              ck_edificacion_particulares.Checked & ")"
            error_txt = Me.acceso_bd.ejecuta_actualizacion(sSql)
            sSql = "INSERT INTO pliego_condiciones_particulares" & _
              " (incorporacion, valor) VALUES (""urbanizacion""," & _
              ck_urbanizacion_particulares.Checked & ")"
            error_txt = Me.acceso_bd.ejecuta_actualizacion(sSql)
        End If
    End Sub
    ''' <summary>
    ''' Keeps Pliego_generales_datos at a single row: every row is deleted, then one is inserted. It
    ''' does not set the accessor's connection itself, so it must run after a method that set it to
    ''' oConn_P.
    ''' </summary>
    Private Sub grabar_datas()
        Dim sSql As String = ""
        sSql = "DELETE * FROM Pliego_generales_datos"
        Me.error_txt = Me.acceso_bd.ejecuta_actualizacion(sSql)
        sSql = " insert into Pliego_generales_datos " & _
        "(data_licencia,data_firma_documento,numero_licencia) values ("
        ' Dates go in quoted, in the picker value's default string form.
        sSql = sSql & "'" & Me.Data_licencia.Value & "', "
        sSql = sSql & "'" & Me.Data_firma_documento.Value & "', "
        ' Single quotes in the licence number are doubled so the literal stays closed.
        sSql = sSql & "'" & Replace(tb_NumeroLicencia.Text, "'", "''") & "') "
        Me.error_txt = Me.acceso_bd.ejecuta_actualizacion(sSql)


    End Sub
    ''' <summary>
    ''' Restores the four checkboxes and the licence data. Each urbanizacion value is read only when
    ''' the matching edificacion row was found.
    ''' </summary>
    Private Sub cargar_datos()
        Dim Acceso_local As New Acceso_datos.Acceso_datos
        Dim ds As Data.DataSet
        Acceso_local.conexion = Me.oConn_P
        Dim ssql As String = "select valor from pliego_condiciones_generales " & _
        "where incorporacion = ""edificacion"""
        ds = Acceso_local.ejecuta_consulta(ssql, error_txt)

        If error_txt = "" Then
            If ds.Tables(0).Rows.Count > 0 Then
                ' Setting Checked fires the CheckedChanged handlers, which set modificado; it is
                ' cleared again at the end.
                Me.ck_edificacion.Checked = ds.Tables(0).Rows(0).Item("valor")
                ssql = "select valor from pliego_condiciones_generales " & _
             "where incorporacion = ""urbanizacion"""
                ' This nested query's error text is not checked before Rows is read.
                ds = Acceso_local.ejecuta_consulta(ssql, error_txt)
                If ds.Tables(0).Rows.Count > 0 Then
                    Me.ck_urbanizacion.Checked = ds.Tables(0).Rows(0).Item("valor")
                End If
            End If
        End If
        ssql = "select valor from pliego_condiciones_particulares where incorporacion = ""edificacion"""
        ds = Acceso_local.ejecuta_consulta(ssql, error_txt)

        If error_txt = "" Then
            If ds.Tables(0).Rows.Count > 0 Then
                Me.ck_edificacion_particulares.Checked = ds.Tables(0).Rows(0).Item("valor")
                ssql = "select valor from pliego_condiciones_particulares " & _
             "where incorporacion = ""urbanizacion"""
                ds = Acceso_local.ejecuta_consulta(ssql, error_txt)
                If ds.Tables(0).Rows.Count > 0 Then
                    Me.ck_urbanizacion_particulares.Checked = ds.Tables(0).Rows(0).Item("valor")
                End If
            End If
        End If

        Me.carga_datas()
        ' Reset last, because the assignments above triggered change handlers.
        Me.modificado = False
    End Sub
    '-----------------------------------------------------------------------------------

    Private Sub carga_datas()
        ' Loads the first row of Pliego_generales_datos into the date pickers and the licence text
        ' box. Values go through FixNull first.
        If Not Me.oConn_P Is Nothing Then
            Dim Acceso_local As New Acceso_datos.Acceso_datos
            Dim ds As Data.DataSet
            Acceso_local.conexion = Me.oConn_P
            Dim ssql As String = "SELECT * " & _
            "FROM Pliego_generales_datos"
            ds = Acceso_local.ejecuta_consulta(ssql, error_txt)

            If error_txt = "" Then
                If ds.Tables(0).Rows.Count > 0 Then
                    Me.Data_licencia.Value = funciones.funciones.FixNull(ds.Tables(0).Rows(0).Item("data_licencia"))
                    Me.Data_firma_documento.Value = funciones.funciones.FixNull(ds.Tables(0).Rows(0).Item("data_firma_documento"))
                    Me.tb_NumeroLicencia.Text = funciones.funciones.FixNull(ds.Tables(0).Rows(0).Item("numero_licencia"))
                End If
            End If
            ' Closes through the local accessor once the read is done.
            Acceso_local.cerrar_conexion()
        End If
    End Sub
    Private Sub cargar_datos_proxecto()
        ' Both connections must exist, although only oConn_P is queried.
        If Not Me.oConn_G Is Nothing And Not Me.oConn_P Is Nothing Then
            Dim Acceso_local As New Acceso_datos.Acceso_datos
            Dim ds As Data.DataSet
            Dim sError As String
            Acceso_local.conexion = Me.oConn_P
            Dim ssql As String = "SELECT * " & _
            "FROM Datos_Proyecto"
            ds = Acceso_local.ejecuta_consulta(ssql, sError)

            If sError = "" Then
                If ds.Tables(0).Rows.Count > 0 Then

                    Me.sDescripcion = funciones.funciones.FixNull(ds.Tables(0).Rows(0).Item("descripcion"))
                    ' Joins address, number, municipality and province with ", ", for example
                    ' "Main St, 12, Town, Province".
                    Me.sSituacion = funciones.funciones.FixNull(ds.Tables(0).Rows(0).Item("direccion")) & ", " & _
                                    funciones.funciones.FixNull(ds.Tables(0).Rows(0).Item("numero_direccion")) & ", " & _
                                    funciones.funciones.FixNull(ds.Tables(0).Rows(0).Item("municipio")) & ", " & _
                                    funciones.funciones.FixNull(ds.Tables(0).Rows(0).Item("provincia"))
                    Me.sProxecto = funciones.funciones.FixNull(ds.Tables(0).Rows(0).Item("nombre_proy"))
                    ' The municipality is also kept on its own for the concello element.
                    Me.sConcello = funciones.funciones.FixNull(ds.Tables(0).Rows(0).Item("municipio"))
                End If
            End If
            Acceso_local.cerrar_conexion()


        End If
    End Sub
    ''' <summary>
    ''' Fills the promoter, architect and aparejador strings from Datos_Agentes, using id_tipo 4, 1
    ''' and 2 respectively.
    ''' </summary>
    Private Sub cargar_agentes()
        Dim Acceso_local As New Acceso_datos.Acceso_datos
        Dim ds As Data.DataSet
        Dim sError As String
        Dim lSql As String = ""
        Try
            Acceso_local.conexion = Me.oConn_P


            ds = Acceso_local.ejecuta_consulta("SELECT * FROM Datos_Agentes  ", sError)

        Catch e As Exception
            ' On failure only the message is kept; ds is not assigned in that case.
            sError = e.Message
        End Try

        Me.sPromotores = Me.devuelve_nombre_agentes(ds, 4)
        Me.sArquitectos = Me.devuelve_nombre_agentes(ds, 1)
        Me.sAparejador = Me.devuelve_nombre_agentes(ds, 2)


    End Sub

    ''' <summary>
    ''' Builds a comma-separated list of "Nombre  Apellido" for rows of the given id_tipo. No match
    ''' gives an empty string.
    ''' </summary>
    Private Function devuelve_nombre_agentes(ByVal ds As DataSet, ByVal iTipoAgente As Integer) As String
        Dim mselect As String
        Dim drsel() As DataRow    'declare Array of DataRows
        Dim sAgentes As String = ""
        mselect = " ((id_tipo) = " & iTipoAgente & ")"

        ' DataTable.Select filters in memory with an expression such as "((id_tipo) = 4)".
        drsel = ds.Tables(0).Select(mselect)
        If drsel.Length > 0 Then
            For i As Integer = 0 To drsel.Length - 1
                ' The first name starts the list and later ones are appended after ", ", for
                ' example "A  B, C  D" (two spaces inside each name).
                If i = 0 Then
                    sAgentes = funciones.funciones.FixNull(drsel(i).Item("Nombre")) & "  " & funciones.funciones.FixNull(drsel(i).Item("Apellido"))
                Else
                    sAgentes = sAgentes & ", " & funciones.funciones.FixNull(drsel(i).Item("Nombre")) & "  " & funciones.funciones.FixNull(drsel(i).Item("Apellido"))
                End If
            Next
        End If
        Return sAgentes

    End Function

    '----------------------------------------------------------------------------------------
    '                                   XERAR RTF
    '-----------------------------------------------------------------------------------------------

    Private Sub crear_fichero_particulares()
        ' Agent and project strings must be loaded before montar_xml_particulares writes them.
        Me.cargar_agentes()
        Me.cargar_datos_proxecto()
        ' Output base name and folder for the particular document come from the catalogue, using a
        ' different key from the general one.
        Me.ficheroP = funciones.funciones.get_fichero_rtf(45, idiomaToInt, Me.oConn_CAT, "documentos")
        Me.directorio = funciones.funciones.get_directorio_rtf(45, idiomaToInt, Me.oConn_CAT, "documentos")
        Dim myDir As String
        ' Templates are read from the working directory; outputs go under ruta_proyecto. Both
        ' paths are joined to directorio without a separator between them.
        myDir = System.IO.Directory.GetCurrentDirectory.ToString
        ' Old outputs are deleted first, ignoring errors, so a run that exits below leaves no
        ' stale _gen.rtf for the merge to pick up.
        If System.IO.File.Exists(ruta_proyecto & Me.directorio & System.IO.Path.DirectorySeparatorChar & Me.ficheroP & ".rtf") Then
            Try
                System.IO.File.Delete(ruta_proyecto & Me.directorio & System.IO.Path.DirectorySeparatorChar & Me.ficheroP & ".rtf")
            Catch ex As Exception

            End Try
        End If
        If System.IO.File.Exists(ruta_proyecto & Me.directorio & System.IO.Path.DirectorySeparatorChar & Me.ficheroP & "_gen.rtf") Then
            Try
                System.IO.File.Delete(ruta_proyecto & Me.directorio & System.IO.Path.DirectorySeparatorChar & Me.ficheroP & "_gen.rtf")
            Catch ex As Exception

            End Try
        End If
        ' Both boxes select the combined template, edificacion alone or urbanizacion alone select
        ' their own template, and neither ends the method after the deletions.
        If Me.ck_edificacion_particulares.Checked = True Then
            If Me.ck_urbanizacion_particulares.Checked = True Then
                Dim ffich As String = myDir & Me.directorio & System.IO.Path.DirectorySeparatorChar & "PC_Edificacion_urbanizacion_particulares.rtf"
                System.IO.File.Copy(ffich, ruta_proyecto & Me.directorio & System.IO.Path.DirectorySeparatorChar & Me.ficheroP & ".rtf", True)
            Else
                Dim ffich As String = myDir & Me.directorio & System.IO.Path.DirectorySeparatorChar & "12-Pliego_de_Condiciones_particulares.rtf"
                System.IO.File.Copy(ffich, ruta_proyecto & Me.directorio & System.IO.Path.DirectorySeparatorChar & Me.ficheroP & ".rtf", True)
            End If
        Else
            If Me.ck_urbanizacion_particulares.Checked = True Then
                Dim ffich As String = myDir & Me.directorio & System.IO.Path.DirectorySeparatorChar & "13-Pliego_de_condiciones_de_urbanizacion_particulares.rtf"
                System.IO.File.Copy(ffich, ruta_proyecto & Me.directorio & System.IO.Path.DirectorySeparatorChar & Me.ficheroP & ".rtf", True)
            Else
                Exit Sub
            End If
        End If
        ' The XML must be written before the transform, which loads it by the same base name.
        Me.montar_xml_particulares(Me.ficheroP)
        Me.genera_rtf_particulares(Me.ficheroP)
    End Sub

    ''' <summary>
    ''' Writes &lt;base&gt;.xml with project, agent and licence fields for the stylesheet named in
    ''' its processing instruction.
    ''' </summary>
    Private Sub montar_xml_particulares(ByVal fichero_particular As String)
        Dim meses(11) As String
        Dim ms_nombre As String
        Dim ficheroXML As String
        ficheroXML = ruta_proyecto & Me.directorio & System.IO.Path.DirectorySeparatorChar & fichero_particular & ".xml"
        Dim sw As New System.IO.StreamWriter(ficheroXML, False, System.Text.Encoding.UTF8)
        ' Language 0 gets Spanish month names and 1 Galician; any other value leaves the months as
        ' Nothing, so they print as empty text.
        Select Case idiomaToInt()
            Case 0
                meses(0) = "Enero"
                meses(1) = "Febrero"
                meses(2) = "Marzo"
                meses(3) = "Abril"
                meses(4) = "Mayo"
                meses(5) = "Junio"
                meses(6) = "Julio"
                meses(7) = "Agosto"
                meses(8) = "Septiembre"
                meses(9) = "Octubre"
                meses(10) = "Noviembre"
                meses(11) = "Diciembre"
            Case 1
                meses(0) = "Xaneiro"
                meses(1) = "Febreiro"
                meses(2) = "Marzo"
                meses(3) = "Abril"
                meses(4) = "Maio"
                meses(5) = "Xuño"
                meses(6) = "Xullo"
                meses(7) = "Agosto"
                meses(8) = "Setembro"
                meses(9) = "Outubro"
                meses(10) = "Novembro"
                meses(11) = "Decembro"
        End Select

        ' Field values are concatenated raw, and the whole text is then passed through
        ' pasar_texto_a_texto_xml_rtf_acentos.
        ms_nombre = "<?xml version=""1.0"" encoding=""UTF-8"" ?>"
        ms_nombre = ms_nombre & "<?xml-stylesheet href=""" & fichero_particular & ".xslt"" type=""text/xsl""?><informe>"
        ms_nombre = ms_nombre & "<proxecto>" & Me.sProxecto & "</proxecto>"
        ms_nombre = ms_nombre & "<situacion>" & Me.sSituacion & "</situacion>"
        ms_nombre = ms_nombre & "<descripcion>" & Me.sDescripcion & "</descripcion>"
        ' Formats as "day de Month de year"; for example day 5 of month 3 with language 0 gives "5
        ' de Marzo de " followed by the year.
        ms_nombre = ms_nombre & "<data_firma_documento>" & Data_firma_documento.Value.Day.ToString & " de " & meses(Data_firma_documento.Value.Month - 1) & " de " & Data_firma_documento.Value.Year.ToString & "</data_firma_documento>"
        ms_nombre = ms_nombre & "<concello>" & Me.sConcello & "</concello>"
        ms_nombre = ms_nombre & "<arquitecto>" & Me.sArquitectos & "</arquitecto>"
        ms_nombre = ms_nombre & "<aparejador>" & Me.sAparejador & "</aparejador>"
        ms_nombre = ms_nombre & "<promotor>" & Me.sPromotores & "</promotor>"
        ms_nombre = ms_nombre & "<data_licencia>" & Me.Data_licencia.Value.Day.ToString & " de " & meses(Me.Data_licencia.Value.Month - 1) & " de " & Me.Data_licencia.Value.Year.ToString & "</data_licencia>"
        ms_nombre = ms_nombre & "<numero_licencia>" & Me.tb_NumeroLicencia.Text & "</numero_licencia>"
        ms_nombre = funciones.funciones.pasar_texto_a_texto_xml_rtf_acentos(ms_nombre)
        sw.WriteLine(ms_nombre)

        ' The closing tag is written after the conversion, separately from the rest.
        sw.WriteLine("</informe>")
        sw.Close()

    End Sub
    ''' <summary>
    ''' Runs the XSLT over the XML written by montar_xml_particulares and writes
    ''' &lt;base&gt;_gen.rtf.
    ''' </summary>
    Private Sub genera_rtf_particulares(ByVal fichero_particular As String)
        Dim myDir As String
        myDir = System.IO.Directory.GetCurrentDirectory.ToString
        Dim funciones As New funciones.funciones
        ' gen_xslt is called before the stylesheet is loaded from <base>.xslt in the same folder.
        funciones.gen_xslt(fichero_particular & ".rtf", Me.directorio, fichero_particular, ruta_proyecto, ruta_proyecto)

        Dim ficheroxml As New Xml.XmlDocument
        Dim ficheroxml_gen As Xml.XmlTextWriter
        Dim transformer As System.Xml.Xsl.XslTransform
        ' With no resolver, loading the XML does not fetch external resources.
        ficheroxml.XmlResolver = Nothing

        Try
            ficheroxml.Load(ruta_proyecto & Me.directorio & System.IO.Path.DirectorySeparatorChar & fichero_particular & ".xml")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            Exit Sub
        End Try
        transformer = New Xml.Xsl.XslTransform()

        ' The output file is written in the system default encoding.
        ficheroxml_gen = New Xml.XmlTextWriter(ruta_proyecto & Me.directorio & System.IO.Path.DirectorySeparatorChar & fichero_particular & "_gen.rtf", System.Text.Encoding.Default)
        transformer.Load(ruta_proyecto & Me.directorio & System.IO.Path.DirectorySeparatorChar & fichero_particular & ".xslt")
        transformer.Transform(ficheroxml, Nothing, ficheroxml_gen, Nothing)
        ficheroxml_gen.Close()
    End Sub

    'Este fichero contine toda la documentación mientras que los pliegos particulares solo contienen lo correspondiente a
    'lo aprobado en los particulares
    Private Sub crear_fichero_xeral()
        Me.cargar_agentes()
        Me.cargar_datos_proxecto()
        Me.ficheroG = funciones.funciones.get_fichero_rtf(44, idiomaToInt, Me.oConn_CAT, "documentos")
        Me.directorio = funciones.funciones.get_directorio_rtf(44, idiomaToInt, Me.oConn_CAT, "documentos")
        Dim myDir As String
        myDir = System.IO.Directory.GetCurrentDirectory.ToString
        If System.IO.File.Exists(ruta_proyecto & Me.directorio & System.IO.Path.DirectorySeparatorChar & Me.ficheroG & ".rtf") Then
            Try
                System.IO.File.Delete(ruta_proyecto & Me.directorio & System.IO.Path.DirectorySeparatorChar & Me.ficheroG & ".rtf")
            Catch ex As Exception

            End Try
        End If

        ' Deleting the old _gen.rtf means the merge sees no general output when neither box is
        ' ticked.
        If System.IO.File.Exists(ruta_proyecto & Me.directorio & System.IO.Path.DirectorySeparatorChar & Me.ficheroG & "_gen.rtf") Then
            Try
                System.IO.File.Delete(ruta_proyecto & Me.directorio & System.IO.Path.DirectorySeparatorChar & Me.ficheroG & "_gen.rtf")
            Catch ex As Exception

            End Try
        End If

        ' Both boxes, edificacion only, urbanizacion only, or neither, which exits.
        If Me.ck_edificacion.Checked = True Then
            If Me.ck_urbanizacion.Checked = True Then
                Dim ffich As String = myDir & Me.directorio & System.IO.Path.DirectorySeparatorChar & "PC_Edificacion_Urbanizacion.rtf"
                System.IO.File.Copy(ffich, ruta_proyecto & Me.directorio & System.IO.Path.DirectorySeparatorChar & Me.ficheroG & ".rtf", True)
            Else
                Dim ffich As String = myDir & Me.directorio & System.IO.Path.DirectorySeparatorChar & "12-Pliego_de_Condiciones_generales.rtf"
                System.IO.File.Copy(ffich, ruta_proyecto & Me.directorio & System.IO.Path.DirectorySeparatorChar & Me.ficheroG & ".rtf", True)
            End If
        Else
            If Me.ck_urbanizacion.Checked = True Then
                Dim ffich As String = myDir & Me.directorio & System.IO.Path.DirectorySeparatorChar & "13-Pliego_de_condiciones_de_urbanizacion_generales.rtf"
                System.IO.File.Copy(ffich, ruta_proyecto & Me.directorio & System.IO.Path.DirectorySeparatorChar & Me.ficheroG & ".rtf", True)
            Else
                Exit Sub
            End If
        End If
        Me.montar_xml_xeral(Me.ficheroG)
        Me.genera_rtf_xeral(Me.ficheroG)
    End Sub

    ''' <summary>
    ''' Same layout as montar_xml_particulares but for the general base name.
    ''' </summary>
    Private Sub montar_xml_xeral(ByVal fichero_xeral As String)
        Dim meses(11) As String
        Dim ms_nombre As String
        Dim ficheroXML As String
        ficheroXML = ruta_proyecto & Me.directorio & System.IO.Path.DirectorySeparatorChar & fichero_xeral & ".xml"
        Dim sw As New System.IO.StreamWriter(ficheroXML, False, System.Text.Encoding.UTF8)
        ' Month names depend on the language, as in the particular version.
        Select Case idiomaToInt()
            Case 0
                meses(0) = "Enero"
                meses(1) = "Febrero"
                meses(2) = "Marzo"
                meses(3) = "Abril"
                meses(4) = "Mayo"
                meses(5) = "Junio"
                meses(6) = "Julio"
                meses(7) = "Agosto"
                meses(8) = "Septiembre"
                meses(9) = "Octubre"
                meses(10) = "Noviembre"
                meses(11) = "Diciembre"
            Case 1
                meses(0) = "Xaneiro"
                meses(1) = "Febreiro"
                meses(2) = "Marzo"
                meses(3) = "Abril"
                meses(4) = "Maio"
                meses(5) = "Xuño"
                meses(6) = "Xullo"
                meses(7) = "Agosto"
                meses(8) = "Setembro"
                meses(9) = "Outubro"
                meses(10) = "Novembro"
                meses(11) = "Decembro"
        End Select

        ms_nombre = "<?xml version=""1.0"" encoding=""UTF-8"" ?>"
        ms_nombre = ms_nombre & "<?xml-stylesheet href=""" & fichero_xeral & ".xslt"" type=""text/xsl""?><informe>"
        ms_nombre = ms_nombre & "<proxecto>" & Me.sProxecto & "</proxecto>"
        ms_nombre = ms_nombre & "<situacion>" & Me.sSituacion & "</situacion>"
        ms_nombre = ms_nombre & "<descripcion>" & Me.sDescripcion & "</descripcion>"
        ' Date written as "day de Month de year".
        ms_nombre = ms_nombre & "<data_firma_documento>" & Data_firma_documento.Value.Day.ToString & " de " & meses(Data_firma_documento.Value.Month - 1) & " de " & Data_firma_documento.Value.Year.ToString & "</data_firma_documento>"

        ms_nombre = ms_nombre & "<concello>" & Me.sConcello & "</concello>"
        ms_nombre = ms_nombre & "<arquitecto>" & Me.sArquitectos & "</arquitecto>"
        ms_nombre = ms_nombre & "<aparejador>" & Me.sAparejador & "</aparejador>"
        ms_nombre = ms_nombre & "<promotor>" & Me.sPromotores & "</promotor>"
        ms_nombre = ms_nombre & "<data_licencia>" & Me.Data_licencia.Value.Day.ToString & " de " & meses(Me.Data_licencia.Value.Month - 1) & " de " & Me.Data_licencia.Value.Year.ToString & "</data_licencia>"
        ms_nombre = ms_nombre & "<numero_licencia>" & Me.tb_NumeroLicencia.Text & "</numero_licencia>"

        ' Converted as a whole before writing; the closing tag is written afterwards.
        ms_nombre = funciones.funciones.pasar_texto_a_texto_xml_rtf_acentos(ms_nombre)
        sw.WriteLine(ms_nombre)


        sw.WriteLine("</informe>")
        sw.Close()

    End Sub
    ''' <summary>
    ''' Transforms the general XML into &lt;base&gt;_gen.rtf, after gen_xslt has run for this base
    ''' name.
    ''' </summary>
    Private Sub genera_rtf_xeral(ByVal fichero_xeral As String)
        Dim funciones As New funciones.funciones
        funciones.gen_xslt(fichero_xeral & ".rtf", Me.directorio, fichero_xeral, ruta_proyecto, ruta_proyecto)
        Dim myDir As String
        myDir = System.IO.Directory.GetCurrentDirectory.ToString
        Dim ficheroxml As New Xml.XmlDocument
        Dim ficheroxml_gen As Xml.XmlTextWriter
        Dim transformer As System.Xml.Xsl.XslTransform
        Dim transformer_2 As System.Xml.Xsl.XslTransform
        myDir = System.IO.Directory.GetCurrentDirectory.ToString
        ficheroxml.XmlResolver = Nothing
        Try
            ficheroxml.Load(ruta_proyecto & Me.directorio & System.IO.Path.DirectorySeparatorChar & fichero_xeral & ".xml")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
        transformer = New Xml.Xsl.XslTransform()


        ficheroxml_gen = New Xml.XmlTextWriter(ruta_proyecto & Me.directorio & System.IO.Path.DirectorySeparatorChar & fichero_xeral & "_gen.rtf", System.Text.Encoding.Default)
        transformer_2 = New System.Xml.Xsl.XslTransform
        transformer_2.Load(ruta_proyecto & Me.directorio & System.IO.Path.DirectorySeparatorChar & fichero_xeral & ".xslt")
        transformer_2.Transform(ficheroxml, Nothing, ficheroxml_gen, Nothing)

        ficheroxml_gen.Close()

    End Sub
    ''' <summary>
    ''' Text mode: looks up this form's own output name and folder, then builds the RTF from the
    ''' typed text.
    ''' </summary>
    Private Sub Xerar_rtf_texto()
        Dim myDir As String
        myDir = System.IO.Directory.GetCurrentDirectory.ToString
        Me.fichero = funciones.funciones.get_fichero_rtf(Me.Id_Form, idiomaToInt, Me.oConn_CAT, "documentos")
        Me.directorio = funciones.funciones.get_directorio_rtf(Me.Id_Form, idiomaToInt, Me.oConn_CAT, "documentos")
        Me.montar_xml_texto(Me.fichero, Me.directorio)

    End Sub
    'xera os rtf dos particulares e xerais
    'copiaos juntos a un formulario baleiro usando textcontrol
    Private Sub Xerar_e_xuntar_rtfs()
        Me.crear_fichero_particulares()
        Me.crear_fichero_xeral()
        Dim myDir, f_gen_xeral, f_gen_particular, f_gen_propio As String
        myDir = System.IO.Directory.GetCurrentDirectory.ToString
        ' directorio is replaced with this form's folder, and all three paths below are built with
        ' it.
        Me.fichero = funciones.funciones.get_fichero_rtf(Me.Id_Form, idiomaToInt, Me.oConn_CAT, "documentos")
        Me.directorio = funciones.funciones.get_directorio_rtf(Me.Id_Form, idiomaToInt, Me.oConn_CAT, "documentos")
        f_gen_xeral = ruta_proyecto & Me.directorio & System.IO.Path.DirectorySeparatorChar & Me.ficheroG & "_gen.rtf"
        f_gen_particular = ruta_proyecto & Me.directorio & System.IO.Path.DirectorySeparatorChar & Me.ficheroP & "_gen.rtf"
        f_gen_propio = ruta_proyecto & Me.directorio & System.IO.Path.DirectorySeparatorChar & Me.fichero & "_gen.rtf"
        ' The control is cleared, then the particular text is loaded at position 0. The caret then
        ' returns to the start before the general text is loaded, so the general text ends up
        ' ahead of the particular one.
        If System.IO.File.Exists(f_gen_xeral) = True And System.IO.File.Exists(f_gen_particular) = True Then
            Try
                Me.TextControl_08_invisible.TextControl.Text = ""
                Me.TextControl_08_invisible.TextControl.Select(0, 0)
                Me.TextControl_08_invisible.TextControl.Selection.Load(f_gen_particular, TXTextControl.StreamType.RichTextFormat)
                Me.TextControl_08_invisible.TextControl.Select(0, 0)

                Me.TextControl_08_invisible.TextControl.Selection.Load(f_gen_xeral, TXTextControl.StreamType.RichTextFormat)
                Me.TextControl_08_invisible.TextControl.Save(f_gen_propio, TXTextControl.StreamType.RichTextFormat)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        ElseIf System.IO.File.Exists(f_gen_xeral) = True Then
            Try
                Me.TextControl_08_invisible.TextControl.Text = ""
                Me.TextControl_08_invisible.TextControl.Select(0, 0)
                Me.TextControl_08_invisible.TextControl.Selection.Load(f_gen_xeral, TXTextControl.StreamType.RichTextFormat)
                Me.TextControl_08_invisible.TextControl.Save(f_gen_propio, TXTextControl.StreamType.RichTextFormat)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        ElseIf System.IO.File.Exists(f_gen_particular) = True Then
            Try
                Me.TextControl_08_invisible.TextControl.Text = ""
                Me.TextControl_08_invisible.TextControl.Select(0, 0)
                Me.TextControl_08_invisible.TextControl.Selection.Load(f_gen_particular, TXTextControl.StreamType.RichTextFormat)
                Me.TextControl_08_invisible.TextControl.Save(f_gen_propio, TXTextControl.StreamType.RichTextFormat)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If

    End Sub
    ''' <summary>
    ''' Builds the text-mode RTF through Plantilla, then renames the result to the form's own
    ''' _gen.rtf. Me.fichero is swapped for Plantilla during the build and restored at the end.
    ''' </summary>
    Private Sub montar_xml_texto(ByVal fich As String, ByVal dir As String)
        Dim ms_nombre As String = ""
        Dim fich_pc_origen As String = fich
        Me.fichero = Me.Plantilla
        ' The XML path uses the dir argument, but the later paths use Me.directorio; the one
        ' caller passes the same value for both.
        Dim ficheroXML As String = ruta_proyecto & dir & System.IO.Path.DirectorySeparatorChar & fichero & ".xml"
        Dim sw As New System.IO.StreamWriter(ficheroXML, False, System.Text.Encoding.UTF8)
        Dim fun_xml As funciones.clase_xml
        fun_xml = New funciones.clase_xml(Me.oConn_P, Me.oConn_CAT, ruta_proyecto, idioma, Nothing)
        ms_nombre = "<?xml version=""1.0"" encoding=""UTF-8"" ?>"
        ms_nombre = ms_nombre & "<?xml-stylesheet href=""24-NBE_CT-79KG.xslt"" type=""text/xsl""?><informe>"
        ' The title comes from the message resource, converted for XML/RTF before the whole string
        ' is converted again below.
        ms_nombre = ms_nombre & "<titulo_rtf>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Me.mostrar_mensaje("titulo_pliego_cte", False, MsgBoxStyle.Information, "")) & "</titulo_rtf>"
        ms_nombre = funciones.funciones.pasar_texto_a_texto_xml_rtf_acentos(ms_nombre)
        sw.WriteLine(ms_nombre)
        sw.WriteLine("</informe>")
        sw.Close()
        ' gen_rtf builds the Plantilla document from the XML just written.
        fun_xml.gen_rtf(Me.fichero, Me.directorio, True, True, False, False, False, False, "", True)
        Dim doc_memoria_gen As String = ruta_proyecto & Me.directorio & System.IO.Path.DirectorySeparatorChar & fich_pc_origen & "_gen.rtf"
        Dim doc_memoria_gen_2 As String = ruta_proyecto & Me.directorio & System.IO.Path.DirectorySeparatorChar & Me.fichero & "_gen.rtf"
        Dim doc_memoria_orig As String = ruta_proyecto & Me.directorio & System.IO.Path.DirectorySeparatorChar & Me.fichero
        Dim f_porxectos(0) As String
        Dim controles(0) As controles.TextControl_01
        f_porxectos(0) = "mem_texto_rtf_mem"
        controles(0) = Me.TextControl_011
        ' Inserts TextControl_011's content into the generated document under the name
        ' "mem_texto_rtf_mem", using the hidden control.
        funciones.funciones.Insertar_textos_TXTextControl(f_porxectos, controles, doc_memoria_orig, Me.TextControl_08_invisible.TextControl, "_gen.rtf")
        ' Any old target is deleted first, because File.Move fails if the destination exists;
        ' errors are ignored.
        If System.IO.File.Exists(doc_memoria_gen) Then
            Try
                System.IO.File.Delete(doc_memoria_gen)
            Catch ex As Exception

            End Try

        End If
        Try
            System.IO.File.Move(doc_memoria_gen_2, doc_memoria_gen)
        Catch ex As Exception

        End Try
        ' Restores the form's own base name for later callers such as the preview.
        Me.fichero = fich_pc_origen
    End Sub

    Private Sub Form_Proyecto_Ejecucion_pliego_CTE_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Panel0 must be in slot 0 before control values are restored, because restoring the radio
        ' buttons fires handlers that insert panels after Panel0.
        paneles(0) = Me.Panel0
        Dim fich As String
        Dim cargado As Boolean
        For i As Integer = 0 To paneles.Length - 1
            paneles(i).Visible = True
        Next
        Me.paneles(0).Visible = True
        Me.panel_actual = 0
        paneles(0).BringToFront()
        'TextControl para memoria
        Me.TextControl_011.TextControl.AcceptsTab = True
        Dim controis(0) As controles.TextControl_01
        controis(0) = Me.TextControl_011
        ' Restores saved control values, including the mode radio buttons, from the form's
        ' "_controis" table.
        funciones.Clase_paneis_estaticos.Cargar_valores_da_taboa_dun_formulario(Me, Me.oConn_P, Me.Name & "_controis")
        ' TPanel's visibility is saved, forced on while the texts load, and restored afterwards.
        cargado = Me.TPanel.Visible
        Me.TPanel.Visible = True
        fich = ruta_proyecto & System.IO.Path.DirectorySeparatorChar & "07 BD" & System.IO.Path.DirectorySeparatorChar & "Textos" & System.IO.Path.DirectorySeparatorChar & Me.Name
        ' Falls back to the copy under the working directory when the project has no saved file
        ' for TextControl_011.
        If Not System.IO.File.Exists(ruta_proyecto & System.IO.Path.DirectorySeparatorChar & "07 BD" & System.IO.Path.DirectorySeparatorChar & "Textos" & System.IO.Path.DirectorySeparatorChar & Me.Name & System.IO.Path.DirectorySeparatorChar & Me.TextControl_011.Name) Then
            fich = System.Environment.CurrentDirectory & System.IO.Path.DirectorySeparatorChar & "07 BD\Textos" & System.IO.Path.DirectorySeparatorChar & Me.Name
        End If
        funciones.funciones.Cargar_TextControis(controis, fich)
        Me.TPanel.Visible = cargado
        Me.modificado = False

        ' Makes sure the licence table exists before cargar_datos reads it.
        funciones.funciones.compruebaExisteTabla("Pliego_generales_datos", Me.oConn_P, " (data_licencia DATETIME, data_firma_documento DATETIME, numero_licencia text(255)) ")
        Me.cargar_datos()
    End Sub


    ''' <summary>
    ''' Assisted mode hides the text panel and inserts the general panel after Panel0, then the
    ''' particular panel after it. The order matters, because Poner_Panel needs the previous panel
    ''' already in the array.
    ''' </summary>
    Private Sub Radio_01_asistencia_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_01_asistencia.CheckedChanged
        If Me.Radio_01_asistencia.Checked = True Then
            Me.TPanel.ocultar_des()
            Me.TPanel.Visible = False
            Me.Poner_Panel(Panel1_generales, Me.Panel0)
            Me.Poner_Panel(Panel2_particulares, Me.Panel1_generales)
            Me.progressCaracteristicas.Visible = True
        End If
        ' Set even when this button is being unchecked, since both radio handlers fire on a
        ' switch.
        Me.modificado = True

    End Sub

    ''' <summary>
    ''' Text mode removes both template panels and shows the text panel again.
    ''' </summary>
    Private Sub Radio_01_texto_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_01_texto.CheckedChanged
        If Me.Radio_01_texto.Checked = True Then
            Me.Quitar_Panel(Panel1_generales)
            Me.Quitar_Panel(Panel2_particulares)
            Me.progressCaracteristicas.Visible = False
            Me.TPanel.mostrar_des()
            Me.TPanel.Visible = True
        End If
        Me.modificado = True

    End Sub

    Private Sub TextControl_011_TextoModificado(ByVal sender As controles.TextControl_01) Handles TextControl_011.TextoModificado
        Me.modificado = True
    End Sub

    ''' <summary>
    ''' Keeps the licence number in the general and particular text boxes equal. The echo stops
    ''' because setting an unchanged Text raises no further event.
    ''' </summary>
    Private Sub tb_NumeroLicencia_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_NumeroLicencia.TextChanged, tb_NumeroLicencia_particulares.TextChanged
        Me.tb_NumeroLicencia_particulares.Text = sender.Text
        Me.tb_NumeroLicencia.Text = sender.text

    End Sub

    ''' <summary>
    ''' Mirrors the licence date between the two pickers; an unchanged Value raises no new
    ''' ValueChanged.
    ''' </summary>
    Private Sub Data_licencia_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Data_licencia.ValueChanged, Data_licencia_particulares.ValueChanged
        Me.Data_licencia_particulares.Value = sender.Value
        Me.Data_licencia.Value = sender.Value

    End Sub

    ''' <summary>
    ''' Same mirroring for the signing date.
    ''' </summary>
    Private Sub Data_firma_documento_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Data_firma_documento.ValueChanged, Data_firma_documento_particulares.ValueChanged
        Me.Data_firma_documento_particulares.Value = sender.Value
        Me.Data_firma_documento.Value = sender.Value

    End Sub
    ''' <summary>
    ''' Saves first so the preview shows freshly generated output, then opens this form's _gen.rtf
    ''' as a child of the same MDI parent.
    ''' </summary>
    Private Sub btn_visualizar_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        grabar_datos()
        fichero = get_fichero_rtf(Id_Form, idiomaToInt, oConn_Cat, "documentos")
        directorio = get_directorio_rtf(Id_Form, idiomaToInt, oConn_Cat, "documentos")
        If Not form_visualizador Is Nothing Then
            form_visualizador.Close()
        End If
        form_visualizador = New VisualizadorRTF.visualizadorRTF
        form_visualizador.fichero = ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & "_gen.rtf"
        form_visualizador.MdiParent = Me.MdiParent
        form_visualizador.Show()
    End Sub

    ''' <summary>
    ''' Saves on close only while there are unsaved changes; the close is never cancelled here.
    ''' </summary>
    Private Sub Form_Proyecto_Ejecucion_pliego_CTE_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
        If modificado Then
            grabar_estado()
        End If
    End Sub
End Class
