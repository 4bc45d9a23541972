' Builds the building book for a project by merging generated RTF files through Word automation.
' Crear_proxecto reads sections and documents from the catalogue connection and keeps only those
' that match the current work type and college. It takes each document's state from the project
' connection and from whether its generated RTF exists, and stores everything, with its
' ListViewItems, in Proxectos(0). The list views show those same items, so the check marks the
' user changes are what the merge reads later. The generate button requires a checked, already
' created document; monta_memoria then opens Word and builds the cover, Merge_arquivos inserts
' cover, introduction and checked documents and saves the book, and pecha_word quits Word and
' clears Version.
Imports Tipos_de_datos.Enumerados
Imports Tipos_de_datos.Estructuras
Imports OleDb
Imports Acceso_datos
Imports System.IO
Imports System.Text
Imports System.Xml
Imports System.Runtime.InteropServices
Imports word97
Imports word2000
Imports word2002
Imports word2003
Imports Utilidades_crear_memorias
Imports Idiomas.IdiomasUtilidades
Imports Idiomas.IdiomasVariables
Imports funciones.funciones

Partial Public Class Form_crear_libro_edificio
    Inherits formulario_resx.form_resx

#Region " Código generado por el Diseñador de Windows Forms "

    ''' <summary>
    ''' Leaves the three connections as Nothing, while Crear_proxecto and montar_xml query through
    ''' oConn_cat and oConn_P, so those queries depend on the constructor below.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'El Diseñador de Windows Forms requiere esta llamada.
        InitializeComponent()
    End Sub

    Public Sub New(ByVal oConnCat As OleDbConnection, ByVal oConnP As OleDbConnection, ByVal oConnG As OleDbConnection)
        MyBase.New()


        ' oConn_cat serves the catalogue tables (the section table, Documentos, tabla_portada),
        ' oConn_P the project tables (estados, datos_proyecto, Datos_Agentes), and oConn_G is only
        ' handed on to abrir_portada here.
        oConn_cat = oConnCat
        oConn_P = oConnP
        oConn_G = oConnG


        'El Diseñador de Windows Forms requiere esta llamada.
        InitializeComponent()

        'Agregar cualquier inicialización después de InitializeComponent()

    End Sub

    Public Overrides Sub recargar_formulario()
        'controlamos el dato Id_Idioma y ponemos los controles en el idioma adecuado
        recargar_idioma()
        ' Open when the language changes, its lists are built again in it.
        If Proxectos(0).lista_seccions IsNot Nothing Then
            Inicializar_proxectos()
            ' Cargar_proxecto clears both list views and hides the document panel before adding
            ' the rebuilt items, so nothing in the previous language stays on screen; check marks
            ' the user changed are replaced by the states recomputed from the database and files.
            Cargar_proxecto(0)
        End If
    End Sub
    ''' <summary>
    ''' Runs on Load and on every reload, so the help control's text follows the current language
    ''' through the crear_memoria_01 message key.
    ''' </summary>
    Private Sub recargar_idioma()
        'Los mensajes
        Ctrl_interrogacion_01.mensaxe = mostrar_mensaje("crear_memoria_01", False, MsgBoxStyle.Information, "")
    End Sub

#End Region
#Region "Declaraciones"

    Public oConn_cat As OleDbConnection
    Public oConn_P As OleDbConnection
    Public oConn_G As OleDbConnection
    Public ruta_proxecto As String
    Public id_proyecto As Integer
    ''' <summary>
    ''' A single project slot; index 0 is the only position the form uses. Its section and document
    ''' arrays are erased when nothing qualifies, which Cargar_proxecto and
    ''' Comprobar_estado_boton_generar_documento test for.
    ''' </summary>
    Private Proxectos(0) As crear_memoria_proxecto
    ''' <summary>
    ''' List colours by document state: cor_rematado for state 2, cor_grabado for state 1,
    ''' cor_xerado when the generated RTF exists without state 1 or 2, and cor_negro when the
    ''' generated RTF is missing.
    ''' </summary>
    Dim cor_rematado As Color = Color.Green
    Dim cor_grabado As Color = Color.Orange
    Dim cor_xerado As Color = Color.FromArgb(128, 128, 255)
    Dim cor_negro As Color = Color.Black
    Dim funciones As New funciones.funciones
    ''' <summary>
    ''' Both are compared as their integer text against the comma lists in the TIPO_OBRA and
    ''' colexios columns, so a change takes effect only when Crear_proxecto runs again.
    ''' </summary>
    Public Tipo_de_obra As Tipo_de_obras = Tipo_de_obras.RESIDENCIAL_PLURIFAMILIAR
    Public Tipo_de_colexio As Colegios_arquitectos = Colegios_arquitectos.PORTUGAL
    ''' <summary>
    ''' One field per Word interop generation; at most one holds an instance at a time, and
    ''' pecha_word quits and clears whichever is set.
    ''' </summary>
    Private word_97 As word97.ApplicationClass
    Private word_2000 As word2000.Application
    Private word_2003 As word2003.Application
    Private word_XPDll As word2002.Application
    Private word_2007 As Microsoft.Office.Interop.Word.Application
    ''' <summary>
    ''' Empty means no Word instance is open; monta_memoria probes for Word only when it is empty,
    ''' and pecha_word resets it.
    ''' </summary>
    Private Version As String = ""
    ''' <summary>
    ''' Late-bound reference to the live instance, used by Merge_arquivos through With oWORD so the
    ''' same calls work on any generation.
    ''' </summary>
    Private oWORD As Object
    Private _no_existe_word As Boolean = False
    ''' <summary>
    ''' Each document path plus this suffix names the generated RTF that the merge inserts and whose
    ''' presence marks a document as created.
    ''' </summary>
    Private _extension As String = "_gen.rtf"

#End Region
#Region "funcionalidades generales del programa"

    ''' <summary>
    ''' Picks the saved book's suffix from the lowercased language name: "espanol" gives "_esp",
    ''' "galego" gives "_gal", and any other language leaves the result unset, which concatenates as
    ''' no suffix. Merge_arquivos and boton_memoria both build the path with it, so they name the
    ''' same file.
    ''' </summary>
    Private Function get_ext_rtf() As String

        Select Case LCase(idioma)
            Case "espanol"
                get_ext_rtf = "_esp"
            Case "galego"
                get_ext_rtf = "_gal"
            Case Else
        End Select
    End Function

    ''' <summary>
    ''' Rebuilds the only project from the catalogue table Documentos_libro_del_edificio, named with
    ''' the form_aviso_libro_del_edificio message; it is called on Load and on a language reload.
    ''' </summary>
    Public Sub Inicializar_proxectos()
        Proxectos(0) = Crear_proxecto(mostrar_mensaje("form_aviso_libro_del_edificio", False, MsgBoxStyle.Information, ""), "Documentos_libro_del_edificio")
    End Sub
    ''' <summary>
    ''' Returns a project whose seccions and lista_seccions run in parallel, as do documentos and
    ''' lista_documentos inside each section, index for index. A section is kept only if at least
    ''' one document passes the filters and has a Documentos row in the current language; a query
    ''' error in mensaxe drops that section, and an error in the first query leaves the arrays
    ''' unset.
    ''' </summary>
    Private Function Crear_proxecto(ByVal nombre As String, ByVal taboa As String) As crear_memoria_proxecto

        Dim oAccess As New Acceso_datos.Acceso_datos
        Dim oAccess2 As New Acceso_datos.Acceso_datos

        Dim mensaxe As String
        Dim sSql As String
        Dim rs_seccions As DataSet
        Dim rs_documentos As DataSet
        Dim rs_estados As DataSet
        Dim k_seccions As Integer
        Dim m_seccions As Integer
        Dim lonxitude_seccions As Integer
        Dim n_documentos As Integer
        Dim lonxitude_documentos As Integer
        Dim menu_seccion As String
        Dim ts As String()
        Dim colexio, tipos_obra As String
        Dim switch_break As Boolean
        Dim con_autor As Integer

        Crear_proxecto.nome_proxecto = nombre
        Crear_proxecto.seleccionado = False
        oAccess.conexion = oConn_cat
        oAccess2.conexion = oConn_P

        ' DISTINCT over MENU and ORDEN yields one row per menu and order pair; the menu value
        ' becomes both the section's Tag and the message key for its shown name.
        sSql = "SELECT DISTINCT MENU, ORDEN FROM " & taboa & " ORDER BY orden"

        rs_seccions = oAccess.ejecuta_consulta(sSql, mensaxe)

        If mensaxe = "" Then

            lonxitude_seccions = rs_seccions.Tables(0).Rows.Count
            ' k_seccions is the last filled slot, kept apart from the row index m_seccions because
            ' a section without documents gives its slot back.
            k_seccions = -1
            If lonxitude_seccions > 0 Then
                ReDim Crear_proxecto.seccions(0 To lonxitude_seccions - 1)
                ReDim Crear_proxecto.lista_seccions(0 To lonxitude_seccions - 1)

                For m_seccions = 0 To lonxitude_seccions - 1

                    k_seccions = k_seccions + 1
                    ' The arrays are sized to all rows first and then resized each pass to
                    ' 0..k_seccions, so the section after a dropped one reuses its slot. For
                    ' example, with three menus where the second has no documents, k goes to 0,
                    ' then to 1 and back to 0, then to 1, leaving two sections.
                    ReDim Preserve Crear_proxecto.seccions(0 To k_seccions)
                    ReDim Preserve Crear_proxecto.lista_seccions(0 To k_seccions)

                    menu_seccion = CStr(rs_seccions.Tables(0).Rows(m_seccions).Item("menu"))
                    Crear_proxecto.seccions(k_seccions).Tag = menu_seccion
                    Crear_proxecto.seccions(k_seccions).nome_seccion = mostrar_mensaje(menu_seccion, False, MsgBoxStyle.Information, "")

                    'Rellenamos a listview de seccions
                    Crear_proxecto.lista_seccions(k_seccions) = New ListViewItem
                    Crear_proxecto.lista_seccions(k_seccions).Text = Crear_proxecto.seccions(k_seccions).nome_seccion
                    'rellenamolos os documentos que contén esa sección

                    sSql = "SELECT * FROM " & taboa & " WHERE menu = '" & Replace(menu_seccion, "'", "''") & "' ORDER BY orden_memoria"
                    ' Single quotes in the menu are doubled so the value stays one SQL string
                    ' literal; a menu d'obra is sent as 'd''obra'.
                    rs_documentos = oAccess.ejecuta_consulta(sSql, mensaxe)

                    If mensaxe = "" Then
                        lonxitude_documentos = rs_documentos.Tables(0).Rows.Count
                        n_documentos = -1
                        ' n_documentos counts accepted documents only, so once a row is skipped a
                        ' document's index in documentos differs from its row index con_autor.
                        switch_break = False

                        If lonxitude_documentos > 0 Then
                            ReDim Crear_proxecto.seccions(k_seccions).documentos(0 To lonxitude_documentos - 1)
                            ReDim Crear_proxecto.seccions(k_seccions).lista_documentos(0 To lonxitude_documentos - 1)


                            For con_autor = 0 To lonxitude_documentos - 1

                                ' Both columns hold comma lists of enum values; an empty cell
                                ' places no restriction on the row.
                                tipos_obra = FixNull(rs_documentos.Tables(0).Rows(con_autor).Item("TIPO_OBRA"))
                                colexio = FixNull(rs_documentos.Tables(0).Rows(con_autor).Item("colexios"))

                                If tipos_obra <> "" Then
                                    ts = tipos_obra.Split(","c)
                                    ' The row passes only if the list holds the exact text of the
                                    ' integer value: if the work type casts to 3, "1,3" passes and
                                    ' "1,4" does not. Entries are not trimmed, so "1, 3" holds "
                                    ' 3", which does not match.
                                    If Array.IndexOf(ts, CInt(Me.Tipo_de_obra).ToString) > -1 Then
                                        switch_break = True
                                    Else
                                        switch_break = False
                                    End If
                                Else
                                    switch_break = True
                                End If

                                ' The college list is checked only after the work type passed, so
                                ' both lists must accept the row.
                                If switch_break = True Then
                                    If colexio <> "" Then
                                        ts = colexio.Split(","c)
                                        If Array.IndexOf(ts, CInt(Me.Tipo_de_colexio).ToString) > -1 Then
                                            switch_break = True
                                        Else
                                            switch_break = False
                                        End If
                                    Else
                                        switch_break = True
                                    End If
                                End If

                                If switch_break Then

                                    ' A Documents row for this form in the current language is
                                    ' required; without one the document is left out even though
                                    ' it passed the filters.
                                    sSql = CStr("SELECT * FROM Documentos WHERE Id_form = " & rs_documentos.Tables(0).Rows(con_autor).Item("Id_form") & " AND Id_Idioma = " & idiomaToInt())

                                    rs_estados = oAccess.ejecuta_consulta(sSql, mensaxe)
                                    If mensaxe = "" Then
                                        If rs_estados.Tables(0).Rows.Count > 0 Then
                                            n_documentos = n_documentos + 1
                                            Crear_proxecto.seccions(k_seccions).documentos(n_documentos).Id = rs_estados.Tables(0).Rows(0).Item("Id_form")
                                            Crear_proxecto.seccions(k_seccions).documentos(n_documentos).nome_documento = rs_estados.Tables(0).Rows(0).Item("titulo")
                                            ' The path is ruta_proxecto, dir_archivo, a separator
                                            ' and nom_archivo, with no extension; _extension is
                                            ' appended wherever the generated file is tested or
                                            ' inserted.
                                            Crear_proxecto.seccions(k_seccions).documentos(n_documentos).ruta_documento = ruta_proxecto & rs_estados.Tables(0).Rows(0).Item("dir_archivo") & IO.Path.DirectorySeparatorChar & rs_estados.Tables(0).Rows(0).Item("nom_archivo")

                                            'Rellenamos a listview de documentos da seccion
                                            Crear_proxecto.seccions(k_seccions).lista_documentos(n_documentos) = New ListViewItem
                                            Crear_proxecto.seccions(k_seccions).lista_documentos(n_documentos).Text = Crear_proxecto.seccions(k_seccions).documentos(n_documentos).nome_documento

                                            'Actualizamos en pantalla se ten datos
                                            sSql = CStr("SELECT * FROM estados WHERE Id_form = " & rs_documentos.Tables(0).Rows(con_autor).Item("Id_form") & " AND Id_Idioma = " & idiomaToInt())
                                            ' The saved state comes from the project connection,
                                            ' while the title and path above came from the
                                            ' catalogue.
                                            rs_estados = oAccess2.ejecuta_consulta(sSql, mensaxe)
                                            If mensaxe = "" Then
                                                If rs_estados.Tables(0).Rows.Count > 0 Then
                                                    Crear_proxecto.seccions(k_seccions).documentos(n_documentos).estado_documento = rs_estados.Tables(0).Rows(0).Item("estado")
                                                    ' States 2 and 1 mark the document created and
                                                    ' checked, each with its own colour; any other state
                                                    ' counts as created only if the generated RTF
                                                    ' exists.
                                                    Select Case Crear_proxecto.seccions(k_seccions).documentos(n_documentos).estado_documento
                                                        Case 2
                                                            Crear_proxecto.seccions(k_seccions).lista_documentos(n_documentos).ForeColor = cor_rematado
                                                            Crear_proxecto.seccions(k_seccions).lista_documentos(n_documentos).Checked = True
                                                            Crear_proxecto.seccions(k_seccions).documentos(n_documentos).foi_creado = True
                                                        Case 1
                                                            Crear_proxecto.seccions(k_seccions).lista_documentos(n_documentos).ForeColor = cor_grabado
                                                            Crear_proxecto.seccions(k_seccions).lista_documentos(n_documentos).Checked = True
                                                            Crear_proxecto.seccions(k_seccions).documentos(n_documentos).foi_creado = True
                                                        Case Else
                                                            If IO.File.Exists(Crear_proxecto.seccions(k_seccions).documentos(n_documentos).ruta_documento & _extension) Then
                                                                Crear_proxecto.seccions(k_seccions).documentos(n_documentos).estado_documento = 0
                                                                Crear_proxecto.seccions(k_seccions).lista_documentos(n_documentos).ForeColor = cor_xerado
                                                                Crear_proxecto.seccions(k_seccions).lista_documentos(n_documentos).Checked = True
                                                                Crear_proxecto.seccions(k_seccions).documentos(n_documentos).foi_creado = True
                                                            End If
                                                    End Select
                                                    ' Whatever the state, a missing generated RTF resets
                                                    ' the document to state 0, black, unchecked and not
                                                    ' created, so a recorded state alone never makes a
                                                    ' document mergeable.
                                                    If Not IO.File.Exists(Crear_proxecto.seccions(k_seccions).documentos(n_documentos).ruta_documento & _extension) Then
                                                        Crear_proxecto.seccions(k_seccions).documentos(n_documentos).estado_documento = 0
                                                        Crear_proxecto.seccions(k_seccions).lista_documentos(n_documentos).ForeColor = cor_negro
                                                        Crear_proxecto.seccions(k_seccions).lista_documentos(n_documentos).Checked = False
                                                        Crear_proxecto.seccions(k_seccions).documentos(n_documentos).foi_creado = False

                                                    End If
                                                Else

                                                    ' With no state row, the generated file alone
                                                    ' decides between created (cor_xerado, checked) and
                                                    ' not created (cor_negro, unchecked).
                                                    If IO.File.Exists(Crear_proxecto.seccions(k_seccions).documentos(n_documentos).ruta_documento & _extension) Then
                                                        Crear_proxecto.seccions(k_seccions).documentos(n_documentos).estado_documento = 0
                                                        Crear_proxecto.seccions(k_seccions).lista_documentos(n_documentos).ForeColor = cor_xerado
                                                        Crear_proxecto.seccions(k_seccions).lista_documentos(n_documentos).Checked = True
                                                        Crear_proxecto.seccions(k_seccions).documentos(n_documentos).foi_creado = True
                                                    Else
                                                        Crear_proxecto.seccions(k_seccions).documentos(n_documentos).estado_documento = 0
                                                        Crear_proxecto.seccions(k_seccions).lista_documentos(n_documentos).ForeColor = cor_negro
                                                        Crear_proxecto.seccions(k_seccions).lista_documentos(n_documentos).Checked = False
                                                        Crear_proxecto.seccions(k_seccions).documentos(n_documentos).foi_creado = False
                                                    End If
                                                End If

                                            Else 'Non existe fichero
                                                ' When the state query reports an error, the
                                                ' generated file decides exactly as when no state
                                                ' row exists.
                                                If IO.File.Exists(Crear_proxecto.seccions(k_seccions).documentos(n_documentos).ruta_documento & _extension) Then
                                                    Crear_proxecto.seccions(k_seccions).documentos(n_documentos).estado_documento = 0
                                                    Crear_proxecto.seccions(k_seccions).lista_documentos(n_documentos).ForeColor = cor_xerado
                                                    Crear_proxecto.seccions(k_seccions).lista_documentos(n_documentos).Checked = True
                                                    Crear_proxecto.seccions(k_seccions).documentos(n_documentos).foi_creado = True
                                                Else
                                                    Crear_proxecto.seccions(k_seccions).documentos(n_documentos).estado_documento = 0
                                                    Crear_proxecto.seccions(k_seccions).lista_documentos(n_documentos).ForeColor = cor_negro
                                                    Crear_proxecto.seccions(k_seccions).lista_documentos(n_documentos).Checked = False
                                                    Crear_proxecto.seccions(k_seccions).documentos(n_documentos).foi_creado = False

                                                End If
                                            End If
                                        End If

                                    End If
                                End If

                            Next
                            ' The arrays were sized to the full row count, so they are trimmed
                            ' here to the documents that passed the filter and have a title in the language. For example, with
                            ' 5 rows and 3 matches, n_documentos is 2 and the arrays shrink to
                            ' 0..2.
                            If n_documentos >= 0 Then
                                ReDim Preserve Crear_proxecto.seccions(k_seccions).documentos(0 To n_documentos)
                                ReDim Preserve Crear_proxecto.seccions(k_seccions).lista_documentos(0 To n_documentos)
                            Else
                                Erase Crear_proxecto.seccions(k_seccions).documentos
                                Erase Crear_proxecto.seccions(k_seccions).lista_documentos
                                ' The section gives its slot back; the trim below then shrinks the
                                ' arrays to the previous section, or is skipped when none is left.
                                k_seccions = k_seccions - 1
                                n_documentos = -1
                            End If
                        Else
                            Erase Crear_proxecto.seccions(k_seccions).documentos
                            Erase Crear_proxecto.seccions(k_seccions).lista_documentos
                            k_seccions = k_seccions - 1
                        End If
                    Else
                        Erase Crear_proxecto.seccions(k_seccions).documentos
                        Erase Crear_proxecto.seccions(k_seccions).lista_documentos
                        k_seccions = k_seccions - 1
                    End If

                    ' Trims both section arrays to the kept sections after every menu row, which
                    ' also discards a dropped section's slot.
                    If k_seccions > -1 Then
                        ReDim Preserve Crear_proxecto.seccions(0 To k_seccions)
                        ReDim Preserve Crear_proxecto.lista_seccions(0 To k_seccions)
                        'non temos claro se queremos coller todas as seccions ou so aquelas que teñon
                        'documentos
                        Crear_proxecto.seccions(k_seccions).seleccionado = False
                    End If

                Next
                ' With every section dropped, both arrays are erased so callers see Nothing rather
                ' than empty arrays.
                If k_seccions = -1 Then
                    Erase Crear_proxecto.lista_seccions
                    Erase Crear_proxecto.seccions
                End If
            Else
                Erase Crear_proxecto.lista_seccions
                Erase Crear_proxecto.seccions
            End If
        Else
            'Mensaxe
        End If


    End Function
    Private Sub lb_cierra_form_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb_cierra_form.Click
        Me.Close()
    End Sub


