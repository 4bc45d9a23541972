' Builds the list of "other documents" for a project from catalogue tables and merges the chosen
' ones into a single RTF through Word automation. On load, Inicializar_proxectos calls
' Crear_proxecto, which fills Proxectos(0) with sections and their documents, and the first
' section's items are shown in lst_documentos_seccion. Each document gets a state and a check mark
' from the project's estados table and from whether its generated "_gen.rtf" file exists on disk.
' The create button goes through Comprobar_estado_boton_generar_documento, then Crear_documento,
' then monta_otros_documentos, which finds Word, adds the cover and calls Merge_arquivos.
' Merge_arquivos regenerates the intro through generar_rtf, montar_xml and genera_rtf, inserts
' every checked document that was created, and saves the result. The ListViewItems are shared
' between the structure and the list view, and the Word fields hold state across these calls until
' pecha_word clears them.
Imports controles
Imports formulario_resx
Imports funciones
Imports Idiomas.IdiomasUtilidades
Imports System.Runtime.InteropServices
Imports Tipos_de_datos

Public Class Form_crear_otros_documentos

    ''' <summary>
    ''' Leaves every connection Nothing, so the caller must set oConn_cat, oConn_P and oConn_G
    ''' before the form loads. Crear_proxecto and the RTF helpers read them.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        AddHandler Ctrl_informacion_01.Click, AddressOf Ctrl_informacion_01_Click
    End Sub

    ''' <summary>
    ''' Stores the three connections before InitializeComponent so they are already set when Load
    ''' fires. oConn_cat serves sections, Documentos and the RTF name lookups. oConn_P serves
    ''' estados, datos_proyecto and Datos_Agentes. oConn_G is only passed on to abrir_portada.
    ''' </summary>
    Public Sub New(ByVal oConnCat As OleDb.OleDbConnection, ByVal oConnP As OleDb.OleDbConnection, ByVal oConnG As OleDb.OleDbConnection)
        MyBase.New()
        Me.oConn_cat = oConnCat
        Me.oConn_P = oConnP
        Me.oConn_G = oConnG

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        AddHandler Ctrl_informacion_01.Click, AddressOf Ctrl_informacion_01_Click
    End Sub

    ''' <summary>
    ''' Catalogue connection, used for the section table, the Documentos table and the
    ''' get_fichero_rtf and get_directorio_rtf lookups.
    ''' </summary>
    Public oConn_cat As OleDb.OleDbConnection
    ''' <summary>
    ''' Project connection, used to read document states and the project and agent data written into
    ''' the intro XML.
    ''' </summary>
    Public oConn_P As OleDb.OleDbConnection
    Public oConn_G As OleDb.OleDbConnection
    ''' <summary>
    ''' Base folder of the project, prefixed to every document path and output path. It must be set
    ''' before Load, because Crear_proxecto builds ruta_documento from it.
    ''' </summary>
    Public ruta_proxecto As String
    Public id_proyecto As Integer

