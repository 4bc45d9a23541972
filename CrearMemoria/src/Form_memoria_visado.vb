' Lets the user pick a project type with three radio buttons, lists the visa headings for that
' type from the catalogue connection, and shows, for a selected heading, its linked report
' documents coloured by their state. On the create button it builds one rich-text document per
' ticked heading by inserting report parts into a Word template. carga_ds_datos fills ds_xeral
' once on Load, and both the detail list and genera_proyecto filter that table in memory. Every
' query goes through the shared accesoBD, whose conexion is switched before each call, and each
' call overwrites error_txt, which later steps test. monta_memoria creates the Word instance,
' pecha_word releases it, and Version records which interop class is live.
Imports System.Runtime.InteropServices

Partial Public Class Form_memoria_visado
    Inherits formulario_resx.form_resx
    ''' <summary>
    ''' Catalogue connection used by the heading loaders and carga_ds_datos; oConn_P is used only by
    ''' comprueba_estado.
    ''' </summary>
    Dim oConn_cat As OleDb.OleDbConnection
    Dim oConn_P As OleDb.OleDbConnection
    Dim oConn_G As OleDb.OleDbConnection
    ''' <summary>
    ''' Prefix joined with no separator added: before dir_archivo for source paths, and before the
    ''' output folder when saving. With the folder "\01 Memoria", a root D:\p gives D:\p\01 Memoria.
    ''' </summary>
    Public ruta_proxecto As String
    Dim accesoBD As New Acceso_datos.Acceso_datos
    ''' <summary>
    ''' Error slot that accesoBD.ejecuta_consulta fills on every query. A result is used only when
    ''' this is empty, and because every query overwrites it, a failure in comprueba_estado also
    ''' blocks the next check that reads it.
    ''' </summary>
    Dim error_txt As String = ""
    Dim sSql As String = ""

    Dim funciones As New funciones.funciones
    ''' <summary>
    ''' Joined heading, report-part and title rows, loaded once on Load and then filtered with
    ''' DataTable.Select by both the selection handler and genera_proyecto.
    ''' </summary>
    Dim ds_xeral As DataSet

    ''' <summary>
    ''' Normally at most one of these holds a live application. Version names which one, and
    ''' pecha_word quits each one that is set.
    ''' </summary>
    Dim word_97 As word97.ApplicationClass
    Dim word_2000 As word2000.Application
    Dim word_2003 As word2003.Application
    Dim word_XPDll As word2002.Application

    Dim Version As String = ""

    ''' <summary>
    ''' Late-bound handle to whichever application is live, so the document calls in monta_memoria
    ''' work with any of the four interop classes.
    ''' </summary>
    Dim oWORD As Object

    Public Sub New()
        MyBase.New()

        'El Diseñador requiere esta llamada.
        InitializeComponent()

        'Agregar cualquier inicialización después de la llamada a InitializeComponent()

    End Sub
    ''' <summary>
    ''' The connections are stored before InitializeComponent, so a CheckedChanged raised while the
    ''' designer sets a radio button's initial state can already query oConn_cat.
    ''' </summary>
    Public Sub New(ByVal oConnCat As OleDb.OleDbConnection, ByVal oConnP As OleDb.OleDbConnection, ByVal oConnG As OleDb.OleDbConnection)
        MyBase.New()

        'El Diseñador requiere esta llamada.

        oConn_cat = oConnCat
        oConn_P = oConnP
        oConn_G = oConnG
        InitializeComponent()

        'Agregar cualquier inicialización después de la llamada a InitializeComponent()

    End Sub

    ''' <summary>
    ''' Re-reads the headings for the checked radio button with the current idiomaToInt and hides
    ''' the detail list; ds_xeral is not reloaded here.
    ''' </summary>
    Public Overrides Sub recargar_formulario()
        lst_documentos_memorias.Visible = False
        lbl_nombre_documento.Visible = False
        lst_documentos.Items.Clear()
        If radio_proxecto_basico.Checked Then
            cargar_documentos_basico()
        End If
        If radio_proxecto_ejecucion.Checked Then
            cargar_documentos_execucion()
        End If
        If radio_proxecto_basico_ejecucion.Checked Then
            cargar_documentos_basico_e_execucion()
        End If

    End Sub
    ''' <summary>
    ''' Scans the resx file for the current idioma under the working directory, comparing trimmed
    ''' keys, so " titulo " matches "titulo". It returns the first match, an empty string when the
    ''' key is absent, and Nothing when the file does not exist.
    ''' </summary>
    Function cargar_textos(ByVal valor As String) As String
        Dim texto As String = ""
        Dim ruta_idioma As String = ""
        ruta_idioma = System.IO.Directory.GetCurrentDirectory().ToString + "\idiomas\" + idioma + "\" + "Crear_Memoria\" + "Etiquetas_crear_memoria.resx"

        If System.IO.File.Exists(ruta_idioma) Then
            Dim reader = New System.Resources.ResXResourceReader(ruta_idioma)
            Dim iDictEnum As IDictionaryEnumerator = reader.GetEnumerator
            Dim texto_g As String = ""

            While iDictEnum.MoveNext
                If iDictEnum.Key.ToString.Trim = valor.Trim Then
                    texto_g = iDictEnum.Value.ToString
                    Exit While
                End If

            End While

            reader.Close()
            cargar_textos = texto_g
        End If
    End Function
    ''' <summary>
    ''' Suffix for output names, matched case-insensitively: "espanol" gives _esp and "galego" gives
    ''' _gal. Any other idioma reaches End Function with no Return, so the result is Nothing and
    ''' concatenation adds nothing.
    ''' </summary>
    Private Function get_ext_rtf() As String
        select case lcase(idioma)
            case "espanol"
                Return "_esp"
            case "galego"
                return "_gal"
        End select
    End Function
    Private Sub lb_cierra_form_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb_cierra_form.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' CheckedChanged fires for the radio button being cleared and for the one being set. Both
    ''' clear the list, but only the newly checked one refills and shows it, so one click leaves one
    ''' loaded set.
    ''' </summary>
    Private Sub radio_proxecto_basico_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radio_proxecto_basico.CheckedChanged
        lst_documentos.Items.Clear()
        If radio_proxecto_basico.Checked = True Then
            cargar_documentos_basico()
            lst_documentos.Visible = True
            lb_titulo_documentos.Visible = True
            lst_documentos_memorias.Visible = False
            lbl_nombre_documento.Visible = False
        End If

    End Sub

    Private Sub radio_proxecto_ejecucion_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radio_proxecto_ejecucion.CheckedChanged
        lst_documentos.Items.Clear()
        If radio_proxecto_ejecucion.Checked Then
            cargar_documentos_execucion()

            lst_documentos.Visible = True
            lb_titulo_documentos.Visible = True
            lst_documentos_memorias.Visible = False
            lbl_nombre_documento.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' The visibility settings here run on unchecking too, not only when this button becomes
    ''' checked.
    ''' </summary>
    Private Sub radio_proxecto_basico_ejecucion_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radio_proxecto_basico_ejecucion.CheckedChanged
        lst_documentos.Items.Clear()
        If radio_proxecto_basico_ejecucion.Checked Then
            cargar_documentos_basico_e_execucion()
        End If
        lst_documentos.Visible = True
        lb_titulo_documentos.Visible = True
        lst_documentos_memorias.Visible = False
        lbl_nombre_documento.Visible = False
    End Sub
    ''' <summary>
    ''' Adds the headings in the IN list for the current language, each row ticked. Column 3 holds
    ''' the project list "1", which the selection handler turns into its IN filter on ds_xeral. A
    ''' failed query leaves the list empty.
    ''' </summary>
    Private Sub cargar_documentos_basico()
        sSql = "select * from Documentos_visado_nombres where id IN (1 , 2 , 3) and idioma= " + idiomaToInt.ToString
        accesoBD.conexion = oConn_cat
        Dim ds_d As DataSet = accesoBD.ejecuta_consulta(sSql, error_txt)

        If error_txt = "" Then
            Dim dt_roles As DataTable = ds_d.Tables(0)
            Dim iresultado As Integer
            For iresultado = 0 To dt_roles.Rows.Count - 1
                ' Four slots, 0 to 3: name, path, id and project list, read back by index in the
                ' other handlers.
                Dim items(3) As String

                items(0) = funciones.FixNull(dt_roles.Rows(iresultado).Item("nombre"))
                items(1) = funciones.FixNull(dt_roles.Rows(iresultado).Item("ruta"))
                items(2) = funciones.FixNull(dt_roles.Rows(iresultado).Item("id"))
                items(3) = "1"

                ' Image index -1 means the row has no image; rows here keep the gray foreground.
                Dim itm As New ListViewItem(items, -1, System.Drawing.Color.Gray, System.Drawing.Color.White, Me.Font)

                lst_documentos.Items.Add(itm)
                ' Every heading starts ticked, so genera_proyecto builds all of them unless the
                ' user unticks some.
                lst_documentos.Items(lst_documentos.Items.Count - 1).Checked = True
            Next
            dt_roles = Nothing
        Else
        End If

    End Sub
    Private Sub cargar_documentos_execucion()
        ' Same shape as cargar_documentos_basico, with a different id set and the project list
        ' "2".
        sSql = "select * from Documentos_visado_nombres where id IN (4 , 5 , 6 , 7 , 8 , 9 , 10 , 11) and idioma= " + idiomaToInt.ToString
        accesoBD.conexion = oConn_cat
        Dim ds_d As DataSet = accesoBD.ejecuta_consulta(sSql, error_txt)

        If error_txt = "" Then
            Dim dt_roles As DataTable = ds_d.Tables(0)
            Dim iresultado As Integer
            For iresultado = 0 To dt_roles.Rows.Count - 1
                Dim items(3) As String
                items(0) = funciones.FixNull(dt_roles.Rows(iresultado).Item("nombre"))
                items(1) = funciones.FixNull(dt_roles.Rows(iresultado).Item("ruta"))
                items(2) = funciones.FixNull(dt_roles.Rows(iresultado).Item("id"))
                items(3) = "2"

                Dim itm As New ListViewItem(items, -1, System.Drawing.Color.Gray, System.Drawing.Color.White, Me.Font)

                lst_documentos.Items.Add(itm)
                lst_documentos.Items(lst_documentos.Items.Count - 1).Checked = True
            Next

            dt_roles = Nothing

        Else

        End If

    End Sub
    Private Sub cargar_documentos_basico_e_execucion()
        sSql = "select * from Documentos_visado_nombres where id IN (1 , 2 , 3, 4 , 5 , 6 , 7 , 8 , 9 , 10 , 11) and idioma= " + idiomaToInt.ToString
        accesoBD.conexion = oConn_cat
        Dim ds_d As DataSet = accesoBD.ejecuta_consulta(sSql, error_txt)

        If error_txt = "" Then
            Dim dt_roles As DataTable = ds_d.Tables(0)
            Dim iresultado As Integer
            For iresultado = 0 To dt_roles.Rows.Count - 1
                Dim items(3) As String
                items(0) = funciones.FixNull(dt_roles.Rows(iresultado).Item("nombre"))
                items(1) = funciones.FixNull(dt_roles.Rows(iresultado).Item("ruta"))
                items(2) = funciones.FixNull(dt_roles.Rows(iresultado).Item("id"))
                ' The combined set carries "1,2", which the selection handler turns into the
                ' condition "1 , 2".
                items(3) = "1,2"

                Dim itm As New ListViewItem(items, -1, System.Drawing.Color.Gray, System.Drawing.Color.White, Me.Font)

                lst_documentos.Items.Add(itm)
                lst_documentos.Items(lst_documentos.Items.Count - 1).Checked = True
            Next
            dt_roles = Nothing
        Else
        End If

    End Sub
    ''' <summary>
    ''' Takes the selected heading's id and project list and filters ds_xeral on proxecto and
    ''' id_visado. It adds one detail row per match with its titulo and id_memoria, coloured by
    ''' comprueba_estado. Example: list "1,2" and id 5 give ((proxecto) IN (1 , 2)) and ((id_visado)
    ''' = 5).
    ''' </summary>
    Private Sub lst_documentos_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lst_documentos.SelectedIndexChanged
        Dim iresultado, id_documento_visado As Integer
        Dim id_documento_memoria As Integer = 0
        Dim estado As Integer
        Dim condicion As String
        Dim id_memorias() As String
        Dim id_proxecto As String = ""
        Dim documentos_memoria As String = ""

        lst_documentos_memorias.Items.Clear()

        ' The event also fires when the selection is cleared. The detail list is then left empty
        ' and keeps its current visibility.
        If lst_documentos.SelectedIndices.Count > 0 Then
            lbl_nombre_documento.Text = lst_documentos.Items(lst_documentos.SelectedIndices(0)).SubItems(0).Text
            id_documento_memoria = funciones.obten_entero(lst_documentos.Items(lst_documentos.SelectedIndices(0)).SubItems(2).Text)


            id_proxecto = funciones.FixNull(lst_documentos.Items(lst_documentos.SelectedIndices(0)).SubItems(3).Text)

            id_memorias = id_proxecto.Split(",")


            ' Joins the split project ids with " , " to form the body of the IN clause.
            For iresultado = 0 To id_memorias.Length - 1
                If iresultado = 0 Then
                    condicion = id_memorias(iresultado)
                Else
                    condicion = condicion & " , " & id_memorias(iresultado)
                End If
            Next


            Dim lited(1) As String

            ' error_txt here holds whatever the last query left; this handler runs no query before
            ' this test.
            If error_txt = "" Then
                If Not ds_xeral Is Nothing Then
                    Dim strexpr As String = "((proxecto) IN (" & condicion & ")) and ((id_visado) = " & id_documento_memoria & ")"

                    Dim a_condicionts_proxectos() As DataRow
                    Dim indice_proxecto As Integer

                    a_condicionts_proxectos = ds_xeral.Tables(0).Select(strexpr)
                    For indice_proxecto = 0 To a_condicionts_proxectos.Length - 1


                        documentos_memoria = documentos_memoria & vbCrLf & a_condicionts_proxectos(indice_proxecto).Item("nom_archivo")

                        lited(0) = funciones.FixNull(a_condicionts_proxectos(indice_proxecto).Item("titulo"))
                        lited(1) = funciones.FixNull(a_condicionts_proxectos(indice_proxecto).Item("id_memoria"))
                        ' Each detail row costs one state query on oConn_P.
                        estado = comprueba_estado(CInt(a_condicionts_proxectos(indice_proxecto).Item("id_memoria")))
                        Dim itm As New ListViewItem(lited, -1, System.Drawing.Color.Gray, System.Drawing.Color.White, Me.Font)
                        cambia_color_item(itm, estado)
                        lst_documentos_memorias.Items.Add(itm)
                    Next
                End If

            End If

            lst_documentos_memorias.Visible = True
            lbl_nombre_documento.Visible = True

        End If
    End Sub

    ''' <summary>
    ''' Returns estado from the first row of estados for the document and language, or 0 when no row
    ''' exists or the query fails. It switches accesoBD to oConn_P, so every other query here sets
    ''' conexion again first. The local sSql hides the field of the same name.
    ''' </summary>
    Private Function comprueba_estado(ByVal id_documento As Integer) As Integer
        Dim ds_estado As DataSet
        Dim estado As Integer
        Dim sSql As String = ""
        estado = 0
        accesoBD.conexion = oConn_P
        sSql = "select * from estados where id_form=" & id_documento & " and id_idioma=" & idiomaToInt()
        ds_estado = accesoBD.ejecuta_consulta(sSql, error_txt)
        If error_txt = "" Then
            If ds_estado.Tables(0).Rows.Count > 0 Then
                estado = CInt(ds_estado.Tables(0).Rows(0).Item("estado"))
            End If
        End If
        ds_estado = Nothing
        Return estado
    End Function

    ''' <summary>
    ''' Double buffering reduces flicker on repaint. The single fill of ds_xeral afterwards is what
    ''' the detail list and generation depend on.
    ''' </summary>
    Private Sub Form_memoria_visado_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        SetStyle(ControlStyles.DoubleBuffer, True)
        SetStyle(ControlStyles.AllPaintingInWmPaint, True)
        SetStyle(ControlStyles.UserPaint, True)
        carga_ds_datos()

    End Sub
    ''' <summary>
    ''' Joins headings through Documentos_visado_memoria to Documentos and keeps rows where both the
    ''' heading and the document are in the current language. Documents.TITULO is exposed as titulo
    ''' for the detail list, and * supplies the id, proxecto, id_visado, id_memoria, dir_archivo and
    ''' nom_archivo columns read elsewhere.
    ''' </summary>
    Private Sub carga_ds_datos()
        Dim sSql As String = ""

        sSql = sSql & "SELECT  Documentos.TITULO as titulo , * "
        sSql = sSql & " FROM (Documentos_visado_nombres INNER JOIN Documentos_visado_memoria ON Documentos_visado_nombres.id = Documentos_visado_memoria.id_visado) INNER JOIN Documentos ON Documentos_visado_memoria.id_memoria = Documentos.ID_FORM"
        sSql = sSql & " WHERE(((Documentos.ID_IDIOMA) = " & idiomaToInt() & ") And ((Documentos_visado_nombres.idioma) =  " & idiomaToInt() & ") )"

        accesoBD.conexion = Me.oConn_cat
        ds_xeral = accesoBD.ejecuta_consulta(sSql, error_txt)

    End Sub
    ''' <summary>
    ''' cambia o color do item escollido en ListView
    ''' </summary>
    ''' <param name="item">item de Listview a modificar</param>
    ''' <param name="estado">estado do item (1=terminado ,2=feito)</param>
    ''' <remarks></remarks>
    Private Sub cambia_color_item(ByRef item As ListViewItem, ByVal estado As Integer)
        ' Only states 1 and 2 recolour the row. The 0 that comprueba_estado returns when it finds
        ' no row, and any other value, leave the gray set when the item was built.
        Select Case estado
            Case 1
                item.ForeColor = Color.Orange
            Case 2
                item.ForeColor = Color.Green
        End Select
    End Sub
    ''' <summary>
    ''' caso only reaches the notice form. Generation itself uses whatever rows are currently in the
    ''' heading list.
    ''' </summary>
    Private Sub btn_Crear_proxecto_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_Crear_proxecto.Click

        If radio_proxecto_basico_ejecucion.Checked Then
            boton_memoria("proyecto_basico_ejecucion")

        ElseIf radio_proxecto_basico.Checked Then

            boton_memoria("proyecto_basico")

        ElseIf radio_proxecto_ejecucion.Checked Then

            boton_memoria("proyecto_ejecucion")

        End If

    End Sub

    ''' <summary>
    ''' For each heading row, gathers from ds_xeral every part whose id equals the heading id and
    ''' builds full source paths. Ticked rows are then passed to monta_memoria with the heading name
    ''' and the output folder ruta.
    ''' </summary>
    Public Sub genera_proyecto(ByVal ruta As String)
        Dim id_form As Integer
        Dim condicion As String
        Dim documentos_memoria As String = ""
        Dim titulo_documento_factoria As String
        Dim nome_carpeta As String = ""

        If error_txt = "" Then
            titulo_documento_factoria = ""
            For Each item As ListViewItem In lst_documentos.Items
                titulo_documento_factoria = item.SubItems(0).Text

                id_form = CInt(item.SubItems(2).Text)

                condicion = " id =" & id_form
                Dim documentos_visado() As DataRow
                ' For heading id 5 the filter is " id =5", matched against the id column of the
                ' joined table.
                documentos_visado = ds_xeral.Tables(0).Select(condicion)

                ' With no matching rows the upper bound is -1, which gives an empty array, so
                ' monta_memoria still saves a document built from the template alone.
                Dim documentos_carpeta(documentos_visado.Length - 1) As String
                Dim iresultado As Integer
                'monta rutas completas
                For iresultado = 0 To documentos_visado.Length - 1
                    ' Path is ruta_proxecto, then dir_archivo, then the separator, then
                    ' nom_archivo. monta_memoria appends _gen.rtf to it.
                    documentos_carpeta(iresultado) = ruta_proxecto & documentos_visado(iresultado).Item("dir_archivo") & System.IO.Path.DirectorySeparatorChar & documentos_visado(iresultado).Item("nom_archivo")
                Next

                'por cada documento genera o correspondente se esta checkeado

                nome_carpeta = ruta

                ' Unticked rows still have their paths built but produce no document.
                If item.Checked = True Then
                    monta_memoria(titulo_documento_factoria, documentos_carpeta, nome_carpeta)
                End If

            Next

        End If

    End Sub
    Private Sub monta_memoria(ByVal documento_visado As String, ByVal documentos_memoria() As String, ByVal ruta_doc_visado As String)

        ' When no instance is live, tries the interop classes in the order shown. The first one
        ' that constructs sets Version and oWORD. The second attempt catches any Exception; the
        ' others catch only COMException, so any other failure there goes to the caller.
        If Version = "" Then
            Try
                word_2003 = New word2003.ApplicationClass()
                Version = "2003"
                oWORD = word_2003
            Catch ex As COMException
                Try
                    word_XPDll = New word2002.ApplicationClass()
                    Version = "XP"
                    oWORD = word_XPDll
                Catch ex1 As Exception
                    Try
                        word_2000 = New word2000.ApplicationClass()
                        Version = "2000"
                        oWORD = word_2000
                    Catch ex2 As COMException
                        Try
                            word_97 = New word97.ApplicationClass()
                            Version = "97"
                            oWORD = word_97
                        Catch ex3 As COMException

                        End Try
                    End Try
                End Try
            End Try

        End If

        '---apertura do document 
        Dim Documento
        Dim rango

        Dim ruta_plantilla, ruta_actual As String
        Dim vWord As Object

        Dim version_word As String = ""


        'versión de word
        If Not oWORD Is Nothing Then
            version_word = oWORD.version
            oWORD = Nothing
            pecha_word()

            Select Case version_word

                Case "8.0"

                    word_97 = New word97.ApplicationClass()
                    Version = "97"
                    oWORD = word_97
                    'opendocument
                    Documento = New word97.Document
                    '***** fin open return

                    'Select the whole document
                    rango = word97.WdStoryType.wdMainTextStory 'value = 1
                Case "9.0" 'office 2000
                    word_2000 = New word2000.ApplicationClass()
                    Version = "2000"
                    oWORD = word_2000

                    'opendocument
                    Documento = New word2000.Document
                    '***** fin open return

                    'Select the whole document
                    rango = word2000.WdStoryType.wdMainTextStory 'value = 1

                Case "11.0"
                    word_2003 = New word2003.ApplicationClass()
                    Version = "2003"
                    oWORD = word_2003

                    'opendocument
                    Documento = New word2003.Document
                    '***** fin open return

                    'Select the whole document
                    rango = word2003.WdStoryType.wdMainTextStory 'value = 1

                Case "10.0" 'office xp

                    word_XPDll = New word2002.ApplicationClass()
                    Version = "XP"
                    oWORD = word_XPDll

                    'opendocument
                    Documento = New word2002.Document
                    '***** fin open return

                    'Select the whole document
                    rango = word2002.WdStoryType.wdMainTextStory 'value = 1

            End Select
        End If

        ' Reassigns oWORD and rango from Version. The Documento created here is replaced by the
        ' result of Documents.Add.
        Select Case Version

            Case "97" 'office 97
                oWORD = word_97
                'opendocument
                Documento = New word97.Document
                '***** fin open return

                'Select the whole document
                rango = word97.WdStoryType.wdMainTextStory 'value = 1

            Case "2000" 'office 2000
                oWORD = word_2000

                'opendocument
                Documento = New word2000.Document
                '***** fin open return

                'Select the whole document
                rango = word2000.WdStoryType.wdMainTextStory 'value = 1

            Case "XP" 'office xp

                oWORD = word_XPDll

                'opendocument
                Documento = New word2002.Document
                '***** fin open return

                'Select the whole document
                rango = word2002.WdStoryType.wdMainTextStory 'value = 1
            Case "2003"

                oWORD = word_2003

                'opendocument
                Documento = New word2003.Document
                '***** fin open return

                'Select the whole document
                rango = word2003.WdStoryType.wdMainTextStory 'value = 1

        End Select


        'Ruta actual
        ruta_actual = System.IO.Directory.GetCurrentDirectory()

        vWord = oWORD

        ' Any failure from here to the save shows its message and returns before pecha_word,
        ' leaving the instance and Version set. The next call therefore skips the probe.
        Try
            'vista invisible 
            vWord.Visible = False


            ' The template is taken from the working directory, not from the project folder.
            ruta_plantilla = ruta_actual & "\memoria\templates\" & "T2.dot"

            Dim FileName As Object = ruta_plantilla
            Dim Visible As Object = False
            Dim ID As Object = 0
            Dim MustRespond As Object = True
            'abre a plantilla
            Try
                ' The second positional argument of Documents.Add is its NewTemplate flag, so
                ' False opens a new ordinary document based on the template.
                Documento = vWord.Documents.Add(FileName, Visible)
            Catch ex1 As Exception
                Throw
            End Try

            ' Moves the selection to the start of the main text story, so the parts are inserted
            ' from the top.
            vWord.Selection.StartOf(rango) 'start of the document'
            Dim docRango

            docRango = Documento.PageSetup
            ' PageSetup margins are measured in points.
            docRango.TopMargin = 40
            docRango.BottomMargin = 40
            docRango.LeftMargin = 30
            docRango.RightMargin = 40
            docRango = Nothing

            Dim strdocsempty As New Object

            Dim curitemcontador As Object
            curitemcontador = 0
            Dim inserta_salto As Object = True

            Dim ext_file As String
            ext_file = get_ext_rtf()

            ' Inserts each part, as its path plus _gen.rtf, at the selection in the order ds_xeral
            ' returned the rows. Missing files are skipped without notice, and
            ' ConfirmConversions:=False prevents the conversion prompt.
            For iint = 0 To documentos_memoria.Length - 1
                If System.IO.File.Exists(documentos_memoria(iint) + "_gen.rtf") Or System.IO.File.Exists(documentos_memoria(iint) + "_gen.rtf") Then
                    If System.IO.File.Exists(documentos_memoria(iint) + "_gen.rtf") Then
                        vWord.Selection.InsertFile(documentos_memoria(iint) + "_gen.rtf", ConfirmConversions:=False)
                    Else
                        vWord.Selection.InsertFile(documentos_memoria(iint) + "_gen.rtf", ConfirmConversions:=False)
                    End If

                End If
            Next

            ' Refreshes the document's fields before saving.
            Documento.Fields.Update()

            ' Example: root D:\p, folder "\01 Memoria", heading Memoria and idioma galego save
            ' D:\p\01 Memoria\Memoria_gal.rtf.
            Documento.SaveAs(ruta_proxecto & ruta_doc_visado & System.IO.Path.DirectorySeparatorChar & documento_visado & get_ext_rtf() & ".rtf")
            Documento = Nothing

        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
        vWord = Nothing

        ' Quitting after each document clears Version, so every ticked heading probes and starts a
        ' new instance.
        pecha_word()

    End Sub


    ''' <summary>
    ''' Calls Quit on each instance that is set and ignores errors from Quit. A reference is cleared
    ''' only when Quit succeeds, while Version is cleared in every case.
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
        Version = ""
    End Sub
    ''' <summary>Composes one document per ticked visa heading in the project's report folder, and tells where.</summary>
    Private Sub boton_memoria(ByVal caso As String)
        ' The output folder is fixed, and the notice is shown with the same folder joined to
        ' ruta_proxecto.
        genera_proyecto("\01 Memoria")
        ' Using disposes the notice form after its modal dialog closes; it receives caso, the
        ' output folder and the language settings.
        Using aviso As New Form_aviso_visado
            aviso.caso = caso
            aviso.ruta = ruta_proxecto & "\01 Memoria"
            aviso.add_dir_idiomas(dir_idiomas)
            aviso.add_idioma(idioma)
            aviso.ShowDialog()
        End Using
    End Sub
End Class