#End Region


    ''' <summary>
    ''' Shows the documents of the selected section, or leaves the document list empty and the panel
    ''' hidden when nothing is selected.
    ''' </summary>
    Private Sub lst_seccions_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lst_seccions.SelectedIndexChanged

        Dim k, pai As Integer
        Dim des As String = ""
        Dim cod As String = ""
        ' The panel is hidden first so it never shows the previous section while the selection
        ' changes.
        If Me.TransPanel2.Visible Then
            Me.TransPanel2.ocultar_des()
            Me.TransPanel2.Visible = False
        End If
        If lst_seccions.SelectedItems Is Nothing Then
            pai = -1
        Else
            If lst_seccions.SelectedItems.Count > 0 Then
                pai = lst_seccions.SelectedIndices.Item(0)
            Else
                pai = -1
            End If

        End If

        'Ver si esta seleccionado
        lst_documentos_seccion.Items.Clear()
        ' pai indexes Proxectos(0).seccions directly, which holds because Cargar_proxecto fills
        ' lst_seccions from lista_seccions in the same order.
        If pai > -1 Then
            Me.TransPanel2.mostrar_des()
            Me.TransPanel2.Visible = True

            lbl_titulo_seccion.Text = Proxectos(0).seccions(pai).nome_seccion

            'Cargar documentos da sección seleccionada
            For k = 0 To Proxectos(0).seccions(pai).lista_documentos.Length - 1
                ' The stored ListViewItems themselves are added, so checking an item here changes
                ' the Checked value that Merge_arquivos and
                ' Comprobar_estado_boton_generar_documento read. The Clear above detaches the
                ' previous section's items so they can be shown again later.
                lst_documentos_seccion.Items.Add(Proxectos(0).seccions(pai).lista_documentos(k))
            Next

        End If

    End Sub

    ''' <summary>
    ''' Order matters: Inicializar_proxectos must fill Proxectos(0) before Cargar_proxecto(0) reads
    ''' it.
    ''' </summary>
    Private Sub Form_memoria_visado_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'codigo para as tres linguas
        recargar_idioma()
        Inicializar_proxectos()
        'Por defecto seleccionamos o primeiro proxecto
        Cargar_proxecto(0)
        Me.TransPanel1.mostrar_des()
        Me.TransPanel1.Visible = True


    End Sub

    ''' <summary>
    ''' Generation runs only if at least one document is both created and checked; otherwise the
    ''' crear_memoria_02 message is shown.
    ''' </summary>
    Private Sub btn_Crear_proxecto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Crear_proxecto.Click

        'Verifica que hai algo escoyito
        If Not Comprobar_estado_boton_generar_documento() Then
            mostrar_mensaje("crear_memoria_02", True, MsgBoxStyle.Information, "")
        Else
            boton_memoria()
        End If


    End Sub