#Region "Declaracion de variables"

    ''' <summary>
    ''' Only index 0 is ever filled, by Inicializar_proxectos.
    ''' Comprobar_estado_boton_generar_documento still loops over the whole array.
    ''' </summary>
    Private Proxectos(0) As Estructuras.crear_memoria_proxecto
    ''' <summary>
    ''' The list colour follows the document state: green for estado 2, orange for estado 1, black
    ''' when no generated file exists, and the light blue cor_xerado when only the generated file is
    ''' present.
    ''' </summary>
    Private cor_rematado As Drawing.Color = Drawing.Color.Green
    Private cor_grabado As Drawing.Color = Drawing.Color.Orange
    Private cor_negro As Drawing.Color = Drawing.Color.Black
    Private cor_xerado As Drawing.Color = Color.FromArgb(128, 128, 255)
    Private funciones As New funciones.funciones
    ''' <summary>
    ''' The integer value of this enum is matched against the comma-separated TIPO_OBRA codes of
    ''' each catalogue row. It must therefore be set before Load to filter the list.
    ''' </summary>
    Public Tipo_de_obra As Enumerados.Tipo_de_obras = Enumerados.Tipo_de_obras.RESIDENCIA_EN_RURAL
    ''' <summary>
    ''' The integer value is matched against the comma-separated colexios codes of each row, after
    ''' the work type filter has passed.
    ''' </summary>
    Public Tipo_de_colexio As Enumerados.Colegios_arquitectos = Enumerados.Colegios_arquitectos.COATG
#End Region

#Region "Variables para crear documentos"
    ' variable para  crear el word
    Private word_97 As word97.ApplicationClass
    Private word_2000 As word2000.Application
    Private word_2003 As word2003.Application
    Private word_XPDll As word2002.Application
    Private word_2007 As Microsoft.Office.Interop.Word.Application
    ''' <summary>
    ''' Holds "", "97", "2000", "XP", "2003" or "2007". An empty value makes monta_otros_documentos
    ''' detect Word again, and pecha_word resets it to "".
    ''' </summary>
    Private Version As String = ""
    ''' <summary>
    ''' Late-bound handle to whichever Word application is active. Merge_arquivos reads its version
    ''' property and drives Documents and Selection through it.
    ''' </summary>
    Private oWORD As Object
#End Region
    ''' <summary>
    ''' Set only when no Word interop could be created. In that case monta_otros_documentos returns
    ''' without merging.
    ''' </summary>
    Private _no_existe_word As Boolean = False
    ''' <summary>
    ''' Suffix appended to a document's base path to name its generated file. For example, a base
    ''' path ending in "doc" gives "doc_gen.rtf".
    ''' </summary>
    Private _extension As String = "_gen.rtf"


    ''' <summary>
    ''' Rebuilds the whole project structure, so that section and document names come out in the
    ''' newly chosen language. It does nothing until a project with sections has been built.
    ''' </summary>
    Public Overrides Sub recargar_formulario()
        ' Open when the language changes, its list is built again in it.
        If Proxectos(0).lista_seccions IsNot Nothing Then
            ' The list is cleared first because the Load handler only adds items. Without
            ' clearing, the old items would stay next to the new ones.
            lst_documentos_seccion.Items.Clear()
            Form_crear_otros_documentos_Load(Me, EventArgs.Empty)
        End If
    End Sub


    ''' <summary>
    ''' Looks up one label in the resx file for the current language. It scans the entries in order
    ''' and takes the first key whose trimmed text equals the trimmed valor. If the file exists but
    ''' no key matches, the result is "".
    ''' </summary>
    Public Function cargar_textos(ByVal valor As String) As String
        Dim resultado As String
        Dim ruta As String = ""
        Dim rs As System.Resources.ResXResourceReader
        Dim traduccion As String = ""
        ' The path is relative to the process's current directory. For example, the language
        ' "galego" reads idiomas\galego\Crear_Memoria\Etiquetas_crear_memoria.resx under it.
        ruta = IO.Directory.GetCurrentDirectory.ToString + "\idiomas\" + idioma + "\Crear_Memoria\Etiquetas_crear_memoria.resx"
        If IO.File.Exists(ruta) Then
            rs = New System.Resources.ResXResourceReader(ruta)
            Dim iEnum As IDictionaryEnumerator = rs.GetEnumerator
            While iEnum.MoveNext
                If iEnum.Key.ToString.Trim = valor.Trim Then
                    traduccion = iEnum.Value.ToString
                    Exit While
                End If
            End While
            rs.Close()
            resultado = traduccion
        End If
        Return resultado
    End Function

    ''' <summary>
    ''' Maps the language to the suffix used in the output file name. "espanol" gives "_esp" and
    ''' "galego" gives "_gal", compared in lower case. Any other language leaves the result
    ''' unassigned.
    ''' </summary>
    Private Function get_ext_rtf() As String
        Dim resultado As String
        Select Case LCase(idioma)
            Case "espanol"
                resultado = "_esp"
            Case "galego"
                resultado = "_gal"
        End Select
        Return resultado
    End Function

#Region "Xerar o proxecto"
    ''' <summary>
    ''' The project is named from a message key, and its sections and documents come from the
    ''' Documentos_otros_documentos catalogue table.
    ''' </summary>
    Private Sub Inicializar_proxectos()
        Proxectos(0) = Crear_proxecto(mostrar_mensaje("form_aviso_otros_documentos", False, MsgBoxStyle.Information, ""), "Documentos_otros_documentos")
    End Sub

    ' Xera a estructura do proxecto
    Private Function Crear_proxecto(ByVal nombre As String, ByVal taboa As String) As Estructuras.crear_memoria_proxecto
        ' Builds the project in two levels. Each distinct MENU value of taboa becomes a section,
        ' and each row of that menu that passes the work type and colexio filters and has a
        ' Documentos row in the current language becomes a document. Sections that end up with no
        ' documents are dropped, so every kept section has a non-empty documentos array. If no
        ' section is kept, seccions and lista_seccions are Nothing.
        Dim proxecto As New Estructuras.crear_memoria_proxecto
        Dim wDatos As New Acceso_datos.Acceso_datos
        Dim wDatos_2 As New Acceso_datos.Acceso_datos
        proxecto.nome_proxecto = nombre
        proxecto.seleccionado = False

        ' The section and catalogue queries go through the catalogue connection. The estados query
        ' goes through the project connection.
        wDatos.conexion = oConn_cat
        wDatos_2.conexion = oConn_P

        Dim Sql As String
        Dim msgError As String = ""
        Dim dataSeccions, dataSubseccions, dataDocumentos, dataEstados As DataSet
        Sql = "SELECT DISTINCT MENU, ORDEN FROM " & taboa & " ORDER BY orden"
        dataSeccions = wDatos.ejecuta_consulta(Sql, msgError)
        Dim max_seccion, i, j As Integer
        Dim estado_seccion As Integer

        If msgError = "" Then
            max_seccion = dataSeccions.Tables(0).Rows.Count
            ' k is the dense index of the last kept section. It moves ahead for each menu row and
            ' back when that section is dropped. For example, with sections A, B and C where B has
            ' no documents, A lands at 0, B takes index 1 and is then removed, and C lands at
            ' index 1.
            Dim k As Integer = -1
            If max_seccion > 0 Then ' existe seccions
                ReDim proxecto.seccions(max_seccion - 1)
                ReDim proxecto.lista_seccions(max_seccion - 1)
                For i = 0 To max_seccion - 1
                    k += 1
                    ' Grows both arrays to k+1 entries, keeping the earlier entries. A slot freed
                    ' by a dropped section is reused here.
                    ReDim Preserve proxecto.seccions(k)
                    ReDim Preserve proxecto.lista_seccions(k)
                    estado_seccion = -1
                    ' The MENU value is both the section's Tag and the message key for its display
                    ' name. Merge_arquivos reads the Tag back.
                    Dim orden_seccion As String = CStr(dataSeccions.Tables(0).Rows(i)("menu"))
                    proxecto.seccions(k).Tag = orden_seccion
                    proxecto.seccions(k).nome_seccion = mostrar_mensaje(orden_seccion, False, MsgBoxStyle.Information, "")
                    proxecto.lista_seccions(k) = New ListViewItem
                    proxecto.lista_seccions(k).Text = proxecto.seccions(k).nome_seccion
                    ' Single quotes are doubled so that a menu value containing an apostrophe
                    ' still forms a valid SQL string literal.
                    Sql = "SELECT * FROM " & taboa & " WHERE menu = '" & orden_seccion.Replace("'", "''") & "' ORDER BY orden_memoria"
                    dataSubseccions = wDatos.ejecuta_consulta(Sql, msgError)

                    If msgError = "" Then
                        Dim max_subseccion As Integer = dataSubseccions.Tables(0).Rows.Count
                        Dim estado_subseccion As Integer = -1
                        Dim aplicable As Boolean = False
                        If max_subseccion > 0 Then ' existe seccions
                            ReDim proxecto.seccions(k).documentos(max_subseccion - 1)
                            ReDim proxecto.seccions(k).lista_documentos(max_subseccion - 1)
                            Dim colexios As String
                            Dim tipos_obra As String
                            For j = 0 To max_subseccion - 1

                                ' FixNull turns database nulls into text, so an empty code list is
                                ' treated as "applies to all".
                                tipos_obra = funciones.FixNull(dataSubseccions.Tables(0).Rows(j)("TIPO_OBRA"))
                                colexios = funciones.FixNull(dataSubseccions.Tables(0).Rows(j)("colexios"))
                                Dim tipos() As String
                                ' The codes are split on commas only, so every entry must equal
                                ' the enum's integer text exactly. For example, "1,3" matches a
                                ' work type of 3, while "1, 3" does not, because the second entry
                                ' is " 3".
                                If tipos_obra <> "" Then
                                    tipos = tipos_obra.Split(",")
                                    If Array.IndexOf(tipos, CInt(Me.Tipo_de_obra).ToString) > -1 Then
                                        aplicable = True
                                    Else
                                        aplicable = False
                                    End If
                                Else
                                    aplicable = True
                                End If
                                If aplicable Then
                                    ' The colexio filter applies only when the work type filter
                                    ' passed. An empty colexios field accepts every colexio.
                                    If colexios <> "" Then
                                        Dim temp_cols() As String
                                        temp_cols = colexios.Split(",")
                                        If Array.IndexOf(temp_cols, CInt(Me.Tipo_de_colexio).ToString) > -1 Then
                                            aplicable = True
                                        Else
                                            aplicable = False
                                        End If
                                    Else
                                        aplicable = True
                                    End If
                                End If

                                If aplicable Then
                                    ' One Documentos row per form and language supplies the title
                                    ' and the file location. Rows without a match in the current
                                    ' language are skipped and take no index.
                                    Sql = "SELECT * FROM Documentos WHERE Id_form = " & dataSubseccions.Tables(0).Rows(j)("Id_form") & " AND Id_Idioma = " & idiomaToInt()
                                    dataDocumentos = wDatos.ejecuta_consulta(Sql, msgError)

                                    If msgError = "" Then
                                        If dataDocumentos.Tables(0).Rows.Count > 0 Then
                                            ' estado_subseccion counts applicable rows found in Documentos and is used as the
                                            ' dense index into documentos and lista_documentos.
                                            estado_subseccion += 1
                                            proxecto.seccions(k).documentos(estado_subseccion).Id = dataDocumentos.Tables(0).Rows(0)("Id_form")
                                            proxecto.seccions(k).documentos(estado_subseccion).nome_documento = dataDocumentos.Tables(0).Rows(0)("titulo")
                                            ' The base path is ruta_proxecto, then dir_archivo,
                                            ' then a separator, then nom_archivo. The generated
                                            ' file checked below is this path with _extension
                                            ' appended.
                                            proxecto.seccions(k).documentos(estado_subseccion).ruta_documento = ruta_proxecto & dataDocumentos.Tables(0).Rows(0)("dir_archivo") & IO.Path.DirectorySeparatorChar & dataDocumentos.Tables(0).Rows(0)("nom_archivo")
                                            proxecto.seccions(k).lista_documentos(estado_subseccion) = New ListViewItem
                                            proxecto.seccions(k).lista_documentos(estado_subseccion).Text = proxecto.seccions(k).documentos(estado_subseccion).nome_documento

                                            ' The saved state comes from the project database,
                                            ' keyed by the same form id and language.
                                            Sql = "SELECT * FROM estados WHERE Id_form = " & dataSubseccions.Tables(0).Rows(j)("Id_form") & " AND Id_Idioma = " & idiomaToInt()
                                            dataEstados = wDatos_2.ejecuta_consulta(Sql, msgError)

                                            If msgError = "" Then
                                                If dataEstados.Tables(0).Rows.Count > 0 Then
                                                    proxecto.seccions(k).documentos(estado_subseccion).estado_documento = dataEstados.Tables(0).Rows(0)("estado")

                                                    ' Estados 2 and 1 mark the document as created and
                                                    ' checked. Any other estado counts as generated only
                                                    ' if its "_gen.rtf" file exists.
                                                    Select Case proxecto.seccions(k).documentos(estado_subseccion).estado_documento
                                                        Case 2 ' Rematado
                                                            proxecto.seccions(k).lista_documentos(estado_subseccion).ForeColor = Me.cor_rematado
                                                            proxecto.seccions(k).lista_documentos(estado_subseccion).Checked = True
                                                            proxecto.seccions(k).documentos(estado_subseccion).foi_creado = True
                                                        Case 1 ' Grabado
                                                            proxecto.seccions(k).lista_documentos(estado_subseccion).ForeColor = Me.cor_grabado
                                                            proxecto.seccions(k).lista_documentos(estado_subseccion).Checked = True
                                                            proxecto.seccions(k).documentos(estado_subseccion).foi_creado = True
                                                        Case Else
                                                            ' comprobar que existe o archivo
                                                            If IO.File.Exists(proxecto.seccions(k).documentos(estado_subseccion).ruta_documento + _extension) Then
                                                                ' A file that exists with no finished or saved state
                                                                ' is shown as generated, with estado 0 and the
                                                                ' cor_xerado colour.
                                                                proxecto.seccions(k).documentos(estado_subseccion).estado_documento = 0 'Xerado
                                                                proxecto.seccions(k).lista_documentos(estado_subseccion).ForeColor = Me.cor_xerado
                                                                proxecto.seccions(k).lista_documentos(estado_subseccion).Checked = True
                                                                proxecto.seccions(k).documentos(estado_subseccion).foi_creado = True
                                                            End If
                                                    End Select
                                                    ' The file check runs after the state switch and
                                                    ' overrides it. For example, a row with estado 2
                                                    ' whose "_gen.rtf" is missing ends up black,
                                                    ' unchecked and not created.
                                                    If Not IO.File.Exists(proxecto.seccions(k).documentos(estado_subseccion).ruta_documento + _extension) Then
                                                        proxecto.seccions(k).documentos(estado_subseccion).estado_documento = 0
                                                        proxecto.seccions(k).lista_documentos(estado_subseccion).ForeColor = Me.cor_negro
                                                        proxecto.seccions(k).lista_documentos(estado_subseccion).Checked = False
                                                        proxecto.seccions(k).documentos(estado_subseccion).foi_creado = False
                                                    End If
                                                Else
                                                    ' With no estados row, the existence of the
                                                    ' generated file alone decides the state.
                                                    If IO.File.Exists(proxecto.seccions(k).documentos(estado_subseccion).ruta_documento + _extension) Then
                                                        proxecto.seccions(k).documentos(estado_subseccion).estado_documento = 0 'Xerado
                                                        proxecto.seccions(k).lista_documentos(estado_subseccion).ForeColor = Me.cor_xerado
                                                        proxecto.seccions(k).lista_documentos(estado_subseccion).Checked = True
                                                        proxecto.seccions(k).documentos(estado_subseccion).foi_creado = True
                                                    Else
                                                        proxecto.seccions(k).documentos(estado_subseccion).estado_documento = 0
                                                        proxecto.seccions(k).lista_documentos(estado_subseccion).ForeColor = Me.cor_negro
                                                        proxecto.seccions(k).lista_documentos(estado_subseccion).Checked = False
                                                        proxecto.seccions(k).documentos(estado_subseccion).foi_creado = False
                                                    End If
                                                End If
                                            Else
                                                ' If the estados query reports an error, the state
                                                ' is again decided by the file alone.
                                                If IO.File.Exists(proxecto.seccions(k).documentos(estado_subseccion).ruta_documento + _extension) Then
                                                    proxecto.seccions(k).documentos(estado_subseccion).estado_documento = 0 'Xerado
                                                    proxecto.seccions(k).lista_documentos(estado_subseccion).ForeColor = Me.cor_xerado
                                                    proxecto.seccions(k).lista_documentos(estado_subseccion).Checked = True
                                                    proxecto.seccions(k).documentos(estado_subseccion).foi_creado = True
                                                Else
                                                    proxecto.seccions(k).documentos(estado_subseccion).estado_documento = 0
                                                    proxecto.seccions(k).lista_documentos(estado_subseccion).ForeColor = Me.cor_negro
                                                    proxecto.seccions(k).lista_documentos(estado_subseccion).Checked = False
                                                    proxecto.seccions(k).documentos(estado_subseccion).foi_creado = False
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            Next
                            ' Trims both arrays to the documents actually found. For example, five
                            ' catalogue rows with three matches leave three entries at indexes 0
                            ' to 2.
                            If estado_subseccion >= 0 Then
                                ReDim Preserve proxecto.seccions(k).documentos(estado_subseccion)
                                ReDim Preserve proxecto.seccions(k).lista_documentos(estado_subseccion)
                            Else
                                ' A section with no usable documents gives up its slot by stepping
                                ' k back. The next section, or the trim below, then reuses or
                                ' removes that slot.
                                proxecto.seccions(k).documentos = Nothing
                                proxecto.seccions(k).lista_documentos = Nothing
                                k -= 1
                                estado_subseccion = -1
                            End If
                        Else
                            proxecto.seccions(k).documentos = Nothing
                            proxecto.seccions(k).lista_documentos = Nothing
                            k -= 1
                        End If
                    Else
                        proxecto.seccions(k).documentos = Nothing
                        proxecto.seccions(k).lista_documentos = Nothing
                        k -= 1
                    End If
                    ' Cuts the arrays back to k+1 entries after each menu row. This removes the
                    ' slot of a section that was just dropped.
                    If k > -1 Then
                        ReDim Preserve proxecto.seccions(k)
                        ReDim Preserve proxecto.lista_seccions(k)
                        proxecto.seccions(k).seleccionado = False
                    End If
                Next
                ' If no section is kept, both arrays become Nothing. Callers test for Nothing
                ' rather than for an empty array.
                If k = -1 Then
                    proxecto.lista_seccions = Nothing
                    proxecto.seccions = Nothing
                End If
            Else
                proxecto.lista_seccions = Nothing
                proxecto.seccions = Nothing
            End If

        End If
        Return proxecto
    End Function


#End Region

#Region "Control de documentos"

    Private Sub lb_cierra_form_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb_cierra_form.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Only the documents of the first kept section are added to the list view. The same
    ''' ListViewItem objects are added, so a user's check in the list changes the Checked value that
    ''' Merge_arquivos and Comprobar_estado_boton_generar_documento later read.
    ''' </summary>
    Private Sub Form_crear_otros_documentos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Inicializar_proxectos()

        If Not Me.Proxectos(0).seccions Is Nothing Then
            If Me.Proxectos(0).seccions.Length > 0 Then
                If Not Me.Proxectos(0).seccions(0).lista_documentos Is Nothing Then
                    Dim j As Integer
                    For j = 0 To Me.Proxectos(0).seccions(0).lista_documentos.Length - 1
                        lst_documentos_seccion.Items().Add(Me.Proxectos(0).seccions(0).lista_documentos(j))
                    Next
                End If
            End If
        End If
    End Sub

    Private Sub btn_Crear_proxecto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Crear_proxecto.Click
        ' Generation is refused unless at least one document is both created and checked. This
        ' also ensures that Merge_arquivos gets a project with sections.
        If Not Comprobar_estado_boton_generar_documento() Then
            mostrar_mensaje("crear_memoria_02", True, MsgBoxStyle.Information, "")
            Exit Sub
        End If
        Crear_documento()
    End Sub

