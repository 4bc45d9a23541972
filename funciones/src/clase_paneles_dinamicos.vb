' Builds Windows Forms input panels at run time from catalog table rows, fills them with values
' stored for a project, and writes those values back. carga_panel_form reads a <tabla>idioma
' table, or <tabla>Txt when that query fails, over oConn_Cat and creates one check box, text box
' or radio button per row, stacking them down the panel with the shared contador_panel. A row
' whose Tabla column names a sub-table gets a hidden Panel_des sibling, built the same way and
' named after its parent plus "_" and the sub-table. Check and radio events find that sibling by
' name to show, hide or raise it, while carga_valores and salva_paneles read and write <tabla>Val
' over oConn_P, keyed by each control's Tag. Because siblings are found by name, carga_panel_form
' must run on a panel before values are loaded, saved or toggled there, and each method sets
' acceso_bd.conexion first because one accessor serves both connections.
Imports OleDb
Imports System.Drawing
Imports System.Windows.Forms
Imports controles
Imports VB = Microsoft.VisualBasic

''' <summary>
''' One instance serves a set of top-level panels passed to the constructor, plus every Panel_des
''' sibling it creates for them. Its fields error_txt and contador_panel are shared by all calls, so
''' the methods are meant to run one at a time on the UI thread that owns the panels.
''' </summary>
Public Class clase_paneles_dinamicos
    ''' <summary>
    ''' Describes one top-level panel that event handlers can map back to. A control whose parent
    ''' carries a numeric Tag is resolved through this array to get the base table name used in
    ''' catalog lookups.
    ''' </summary>
    Structure Controles_paneles
        Dim panel As Windows.Forms.Control
        Dim subpanel As Windows.Forms.Control
        ''' <summary>
        ''' Base table prefix. Queries append "idioma" or "Txt" for the catalog rows and "Val" for
        ''' stored values, so "X" reads Xidioma or XTxt and writes XVal.
        ''' </summary>
        Dim tabla As String
    End Structure


    ''' <summary>
    ''' The same accessor runs queries against both databases. Whichever connection was assigned
    ''' last is the one a query uses, which is why almost every method assigns conexion just before
    ''' it queries.
    ''' </summary>
    Dim acceso_bd As New Acceso_datos.Acceso_datos
    Private WithEvents Timer_parapdeo As New Timer
    '-----------------------------------------------------
    '-----------------------------------------------------
    Dim oConn_P As OleDbConnection
    ''' <summary>
    ''' Catalog connection. It holds the &lt;tabla&gt;idioma or &lt;tabla&gt;Txt definition rows
    ''' that decide which controls exist, their captions, their Names and their sub-tables.
    ''' </summary>
    Dim oConn_Cat As OleDbConnection
    '-----------------------------------------------------
    '-----------------------------------------------------

    Public error_txt As String
    Dim id_proyecto As Integer
    ''' <summary>
    ''' Top-level panels. The constructors write each element's index into its panel's Tag, and the
    ''' handlers turn that Tag back into an index to find the base table.
    ''' </summary>
    Dim paneles_control() As Controles_paneles
    ''' <summary>
    ''' Numeric idioma code placed directly in "where idioma = n" filters. The string constructor
    ''' only ever produces 0 or 1.
    ''' </summary>
    Dim idioma As Integer
    ''' <summary>
    ''' Next free Y coordinate inside the panel being filled. carga_panel_form resets it to 0 and
    ''' each crea_ method advances it by the height it used. mirar_subpanel saves and restores it
    ''' around its recursive build, so a parent's stacking resumes where it stopped.
    ''' </summary>
    Dim contador_panel As Integer
    ''' <summary>
    ''' When not Nothing, catalog rows whose tipo_obra column contains this text are skipped, both
    ''' when building and when relabelling. Rows with a null or empty tipo_obra are always kept.
    ''' </summary>
    Dim tipo_obra As String
    Dim control_parpadeante As Object
    '/////////////////////////////////////////////////////
    '/////////////////////////////////////////////////////
    Public Sub New(ByVal oConn_P As OleDbConnection, ByVal oConn_Cat As OleDbConnection, ByVal id_proyecto As Integer, ByVal paneles_control() As Controles_paneles, ByVal idioma As Integer, Optional ByVal tipo_obra As String = Nothing)
        Me.oConn_P = oConn_P
        Me.oConn_Cat = oConn_Cat
        acceso_bd.conexion = oConn_Cat
        Me.id_proyecto = id_proyecto
        Me.paneles_control = paneles_control
        Me.idioma = idioma
        Me.tipo_obra = tipo_obra
        ' Example: with three panels, the second panel gets Tag 1, and ck_CheckedChanged later
        ' reads that 1 back as its index into paneles_control.
        For i As Integer = 0 To paneles_control.Length - 1
            paneles_control(i).panel.Tag = i
        Next
    End Sub

    ''' <summary>
    ''' Same as the integer overload, except idioma arrives as a name. It is matched
    ''' case-insensitively, so "Galego" gives 1 and any unrecognised name gives 0.
    ''' </summary>
    Public Sub New(ByVal oConn_P As OleDbConnection, ByVal oConn_Cat As OleDbConnection, ByVal id_proyecto As Integer, ByVal paneles_control() As Controles_paneles, ByVal idioma As String, Optional ByVal tipo_obra As String = Nothing)
        Me.oConn_P = oConn_P
        Me.oConn_Cat = oConn_Cat
        acceso_bd.conexion = oConn_Cat
        Me.id_proyecto = id_proyecto
        Me.paneles_control = paneles_control
        ' LCase makes the match case-insensitive. The Case Else branch makes 0 the default, so an
        ' unknown name never leaves idioma unset.
        Select Case LCase(idioma)
            Case "espanol"
                Me.idioma = 0
            Case "galego"
                Me.idioma = 1
            Case Else
                Me.idioma = 0
        End Select
        Me.tipo_obra = tipo_obra
        For i As Integer = 0 To paneles_control.Length - 1
            paneles_control(i).panel.Tag = i
        Next
    End Sub

#Region " PANELES DINAMICOS,FORMULARIOS"