#Region "Funcions relacionadas con word"


    ''' <summary>
    ''' Quits whichever Word instance is set and ignores any error from Quit, so one failing
    ''' instance does not stop the others from being closed.
    ''' </summary>
    Private Sub pecha_word()


        If Not word_97 Is Nothing Then
            Try
                word_97.Quit()
                word_97 = Nothing
            Catch ex As Exception

            End Try
        End If
        If Not word_2000 Is Nothing Then
            Try
                word_2000.Quit()
                word_2000 = Nothing
            Catch ex As Exception

            End Try
        End If
        If Not word_XPDll Is Nothing Then
            Try
                word_XPDll.Quit()
                word_XPDll = Nothing
            Catch ex As Exception

            End Try
        End If
        If Not word_2003 Is Nothing Then
            Try
                word_2003.Quit()
                word_2003 = Nothing
            Catch ex As Exception

            End Try
        End If
        If Not word_2007 Is Nothing Then
            Try
                word_2007.Quit()
                word_2007 = Nothing
            Catch ex As Exception

            End Try
        End If
        ' Clearing Version makes the next monta_memoria probe for Word again.
        Version = ""

    End Sub


    ''' <summary>
    ''' Refills the section list for project pos, of which only 0 exists, and empties the document
    ''' list; the section list stays empty when the project has no sections.
    ''' </summary>
    Private Sub Cargar_proxecto(ByVal pos As Integer)
        Dim x As Integer

        lst_seccions.Items.Clear()
        ' Mono's Clear raises no SelectedIndexChanged, whose handler hides the section's panel.
        TransPanel2.ocultar_des()
        TransPanel2.Visible = False
        lst_documentos_seccion.Items.Clear()

        If Not Proxectos(pos).lista_seccions Is Nothing Then
            For x = 0 To Proxectos(pos).lista_seccions.Length - 1
                Me.lst_seccions.Items.Add(Proxectos(pos).lista_seccions(x))
            Next x
        End If

    End Sub


    ''' <summary>
    ''' Opens Word if none is open, optionally builds the cover, merges the book through
    ''' Merge_arquivos and quits Word afterwards; errors inside the merge's own Try are caught
    ''' there, so this cleanup still runs for them.
    ''' </summary>
    Private Sub monta_memoria(ByVal con_portada As Boolean)
        'Eu aqui partia a memoria
        Dim nProxecto As crear_memoria_proxecto
        Dim portada_xerada As Boolean
        Dim DirApp As String

        ' The probe tries each interop generation from newest to oldest and keeps the first that
        ' can be created, putting its name in Version and its instance in oWORD.
        If Version = "" Then
            Try

                word_2007 = New Microsoft.Office.Interop.Word.ApplicationClass
                Version = "2007"
                oWORD = word_2007

            Catch ex As Exception

                Try
                    word_2003 = New word2003.ApplicationClass
                    Version = "2003"
                    oWORD = word_2003

                Catch ex2 As COMException
                    Try

                        word_XPDll = New word2002.ApplicationClass
                        Version = "XP"
                        oWORD = word_XPDll

                    Catch ex3 As Exception
                        Try

                            word_2000 = New word2000.ApplicationClass
                            Version = "2000"
                            oWORD = word_2000

                        Catch ex4 As COMException
                            Try
                                word_97 = New word97.ApplicationClass
                                Version = "97"
                                oWORD = word_97
                            Catch ex5 As COMException
                                ' When no generation can be created the flag is set and nothing is
                                ' merged or saved.
                                _no_existe_word = True
                                Exit Sub
                            End Try

                        End Try

                    End Try

                End Try

            End Try
        End If
        'Ruta actual

        DirApp = System.IO.Directory.GetCurrentDirectory
        Me.Refresh()
        portada_xerada = False
        ' generar_portada returns whether the cover was produced, and that result, not
        ' con_portada, tells Merge_arquivos to insert the cover file.
        If con_portada Then
            portada_xerada = generar_portada()
            Me.Refresh()
        End If
        'Ver cal seleccionou e cal non

        nProxecto = Proxectos(0)

        Merge_arquivos(portada_xerada, nProxecto, Version)
        pecha_word()
    End Sub

    ''' <summary>
    ''' Starts a document from memoria\templates\T2.dot under the current directory, inserts the
    ''' optional cover and memoria\blanco.rtf, sets the margins, adds the introduction and then
    ''' every checked, created document, updates the fields and saves the book as RTF under 01
    ''' Memoria. An error inside the main Try is shown in a message and the book is not saved.
    ''' </summary>
    Private Sub Merge_arquivos(ByVal con_portada As Boolean, ByVal proxecto As crear_memoria_proxecto, ByVal version_word As String)

        Dim objDoc As Object
        Dim myRange As Object
        Dim des As String = ""
        Dim dir As String = System.IO.Directory.GetCurrentDirectory

        If Not oWORD Is Nothing Then

            ' The version string is read before pecha_word quits the instance. "8.0" maps to
            ' 97, "9.0" to 2000, "10.0" to XP, "11.0" to 2003 and "12.0" or newer to 2007.
            des = oWORD.version
            oWORD = Nothing
            pecha_word()
            ' Example: a version of "16.0" has Val 16, above 12, and is handled as "12.0"; "12.0"
            ' itself is not above 12 and matches directly. Any other value creates no new instance
            ' here.
            Select Case If(Val(des) > 12, "12.0", des)
                Case "8.0"
                    word_97 = New word97.ApplicationClass
                    version_word = "97"
                    oWORD = word_97
                    objDoc = New word97.DocumentClass
                    myRange = word97.WdStoryType.wdMainTextStory
                Case "9.0"

                    word_2000 = New word2000.ApplicationClass
                    version_word = "2000"
                    oWORD = word_2000
                    objDoc = New word2000.DocumentClass
                    myRange = word2000.WdStoryType.wdMainTextStory

                Case "11.0"

                    word_2003 = New word2003.ApplicationClass
                    version_word = "2003"
                    oWORD = word_2003
                    objDoc = New word2003.DocumentClass
                    myRange = word2003.WdStoryType.wdMainTextStory
                Case "10.0"

                    word_XPDll = New word2002.ApplicationClass
                    version_word = "XP"
                    oWORD = word_XPDll
                    objDoc = New word2002.DocumentClass
                    myRange = word2002.WdStoryType.wdMainTextStory

                Case "12.0"
                    word_2007 = New Microsoft.Office.Interop.Word.ApplicationClass
                    version_word = "2007"
                    oWORD = word_2007
                    objDoc = New Microsoft.Office.Interop.Word.DocumentClass
                    myRange = Microsoft.Office.Interop.Word.WdStoryType.wdMainTextStory
            End Select
        End If

        ' When the block above ran, this picks the same instance and values again; when oWORD was
        ' Nothing on entry, version_word alone chooses the instance.
        Select Case version_word

            Case "97"
                oWORD = word_97
                objDoc = New word97.DocumentClass
                myRange = word97.WdStoryType.wdMainTextStory
            Case "2000"

                oWORD = word_2000
                objDoc = New word2000.DocumentClass
                myRange = word2000.WdStoryType.wdMainTextStory
            Case "XP"
                oWORD = word_XPDll
                objDoc = New word2002.DocumentClass
                myRange = word2002.WdStoryType.wdMainTextStory

            Case "2003"

                oWORD = word_2003
                objDoc = New word2003.DocumentClass
                myRange = word2003.WdStoryType.wdMainTextStory
            Case "2007"

                oWORD = word_2007
                objDoc = New Microsoft.Office.Interop.Word.DocumentClass
                myRange = Microsoft.Office.Interop.Word.WdStoryType.wdMainTextStory
        End Select

        ' Calls through oWORD and objDoc are late-bound because both are typed Object, so the same
        ' code drives every Word generation.
        With oWORD
            Try
                ' Word runs hidden, so while the book is built the user sees only the form's wait
                ' cursor.
                .Visible = False

                'Facemos unha versión inicial vacía
                Dim source As String = dir & "\memoria\templates\T2.dot"
                Dim nNomeDocumento As Object
                Dim saltoPaxina As Object
                Dim indice As Object
                Dim documento_portada As Object
                nNomeDocumento = source
                documento_portada = False
                indice = 0
                saltoPaxina = True

                Try
                    ' The second argument is NewTemplate, so False opens an ordinary document
                    ' based on T2.dot. If Add fails, the Catch below shows it and saves nothing.
                    objDoc = .Documents.Add(nNomeDocumento, documento_portada)
                Catch ex_doc As Exception
                    ' Passes the Add error on to the outer Catch, which reports it.
                    Throw
                End Try

                Dim fich_portada As String
                Dim dir_portada As String
                Me.Cursor = Cursors.WaitCursor

                ' The cover is tabla_portada entry 9 in the current language; it is inserted only
                ' if its .rtf exists and is followed by a page break (Word break type 7).
                If con_portada Then

                    fich_portada = funciones.get_fichero_rtf(9, idiomaToInt(), oConn_cat, "tabla_portada")
                    dir_portada = funciones.get_directorio_rtf(9, idiomaToInt(), oConn_cat, "tabla_portada")
                    If File.Exists(ruta_proxecto & IO.Path.DirectorySeparatorChar & dir_portada & IO.Path.DirectorySeparatorChar & fich_portada & ".rtf") Then

                        .Selection.InsertFile(ruta_proxecto & IO.Path.DirectorySeparatorChar & dir_portada & IO.Path.DirectorySeparatorChar & fich_portada & ".rtf", ConfirmConversions:=False)
                        .Selection.InsertBreak(7)

                    End If

                End If

                ' blanco.rtf is read from the process's current directory, not the project, and is
                ' inserted whether or not there is a cover.
                .Selection.InsertFile(dir & "\memoria\blanco.rtf", ConfirmConversions:=False)

                .Selection.StartOf(myRange)
                ' Word margins are in points, so the page gets 40 points at top, bottom and right
                ' and 30 on the left.
                With objDoc.PageSetup
                    .TopMargin = 40
                    .BottomMargin = 40
                    .LeftMargin = 30
                    .RightMargin = 40
                End With

                Dim oMissing As Object = System.Reflection.Missing.Value
                Dim name_template
                name_template = "normal.dot"
                Dim bStorage As Object = New Object
                bStorage = False
                Dim nFechaCambio As Object = New Object
                nFechaCambio = 0
                Dim nReconnectaPlantilla As Object = True
                Dim ext As String = get_ext_rtf()
                Dim index_portada As Integer = 0
                Dim fich_memoria As String
                Dim dire_memoria As String

                fich_memoria = funciones.get_fichero_rtf(Id_Form, idiomaToInt(), oConn_cat, "documentos")
                dire_memoria = funciones.get_directorio_rtf(Id_Form, idiomaToInt(), oConn_cat, "documentos")

                ' Creates memoria\libro_del_edificio under the project if it is missing, although
                ' the book itself is saved under 01 Memoria.
                If System.IO.Directory.Exists(ruta_proxecto & "\memoria\libro_del_edificio") = False Then
                    System.IO.Directory.CreateDirectory(ruta_proxecto & "\memoria\libro_del_edificio")
                End If

                Dim fich_libro As String
                Dim dire_libro As String
                fich_libro = funciones.get_fichero_rtf(6, idiomaToInt(), oConn_cat, "tabla_portada")
                dire_libro = funciones.get_directorio_rtf(6, idiomaToInt(), oConn_cat, "tabla_portada")

                ' Regenerates the introduction (tabla_portada entry 6) from the project data
                ' before the test below, so the inserted file reflects the current description,
                ' address and agents. If generation fails, genera_rtf only shows a message and the
                ' merge continues.
                xerar_intro(6)
                If File.Exists(ruta_proxecto & IO.Path.DirectorySeparatorChar & dire_libro & IO.Path.DirectorySeparatorChar & fich_libro & _extension) Then
                    .Selection.InsertBreak(7)
                    .Selection.InsertFile(ruta_proxecto & IO.Path.DirectorySeparatorChar & dire_libro & IO.Path.DirectorySeparatorChar & fich_libro & _extension, ConfirmConversions:=False)
                End If


                Dim seccion As String
                Dim documento_marcado As Boolean


                'Montaxe do medio rtf

                For k As Integer = 0 To proxecto.seccions.Length - 1
                    ' Documents go in section order and then list order within each section, which
                    ' follows orden and orden_memoria from Crear_proxecto.
                    For m As Integer = 0 To proxecto.seccions(k).documentos.Length - 1
                        fich_memoria = proxecto.seccions(k).documentos(m).ruta_documento
                        seccion = proxecto.seccions(k).Tag
                        documento_marcado = proxecto.seccions(k).lista_documentos(m).Checked
                        ' foi_creado converted to Integer is -1 for True and 0 for False, and the
                        ' test below reads it as a Boolean again.
                        index_portada = proxecto.seccions(k).documentos(m).foi_creado
                        ' A document is inserted only when it has a path, is checked in its list
                        ' and was marked created, and only if its generated RTF still exists at
                        ' this moment.
                        If fich_memoria <> "" And documento_marcado And index_portada Then
                            If System.IO.File.Exists(fich_memoria & _extension) Then
                                .Selection.InsertFile(fich_memoria & _extension, ConfirmConversions:=False)
                            End If
                        End If
                        .Selection.StartOf(myRange)
                    Next
                Next

                ' Fields are updated once, after every insert, so their results reflect the whole
                ' merged content.
                objDoc.Fields.Update()
                ' With the language "galego", for example, the book is saved as
                ' memoria_libro_del_edificio_gal.rtf in the project's 01 Memoria folder, the same
                ' path boton_memoria reports.
                objDoc.SaveAs(ruta_proxecto & "\01 Memoria\" & "memoria_libro_del_edificio" & get_ext_rtf() & ".rtf")
                objDoc = Nothing


            Catch ex As Exception
                ' Exit Sub below skips the final cursor reset, leaving the arrow cursor; the Word
                ' instance stays open until monta_memoria calls pecha_word.
                Try
                    objDoc.dispose()
                Catch ex2 As Exception

                End Try
                Me.Cursor = Cursors.Arrow
                Idiomas.IdiomasUtilidades.mostrar_mensaxe(ex.Message, MsgBoxStyle.Exclamation, False)
                Exit Sub

            End Try
        End With

        Me.Cursor = Cursors.Default
    End Sub

#End Region


    Private Sub lst_seccions_ItemCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemCheckEventArgs) Handles lst_seccions.ItemCheck
        Dim pai As Integer

        If lst_seccions.SelectedItems.Count = 0 Then
            pai = -1
        Else
            pai = lst_seccions.SelectedIndices.Item(0)
        End If


    End Sub

#Region "Xestión da xeración da portada"
    ''' <summary>
    ''' Produces the generated RTF for tabla_portada entry id; Merge_arquivos calls it with 6 for
    ''' the introduction.
    ''' </summary>
    Private Sub xerar_intro(ByVal id As Integer)

        generar_rtf(id)
    End Sub

    ''' <summary>
    ''' Looks up the file and folder for id in the current language, removes the previous .xslt and
    ''' .xml, writes new XML from the project data, transforms it into the generated RTF and hides
    ''' both inputs again. SetAttributes throws on a missing file, so the last two lines need both
    ''' files to exist after genera_rtf.
    ''' </summary>
    Private Sub generar_rtf(ByVal id As Integer)

        Dim fich_portada As String
        Dim dir_portada As String
        fich_portada = funciones.get_fichero_rtf(id, idiomaToInt(), oConn_cat, "tabla_portada")
        dir_portada = funciones.get_directorio_rtf(id, idiomaToInt(), oConn_cat, "tabla_portada")

        If File.Exists(ruta_proxecto & dir_portada & "\" & fich_portada & ".xslt") Then
            System.IO.File.SetAttributes(ruta_proxecto & dir_portada & "\" & fich_portada & ".xslt", IO.FileAttributes.Normal)
            System.IO.File.Delete(ruta_proxecto & dir_portada & "\" & fich_portada & ".xslt")

        End If
        If File.Exists(ruta_proxecto & dir_portada & "\" & fich_portada & ".xml") Then
            System.IO.File.SetAttributes(ruta_proxecto & dir_portada & "\" & fich_portada & ".xml", IO.FileAttributes.Normal)
            System.IO.File.Delete(ruta_proxecto & dir_portada & "\" & fich_portada & ".xml")
        End If

        montar_xml(fich_portada, dir_portada)

        genera_rtf(fich_portada, dir_portada)
        System.IO.File.SetAttributes(ruta_proxecto & dir_portada & "\" & fich_portada & ".xslt", IO.FileAttributes.Hidden)
        System.IO.File.SetAttributes(ruta_proxecto & dir_portada & "\" & fich_portada & ".xml", IO.FileAttributes.Hidden)

    End Sub
    ''' <summary>
    ''' Writes the XML input for the transform: the first datos_proyecto row gives descripcion and
    ''' direccion, and the agents with id_tipo 4 are joined into one promotor text. Each value is
    ''' escaped with pasar_texto_a_texto_xml, and the file is overwritten in UTF-8.
    ''' </summary>
    Private Sub montar_xml(ByVal fichero As String, ByVal directorio As String)

        Dim oAccess As Acceso_datos.Acceso_datos
        Dim mensaxe As String
        Dim d_p, direccion As String
        Dim rs_datos_p, rs_agentes As DataSet
        Dim nomi As String
        Dim m_MotCal_inst As Integer
        Dim file As System.IO.StreamWriter
        Dim linea As String
        mensaxe = ""

        oAccess = New Acceso_datos.Acceso_datos
        oAccess.conexion = oConn_P
        rs_datos_p = oAccess.ejecuta_consulta("select * from datos_proyecto", mensaxe)
        If mensaxe = "" Then
            If rs_datos_p.Tables(0).Rows.Count > 0 Then
                d_p = funciones.FixNull(rs_datos_p.Tables(0).Rows(0).Item("descripcion"))
                direccion = funciones.FixNull(rs_datos_p.Tables(0).Rows(0).Item("direccion"))
            End If
        End If


        rs_agentes = oAccess.ejecuta_consulta("SELECT * FROM Datos_Agentes where id_tipo=4", mensaxe)

        If mensaxe = "" Then
            If rs_agentes.Tables(0).Rows.Count > 0 Then
                ' Each name is Nombre, two spaces and Apellido; the first stands alone, middle
                ' ones follow ", " and the last follows the conjuncion_Y message. Three agents
                ' give "A  B, C  D", the conjunction and then "E  F"; two give only the
                ' conjunction between them.
                For m_MotCal_inst = 0 To rs_agentes.Tables("tabla").Rows.Count - 1

                    If m_MotCal_inst = 0 Then nomi = nomi & FixNull(rs_agentes.Tables("tabla").Rows(m_MotCal_inst).Item("Nombre")) & "  " & FixNull(rs_agentes.Tables("tabla").Rows(m_MotCal_inst).Item("Apellido"))

                    If m_MotCal_inst > 0 And m_MotCal_inst <> rs_agentes.Tables("tabla").Rows.Count - 1 Then nomi = nomi & ", " & FixNull(rs_agentes.Tables("tabla").Rows(m_MotCal_inst).Item("Nombre")) & "  " & FixNull(rs_agentes.Tables("tabla").Rows(m_MotCal_inst).Item("Apellido"))

                    If m_MotCal_inst > 0 And m_MotCal_inst = rs_agentes.Tables("tabla").Rows.Count - 1 Then nomi = nomi & mostrar_mensaje("conjuncion_Y", False) & FixNull(rs_agentes.Tables("tabla").Rows(m_MotCal_inst).Item("Nombre")) & "  " & FixNull(rs_agentes.Tables("tabla").Rows(m_MotCal_inst).Item("Apellido"))

                Next
            End If
        End If

        If System.IO.Directory.Exists(ruta_proxecto & directorio) = False Then
            System.IO.Directory.CreateDirectory(ruta_proxecto & directorio)
        End If

        file = New IO.StreamWriter(ruta_proxecto & directorio & "\" & fichero & ".xml", False, System.Text.Encoding.UTF8)

        linea = "<?xml version=" & Chr(34) & "1.0" & Chr(34) & " encoding=" & Chr(34) & "UTF-8" & Chr(34) & " ?>"

        ' genera_rtf loads its stylesheet by path, and XslTransform does not follow this
        ' processing instruction.
        linea = linea & "<?xml-stylesheet href=" & Chr(34) & "24-NBE_CT-79KG.xslt" & Chr(34) & " type=" & Chr(34) & "text/xsl" & Chr(34) & "?><informe>"

        linea = linea & "<descripcion>"
        linea = linea & Global.funciones.clase_xml.pasar_texto_a_texto_xml(d_p)
        linea = linea & "</descripcion>"
        linea = linea & "<direccion>"
        linea = linea & Global.funciones.clase_xml.pasar_texto_a_texto_xml(direccion)
        linea = linea & "</direccion>"
        linea = linea & "<promotor>"
        linea = linea & Global.funciones.clase_xml.pasar_texto_a_texto_xml(nomi)
        linea = linea & "</promotor>"
        ' The declaration, the instruction and the three filled elements go out as one line, and
        ' the closing informe tag as a second.
        file.WriteLine(linea)
        file.WriteLine("</informe>")

        file.Close()

    End Sub
    ''' <summary>
    ''' Calls gen_xslt, then applies the project's .xslt to the .xml, writes fichero plus _extension
    ''' in the system default encoding and passes that file to Quitar_marcas_en_RTF. Errors appear
    ''' in message boxes and are not rethrown, so the merge that called it goes on.
    ''' </summary>
    Private Sub genera_rtf(ByVal fichero As String, ByVal directorio As String)

        Dim dir As String = System.IO.Directory.GetCurrentDirectory.ToString
        funciones.gen_xslt(fichero & ".rtf", directorio, fichero, ruta_proxecto, dir)

        ' Definimos el documento XML
        Dim xmlDocument As New XmlDocument
        ' With no resolver, Load fetches no external DTD or entity referenced by the XML.
        xmlDocument.XmlResolver = Nothing

        dir = System.IO.Directory.GetCurrentDirectory.ToString

        ' Definimos las XML y XSL 

        Try
            ' If loading fails, the message is shown and the transform still runs on the empty
            ' document.
            xmlDocument.Load(ruta_proxecto & directorio & IO.Path.DirectorySeparatorChar & fichero & ".xml")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try

        Dim writer As XmlTextWriter

        ' Establecemos la salida: fichero , string , consola , response
        Dim xlstTrans As New System.Xml.Xsl.XslTransform

        Try
            writer = New XmlTextWriter(ruta_proxecto & directorio & IO.Path.DirectorySeparatorChar & fichero & _extension, System.Text.Encoding.Default)
            xlstTrans.Load(ruta_proxecto & directorio & IO.Path.DirectorySeparatorChar & fichero & ".xslt")
            xlstTrans.Transform(xmlDocument, Nothing, writer, Nothing)
            writer.Close()
            ' Runs only after the writer is closed, so it works on the complete output file.
            Quitar_marcas_en_RTF(ruta_proxecto & directorio & IO.Path.DirectorySeparatorChar & fichero & _extension)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly)
        End Try

    End Sub

#End Region
#Region "Xestión da portada"

    ''' <summary>
    ''' Returns True as soon as one document is both created and checked in its list view, and False
    ''' when there are no sections or none qualifies; generation is guarded by it.
    ''' </summary>
    Private Function Comprobar_estado_boton_generar_documento() As Boolean


        Dim i, j As Integer

        If Proxectos Is Nothing Then
            Comprobar_estado_boton_generar_documento = False
            Exit Function
        End If

        If Proxectos(0).seccions Is Nothing Then
            Comprobar_estado_boton_generar_documento = False
            Exit Function
        End If

        For i = 0 To Proxectos(0).seccions.Length - 1
            ' Crear_proxecto erases documentos and lista_documentos together, so testing one
            ' covers both.
            If Not Proxectos(0).seccions(i).lista_documentos Is Nothing Then
                For j = 0 To Proxectos(0).seccions(i).documentos.Length - 1
                    If Proxectos(0).seccions(i).documentos(j).foi_creado And Proxectos(0).seccions(i).lista_documentos(j).Checked Then
                        Comprobar_estado_boton_generar_documento = True
                        Exit Function

                    End If

                Next
            End If
        Next

        Comprobar_estado_boton_generar_documento = False

    End Function

#End Region


    ''' <summary>Composes the building book and tells where it was saved.</summary>
    Private Sub boton_memoria()
        ' True asks monta_memoria for the cover; avisar_documento_creado receives the same path
        ' that Merge_arquivos saves to.
        monta_memoria(True)
        avisar_documento_creado(Me, "libro_del_edificio", ruta_proxecto & "\01 Memoria\" & "memoria_libro_del_edificio" & get_ext_rtf() & ".rtf")
    End Sub

    ''' <summary>The building book's cover is id 9 of tabla_portada.</summary>
    Private Function generar_portada() As Boolean
        ' Receives all three connections; its Boolean result decides whether Merge_arquivos
        ' inserts the cover.
        Return abrir_portada(Me, 9, ruta_proxecto, oConn_cat, oConn_P, oConn_G)
    End Function

    Private Sub Ctrl_informacion_01_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ctrl_informacion_01.Click
        amosar_lenda(Me)
    End Sub
End Class