#End Region

#Region "Xerar documentos"

    ''' <summary>
    ''' Quits every Word application held by a field. Each Quit has its own Try, so a failure with
    ''' one instance does not stop the others, and each field is cleared only when its Quit
    ''' succeeds.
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
        If Not Me.word_XPDll Is Nothing Then
            Try
                word_XPDll.Quit()
                word_XPDll = Nothing
            Catch ex As Exception
            End Try
        End If
        If Not Me.word_2003 Is Nothing Then
            Try
                word_2003.Quit()
                word_2003 = Nothing
            Catch ex As Exception
            End Try
        End If
        If Not Me.word_2007 Is Nothing Then
            Try
                word_2007.Quit()
                word_2007 = Nothing
            Catch ex As Exception
            End Try
        End If
        ' Clearing Version makes the next monta_otros_documentos start Word detection from the
        ' newest interop again.
        Version = ""
    End Sub


    ''' <summary>
    ''' Starts Word if none is held, optionally generates the cover, merges the documents and then
    ''' always closes Word. Detection tries the interops from newest to oldest, and the first one
    ''' whose application can be created sets Version and oWORD.
    ''' </summary>
    Private Sub monta_otros_documentos(ByVal con_portada As Boolean)
        ' en primeiro lugar collemola axeda
        If Version = "" Then
            Try
                word_2007 = New Microsoft.Office.Interop.Word.Application
                Version = "2007"
                oWORD = word_2007
            Catch ex As Exception
                Try
                    word_2003 = New word2003.Application
                    Version = "2003"
                    oWORD = word_2003
                Catch ex1 As COMException
                    Try
                        word_XPDll = New word2002.Application
                        Version = "XP"
                        oWORD = word_XPDll
                    Catch ex2 As Exception
                        Try
                            word_2000 = New word2000.Application()
                            Version = "2000"
                            oWORD = word_2000
                        Catch ex3 As COMException
                            Try
                                word_97 = New word97.Application
                                Version = "97"
                                oWORD = word_97
                            Catch ex4 As COMException
                                ' All five interops failed, so the flag is set and nothing is
                                ' merged or closed. Crear_documento still goes on to its notice.
                                Me._no_existe_word = True
                                Exit Sub
                            End Try
                        End Try
                    End Try
                End Try
            End Try
        End If

        Dim path As String = IO.Directory.GetCurrentDirectory
        Dim portada As Boolean = False
        Me.Refresh()
        ' generar_portada returns whether a cover was produced. That result, not con_portada,
        ' decides whether Merge_arquivos inserts the cover.
        If con_portada Then
            portada = generar_portada()
            Me.Refresh()
        End If
        Merge_arquivos(portada, Proxectos(0), Version)
        ' Runs even after Merge_arquivos exits through its error path, because that path only
        ' leaves Merge_arquivos.
        pecha_word()
    End Sub


    ''' <summary>
    ''' Builds the merged document in one Word instance. It opens a document from the T2.dot
    ''' template, then adds the cover, a blank RTF, the regenerated intro (id 6) and each checked,
    ''' created document. The page margins and fields are set, and the result is saved under the
    ''' project's "01 Memoria" folder. Any failure after the instance is chosen restores the cursor,
    ''' shows the message and saves nothing.
    ''' </summary>
    Private Sub Merge_arquivos(ByVal con_portada As Boolean, ByVal proxecto As Estructuras.crear_memoria_proxecto, ByVal version_word As String)
        Dim oDOC As Object
        Dim oRng As Object
        Dim path As String = IO.Directory.GetCurrentDirectory
        Dim tag_seccion As String
        Dim template As String = ""
        Dim versionAux As String = ""
        ' Collemos a versión do word
        If Not oWORD Is Nothing Then
            ' The version of the running instance is read, that instance is quit, and a new
            ' instance of the matching interop is started. "8.0" maps to 97, "9.0" to 2000, "10.0"
            ' to XP, "11.0" to 2003 and "12.0" or newer to 2007. pecha_word also resets Version, so the
            ' next call to monta_otros_documentos detects Word again.
            versionAux = oWORD.version
            oWORD = Nothing
            pecha_word()

            ' Any version above 12 is treated as 2007. For example, "16.0" gives Val 16, so the
            ' "12.0" case runs, while "12.0" itself is not above 12 and matches directly.
            Select Case If(Val(versionAux) > 12, "12.0", versionAux)
                Case "8.0" 'Word 97
                    word_97 = New word97.Application
                    version_word = "97"
                    oWORD = word_97
                    oDOC = New word97.Document
                    oRng = word97.WdStoryType.wdMainTextStory
                Case "9.0" 'Word 2000
                    word_2000 = New word2000.Application
                    version_word = "2000"
                    oWORD = word_2000
                    oDOC = New word2000.Document
                    oRng = word2000.WdStoryType.wdMainTextStory
                Case "11.0" 'Word 2003
                    word_2003 = New word2003.Application
                    version_word = "2003"
                    oWORD = word_2003
                    oDOC = New word2003.Document
                    oRng = word2003.WdStoryType.wdMainTextStory
                Case "10.0" 'Word XP
                    word_XPDll = New word2002.Application
                    version_word = "XP"
                    oWORD = word_XPDll
                    oDOC = New word2002.Document
                    oRng = word2002.WdStoryType.wdMainTextStory
                Case "12.0" ' Word 2007
                    word_2007 = New Microsoft.Office.Interop.Word.Application
                    version_word = "2007"
                    oWORD = word_2007
                    oDOC = New Microsoft.Office.Interop.Word.Document
                    oRng = Microsoft.Office.Interop.Word.WdStoryType.wdMainTextStory
            End Select
        End If
        ' Selects the application field and the story value for the chosen version. When oWORD was
        ' Nothing on entry, version_word is the Version passed from monta_otros_documentos.
        Select Case version_word
            Case "97"
                'Set the module level appWord object to the currently opened instance of word, and open a new document.
                oWORD = word_97
                oDOC = New word97.Document
                oRng = word97.WdStoryType.wdMainTextStory
            Case "2000"
                'Set the module level appWord object to the currently opened instance of word, and open a new document.
                oWORD = word_2000
                oDOC = New word2000.Document
                oRng = word2000.WdStoryType.wdMainTextStory
            Case "XP"
                'Set the module level appWord object to the currently opened instance of word, and open a new document.
                oWORD = word_XPDll
                oDOC = New word2002.Document
                oRng = word2002.WdStoryType.wdMainTextStory
            Case "2003"
                'Set the module level appWord object to the currently opened instance of word, and open a new document.
                oWORD = word_2003
                oDOC = New word2003.Document
                oRng = word2003.WdStoryType.wdMainTextStory
            Case "2007"
                oWORD = word_2007
                oDOC = New Microsoft.Office.Interop.Word.Document
                oRng = Microsoft.Office.Interop.Word.WdStoryType.wdMainTextStory
        End Select

        With oWORD
            Try
                .Visible = False

                ' The template path is relative to the process's current directory, not to the
                ' project folder.
                template = path + "\memoria\templates\T2.dot"
                Dim newtempl As Object
                Dim docnew As Object
                newtempl = template
                docnew = False
                Dim TempName As Object
                TempName = 0
                Dim visible_doc As Object
                visible_doc = True
                ' With docnew False the template is added as a document, not a new template. A
                ' failure here is shown by the Catch below, which saves nothing.
                Try
                    ' Documents.Add is given the template and False for NewTemplate, so a document
                    ' is created from T2.dot.
                    oDOC = .Documents.Add(newtempl, docnew)
                Catch ex2 As Exception
                    Throw
                End Try

                ' The wait cursor stays until the method ends. The error path sets Arrow and the
                ' normal path sets Default.
                Me.Cursor = Cursors.WaitCursor
                Dim errmess As String
                Dim dir_rtf As String
                ' The cover is id 7 of tabla_portada and is read from its plain ".rtf" file. If
                ' the file exists, it is inserted followed by a break of type 7, which Word's
                ' WdBreakType defines as a page break.
                If con_portada Then
                    errmess = funciones.get_fichero_rtf(7, idiomaToInt(), oConn_cat, "tabla_portada")
                    ' sabemos que tamén é autogen
                    dir_rtf = funciones.get_directorio_rtf(7, idiomaToInt, oConn_cat, "tabla_portada")
                    If IO.File.Exists(ruta_proxecto + IO.Path.DirectorySeparatorChar + dir_rtf + IO.Path.DirectorySeparatorChar + errmess + ".rtf") Then
                        .Selection.InsertFile(ruta_proxecto + IO.Path.DirectorySeparatorChar + dir_rtf + IO.Path.DirectorySeparatorChar + errmess + ".rtf", ConfirmConversions:=False)
                        .Selection.InsertBreak(7)
                    End If
                End If
                ' A blank RTF from the application folder is always inserted, with or without a
                ' cover.
                .Selection.InsertFile(path + "\memoria\blanco.rtf", ConfirmConversions:=False)
                .Selection.StartOf(oRng)

                ' Word's PageSetup margins are in points.
                With oDOC.PageSetup
                    .TopMargin = 40
                    .BottomMargin = 40
                    .LeftMargin = 30
                    .RightMargin = 40
                End With

                Dim oAutoMacro = System.Reflection.Missing.Value
                Dim oTemplate = "normal.dot"
                Dim oVisible = New Object
                oVisible = False

                Dim oDocNew = New Object
                oDocNew = 0

                Dim oTemplateNew = True

                Dim extension_rtf As String
                ' The suffix is taken once for the language. The same get_ext_rtf call builds the
                ' saved file name below and the path that Crear_documento reports.
                extension_rtf = get_ext_rtf()
                Dim k As Integer = 0
                Dim errmenxage As String
                Dim directorio As String
                errmess = funciones.get_fichero_rtf(Id_Form, idiomaToInt, oConn_cat, "documentos")
                directorio = funciones.get_directorio_rtf(Id_Form, idiomaToInt, oConn_cat, "documentos")

                ' Makes sure this folder exists under the project before the intro and the
                ' documents are inserted.
                If Not IO.Directory.Exists(ruta_proxecto + "\memoria\Indice_de_planos") Then
                    IO.Directory.CreateDirectory(ruta_proxecto + "\memoria\Indice_de_planos")
                End If
                ' The intro is id 6 of tabla_portada. Its generated "_gen.rtf" is rebuilt by
                ' xerar_intro and then inserted after a page break if it exists.
                errmenxage = funciones.get_fichero_rtf(6, idiomaToInt, oConn_cat, "tabla_portada")
                ' sabemos que tamén é autogen
                dir_rtf = funciones.get_directorio_rtf(6, idiomaToInt, oConn_cat, "tabla_portada")
                xerar_intro(6)
                If IO.File.Exists(ruta_proxecto + IO.Path.DirectorySeparatorChar + dir_rtf + IO.Path.DirectorySeparatorChar + errmenxage + _extension) Then
                    .Selection.InsertBreak(7)
                    .Selection.InsertFile(ruta_proxecto + IO.Path.DirectorySeparatorChar + dir_rtf + IO.Path.DirectorySeparatorChar + errmenxage + _extension, ConfirmConversions:=False)
                End If

                Dim i, j As Integer
                ' Every kept section has a non-empty documentos array, and seccions is set because
                ' the create button checks for a created, checked document first.
                For i = 0 To proxecto.seccions.Length - 1


                    For j = 0 To proxecto.seccions(i).documentos.Length - 1
                        ' comprobamos que existe e que está seleccionado
                        directorio = proxecto.seccions(i).documentos(j).ruta_documento
                        tag_seccion = proxecto.seccions(i).Tag
                        Dim seleccionado As Boolean = proxecto.seccions(i).lista_documentos(j).Checked
                        ' CInt of a Boolean in VB gives -1 for True and 0 for False, so the test
                        ' against 0 below is false exactly when the document is created.
                        Dim aux_fcreado As Integer = CInt(proxecto.seccions(i).documentos(j).foi_creado)


                        ' A document is inserted only when it has a path, is checked in its
                        ' ListViewItem and is marked created. Even then its generated file must
                        ' still exist.
                        If Not (directorio = "" Or Not seleccionado Or aux_fcreado = 0) Then
                            If IO.File.Exists(directorio & _extension) Then
                                .Selection.InsertFile(directorio & _extension, ConfirmConversions:=False)
                            End If
                        End If

                        ' The selection is moved back with StartOf and the stored story value
                        ' after each document, whether or not anything was inserted.
                        .Selection.StartOf(oRng)
                    Next
                Next


                ' Fields are updated before saving so that field results in the inserted content
                ' are refreshed.
                oDOC.Fields.Update()
                ' The output path must match the one reported by Crear_documento. With galego, for
                ' example, the file is "01 Memoria\Doc_otros_documentos_gal.rtf" under
                ' ruta_proxecto.
                oDOC.SaveAs(ruta_proxecto & "\01 Memoria\Doc_otros_documentos" & get_ext_rtf() & ".rtf")
                oDOC = Nothing
            Catch ex As Exception
                ' Disposing the document is attempted through late binding, and any error from it
                ' is ignored so that the original message is the one shown.
                Try
                    oDOC.dispose()
                Catch ex1 As Exception
                End Try
                Me.Cursor = Cursors.Arrow
                mostrar_mensaxe(ex.Message, MsgBoxStyle.Exclamation, False)
                Exit Sub
            End Try
        End With
        ' Reached only when the merge and the save completed.
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Regenerates the generated RTF of a tabla_portada entry. Merge_arquivos uses it for the
    ''' intro, id 6.
    ''' </summary>
    Private Sub xerar_intro(ByVal id As Integer)
        generar_rtf(id)
    End Sub


    ''' <summary>
    ''' Rebuilds one tabla_portada entry in three steps. It deletes the old .xml and .xslt, writes
    ''' fresh XML from the project data, and transforms it into the "_gen.rtf" file. The
    ''' intermediate files are then left hidden.
    ''' </summary>
    Private Sub generar_rtf(ByVal id As Integer)
        Dim errmess As String = funciones.get_fichero_rtf(id, idiomaToInt, oConn_cat, "tabla_portada")
        Dim dir_rtf As String = funciones.get_directorio_rtf(id, idiomaToInt, oConn_cat, "tabla_portada")
        ' Borramos os ficheiros
        If IO.File.Exists(Me.ruta_proxecto + dir_rtf + "\" + errmess & ".xslt") Then
            ' Attributes are reset to Normal before deleting, because File.Delete refuses a
            ' read-only file.
            IO.File.SetAttributes(Me.ruta_proxecto + dir_rtf + "\" + errmess & ".xslt", IO.FileAttributes.Normal)
            IO.File.Delete(Me.ruta_proxecto + dir_rtf + "\" + errmess & ".xslt")
        End If
        If IO.File.Exists(Me.ruta_proxecto + dir_rtf + "\" + errmess & ".xml") Then
            IO.File.SetAttributes(Me.ruta_proxecto + dir_rtf + "\" + errmess & ".xml", IO.FileAttributes.Normal)
            IO.File.Delete(Me.ruta_proxecto + dir_rtf + "\" + errmess & ".xml")
        End If
        ' montar_xml must run before genera_rtf, which loads the XML file that montar_xml writes.
        montar_xml(errmess, dir_rtf)
        genera_rtf(errmess, dir_rtf)
        ' Both intermediate files are hidden only after the transform. They must exist at this
        ' point, or SetAttributes fails.
        IO.File.SetAttributes(Me.ruta_proxecto + dir_rtf + "\" + errmess & ".xslt", IO.FileAttributes.Hidden)
        IO.File.SetAttributes(Me.ruta_proxecto + dir_rtf + "\" + errmess & ".xml", IO.FileAttributes.Hidden)
    End Sub

    ''' <summary>
    ''' Writes the intro's data XML to ruta_proxecto, directorio, fichero and ".xml". It overwrites
    ''' any existing file and creates the folder when missing. The root element is informe, with
    ''' descripcion and direccion from the first datos_proyecto row and promotor from the agents of
    ''' id_tipo 4. Each value is escaped by pasar_texto_a_texto_xml.
    ''' </summary>
    Private Sub montar_xml(ByVal fichero As String, ByVal directorio As String)
        Dim descripcion As String
        Dim direccion As String
        Dim msgError As String = ""
        Dim wDatosP As New Acceso_datos.Acceso_datos
        wDatosP.conexion = oConn_P
        Dim data_agentes As DataSet
        Dim data_datos_proyecto As DataSet
        ' Only the first row of datos_proyecto is read. With no rows, or on an error, descripcion
        ' and direccion stay unassigned.
        data_datos_proyecto = wDatosP.ejecuta_consulta("select * from datos_proyecto", msgError)
        If msgError = "" Then
            If data_datos_proyecto.Tables(0).Rows.Count > 0 Then
                descripcion = funciones.FixNull(data_datos_proyecto.Tables(0).Rows(0).Item("descripcion"))
                direccion = funciones.FixNull(data_datos_proyecto.Tables(0).Rows(0).Item("direccion"))
            End If
        End If

        ' The agent query reuses msgError, so only its own outcome decides whether the promotor
        ' text is built.
        data_agentes = wDatosP.ejecuta_consulta("SELECT * FROM Datos_Agentes where id_tipo=4", msgError)

        Dim promotor As String
        Dim strmFile As System.IO.StreamWriter
        Dim texto As String
        Dim i As Integer
        If msgError = "" Then
            If data_agentes.Tables(0).Rows.Count > 0 Then
                'nome, apelidos do promotor
                For i = 0 To data_agentes.Tables("tabla").Rows.Count - 1
                    ' Each name is Nombre, two spaces, then Apellido. With three agents the result
                    ' is the first name, ", " and the second name, then the "conjuncion_Y" message
                    ' followed by the third name. A single agent gives just its name.
                    If i = 0 Then
                        promotor = promotor & funciones.FixNull(data_agentes.Tables("tabla").Rows(i).Item("Nombre")) + "  " + funciones.FixNull(data_agentes.Tables("tabla").Rows(i).Item("Apellido"))
                    End If
                    ' caso con mais dun agente
                    If i > 0 And Not i = data_agentes.Tables("tabla").Rows.Count - 1 Then
                        promotor = promotor & ", " + funciones.FixNull(data_agentes.Tables("tabla").Rows(i).Item("Nombre")) + "  " + funciones.FixNull(data_agentes.Tables("tabla").Rows(i).Item("Apellido"))
                    End If
                    ' caso de que sexa o último
                    If i > 0 And i = data_agentes.Tables("tabla").Rows.Count - 1 Then
                        ' The conjunction text comes from the message table, so any spacing around
                        ' it depends on that message.
                        promotor = promotor & mostrar_mensaje("conjuncion_Y", False) + funciones.FixNull(data_agentes.Tables("tabla").Rows(i).Item("Nombre")) + "  " + funciones.FixNull(data_agentes.Tables("tabla").Rows(i).Item("Apellido"))
                    End If

                Next
            End If
        End If

        If Not System.IO.Directory.Exists(ruta_proxecto + directorio) Then
            System.IO.Directory.CreateDirectory(ruta_proxecto + directorio)
        End If
        ' The StreamWriter uses UTF-8, which matches the encoding declared in the XML header
        ' written next.
        strmFile = New System.IO.StreamWriter(ruta_proxecto + directorio + "\" + fichero + ".xml", False, System.Text.Encoding.UTF8)
        texto = "<?xml version=" & Chr(34) & "1.0" & Chr(34) & " encoding=" & Chr(34) & "UTF-8" & Chr(34) & " ?>"
        ' The stylesheet instruction names a fixed file. The transform in genera_rtf loads its own
        ' .xslt directly, so this reference is not what drives the output.
        texto = texto & "<?xml-stylesheet href=" & Chr(34) & "24-NBE_CT-79KG.xslt" & Chr(34) & " type=" & Chr(34) & "text/xsl" & Chr(34) & "?>" + "<informe>"
        texto = texto & "<descripcion>"
        texto = texto & Global.funciones.clase_xml.pasar_texto_a_texto_xml(descripcion)
        texto = texto & "</descripcion>"
        texto = texto & "<direccion>"
        texto = texto & Global.funciones.clase_xml.pasar_texto_a_texto_xml(direccion)
        texto = texto & "</direccion>"
        texto = texto & "<promotor>"
        texto = texto & Global.funciones.clase_xml.pasar_texto_a_texto_xml(promotor)
        texto = texto & "</promotor>"

        ' The closing tag is written separately after the three elements. The file is closed here,
        ' so genera_rtf can read it.
        strmFile.WriteLine(texto)
        strmFile.WriteLine("</informe>")
        strmFile.Close()
    End Sub

    ''' <summary>
    ''' Turns the data XML into the generated RTF. gen_xslt is called first, because the stylesheet
    ''' loaded below is read from the same folder and name with ".xslt". The output goes to fichero
    ''' + "_gen.rtf" in the system default encoding and is then passed through Quitar_marcas_en_RTF.
    ''' </summary>
    Private Sub genera_rtf(ByVal fichero As String, ByVal directorio As String)
        Dim path As String = IO.Directory.GetCurrentDirectory.ToString
        funciones.gen_xslt(fichero + ".rtf", directorio, fichero, ruta_proxecto, path)

        ' xml original
        Dim XmlDoc As System.Xml.XmlDocument = New System.Xml.XmlDocument
        ' With no resolver, external resources referenced by the XML are not fetched while it
        ' loads.
        XmlDoc.XmlResolver = Nothing
        path = IO.Directory.GetCurrentDirectory.ToString
        Try
            ' A load failure is shown to the user, and the transform is still attempted with
            ' whatever XmlDoc holds.
            XmlDoc.Load(ruta_proxecto + directorio + IO.Path.DirectorySeparatorChar + fichero + ".xml")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
        Dim XsltStyle As New System.Xml.Xsl.XslTransform
        Try
            ' The writer is created before the stylesheet loads, so the output file is opened even
            ' if loading the stylesheet fails.
            Dim doc As New System.Xml.XmlTextWriter(ruta_proxecto + directorio + IO.Path.DirectorySeparatorChar + fichero + _extension, System.Text.Encoding.Default)
            XsltStyle.Load(ruta_proxecto + directorio + IO.Path.DirectorySeparatorChar + fichero + ".xslt")
            XsltStyle.Transform(XmlDoc, Nothing, doc, Nothing)
            doc.Close()
            ' This post-processing step works on the file just closed, so it must come after
            ' doc.Close.
            Global.funciones.funciones.Quitar_marcas_en_RTF(ruta_proxecto + directorio + IO.Path.DirectorySeparatorChar + fichero + _extension)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Returns True at the first document that is both marked created and checked in its
    ''' ListViewItem, and False otherwise. The check on lista_documentos also covers documentos,
    ''' since Crear_proxecto sets and clears the two together.
    ''' </summary>
    Private Function Comprobar_estado_boton_generar_documento() As Boolean

        If Not Proxectos Is Nothing Then
            Dim k, i, j As Integer
            For k = 0 To Proxectos.Length - 1
                If Not Proxectos(k).seccions Is Nothing Then
                    For i = 0 To Proxectos(k).seccions.Length - 1
                        If Not Proxectos(k).seccions(i).lista_documentos Is Nothing Then
                            For j = 0 To Proxectos(k).seccions(i).documentos.Length - 1
                                If Proxectos(k).seccions(i).documentos(j).foi_creado And Proxectos(k).seccions(i).lista_documentos(j).Checked Then
                                    Return True
                                End If
                            Next
                        End If
                    Next
                End If
            Next
        End If
        Return False
    End Function
#End Region

    ''' <summary>Composes the other documents and tells where they were saved.</summary>
    Private Sub Crear_documento()
        ' The cover is always requested here. monta_otros_documentos decides from
        ' generar_portada's result whether it is actually inserted.
        monta_otros_documentos(True)
        ' The notice is given once monta_otros_documentos returns, whichever path it took. The
        ' path shown is built the same way as the one passed to SaveAs.
        avisar_documento_creado(Me, "otros_documentos", ruta_proxecto & "\01 Memoria\Doc_otros_documentos" & get_ext_rtf() & ".rtf")
    End Sub

    ''' <summary>The other documents' cover is id 7 of tabla_portada.</summary>
    Private Function generar_portada() As Boolean
        ' The result tells monta_otros_documentos whether a cover exists to insert. Both
        ' connections and the project path are passed on.
        Return abrir_portada(Me, 7, ruta_proxecto, oConn_cat, oConn_P, oConn_G)
    End Function

    ''' <summary>
    ''' This handler is attached with AddHandler in both constructors instead of a Handles clause.
    ''' </summary>
    Private Sub Ctrl_informacion_01_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        amosar_lenda(Me)
    End Sub
End Class