#Region "formularios por tablas"
    ''' <summary>
    ''' Fills panel with one control per catalog row of tabla, in row order, starting at Y = 0. It
    ''' builds any sub-table sibling panels recursively through mirar_subpanel. panel is late-bound
    ''' and must expose SuspendLayout, Controls, Width and Parent. Failures end up in error_txt
    ''' rather than being thrown.
    ''' </summary>
    Public Sub carga_panel_form(ByRef panel As Object, ByVal tabla As String)
        Dim Query As String
        Dim Dataset As DataSet
        Dim tabla_idioma As String = tabla & "idioma"
        error_txt = ""

        Try
            panel.SuspendLayout()
            panel.AutoScroll = True

            ' This first unfiltered query only finds out which columns the table has. If it fails,
            ' the same probe is run on the Txt variant, so tabla "X" tries Xidioma and then XTxt.
            Query = "Select * from " & tabla_idioma
            acceso_bd.conexion = oConn_Cat
            Dataset = acceso_bd.ejecuta_consulta(Query, error_txt)
            If error_txt <> "" Then
                tabla_idioma = tabla & "Txt"
                Query = "Select * from " & tabla_idioma
                Dataset = acceso_bd.ejecuta_consulta(Query, error_txt)
            End If
            'no mirar los controles que no son no necesarios
            If Dataset.Tables(0).Columns.Contains("idioma") And Dataset.Tables(0).Columns.Contains("tipo_obra") And Not tipo_obra Is Nothing Then
                ' Case with both columns and a tipo_obra value: keep rows in the current idioma
                ' whose tipo_obra is null, empty or does not contain the value. For tipo_obra "A"
                ' the test is not like "%A%", and any double quote in the value is doubled so it
                ' stays inside the literal.
                Query = "Select * from " & tabla_idioma & " where ((tipo_obra  not like ""%" & Replace(tipo_obra, """", """""") & "%"") or (tipo_obra is null) or (tipo_obra='')) and (idioma = " & idioma & ")"
                Dataset = acceso_bd.ejecuta_consulta(Query, error_txt)

            ElseIf Dataset.Tables(0).Columns.Contains("idioma") And Not Dataset.Tables(0).Columns.Contains("tipo_obra") Then
                ' Case with an idioma column but no tipo_obra column: filter by idioma only. If
                ' neither column exists, or tipo_obra is Nothing and only a tipo_obra column
                ' exists, no branch matches and the unfiltered probe result is used as is.
                Query = "Select * from " & tabla_idioma & " where idioma = " & idioma
                Dataset = acceso_bd.ejecuta_consulta(Query, error_txt)
            ElseIf Not Dataset.Tables(0).Columns.Contains("idioma") And Dataset.Tables(0).Columns.Contains("tipo_obra") And Not tipo_obra Is Nothing Then
                ' Case with a tipo_obra column but no idioma column: exclude by tipo_obra only,
                ' with the same null and empty exceptions.
                Query = "Select * from " & tabla_idioma & " where (tipo_obra  not like ""%" & Replace(tipo_obra, """", """""") & "%"") or (tipo_obra is null) or (tipo_obra='')"
                Dataset = acceso_bd.ejecuta_consulta(Query, error_txt)
            ElseIf Dataset.Tables(0).Columns.Contains("idioma") And Dataset.Tables(0).Columns.Contains("tipo_obra") And tipo_obra Is Nothing Then
                ' Case with both columns but no tipo_obra value: filter by idioma alone, so no row
                ' is excluded by tipo_obra.
                Query = "Select * from " & tabla_idioma & " where idioma = " & idioma
                Dataset = acceso_bd.ejecuta_consulta(Query, error_txt)
            End If

            ' Controls are built only when the last query left no error text. On failure the panel
            ' is left as it was, apart from AutoScroll.
            If error_txt = "" Then
                Dim Tipo As Object
                Dim Texto As String
                Dim xml As String
                Dim IdTextos As String
                Dim fila As Integer

                ' Controls in a freshly built panel start at the top. A recursive call for a
                ' sub-panel also resets this, which is why mirar_subpanel restores the caller's
                ' value afterwards.
                contador_panel = 0

                'Por cada fila
                Dim grupob As New controles.Groupb
                ' One container per radio code R1 to R4, so buttons with the same code end up
                ' together. Each starts hidden with height 0. crea_radiobutton sets Visible when
                ' it adds the first button, and only containers that became visible are attached
                ' below.
                Dim grupob2 As New controles.Groupb
                Dim grupob3 As New controles.Groupb
                Dim grupob4 As New controles.Groupb
                grupob.Name = "grupo1"
                grupob2.Name = "grupo2"
                grupob3.Name = "grupo3"
                grupob4.Name = "grupo4"

                grupob.Height = 0
                grupob2.Height = 0
                grupob3.Height = 0
                grupob4.Height = 0

                grupob.SuspendLayout()
                grupob2.SuspendLayout()
                grupob3.SuspendLayout()
                grupob4.SuspendLayout()

                grupob.Visible = False
                grupob2.Visible = False
                grupob3.Visible = False
                grupob4.Visible = False

                ' Rows are processed in the order the query returns them, and that order becomes
                ' the vertical order of the controls.
                For fila = 0 To Dataset.Tables(0).Rows.Count - 1

                    Try
                        ' A missing or null Texto_Form becomes an empty caption. For text boxes,
                        ' an empty caption means no label is created.
                        Texto = Dataset.Tables(0).Rows(fila).Item("Texto_Form")
                    Catch ex As Exception
                        Texto = ""

                    End Try

                    Try
                        ' The id column becomes the control's Tag, which is the key into
                        ' <tabla>Val and into the catalog's Tabla lookup. On failure the message
                        ' is recorded and the loop carries on.
                        IdTextos = Dataset.Tables(0).Rows(fila).Item("id")
                    Catch ex As Exception
                        error_txt = ex.Message
                    End Try
                    Try
                        ' Texto_xml becomes the control's Name. The click handlers compare Names
                        ' together with Tags to locate the control that raised an event.
                        xml = Dataset.Tables(0).Rows(fila).Item("Texto_xml")

                    Catch ex As Exception
                        error_txt = ex.Message
                    End Try
                    ' The sub-panel for this row is built before the row's own control. The
                    ' control's handlers fire when its stored value is loaded, and those handlers
                    ' look the sub-panel up by name, so it must already exist.
                    mirar_subpanel(panel, Texto, IdTextos, xml, tabla)

                    ' Tipo selects the control kind. A code not listed below creates no control,
                    ' although the row's sub-panel is still built by the call above.
                    Tipo = Dataset.Tables(0).Rows(fila).Item("Tipo")

                    Select Case Tipo
                        Case "C"
                            crea_check(panel, Texto, IdTextos, xml, tabla)
                        Case "N"
                            'Número decimal
                            crea_textbox(panel, Texto, IdTextos, xml, tabla, False)
                        Case "T"
                            'Cadena de texto
                            crea_textbox(panel, Texto, IdTextos, xml, tabla, False)
                        Case "R"
                            'RadioButton
                            crea_radiobutton(panel, Texto, IdTextos, xml, tabla)
                        Case "R1"
                            'RadioButton
                            crea_radiobutton(panel, Texto, IdTextos, xml, tabla, grupob)
                        Case "R2"
                            'RadioButton
                            crea_radiobutton(panel, Texto, IdTextos, xml, tabla, grupob2)
                        Case "R3"
                            'RadioButton
                            crea_radiobutton(panel, Texto, IdTextos, xml, tabla, grupob3)
                        Case "R4"
                            'RadioButton
                            crea_radiobutton(panel, Texto, IdTextos, xml, tabla, grupob4)
                    End Select
                Next

                ' Layout is resumed on all four containers, whether or not they received buttons.
                grupob.ResumeLayout()
                grupob2.ResumeLayout()
                grupob3.ResumeLayout()
                grupob4.ResumeLayout()

                'añadiendo los nuevos grupos
                If grupob.Visible Then
                    ' The container joins the panel only after all rows are done. It is then
                    ' widened to the panel width minus 40 and given 5 extra pixels of height below
                    ' its last button. Its Location was already set when its first button arrived.
                    panel.Controls.Add(grupob)
                    grupob.Width = panel.Width - 40
                    grupob.Height += 5
                    grupob.Refresh()
                End If
                If grupob2.Visible Then
                    panel.Controls.Add(grupob2)
                    grupob2.Width = panel.Width - 40
                    grupob2.Height += 5
                    grupob2.Refresh()
                End If
                If grupob3.Visible Then
                    panel.Controls.Add(grupob3)
                    grupob3.Width = panel.Width - 40
                    grupob3.Height += 5
                    grupob3.Refresh()
                End If
                If grupob4.Visible Then
                    panel.Controls.Add(grupob4)
                    grupob4.Width = panel.Width - 40
                    grupob4.Height += 5
                    grupob4.Refresh()
                End If

            End If
            ' Layout of the target panel resumes only on the normal path. The catch below records
            ' the message only.
            panel.ResumeLayout()
        Catch ex As Exception
            ' This also catches null Dataset results and the OleDbException that the helpers do
            ' not handle themselves.
            error_txt = ex.Message
        End Try

    End Sub
#Region "Controles formulario"
    ''' <summary>
    ''' Adds a check box at the current stacking position, with Name taken from the Texto_xml column
    ''' and Tag from the id column. It checks the box when &lt;tabla&gt;Val holds any row for that
    ''' id. Its events drive the showing and raising of the row's sub-panel.
    ''' </summary>
    Public Sub crea_check(ByRef panel As Windows.Forms.Panel, ByVal controles As String, ByVal tags As String, ByVal nombre_val As String, ByVal tabla As String)
        Dim Query As String
        Dim fila As Integer
        Dim Dataset As DataSet

        Try
            Dim checkbox As New CheckBox
            panel.Controls.Add(checkbox)
            checkbox.Location = New Point(10, contador_panel)
            checkbox.TextAlign = Drawing.ContentAlignment.TopLeft
            checkbox.Width = panel.Width - 30
            checkbox.Font = New Font("Tahoma", 10)

            ' The caption is set through add_texto_to_control, which grows the height for wrapped
            ' text, before contador_panel is advanced. A three-line caption therefore pushes the
            ' next control further down.
            add_texto_to_control(checkbox, controles)

            checkbox.Visible = True
            checkbox.Name = nombre_val
            checkbox.Tag = tags
            contador_panel += checkbox.Height
            ' With AutoCheck off, a click never toggles the box by itself. check_mouseClick
            ' decides whether a click toggles it or only raises the sub-panel.
            checkbox.AutoCheck = False
            AddHandler checkbox.MouseDown, AddressOf check_mouseClick
            ' The handler is attached before the stored value is applied below. Loading a checked
            ' value therefore fires ck_CheckedChanged and shows the row's sub-panel straight away.
            AddHandler checkbox.CheckedChanged, AddressOf ck_CheckedChanged
            ' Switches to the project database, because the stored values live in <tabla>Val
            ' there.
            acceso_bd.conexion = oConn_P
            Query = "Select * from " & tabla & "Val where Id_relacionado=" & tags
            Dataset = acceso_bd.ejecuta_consulta(Query, error_txt)

            ' The presence of any row means checked, and the row contents are ignored. Zero rows
            ' leave the box unchecked.
            For fila = 0 To Dataset.Tables(0).Rows.Count - 1
                Try
                    checkbox.Checked = True
                Catch ex As Exception

                End Try

            Next
        Catch ex As Exception
            error_txt = ex.Message
        End Try

    End Sub

    ''' <summary>
    ''' Finds the panel that owns the check box and its base table, then shows or hides the matching
    ''' sub-panel. A parent without a Tag belongs to a Panel_des built by this class, so the table
    ''' comes from its sTabla. A tagged parent is one of the top-level panels.
    ''' </summary>
    Private Sub ck_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs)

        If sender.parent.tag Is Nothing Then
            If Not sender.parent Is Nothing Then
                Dim padre As Object = sender.parent

                ' A check box that sits inside a container rather than directly in the Panel_des
                ' is resolved one level up. The test compares the full type name as text.
                If sender.parent.GetType().ToString() = "controles.Panel_des" Then
                    padre = sender.parent
                Else
                    padre = sender.parent.parent
                End If
                If sender.Checked Then
                    mirar_subtabla_check(sender.tag, padre.sTabla, padre, True)
                Else
                    mirar_subtabla_check(sender.tag, padre.sTabla, padre, False)
                End If
            End If
        Else
            ' The Tag holds the index written by the constructor.
            Dim indice As Integer = sender.parent.tag

            If Not paneles_control(indice).panel Is Nothing Then
                ' The name comparison confirms that the tagged parent, or the parent one level up,
                ' really is the registered panel before its table is used.
                If paneles_control(indice).panel.Name = sender.parent.name Or paneles_control(indice).panel.Name = sender.parent.parent.name Then
                    Dim padre As Object = paneles_control(indice).panel
                    If sender.Checked Then
                        mirar_subtabla_check(sender.tag, paneles_control(indice).tabla, padre, True)
                    Else
                        mirar_subtabla_check(sender.tag, paneles_control(indice).tabla, padre, False)
                    End If
                End If
            End If
        End If

    End Sub
    ''' <summary>
    ''' Splits the check box by mouse position. Clicks at X of 16 or less toggle the box by hand,
    ''' which raises CheckedChanged. Clicks further right leave the state alone and, if the box is
    ''' already checked, only bring its sub-panel to the front. For example, a click at X = 40 on a
    ''' checked box raises its sub-panel.
    ''' </summary>
    Private Sub check_mouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If e.X > 16 Then
            If sender.checked Then
                TraerSubpanelOFrente(sender, e)
            End If
        Else
            sender.checked = Not sender.checked
        End If
    End Sub

    ''' <summary>
    ''' Looks up the Tabla column of catalog row tag. Unless it is "No", it creates a hidden
    ''' Panel_des sibling of panel for that sub-table and fills it by calling carga_panel_form
    ''' recursively. The sub-table prefix is the parent table plus the Tabla value plus "_".
    ''' </summary>
    Public Sub mirar_subpanel(ByRef panel As Object, ByVal control As String, ByVal tag As String, ByVal sNombre As String, ByVal tabla As String)
        Dim Query As String
        Dim Dataset As DataSet
        Dim sTabla As String
        Dim tabla_idioma As String = tabla & "idioma"
        acceso_bd.conexion = oConn_Cat

        Try
            Dim tabla_nueva As String
            Dim subtabla_nueva As String
            tabla_nueva = tabla
            Query = "Select * from " & tabla_idioma

            Dataset = acceso_bd.ejecuta_consulta(Query, error_txt)
            If error_txt <> "" Then
                tabla_idioma = tabla & "Txt"
                Query = "Select * from " & tabla_idioma
                Dataset = acceso_bd.ejecuta_consulta(Query, error_txt)
            End If
            ' The lookup is limited to the current idioma only when the table has that column.
            ' Without it, every row with that id is returned.
            If Dataset.Tables(0).Columns.Contains("idioma") Then
                Query = "Select Tabla from " & tabla_idioma & " where id = " & tag & " and idioma = " & idioma
                Dataset = acceso_bd.ejecuta_consulta(Query, error_txt)
            Else
                Dataset = acceso_bd.ejecuta_consulta("Select Tabla from " & tabla_idioma & " where id = " & tag, error_txt)
            End If

            Dim fila As Integer

            'Por cada fila
            For fila = 0 To Dataset.Tables(0).Rows.Count - 1
                Try
                    sTabla = Dataset.Tables(0).Rows(fila).Item("Tabla")
                    ' "No" marks a row without a sub-table. When several rows match, the last one
                    ' wins. When none match, sTabla stays Nothing, which VB string comparison
                    ' treats as equal to "", so no panel is created.
                    If sTabla = "No" Then
                        sTabla = ""
                    Else
                        subtabla_nueva = sTabla
                        ' Example: tabla "Ab_" with Tabla "Cd" gives sTabla "Ab_Cd_", and the new
                        ' panel is named panel.Name & "_Cd".
                        sTabla = tabla_nueva & sTabla & "_"
                    End If

                Catch ex As Exception

                    sTabla = ""

                End Try
            Next

            If sTabla <> "" Then

                Dim panel_nuevo As New controles.Panel_des
                ' The sub-panel is a sibling of panel, not a child. Every later lookup therefore
                ' searches panel.Parent.Controls for it.
                panel.Parent.Controls.Add(panel_nuevo)

                panel_nuevo.sTabla = sTabla
                ' A panel more than 150 pixels from the left gets its child below it, 360 by 50.
                ' Otherwise the child goes to the right at full height. For a panel at (20,10)
                ' that is 300 by 400, the child lands at (328,10) with size 360 by 400.
                If (panel.Location.X > 150) Then

                    panel_nuevo.Size = New Size(360, 50)
                    panel_nuevo.Alto_fijo = 50
                    panel_nuevo.Ancho_fijo = 360
                    panel_nuevo.Location = New Point(panel.Location.X, panel.Location.Y + panel.Height + 8)

                Else

                    panel_nuevo.Size = New Size(360, panel.Height)
                    panel_nuevo.Alto_fijo = panel.Height
                    panel_nuevo.Ancho_fijo = 360
                    panel_nuevo.Location = New Point(panel.Location.X + panel.Width + 8, panel.Location.Y)

                End If


                ' Name convention that every lookup depends on: the parent name, "_", and the raw
                ' Tabla value.
                panel_nuevo.Name = panel.Name & "_" & subtabla_nueva
                panel_nuevo.BorderStyle = BorderStyle.FixedSingle
                panel_nuevo.AutoScroll = True

                ' Created hidden and collapsed to 0 by 0 at the end. It becomes visible only when
                ' its controlling check box or radio button is selected, through mostrar_des.
                panel_nuevo.Visible = False
                panel_nuevo.BackColor = Color.FromArgb(226, 236, 242)
                ' The recursive build resets contador_panel to 0 for the sub-panel. The parent's
                ' position is saved here and restored afterwards, so the parent's next control
                ' continues below the previous one.
                Dim cont_guardado As Integer = contador_panel
                carga_panel_form(panel_nuevo, sTabla)

                contador_panel = cont_guardado
                panel_nuevo.BringToFront()

                ' When the parent is itself a Panel_des, the new panel is also handed to its
                ' add_PanelFillo, so nested sub-panels are linked to their owner as well as placed
                ' as siblings.
                If panel.GetType().ToString() = "controles.Panel_des" Then
                    panel.add_PanelFillo(panel_nuevo)
                End If
                panel_nuevo.Size = New Size(0, 0)
            End If
        Catch ex As OleDbException
            ' Only OleDbException is handled here. Any other exception reaches the caller, which
            ' in carga_panel_form records it in error_txt.
            error_txt = ex.ErrorCode.ToString() & ": " & ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Re-resolves the sub-table for check box id and finds its sibling panel by exact name. It
    ''' shows that panel with mostrar_des when check is True and hides it with ocultar_des
    ''' otherwise.
    ''' </summary>
    Public Sub mirar_subtabla_check(ByVal id As String, ByVal tabla As String, ByRef panel As Panel, ByVal check As Boolean)
        Dim Query As String
        Dim Dataset As DataSet
        Dim sTabla As String
        Dim subtabla_nueva As String

        Dim tabla_idioma As String = tabla & "idioma"
        Try
            acceso_bd.conexion = oConn_Cat
            Query = "Select * from " & tabla_idioma

            Dataset = acceso_bd.ejecuta_consulta(Query, error_txt)

            If error_txt <> "" Then
                tabla_idioma = tabla & "Txt"
                Query = "Select * from " & tabla_idioma
                Dataset = acceso_bd.ejecuta_consulta(Query, error_txt)
            End If
            If Dataset.Tables(0).Columns.Contains("idioma") Then
                Query = "Select Tabla from " & tabla_idioma & " where id = " & id & " and idioma = " & idioma
                Dataset = acceso_bd.ejecuta_consulta(Query, error_txt)
            Else
                Dataset = acceso_bd.ejecuta_consulta("Select Tabla from " & tabla_idioma & " where id = " & id, error_txt)
            End If
            Dim tabla_nueva As String
            tabla_nueva = tabla
            Dim fila As Integer
            'Por cada fila
            For fila = 0 To Dataset.Tables(0).Rows.Count - 1
                Try
                    sTabla = Dataset.Tables(0).Rows(fila).Item("Tabla")
                    If sTabla = "No" Then
                        sTabla = ""
                    Else
                        subtabla_nueva = sTabla
                        sTabla = tabla_nueva & sTabla & "_"
                    End If

                Catch ex As Exception

                    sTabla = ""

                End Try
            Next

            If sTabla <> "" Then
                Dim panel_nuevo As controles.Panel_des
                ' Exact, case-sensitive name match, unlike mirar_valores_subtabla and
                ' grabar_subnivel, which compare in lower case.
                For i As Integer = 0 To panel.Parent.Controls.Count - 1
                    If panel.Parent.Controls(i).Name = panel.Name & "_" & subtabla_nueva Then
                        panel_nuevo = panel.Parent.Controls(i)
                        Exit For
                    End If
                Next
                ' Visibility is set before the branch and then overridden by it, so only the
                ' branch result lasts.
                panel_nuevo.Visible = True
                panel_nuevo.BringToFront()
                If (check) Then

                    panel_nuevo.Visible = True
                    panel_nuevo.mostrar_des()
                Else
                    panel_nuevo.Visible = False
                    panel_nuevo.ocultar_des()
                End If
            End If
        Catch ex As OleDbException
            error_txt = ex.ErrorCode.ToString() & ": " & ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Adds an optional caption label and a text box below it at the current stacking position,
    ''' then fills the box from the Valor column of &lt;tabla&gt;Val. The label and the box share
    ''' the same Tag, and the box takes the Texto_xml Name.
    ''' </summary>
    Public Sub crea_textbox(ByRef panel As Windows.Forms.Panel, ByVal etiquetas As String, ByVal tags As String, ByVal nombre_val As String, ByVal tabla As String, ByVal necesario As Boolean)
        Dim label As New Label
        Dim Query As String
        Dim Dataset As DataSet
        Dim fila As Integer
        Dim texto_val As String

        Try

            ' A 5-pixel gap always precedes the pair. The label, and its own height, are added
            ' only when a caption exists.
            If etiquetas <> "" Then
                contador_panel += 5
                panel.Controls.Add(label)
                label.Width = panel.Width - 30
                label.Font = New Font("Tahoma", 10)

                add_texto_to_control(label, etiquetas)

                label.Top = contador_panel
                label.Left = 10
                label.Visible = True
                label.Tag = tags
                contador_panel += label.Height
            Else
                contador_panel += 5
            End If


            Dim texto As New TextBox
            texto.Font = New Font("Tahoma", 10)
            texto.BorderStyle = BorderStyle.FixedSingle
            panel.Controls.Add(texto)
            texto.Top = contador_panel
            texto.Left = 10
            texto.Width = panel.Width - 40
            texto.Visible = True
            texto.Name = nombre_val
            texto.Tag = tags
            ' necesario only changes the background. Every call from carga_panel_form passes
            ' False.
            If necesario Then texto.BackColor = Color.Lavender

            contador_panel += texto.Height
            'CARGAR ELVALOR
            acceso_bd.conexion = oConn_P
            ' Reads the stored value from the project database for this id.
            Query = "Select * from " & tabla & "Val where Id_relacionado=" & tags
            Dataset = acceso_bd.ejecuta_consulta(Query, error_txt)

            For fila = 0 To Dataset.Tables(0).Rows.Count - 1
                Try
                    ' With several rows, the last Valor wins. A null Valor fails the string
                    ' conversion and becomes "".
                    texto_val = Dataset.Tables(0).Rows(fila).Item("Valor")
                Catch ex As Exception
                    texto_val = ""

                End Try
            Next
            ' With no rows, texto_val stays Nothing, which compares equal to "", so the box is
            ' left empty rather than set.
            If texto_val <> "" Then texto.Text = texto_val
        Catch ex As Exception
            error_txt = ex.Message
        End Try

    End Sub

    ''' <summary>
    ''' Adds a radio button either straight onto panel or into one of the R1 to R4 containers. It
    ''' wires the selection and raise handlers and selects the button if &lt;tabla&gt;Val has a row
    ''' for its id.
    ''' </summary>
    Sub crea_radiobutton(ByRef panel As Windows.Forms.Panel, ByVal controles As String, ByVal tags As String, ByVal nombre_val As String, ByVal tabla As String, Optional ByRef grupo As Groupb = Nothing)
        Dim Query As String
        Dim Dataset As DataSet

        Try
            If Not grupo Is Nothing Then
                grupo.Dock = DockStyle.None
                ' The first button in a container places it. Example: with contador_panel at 100,
                ' the container goes to (10,110) with height 10 and contador_panel becomes 120.
                If grupo.Controls.Count = 0 Then
                    contador_panel += 10
                    grupo.Location = New Point(10, contador_panel)
                    grupo.Height = 10
                    contador_panel += 10
                End If
            End If
            Dim rb As New control_radio_flat
            rb.Font = New Font("Tahoma", 10)
            rb.Dock = DockStyle.None
            rb.TextAlign = Drawing.ContentAlignment.TopLeft
            If grupo Is Nothing Then
                rb.Width = panel.Width - 40
            Else
                ' Buttons inside a container are 15 pixels narrower, which leaves room for the
                ' container's own inset.
                rb.Width = panel.Width - 55
            End If

            ' The caption is assigned directly, without add_texto_to_control, so the button height
            ' is not adjusted for wrapped text.
            rb.Text = controles
            rb.Visible = True
            rb.Name = nombre_val
            rb.Tag = tags
            If grupo Is Nothing Then
                rb.Location = New Point(10, contador_panel)
                contador_panel += rb.Height
                panel.Controls.Add(rb)
            Else
                ' Inside a container, each button sits at the container's current height, and the
                ' container then grows by it. A 24-pixel button after the first one sits at Y = 10
                ' and leaves the container 34 tall. contador_panel grows too, so later panel
                ' controls clear the container.
                rb.Location = New Point(10, grupo.Height)
                grupo.Height += rb.Height
                grupo.Controls.Add(rb)
                contador_panel += rb.Height
                ' Marks the container as used, so carga_panel_form attaches it to the panel after
                ' the row loop.
                grupo.Visible = True
            End If

            ' Attached before the stored value is applied, so restoring a selected button
            ' immediately shows its sub-panel through radiobutton_Click.
            AddHandler rb.CheckedChanged, AddressOf radiobutton_Click
            AddHandler rb.Click, AddressOf TraerSubpanelOFrente

            acceso_bd.conexion = oConn_P
            Query = "Select * from " & tabla & "Val where Id_relacionado=" & tags
            Dataset = acceso_bd.ejecuta_consulta(Query, error_txt)

            ' Any stored row selects the button, and the row contents are ignored.
            If Dataset.Tables(0).Rows.Count > 0 Then
                Try
                    rb.Checked = True
                Catch ex As Exception
                End Try
            End If
        Catch ex As OleDbException
            ' Only OleDbException is caught here, and it is also shown in a message box. Other
            ' exceptions pass to carga_panel_form.
            error_txt = ex.ErrorCode.ToString() & ": " & ex.Message
            MsgBox(error_txt)
        End Try

    End Sub
    ''' <summary>
    ''' Runs on every CheckedChanged of a radio button, both when it is selected and when it is
    ''' cleared. It works out the owning panel and base table, then passes along a three-character
    ''' key cut from the button's Name for container matching.
    ''' </summary>
    Public Sub radiobutton_Click(ByVal Sender As Object, ByVal e As EventArgs)
        Dim name As String = Sender.name
        Dim clave As String
        Try
            ' Takes the three characters after the first "_". Name "x_abcd" gives "abc". With no
            ' underscore, IndexOf returns -1, so the key is the first three characters. A Name too
            ' short for that throws, and the key becomes "".
            clave = name.Substring(name.IndexOf("_") + 1, 3)
        Catch ex As Exception
            clave = ""
        End Try
        If Sender.parent.tag Is Nothing Then
            If Not Sender.parent Is Nothing Then
                Dim padre As Object

                If Sender.parent.GetType().ToString() = "controles.Panel_des" Then
                    padre = Sender.parent
                Else
                    padre = Sender.parent.parent
                End If
                If padre Is Nothing Then Return
                ' A Panel_des created by this class has no Tag and carries its own sTabla. A
                ' tagged panel is a top-level one, and its table comes from paneles_control.
                If padre.Tag Is Nothing Then
                    mira_controles_rb_click(padre, padre.sTabla, Sender, clave)
                Else
                    mira_controles_rb_click(padre, paneles_control(CInt(padre.Tag)).tabla, Sender, clave)
                End If
            End If
        Else
            ' Parent Tag set: the button sits directly in a registered top-level panel, and the
            ' Tag is its index.
            Dim indice As Integer = Sender.parent.tag

            If Not paneles_control(indice).panel Is Nothing Then
                If paneles_control(indice).panel.Name = Sender.parent.name Or paneles_control(indice).panel.Name = Sender.parent.parent.name Then
                    Dim padre As Object = paneles_control(indice).panel
                    mira_controles_rb_click(padre, paneles_control(indice).tabla, Sender, clave)
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Looks for sender among panel's direct children and one container level down. On a match it
    ''' updates the sender's sub-panel. A button directly in the panel always qualifies.
    ''' </summary>
    Public Sub mira_controles_rb_click(ByVal panel As Object, ByVal tabla As String, ByVal sender As Object, ByVal clave As String)
        For j As Integer = 0 To panel.Controls.Count - 1
            If panel.Controls(j).Name = sender.name And panel.Controls(j).Tag = sender.tag Then
                mirar_subtabla_radiobutton(sender.tag, tabla, panel, sender.checked)
                Exit For
            End If
            If panel.Controls(j).GetType().ToString() = "controles.Groupb" Then
                For n As Integer = 0 To panel.Controls(j).Controls.Count - 1
                    If panel.Controls(j).Controls(n).Name = sender.name And panel.Controls(j).Controls(n).Tag = sender.tag Then
                        ' Inside a container, the button only counts when its key occurs in the
                        ' lower-cased table name at a position above 0. For tabla "ab_xyz_" and
                        ' key "xyz", IndexOf is 3, so the sub-panel is updated. A key at position
                        ' 0 or absent does nothing.
                        If LCase(tabla).IndexOf(clave) > 0 Then
                            mirar_subtabla_radiobutton(sender.tag, tabla, panel, sender.checked)
                            Exit Sub
                        End If
                    End If
                Next
            End If
        Next
    End Sub
    ''' <summary>
    ''' Reads every Tabla value of the table, with no id filter. For each sub-table other than "No",
    ''' it finds the matching sibling panel and runs mira_controles_rb_click on it with the
    ''' sub-table prefix.
    ''' </summary>
    Public Sub mira_subpaneles_rb_click(ByVal panel As Object, ByVal tabla As String, ByVal sender As Object, ByVal clave As String)

        Dim Query As String
        Dim Dataset As DataSet
        Dim sTabla As String
        Dim subtabla_nueva As String
        Dim tabla_idioma As String = tabla & "idioma"
        acceso_bd.conexion = oConn_Cat
        Try
            subtabla_nueva = tabla
            Query = "Select * from " & tabla_idioma

            Dataset = acceso_bd.ejecuta_consulta(Query, error_txt)

            If error_txt <> "" Then
                tabla_idioma = tabla & "Txt"
                Query = "Select * from " & tabla_idioma
                Dataset = acceso_bd.ejecuta_consulta(Query, error_txt)
            End If
            If Dataset.Tables(0).Columns.Contains("idioma") Then
                Query = "Select Tabla from " & tabla_idioma & " where idioma = " & idioma
                Dataset = acceso_bd.ejecuta_consulta(Query, error_txt)

            Else
                Dataset = acceso_bd.ejecuta_consulta("Select Tabla from " & tabla_idioma, error_txt)
            End If

            Dim fila As Integer
            For fila = 0 To Dataset.Tables(0).Rows.Count - 1
                Try
                    sTabla = Dataset.Tables(0).Rows(fila).Item("Tabla")
                    If sTabla = "No" Then
                        sTabla = ""
                    Else
                        subtabla_nueva = sTabla
                        sTabla = tabla & sTabla & "_"
                    End If

                Catch ex As Exception

                    sTabla = ""

                End Try
                If sTabla <> "" Then
                    Dim panel_nuevo As controles.Panel_des

                    For i As Integer = 0 To panel.Parent.Controls.Count - 1
                        If panel.Parent.Controls(i).Name = panel.Name & "_" & subtabla_nueva Then
                            panel_nuevo = panel.Parent.Controls(i)
                            Exit For
                        End If
                    Next

                    mira_controles_rb_click(panel_nuevo, sTabla, sender, clave)
                End If
            Next
        Catch ex As OleDbException
            error_txt = ex.ErrorCode.ToString() & ": " & ex.Message
        End Try
    End Sub


    ''' <summary>
    ''' Shows or hides the sub-panel of radio button id. On showing, it also runs comprobar_valores
    ''' on that sub-panel, so radio buttons nested inside it re-apply their own sub-panel states,
    ''' recursively.
    ''' </summary>
    Public Sub mirar_subtabla_radiobutton(ByVal id As String, ByVal tabla As String, ByVal panel As Object, ByVal check As Boolean)
        Dim Query As String
        Dim Dataset As DataSet
        Dim sTabla As String
        Dim subtabla_nueva As String
        Dim tabla_idioma As String = tabla & "idioma"
        acceso_bd.conexion = oConn_Cat

        Try
            subtabla_nueva = tabla
            Query = "Select * from " & tabla_idioma

            Dataset = acceso_bd.ejecuta_consulta(Query, error_txt)
            If error_txt <> "" Then
                tabla_idioma = tabla & "Txt"
                Query = "Select * from " & tabla_idioma
                Dataset = acceso_bd.ejecuta_consulta(Query, error_txt)
            End If
            If Dataset.Tables(0).Columns.Contains("idioma") Then
                Query = "Select Tabla from " & tabla_idioma & " where id = " & id & " and idioma = " & idioma
                Dataset = acceso_bd.ejecuta_consulta(Query, error_txt)
            Else
                Dataset = acceso_bd.ejecuta_consulta("Select Tabla from " & tabla_idioma & " where id = " & id, error_txt)
            End If

            Dim fila As Integer

            'Por cada fila
            For fila = 0 To Dataset.Tables(0).Rows.Count - 1
                Try
                    sTabla = Dataset.Tables(0).Rows(fila).Item("Tabla")
                    If sTabla = "No" Then
                        sTabla = ""
                    Else
                        subtabla_nueva = sTabla
                        ' The prefix is the parent table plus the Tabla value plus "_", which
                        ' matches how mirar_subpanel named the stored sTabla.
                        sTabla = tabla & sTabla & "_"
                    End If

                Catch ex As Exception

                    sTabla = ""

                End Try
            Next

            If sTabla <> "" Then


                Dim panel_nuevo As controles.Panel_des
                For i As Integer = 0 To panel.Parent.Controls.Count - 1
                    If panel.Parent.Controls(i).Name = panel.Name & "_" & subtabla_nueva Then
                        panel_nuevo = panel.Parent.Controls(i)
                        Exit For
                    End If
                Next
                ' The panel is collapsed to 0 by 0 before mostrar_des or ocultar_des runs, so each
                ' toggle starts from the same size.
                panel_nuevo.Size = New Size(0, 0)
                panel_nuevo.BringToFront()
                If check Then
                    panel_nuevo.Visible = True

                    panel_nuevo.mostrar_des()

                    ' Only the showing branch walks the children. Hiding a panel leaves its nested
                    ' sub-panels in whatever state they had.
                    comprobar_valores(panel_nuevo, sTabla)
                Else
                    panel_nuevo.Visible = False

                    panel_nuevo.ocultar_des()
                End If
            End If
        Catch ex As OleDbException
            error_txt = ex.ErrorCode.ToString() & ": " & ex.Message
        End Try
    End Sub

#End Region
    '*************************************** CARGA VALORES ****************************************************************
    Public Sub carga_valores(ByVal panel As Object, ByVal tabla As String)
        ' Applies every stored row of <tabla>Val to the panel. Radio buttons and check boxes whose
        ' Tag equals Id_Relacionado are selected, and their sub-panels are loaded and shown
        ' through mirar_valores_subtabla. Text boxes and combos take Valor. Controls without a row
        ' are not cleared, so this assumes a freshly built panel.
        Dim Query As String
        Dim Dataset As DataSet
        Dim valores_tabla(-1) As String
        Dim columas_valores(-1) As String
        acceso_bd.conexion = oConn_P
        Query = "Select * from " & tabla & "Val "
        Dataset = acceso_bd.ejecuta_consulta(Query, error_txt)
        Dim tipos As String

        ' Every row is compared with every control. Matches are found by comparing Tag with
        ' Id_Relacionado through late binding, not by position.
        For i As Integer = 0 To Dataset.Tables(0).Rows.Count - 1

            For n As Integer = 0 To panel.Controls.Count - 1

                Dim rbf As controles.control_radio_flat
                Dim tb As TextBox
                Dim rb As controles.control_radio_flat
                Dim chk As CheckBox
                Dim cntrl As Control
                tipos = panel.Controls(n).GetType().ToString()
                If tipos = "controles.Groupb" Then
                    For j As Integer = 0 To panel.Controls(n).Controls.Count - 1
                        If panel.Controls(n).Controls(j).GetType().ToString() = "controles.control_radio_flat" Then
                            If panel.Controls(n).Controls(j).Tag = Dataset.Tables(0).Rows(i).Item("Id_Relacionado") Then
                                rb = panel.Controls(n).Controls(j)
                                ' Setting Checked raises CheckedChanged, so the handlers wired in
                                ' crea_radiobutton and crea_check also run while values load.
                                rb.Checked = True
                                mirar_valores_subtabla(Dataset.Tables(0).Rows(i).Item("Id_Relacionado"), tabla, panel, rb.Checked)
                            End If
                        End If
                        ' Text boxes are looked for inside containers as well, although
                        ' carga_panel_form itself only puts radio buttons there.
                        If panel.Controls(n).Controls(j).GetType().ToString() = "System.Windows.Forms.TextBox" Then
                            If panel.Controls(n).Controls(j).Tag = Dataset.Tables(0).Rows(i).Item("Id_Relacionado") Then
                                tb = panel.Controls(n).Controls(j)
                                tb.Text = Dataset.Tables(0).Rows(i).Item("Valor")
                            End If
                        End If
                    Next
                Else
                    If tipos = "controles.control_radio_flat" Then
                        If panel.Controls(n).Tag = Dataset.Tables(0).Rows(i).Item("Id_Relacionado") Then
                            rbf = panel.Controls(n)
                            rbf.Checked = True
                            ' The sub-panel of the selected button is loaded with its own stored
                            ' values straight away. This is how the load descends through nested
                            ' panels.
                            mirar_valores_subtabla(Dataset.Tables(0).Rows(i).Item("Id_Relacionado"), tabla, panel, rbf.Checked)

                        End If
                    Else
                        If tipos = "System.Windows.Forms.CheckBox" Then

                            If panel.Controls(n).Tag = Dataset.Tables(0).Rows(i).Item("Id_Relacionado") Then


                                chk = panel.Controls(n)
                                chk.Checked = True

                                mirar_valores_subtabla(Dataset.Tables(0).Rows(i).Item("Id_Relacionado"), tabla, panel, chk.Checked)


                            End If
                        Else

                            ' Combos are handled like text boxes, both here and in salva_paneles,
                            ' through the common Control.Text.
                            If tipos = "System.Windows.Forms.TextBox" OrElse tipos = "controles.control_combo_flat" Then
                                If panel.Controls(n).Tag = Dataset.Tables(0).Rows(i).Item("Id_Relacionado") Then
                                    cntrl = panel.Controls(n)
                                    cntrl.Text = Dataset.Tables(0).Rows(i).Item("Valor")

                                End If
                            End If
                        End If

                    End If
                End If

            Next
        Next

    End Sub
#Region "metodos subpanele para carga valores"
    ''' <summary>
    ''' Finds the sub-table of id from the first matching catalog row and locates its sibling panel
    ''' by a case-insensitive name match. It loads that panel's stored values recursively through
    ''' carga_valores, then shows it or pushes it back.
    ''' </summary>
    Public Sub mirar_valores_subtabla(ByVal id As String, ByVal tabla As String, ByVal panel As Object, ByVal checked As Boolean)
        Dim Query As String
        Dim Dataset As DataSet
        Dim sTabla As String
        Dim tabla_idioma As String = tabla & "idioma"
        Dim subtabla_nueva As String = tabla
        Query = "Select * from " & tabla_idioma
        acceso_bd.conexion = oConn_Cat
        Dataset = acceso_bd.ejecuta_consulta(Query, error_txt)

        If error_txt <> "" Then
            tabla_idioma = tabla & "Txt"
            Query = "Select * from " & tabla_idioma
            Dataset = acceso_bd.ejecuta_consulta(Query, error_txt)
        End If
        If Dataset.Tables(0).Columns.Contains("idioma") Then
            Query = "Select Tabla from " & tabla_idioma & " where id = " & id & " and idioma = " & idioma
            Dataset = acceso_bd.ejecuta_consulta(Query, error_txt)
        Else
            Dataset = acceso_bd.ejecuta_consulta("Select Tabla from " & tabla_idioma & " where id = " & id, error_txt)
        End If

        ' Only the first matching row is used here, whereas the event-driven lookups keep the last
        ' one.
        If Dataset.Tables(0).Rows.Count > 0 Then
            Try
                sTabla = Dataset.Tables(0).Rows(0).Item("Tabla")
                If sTabla = "No" Then
                    sTabla = ""
                Else
                    subtabla_nueva = sTabla
                    sTabla = tabla & sTabla & "_"
                End If
            Catch ex As Exception
                sTabla = ""
            End Try
        End If

        If sTabla <> "" Then

            Dim panel_nuevo As controles.Panel_des
            For i As Integer = 0 To panel.Parent.Controls.Count - 1
                If LCase(panel.Parent.Controls(i).Name) = LCase(panel.Name & "_" & subtabla_nueva) Then
                    panel_nuevo = panel.Parent.Controls(i)

                    Exit For
                End If
            Next


            ' Values are loaded whether or not the parent control is selected, so a hidden
            ' sub-panel still holds its stored data.
            carga_valores(panel_nuevo, sTabla)
            If checked Then

                panel_nuevo.Visible = True
                panel_nuevo.BringToFront()
                panel_nuevo.mostrar_des()
            Else
                ' Hiding here calls SendToBack and ocultar_des but does not clear Visible, unlike
                ' the event-driven paths.
                panel_nuevo.SendToBack()
                panel_nuevo.ocultar_des()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Re-applies every radio button's current state in panel, directly or one container down, to
    ''' its sub-panel through mirar_subtabla_radiobutton. Check boxes are skipped. Type names are
    ''' compared in lower case.
    ''' </summary>
    Public Sub comprobar_valores(ByVal panel As Object, ByVal tabla As String)

        For n As Integer = 0 To panel.Controls.Count - 1

            Select Case LCase(panel.controls(n).GetType().ToString())
                Case "system.windows.forms.checkbox"
                    Continue For
                Case "controles.control_radio_flat"

                    mirar_subtabla_radiobutton(panel.controls(n).tag, tabla, panel, panel.controls(n).checked)


                Case "controles.groupb"
                    For j As Integer = 0 To panel.controls(n).controls.count - 1


                        Select Case LCase(panel.controls(n).controls(j).GetType().ToString())
                            Case "controles.control_radio_flat"
                                mirar_subtabla_radiobutton(panel.controls(n).controls(j).tag, tabla, panel, panel.controls(n).controls(j).checked)

                        End Select


                    Next
            End Select
        Next

    End Sub


#End Region

#Region "cosas subpaneles"
    ''' <summary>
    ''' Shared by radio Click and by the check box text-area click. When the sender is selected, it
    ''' brings its sub-panel to the front without changing any state. The owning panel and the key
    ''' are resolved exactly as in radiobutton_Click.
    ''' </summary>
    Public Sub TraerSubpanelOFrente(ByVal Sender As Object, ByVal e As EventArgs)
        ' Clicks on an unselected control do nothing. Radio buttons raise Click after they become
        ' selected, so a first click still raises the panel.
        If Sender.checked = False Then Exit Sub

        Dim name As String = Sender.name
        Dim clave As String

        Try

            clave = name.Substring(name.IndexOf("_") + 1, 3)

        Catch ex As Exception
            clave = ""
        End Try

        If Sender.parent.tag Is Nothing Then
            If Not Sender.parent Is Nothing Then
                Dim padre As Object
                If Sender.parent.GetType().ToString() = "controles.Panel_des" Then
                    padre = Sender.parent
                Else
                    padre = Sender.parent.parent
                End If

                TraerOFrente(padre, padre.sTabla, Sender, clave)
            End If
        Else
            Dim indice As Integer = Sender.parent.tag

            If Not paneles_control(indice).panel Is Nothing Then
                If paneles_control(indice).panel.Name = Sender.parent.name Or paneles_control(indice).panel.Name = Sender.parent.parent.name Then
                    Dim padre As Object = paneles_control(indice).panel
                    TraerOFrente(padre, paneles_control(indice).tabla, Sender, clave)
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same search as mira_controles_rb_click, including the key test for buttons inside
    ''' containers, but it ends in PonherSubpanelEnriba, which only changes z-order.
    ''' </summary>
    Public Sub TraerOFrente(ByVal panel As Object, ByVal tabla As String, ByVal sender As Object, ByVal clave As String)
        For j As Integer = 0 To panel.Controls.Count - 1
            If panel.Controls(j).Name = sender.name And panel.Controls(j).Tag = sender.tag Then
                PonherSubpanelEnriba(sender.tag, tabla, panel, sender.checked)
                Exit For
            End If
            If panel.Controls(j).GetType().ToString() = "controles.Groupb" Then
                For n As Integer = 0 To panel.Controls(j).Controls.Count - 1
                    If panel.Controls(j).Controls(n).Name = sender.name And panel.Controls(j).Controls(n).Tag = sender.tag Then
                        If LCase(tabla).IndexOf(clave) > 0 Then
                            PonherSubpanelEnriba(sender.tag, tabla, panel, sender.checked)
                            Exit Sub
                        End If
                    End If
                Next
            End If
        Next
    End Sub
    ''' <summary>
    ''' Resolves the sub-table for id the same way as mirar_subtabla_radiobutton and brings the
    ''' sibling panel to the front. Visibility and size are left untouched, so a hidden panel stays
    ''' hidden.
    ''' </summary>
    Public Sub PonherSubpanelEnriba(ByVal id As String, ByVal tabla As String, ByVal panel As Object, ByVal check As Boolean)
        Dim Query As String
        Dim Dataset As DataSet
        Dim sTabla As String
        Dim subtabla_nueva As String
        Dim tabla_idioma = tabla & "idioma"
        acceso_bd.conexion = oConn_Cat
        Try

            subtabla_nueva = tabla
            Query = "Select * from " & tabla_idioma

            Dataset = acceso_bd.ejecuta_consulta(Query, error_txt)

            If error_txt <> "" Then
                tabla_idioma = tabla & "Txt"
                Query = "Select * from " & tabla_idioma
                Dataset = acceso_bd.ejecuta_consulta(Query, error_txt)
            End If

            If Dataset.Tables(0).Columns.Contains("idioma") Then
                Query = "Select Tabla from " & tabla_idioma & " where id = " & id & " and idioma = " & idioma
                Dataset = acceso_bd.ejecuta_consulta(Query, error_txt)
            Else
                Dataset = acceso_bd.ejecuta_consulta("Select Tabla from " & tabla_idioma & " where id = " & id, error_txt)
            End If

            Dim fila As Integer

            'Por cada fila
            For fila = 0 To Dataset.Tables(0).Rows.Count - 1
                Try
                    sTabla = Dataset.Tables(0).Rows(fila).Item("Tabla")
                    If sTabla = "No" Then
                        sTabla = ""
                    Else
                        subtabla_nueva = sTabla
                        sTabla = tabla & sTabla & "_"
                    End If

                Catch ex As Exception

                    sTabla = ""

                End Try
            Next

            If sTabla <> "" Then
                Dim panel_nuevo As controles.Panel_des
                For i As Integer = 0 To panel.Parent.Controls.Count - 1
                    If panel.Parent.Controls(i).Name = panel.Name & "_" & subtabla_nueva Then

                        panel_nuevo = panel.Parent.Controls(i)

                        Exit For
                    End If
                Next
                panel_nuevo.BringToFront()

            End If
        Catch ex As OleDbException
            error_txt = ex.ErrorCode.ToString() & ": " & ex.Message
        End Try
    End Sub
#End Region


#Region "salvar "
    ''' <summary>
    ''' Writes the panel's current state to &lt;tabla&gt;Val. Radio buttons and check boxes go
    ''' through graba_radio and graba_check, which also descend into their sub-panels. Text boxes
    ''' and combos get one row each, holding Valor.
    ''' </summary>
    Public Sub salva_paneles(ByVal panel As Windows.Forms.Panel, ByVal tabla As String)
        Dim Query As String
        Dim Dataset As DataSet
        Try


            ' Only direct children and one container level are visited. Sub-panels are siblings,
            ' not children, so they are reached only through the grabar_subnivel calls.
            For i As Integer = 0 To panel.Controls.Count - 1
                Select Case panel.Controls(i).GetType().ToString()
                    Case "controles.Groupb"
                        For j As Integer = 0 To panel.Controls(i).Controls.Count - 1
                            If panel.Controls(i).Controls(j).GetType().ToString() = "controles.control_radio_flat" Then
                                graba_radio(panel.Controls(i).Controls(j), tabla, panel)
                            End If
                            If panel.Controls(i).Controls(j).GetType().ToString() = "System.Windows.Forms.TextBox" Then
                                Dim texto As TextBox = panel.Controls(i).Controls(j)
                                acceso_bd.conexion = oConn_P
                                ' Upsert in two steps: look for a row with this Tag, then update
                                ' it or insert one.
                                Query = " Select * from " & tabla & "Val" & " where  Id_Relacionado=" & panel.Controls(i).Controls(j).Tag
                                Dataset = acceso_bd.ejecuta_consulta(Query, error_txt)

                                If Dataset.Tables(0).Rows.Count > 0 Then
                                    ' Any double quote in the text is doubled so the value stays
                                    ' inside the quoted literal. For example, the text a"b is
                                    ' stored from the literal "a""b".
                                    Query = "update  " & tabla & "Val  SET  Id_Relacionado=" & panel.Controls(i).Controls(j).Tag & " ,Valor=""" & Replace(panel.Controls(i).Controls(j).Text, """", """""") & """" & "  where  Id_Relacionado=" & panel.Controls(i).Controls(j).Tag
                                    ' Each statement overwrites error_txt with the accessor's
                                    ' result, so after the loop it reflects only the last write.
                                    error_txt = acceso_bd.ejecuta_actualizacion(Query)
                                Else
                                    Query = "insert into " & tabla & "Val (Id_Relacionado,Valor) values (" & panel.Controls(i).Controls(j).Tag & ",""" & Replace(panel.Controls(i).Controls(j).Text, """", """""") & """" & ")"

                                    error_txt = acceso_bd.ejecuta_actualizacion(Query)
                                End If
                            End If
                        Next
                    Case "controles.control_radio_flat"
                        graba_radio(panel.Controls(i), tabla, panel)

                    Case "System.Windows.Forms.CheckBox"
                        graba_check(panel.Controls(i), tabla, panel)
                    Case "System.Windows.Forms.TextBox", "controles.control_combo_flat"

                        ' Same upsert as the container branch, applied to a control placed
                        ' directly on the panel.
                        Dim texto As Control = panel.Controls(i)
                        acceso_bd.conexion = oConn_P

                        Query = " Select * from " & tabla & "Val" & " where  Id_Relacionado=" & panel.Controls(i).Tag
                        Dataset = acceso_bd.ejecuta_consulta(Query, error_txt)

                        If Dataset.Tables(0).Rows.Count > 0 Then
                            Query = "update  " & tabla & "Val  SET  Id_Relacionado=" & panel.Controls(i).Tag & " ,Valor=""" & Replace(panel.Controls(i).Text, """", """""") & """" & "  where Id_Relacionado=" & panel.Controls(i).Tag
                            error_txt = acceso_bd.ejecuta_actualizacion(Query)
                        Else
                            Query = "insert into " & tabla & "Val (Id_Relacionado,Valor) values (" & panel.Controls(i).Tag & ",""" & Replace(panel.Controls(i).Text, """", """""") & """" & ")"
                            error_txt = acceso_bd.ejecuta_actualizacion(Query)
                        End If

                End Select
            Next
        Catch ex As Exception
            error_txt = ex.Message
        End Try

    End Sub
    ''' <summary>
    ''' A selected button keeps or gets a row with an empty Valor, and its sub-panel is saved
    ''' through grabar_subnivel. A cleared button has its row deleted, and its sub-panel is not
    ''' visited, so rows saved there earlier remain.
    ''' </summary>
    Public Sub graba_radio(ByVal radio As control_radio_flat, ByVal tabla As String, ByVal panel As Windows.Forms.Panel)
        acceso_bd.conexion = oConn_P
        With radio
            Dim Query As String
            Dim Dataset As DataSet
            If .Checked Then
                Query = " Select * from " & tabla & "Val" & " where Id_Relacionado=" & radio.Tag
                Dataset = acceso_bd.ejecuta_consulta(Query, error_txt)
                If Dataset.Tables(0).Rows.Count > 0 Then
                    ' The update only rewrites Id_Relacionado with its own value, so an existing
                    ' row is kept as it is.
                    Query = "update  " & tabla & "Val  SET  Id_Relacionado=" & radio.Tag & " where Id_Relacionado=" & radio.Tag
                    error_txt = acceso_bd.ejecuta_actualizacion(Query)
                Else
                    ' The doubled quotes produce an empty quoted string, so a new row stores Valor
                    ' as "".
                    Query = "insert into " & tabla & "Val (Id_Relacionado,Valor) values (" & radio.Tag & ",""""" & ")"
                    error_txt = acceso_bd.ejecuta_actualizacion(Query)
                End If
                grabar_subnivel(.Tag, tabla, panel)
            Else
                Query = "delete from  " & tabla & "Val  where  Id_Relacionado=" & radio.Tag
                error_txt = acceso_bd.ejecuta_actualizacion(Query)
            End If
        End With
    End Sub
    ''' <summary>
    ''' Same storage rule as graba_radio, a row when checked and none when unchecked. Here
    ''' grabar_subnivel runs in both cases, so the check box's sub-panel is rewritten even when the
    ''' box is cleared.
    ''' </summary>
    Public Sub graba_check(ByVal check As CheckBox, ByVal tabla As String, ByVal panel As Windows.Forms.Panel)
        Dim check_ As CheckBox = check
        Dim Query As String
        acceso_bd.conexion = oConn_P
        If check_.Checked Then
            Query = " Select * from " & tabla & "Val" & " where Id_Relacionado=" & check_.Tag
            Dim Dataset As DataSet = acceso_bd.ejecuta_consulta(Query, error_txt)
            If Dataset.Tables(0).Rows.Count > 0 Then
                Query = "update  " & tabla & "Val  SET  Id_Relacionado=" & check_.Tag & " where Id_Relacionado=" & check_.Tag
                error_txt = acceso_bd.ejecuta_actualizacion(Query)
            Else
                Query = "insert into " & tabla & "Val (Id_Relacionado,Valor) values (" & check_.Tag & ",""""" & ")"
                error_txt = acceso_bd.ejecuta_actualizacion(Query)
            End If
        Else
            Query = "delete from  " & tabla & "Val  where Id_Relacionado=" & check_.Tag
            error_txt = acceso_bd.ejecuta_actualizacion(Query)
        End If
        grabar_subnivel(check_.Tag, tabla, panel)
    End Sub
    ''' <summary>
    ''' Resolves the sub-table of id from the first catalog row and finds the sibling panel by a
    ''' case-insensitive name. It saves that panel recursively with salva_paneles under the
    ''' sub-table prefix. It has no handler of its own, so failures propagate to the salva_paneles
    ''' catch of the caller.
    ''' </summary>
    Public Sub grabar_subnivel(ByVal id As String, ByVal tabla As String, ByVal panel As Windows.Forms.Panel)
        Dim Query As String
        Dim Dataset As DataSet
        Dim sTabla As String
        Dim subtabla_nueva As String
        Dim tabla_idioma = tabla & "idioma"
        acceso_bd.conexion = oConn_Cat
        subtabla_nueva = tabla

        Query = "Select * from " & tabla_idioma

        Dataset = acceso_bd.ejecuta_consulta(Query, error_txt)

        If error_txt <> "" Then
            tabla_idioma = tabla & "Txt"
            Query = "Select * from " & tabla_idioma
            Dataset = acceso_bd.ejecuta_consulta(Query, error_txt)
        End If


        If Dataset.Tables(0).Columns.Contains("idioma") Then
            Query = "Select Tabla from " & tabla_idioma & " where id = " & id & " and idioma = " & idioma
            Dataset = acceso_bd.ejecuta_consulta(Query, error_txt)
        Else
            Dataset = acceso_bd.ejecuta_consulta("Select Tabla from " & tabla_idioma & " where id = " & id, error_txt)
        End If

        If Dataset.Tables(0).Rows.Count > 0 Then
            Try
                sTabla = Dataset.Tables(0).Rows(0).Item("Tabla")
                If sTabla = "No" Then
                    sTabla = ""
                Else
                    subtabla_nueva = sTabla
                    sTabla = tabla & sTabla & "_"
                End If
            Catch ex As Exception
                sTabla = ""
            End Try
        End If

        If sTabla <> "" Then
            Dim panel_nuevo As Windows.Forms.Panel
            For i As Integer = 0 To panel.Parent.Controls.Count - 1
                If LCase(panel.Parent.Controls(i).Name) = LCase(panel.Name & "_" & subtabla_nueva) Then
                    panel_nuevo = panel.Parent.Controls(i)
                    Exit For
                End If
            Next
            salva_paneles(panel_nuevo, sTabla)
        End If
    End Sub
#End Region
#End Region
#End Region

    ''' <summary>
    ''' Re-labels controls that already exist for the current idioma and tipo_obra, and, when
    ''' Redimensionado is True, restacks them top to bottom. It descends into nested Panels,
    ''' containers and sub-panel siblings. Each control with a matching Tag gets its caption, the
    ''' Tahoma 10 font and the Texto_xml Name. With Redimensionado False, positions and container
    ''' heights are kept.
    ''' </summary>
    Public Sub cargar_idioma_en_paneles(ByRef panel As Windows.Forms.Control, ByVal tabla As String, Optional ByVal Redimensionado As Boolean = True)
        Dim control As Windows.Forms.Control
        Dim fin_panel As Integer = 0
        Dim alto_total As Integer = 0
        Dim ControlesSeleccionados() As Windows.Forms.Control
        Dim tabla_idioma As String = tabla & "idioma"
        Dim subtabla_txt As String = ""
        Dim controles As Windows.Forms.Control.ControlCollection = panel.Controls()
        Dim cont_final As Integer = 0
        Dim primero As Boolean = True
        ' Copies the non-null children into an array that can be reordered without touching the
        ' panel's own Controls collection.
        For i As Integer = 0 To controles.Count - 1
            If Not controles(i) Is Nothing Then
                ReDim Preserve ControlesSeleccionados(cont_final)
                ControlesSeleccionados(cont_final) = controles(i)
                cont_final += 1
            End If
        Next
        ' cont_final becomes the last index, or -1 for an empty panel. In that case the method
        ' does nothing at all, error_txt included.
        cont_final -= 1

        If cont_final >= 0 Then

            ' Selection sort by Y, so controls are visited top to bottom regardless of collection
            ' order. Ys 50, 10, 30 become 10, 30, 50.
            For n As Integer = 0 To cont_final
                Dim minimo As Windows.Forms.Control = ControlesSeleccionados(n)
                Dim cambio As Integer = n
                For i As Integer = n + 1 To cont_final
                    If minimo.Location.Y > ControlesSeleccionados(i).Location.Y Then
                        minimo = ControlesSeleccionados(i)
                        cambio = i
                    End If
                Next
                If cambio <> n Then
                    ControlesSeleccionados(cambio) = ControlesSeleccionados(n)
                    ControlesSeleccionados(n) = minimo
                End If
            Next
            ' Inside a container, stacking starts at 10 when the top control is a radio button,
            ' matching the offset crea_radiobutton leaves, and at 0 otherwise. Anywhere else it
            ' starts at the top control's current Y.
            If panel.GetType().Name = "Groupb" And ControlesSeleccionados.Length > 0 Then

                If ControlesSeleccionados(0).GetType().ToString() = "controles.control_radio_flat" Then
                    fin_panel = 10
                    alto_total = 10
                Else
                    fin_panel = 0
                    alto_total = 0
                End If
            Else
                fin_panel = ControlesSeleccionados(0).Location.Y
            End If
            Me.error_txt = ""

            Try
                'SACAR EL TEXTO DE ARRIBA ABAJO DE TODOS LOS CONTROLES QUE PEUDAN TENERLO
                Dim Query As String
                Dim Dataset As DataSet

                Query = "Select * from " & tabla_idioma
                acceso_bd.conexion = oConn_Cat
                Dataset = acceso_bd.ejecuta_consulta(Query, error_txt)

                If error_txt <> "" Then
                    tabla_idioma = tabla & "Txt"
                    Query = "Select * from " & tabla_idioma
                    Dataset = acceso_bd.ejecuta_consulta(Query, error_txt)
                End If
                'Filtrar por idioma
                'no mirar los controles que no son no necesarios
                If Dataset.Tables(0).Columns.Contains("idioma") And Dataset.Tables(0).Columns.Contains("tipo_obra") And Not tipo_obra Is Nothing Then
                    ' Same four-way filter as carga_panel_form, so the relabelled rows match the
                    ' rows the panel was built from.
                    Query = "Select * from " & tabla_idioma & " where ((tipo_obra  not like ""%" & Replace(tipo_obra, """", """""") & "%"") or (tipo_obra is null) or (tipo_obra='')) and (idioma = " & idioma & ")"
                    Dataset = acceso_bd.ejecuta_consulta(Query, error_txt)

                ElseIf Dataset.Tables(0).Columns.Contains("idioma") And Not Dataset.Tables(0).Columns.Contains("tipo_obra") Then
                    Query = "Select * from " & tabla_idioma & " where idioma = " & idioma
                    Dataset = acceso_bd.ejecuta_consulta(Query, error_txt)
                ElseIf Not Dataset.Tables(0).Columns.Contains("idioma") And Dataset.Tables(0).Columns.Contains("tipo_obra") And Not tipo_obra Is Nothing Then
                    Query = "Select * from " & tabla_idioma & " where (tipo_obra  not like ""%" & Replace(tipo_obra, """", """""") & "%"") or (tipo_obra is null) or (tipo_obra='')"
                    Dataset = acceso_bd.ejecuta_consulta(Query, error_txt)
                ElseIf Dataset.Tables(0).Columns.Contains("idioma") And Dataset.Tables(0).Columns.Contains("tipo_obra") And tipo_obra Is Nothing Then
                    Query = "Select * from " & tabla_idioma & " where idioma = " & idioma
                    Dataset = acceso_bd.ejecuta_consulta(Query, error_txt)
                End If

                If error_txt = "" Then
                    Dim xml As String
                    Dim IdTextos As String
                    Dim Etiquetas As String
                    Dim fila As Integer
                    ' Each control is matched against the rows in order, and every Exit For below
                    ' stops at the first row that settles it. Containers, nested Panels and text
                    ' boxes are handled before the Tag test, and a nested Panel is recursed into
                    ' once for each row.
                    For i As Integer = 0 To ControlesSeleccionados.Length - 1
                        'Por cada fila
                        For fila = 0 To Dataset.Tables(0).Rows.Count - 1
                            Try
                                Etiquetas = Dataset.Tables(0).Rows(fila).Item("Texto_Form")
                            Catch ex As Exception
                                Etiquetas = ""
                            End Try
                            Try
                                IdTextos = Dataset.Tables(0).Rows(fila).Item("id")
                            Catch ex As Exception
                                error_txt = ex.Message
                            End Try

                            Try
                                subtabla_txt = Dataset.Tables(0).Rows(fila).Item("Tabla")
                            Catch ex As Exception
                                error_txt = ex.Message
                            End Try
                            Try
                                xml = Dataset.Tables(0).Rows(fila).Item("Texto_xml")
                            Catch ex As Exception
                                error_txt = ex.Message
                            End Try
                            control = ControlesSeleccionados(i)
                            Dim nombre As String = control.Name
                            If control.GetType().Name = "Panel" Then
                                ' A nested Panel (exact type name, not Panel_des) is relabelled
                                ' recursively with the last three characters of its name appended
                                ' to the table prefix. "pnl_abc" gives tabla & "abc_". A name
                                ' shorter than three characters throws, and the outer catch
                                ' records it.
                                cargar_idioma_en_paneles(control, tabla & nombre.Substring(nombre.Length - 3) & "_", Redimensionado)
                            Else
                                If control.GetType().Name = "Groupb" Then
                                    ' Containers get a 10-pixel gap, except when first in the
                                    ' panel. Each is moved to the running position before its
                                    ' contents are relabelled, and the position is reapplied
                                    ' afterwards.
                                    If Not primero Then fin_panel += 10
                                    primero = False
                                    If Redimensionado Then control.Location = New System.Drawing.Point(control.Location.X, fin_panel)
                                    Dim pos As System.Drawing.Point = control.Location
                                    cargar_idioma_en_paneles(control, tabla, Redimensionado)
                                    fin_panel = fin_panel + control.Height
                                    control.Location = pos
                                    Exit For
                                Else


                                    ' Text boxes have no catalog caption of their own. They are
                                    ' only moved under the current position, so a label that
                                    ' precedes its text box stays above it.
                                    If control.GetType().ToString() = "System.Windows.Forms.TextBox" Then

                                        If Redimensionado Then control.Location = New System.Drawing.Point(control.Location.X, fin_panel)
                                        fin_panel = fin_panel + control.Height
                                        primero = False
                                        Exit For
                                    End If

                                    ' The catalog row whose id equals this control's Tag supplies
                                    ' its text. A label that is not first gets the same 5-pixel
                                    ' gap crea_textbox put before it.
                                    If control.Tag = IdTextos Then
                                        control.Font = New Font("Tahoma", 10)
                                        If control.GetType().ToString() = "System.Windows.Forms.Label" And Not primero Then
                                            fin_panel = fin_panel + 5
                                        End If
                                        primero = False
                                        add_texto_to_control(control, Etiquetas)
                                        ' alto_total sums only the captioned controls, so a
                                        ' container's new height ignores text boxes.
                                        alto_total = alto_total + control.Height
                                        If Redimensionado Then control.Location = New System.Drawing.Point(control.Location.X, fin_panel)
                                        fin_panel = fin_panel + control.Height
                                        ' The Name is replaced with this idioma's Texto_xml, which
                                        ' keeps the Name and Tag matching done by the click
                                        ' handlers consistent after a switch.
                                        control.Name = xml
                                        ' A Tabla value other than "No" names a sibling sub-panel,
                                        ' panel.Name & "_" & value, which is relabelled
                                        ' recursively with its own prefix.
                                        If subtabla_txt <> "No" Then
                                            For j As Integer = 0 To panel.Parent.Controls.Count - 1
                                                If panel.Parent.Controls(j).Name = panel.Name & "_" & subtabla_txt Then
                                                    cargar_idioma_en_paneles(panel.Parent.Controls(j), tabla & subtabla_txt & "_", Redimensionado)
                                                    Exit For
                                                End If
                                            Next
                                        End If
                                        Exit For
                                    End If
                                End If
                            End If
                        Next
                    Next
                End If

                ' A container is resized to fit its captioned controls plus 5 pixels. For a
                ' radio-first container with two 24-pixel buttons, that is 10 + 48 + 5 = 63.
                If panel.GetType().Name = "Groupb" Then
                    If Redimensionado Then panel.Height = alto_total + 5
                End If
                panel.Refresh()
            Catch ex As Exception
                error_txt = ex.Message
            End Try

        End If
    End Sub

    ''' <summary>
    ''' Sets the text, and for labels and check boxes first grows the height to fit the wrapped
    ''' lines. A label gets font height × lines + 2 and a check box font height × lines + 6. Other
    ''' control types keep their height. A 16-pixel font over three lines gives a label height of
    ''' 50.
    ''' </summary>
    Public Sub add_texto_to_control(ByRef ctrl As Windows.Forms.Control, ByVal texto As String)
        If ctrl.GetType().ToString() = "System.Windows.Forms.Label" Then
            ctrl.Height = ctrl.Font.Height * num_lineas(ctrl, texto) + 2

        Else
            If ctrl.GetType().ToString() = "System.Windows.Forms.CheckBox" Then
                ctrl.Height = ctrl.Font.Height * num_lineas(ctrl, texto) + 6
            End If
        End If
        ctrl.Text = texto

    End Sub

    ''' <summary>
    ''' Estimates how many lines texto needs at the control's current width by greedy word wrapping
    ''' with MeasureString. It needs the control's window handle for CreateGraphics. Check boxes
    ''' lose 19 pixels of width to the box, while labels and any other type use the full width.
    ''' </summary>
    Public Function num_lineas(ByVal ctrl As Windows.Forms.Control, ByVal texto As String) As Integer
        Dim max_width As Integer
        Dim left As Integer
        Dim g As Graphics = ctrl.CreateGraphics()
        Dim s_lines() As String
        Dim linea As String
        Dim lin As Integer

        If ctrl.GetType().ToString() = "System.Windows.Forms.Label" Then
            left = 0
        Else
            If ctrl.GetType().ToString() = "System.Windows.Forms.CheckBox" Then
                left = 19
            End If
        End If
        max_width = ctrl.Width - left

        ' Split into separate lines.
        s_lines = texto.Trim().Split(" ")

        ' Add the lines.
        lin = 1
        ' Words are added one at a time. When the line including the new word gets wider than
        ' max_width, a new line is counted and starts with that word. An empty or single-word text
        ' gives 1.
        For i As Integer = 0 To s_lines.Length - 1
            ' linea starts as Nothing, and VB concatenation treats that as "", so the first word
            ' needs no special case.
            linea += s_lines(i)
            If (max_width < g.MeasureString(linea, ctrl.Font).Width()) Then
                lin += 1
                ' Only the overflowing word moves to the new line. One word wider than max_width
                ' alone therefore still counts as a single line.
                linea = s_lines(i) & " "
            Else
                linea += " "
            End If
        Next i
        ' The Graphics object from CreateGraphics is released here, once the line count is known.
        g.Dispose()

        Return lin


    End Function
End Class
