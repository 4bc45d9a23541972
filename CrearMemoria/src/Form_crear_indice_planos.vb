' Lets the user assemble a plans index document from the project's generated RTF files. On Load,
' Crear_proxecto reads the catalogue and project databases and keeps only the documents that match
' the work type and college. It stores them as sections in Proxectos(0) and shows the first
' section's items in a checklist, coloured by state. The create button checks that at least one
' document is generated and ticked, then calls monta_indice_planos. That method starts Word
' through the newest interop library that works and hands the instance to Merge_arquivos.
' Merge_arquivos builds the cover, a blank page, a freshly generated intro and each ticked
' document into one RTF, then pecha_word quits Word. Proxectos(0) and the Word fields (oWORD,
' Version and the per-library references) are shared state, so Load must run before the button,
' and Version must be reset to "" between runs.
Imports forms_comunes.Paneis_informacion
Imports System.Xml
Imports System.Xml.Xsl
Imports System.Runtime.InteropServices
Imports word97
Imports word2000
Imports word2002
Imports word2003


''' <summary>
''' Every database read, file path and Word call for the plans index goes through this form. The
''' base class supplies idioma, mostrar_mensaje, Id_Form and the notice helpers used below.
''' </summary>
Public Class Form_crear_indice_planos

#Region " Definicion de variables "

    ''' <summary>
    ''' Catalogue connection, used for the menu and document tables, the Documentos language rows
    ''' and every get_fichero_rtf/get_directorio_rtf lookup.
    ''' </summary>
    Public oConn_cat As OleDb.OleDbConnection
    ''' <summary>
    ''' Project connection, used for the estados table (document state) and for datos_proyecto and
    ''' Datos_Agentes when the intro XML is built.
    ''' </summary>
    Public oConn_P As OleDb.OleDbConnection
    ''' <summary>
    ''' Third connection, only passed on to abrir_portada when the cover is produced.
    ''' </summary>
    Public oConn_G As OleDb.OleDbConnection

    ''' <summary>
    ''' Root folder of the project. Document, cover, intro and output paths are all built by string
    ''' concatenation onto this value.
    ''' </summary>
    Public ruta_proxecto As String
    Public id_proyecto As Integer

    ''' <summary>
    ''' Single-element array. Only index 0 is ever filled, and Inicializar_proxectos rebuilds it on
    ''' every Load.
    ''' </summary>
    Private Proxectos(0) As Tipos_de_datos.Estructuras.crear_memoria_proxecto

    ''' <summary>
    ''' Colour for state 2 in estados. These documents are ticked and counted as created.
    ''' </summary>
    Private cor_rematado As Color = Color.Green
    ''' <summary>
    ''' Colour for state 1 in estados. These documents are also ticked and counted as created.
    ''' </summary>
    Private cor_grabado As Color = Color.Orange
    ''' <summary>
    ''' Colour for documents whose generated RTF is missing. These are unticked and not counted as
    ''' created.
    ''' </summary>
    Private cor_negro As Color = Color.Black
    ''' <summary>
    ''' Colour for documents that have no usable estados state but whose generated RTF exists on
    ''' disk.
    ''' </summary>
    Private cor_xerado As Color = Color.FromArgb(128, 128, 255)
    ''' <summary>
    ''' Helper instance used for null fixing, RTF file and folder lookups, and stylesheet
    ''' generation.
    ''' </summary>
    Private funciones As New funciones.funciones()

    ''' <summary>
    ''' Its integer value, as text, is searched in the comma lists of the TIPO_OBRA column to decide
    ''' whether a document applies.
    ''' </summary>
    Public Tipo_de_obra As Tipos_de_datos.Enumerados.Tipo_de_obras = Tipos_de_datos.Enumerados.Tipo_de_obras.Obras_de_edificios_pubLbics
    ''' <summary>
    ''' Its integer value, as text, is searched in the comma lists of the colexios column, after the
    ''' work-type test has passed.
    ''' </summary>
    Public Tipo_de_colexio As Tipos_de_datos.Enumerados.Colegios_arquitectos = Tipos_de_datos.Enumerados.Colegios_arquitectos.Arquitectos

    ''' <summary>
    ''' One field per interop library. pecha_word quits whichever of them is set, and
    ''' monta_indice_planos and Merge_arquivos fill one of them.
    ''' </summary>
    Private word_97 As word97.ApplicationClass
    Private word_2000 As word2000.Application
    Private word_2003 As word2003.Application
    Private word_XPDll As word2002.Application
    Private word_2007 As Microsoft.Office.Interop.Word.Application
    ''' <summary>
    ''' Holds "97", "2000", "XP", "2003", "2007", or "" when no Word instance is open.
    ''' monta_indice_planos only starts Word while this is "".
    ''' </summary>
    Private Version As String = ""
    ''' <summary>
    ''' Late-bound reference to the current Word instance, whatever library created it. All document
    ''' calls in Merge_arquivos go through it.
    ''' </summary>
    Private oWORD As Object
    ''' <summary>
    ''' Set to True when every attempt to start Word has failed.
    ''' </summary>
    Private _no_existe_word As Boolean = False

#End Region

#Region "Definición de propiedades"

#End Region

#Region "Funcions públicas"
    ''' <summary>
    ''' Suffix added to a document's base path to find its generated RTF. It is also the name suffix
    ''' of the intro RTF that genera_rtf writes.
    ''' </summary>
    Private _extension As String = "_gen.rtf"

    ''' <summary>
    ''' Designer constructor. The three connections stay unset, so the caller must assign them
    ''' before the form loads.
    ''' </summary>
    Public Sub New()

        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        AddHandler Ctrl_informacion_01.Click, AddressOf Ctrl_informacion_01_Click
    End Sub
    ''' <summary>
    ''' Stores the connections before InitializeComponent, so they are in place by the time Load
    ''' queries the databases.
    ''' </summary>
    Public Sub New(ByVal oConnCat As OleDb.OleDbConnection, _
                ByVal oConnP As OleDb.OleDbConnection, _
    ByVal oConnG As OleDb.OleDbConnection)

        MyBase.New()

        oConn_cat = oConnCat
        oConn_P = oConnP
        oConn_G = oConnG
        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        AddHandler Ctrl_informacion_01.Click, AddressOf Ctrl_informacion_01_Click
    End Sub

    ''' <summary>
    ''' Only rebuilds when a section list already exists. After the ListView is cleared, the Load
    ''' handler re-queries both databases and re-adds items whose texts come from mostrar_mensaje
    ''' under the current language.
    ''' </summary>
    Public Overrides Sub recargar_formulario()
        ' Open when the language changes, its list is built again in it.
        If Proxectos(0).lista_seccions IsNot Nothing Then
            lst_documentos_seccion.Items.Clear()
            Form_crear_indice_planos_Load(Me, EventArgs.Empty)
        End If
    End Sub


#End Region

#Region "Funcions privadas"

    ''' <summary>
    ''' Scans the language .resx file entry by entry and returns the value of the first key whose
    ''' trimmed text equals the trimmed argument. The key comparison is case-sensitive. A key that
    ''' is not found gives "", and a missing file gives Nothing.
    ''' </summary>
    Public Function cargar_textos(ByVal valor As String) As String

        Dim sRet As String
        Dim sRuta_arquivo_idioma As String = ""
        Dim oResLecturaIdioma As System.Resources.ResXResourceReader

        Dim Etiqueta As String = ""

        ' The path is relative to the process working directory, so it depends on where the
        ' working directory is when this runs.
        sRuta_arquivo_idioma = System.IO.Directory.GetCurrentDirectory().ToString + "\idiomas\" + Me.idioma + "\Crear_Memoria\Etiquetas_crear_memoria.resx"
        If System.IO.File.Exists(sRuta_arquivo_idioma) Then

            oResLecturaIdioma = New System.Resources.ResXResourceReader(sRuta_arquivo_idioma)

            Dim dict As System.Collections.IDictionaryEnumerator = _
                oResLecturaIdioma.GetEnumerator()

            Do While dict.MoveNext

                If dict.Key.ToString().Trim = valor.Trim Then
                    Etiqueta = dict.Value.ToString()
                    Exit Do
                End If
            Loop
            ' The reader is closed only on this path, after the loop, whether or not a key
            ' matched.
            oResLecturaIdioma.Close()
            sRet = Etiqueta

        Else 'Si não existe o archivo de idioma


        End If
        Return sRet
    End Function
    ''' <summary>
    ''' Turns the form language into the output file suffix. For example, idioma "Galego" becomes
    ''' "galego" after LCase and gives "_gal", so the index is saved as Doc_indice_planos_gal.rtf.
    ''' Any other language gives Nothing, which concatenates as an empty suffix.
    ''' </summary>
    Private Function get_ext_rtf() As String

        Dim cad_nom_txt As String

        Select Case LCase(Me.idioma)

            Case "espanol"

                cad_nom_txt = "_esp"

            Case "galego"

                cad_nom_txt = "_gal"

            Case Else

        End Select

        Return cad_nom_txt
    End Function


    Private Sub Inicializar_proxectos()

        ' mostrar_mensaje is used here for its returned localized text, which becomes the project
        ' name. The catalogue table read is Documentos_planos.
        Proxectos(0) = Crear_proxecto(Me.mostrar_mensaje("form_aviso_indice_planos", False, MsgBoxStyle.Information, ""), "Documentos_planos")
    End Sub

    ''' <summary>
    ''' Builds the section and document tree in one pass over the catalogue. For each distinct menu,
    ''' it reads the menu's rows, keeps those matching Tipo_de_obra and Tipo_de_colexio, and looks
    ''' up each kept row's Documentos entry in the current language. It then sets state, colour and
    ''' tick from estados and from whether the generated RTF exists. Sections that end with no
    ''' documents are dropped by reusing their array slot. Every section kept has non-empty
    ''' documents and lista_documentos arrays of equal length.
    ''' </summary>
    Private Function Crear_proxecto(ByVal nombre As String, ByVal taboa As String) _
    As Tipos_de_datos.Estructuras.crear_memoria_proxecto

        Dim obj_acceso_datos As New Acceso_datos.Acceso_datos
        Dim obj_acceso_datos_g As New Acceso_datos.Acceso_datos

        Dim Documentos, docs_g, Menus As DataSet
        Dim Error_pasa_datos As String
        Dim Cod_menu As String
        Dim crear_memoria_proxecto As Tipos_de_datos.Estructuras.crear_memoria_proxecto
        Dim Num_menus, I_num_menus, Num_Documentos, I_Documentos As Integer


        crear_memoria_proxecto.nome_proxecto = nombre
        crear_memoria_proxecto.seleccionado = False


        'Traemos los menús para la tabla documentos
        obj_acceso_datos.conexion = oConn_cat
        obj_acceso_datos_g.conexion = oConn_P
        Dim sSQL As String

        ' A menu appears once for each distinct MENU/ORDEN pair, in ORDEN order.
        sSQL = "SELECT DISTINCT MENU, ORDEN FROM " & taboa & " ORDER BY orden"

        Menus = obj_acceso_datos.ejecuta_consulta(sSQL, Error_pasa_datos)

        If (Error_pasa_datos = "") Then

            Num_menus = Menus.Tables(0).Rows.Count
            ' Write index, separate from the read index iCont_menus, so dropped menus leave no
            ' gaps. Example with menus A, B, C where B has no documents: A is written at 0. B is
            ' written at 1, then the index steps back to 0 and the arrays are trimmed to one slot.
            ' C is then written at 1, giving [A, C].
            I_num_menus = -1

            If Num_menus > 0 Then

                ' Pre-sized to the menu count. The ReDim Preserve calls below then grow or shrink
                ' the arrays to match the write index.
                ReDim crear_memoria_proxecto.seccions(Num_menus - 1)
                ReDim crear_memoria_proxecto.lista_seccions(Num_menus - 1)

                For iCont_menus As Integer = 0 To Num_menus - 1
                    Dim array_Tipo_obra_2() As String
                    Dim array_colexios_2() As String

                    I_num_menus = I_num_menus + 1

                    ReDim Preserve crear_memoria_proxecto.seccions(I_num_menus)
                    ReDim Preserve crear_memoria_proxecto.lista_seccions(I_num_menus)

                    Cod_menu = Menus.Tables(0).Rows(iCont_menus).Item("menu")
                    ' The raw menu code is kept in Tag, and Merge_arquivos reads it back. The
                    ' visible name is the localized text for that code.
                    crear_memoria_proxecto.seccions(I_num_menus).Tag = Cod_menu

                    crear_memoria_proxecto.seccions(I_num_menus).nome_seccion = Me.mostrar_mensaje(Cod_menu, False, MsgBoxStyle.Information, "")

                    crear_memoria_proxecto.lista_seccions(I_num_menus) = New ListViewItem
                    crear_memoria_proxecto.lista_seccions(I_num_menus).Text = crear_memoria_proxecto.seccions(I_num_menus).nome_seccion


                    'Miramos los nombres de los documentos y sus dependencias en idiomas
                    sSQL = "SELECT * FROM " & taboa & " WHERE menu = '" & Replace(Cod_menu, "'", "''") & "' ORDER BY orden_memoria"

                    Documentos = obj_acceso_datos.ejecuta_consulta(sSQL, Error_pasa_datos)

                    If (Error_pasa_datos = "") Then

                        Num_Documentos = Documentos.Tables(0).Rows.Count

                        I_Documentos = -1
                        ' Declared outside the row loop, but every row assigns it in both branches
                        ' of the work-type test, so no value carries over from the previous row.
                        Dim bTipo_obra_correcto As Boolean = False
                        If (Num_Documentos > 0) Then
                            ReDim crear_memoria_proxecto.seccions(I_num_menus).documentos(Num_Documentos - 1)
                            ReDim crear_memoria_proxecto.seccions(I_num_menus).lista_documentos(Num_Documentos - 1)
                            For iContador_2 As Integer = 0 To Num_Documentos - 1


                                Dim Tipo_obra As String = funciones.FixNull(Documentos.Tables(0).Rows(iContador_2).Item("TIPO_OBRA"))
                                Dim Colexios As String = funciones.FixNull(Documentos.Tables(0).Rows(iContador_2).Item("colexios"))

                                If Tipo_obra <> "" Then
                                    ' An empty column means the row applies to every work type.
                                    ' Otherwise the split has no trimming, so "1,3" matches a work
                                    ' type of 3, while "1, 3" would not, because the piece is "
                                    ' 3".
                                    array_Tipo_obra_2 = Tipo_obra.Split(",")
                                    If Array.IndexOf(array_Tipo_obra_2, CInt(Me.Tipo_de_obra).ToString) > -1 Then
                                        bTipo_obra_correcto = True
                                    Else
                                        bTipo_obra_correcto = False
                                    End If
                                Else
                                    bTipo_obra_correcto = True
                                End If
                                If bTipo_obra_correcto = True Then
                                    ' The college test only runs once the work-type test has
                                    ' passed. As with work type, an empty colexios column accepts
                                    ' every college.
                                    If Colexios <> "" Then
                                        array_colexios_2 = Colexios.Split(",")
                                        If Array.IndexOf(array_colexios_2, CInt(Me.Tipo_de_colexio).ToString) > -1 Then
                                            bTipo_obra_correcto = True
                                        Else
                                            bTipo_obra_correcto = False
                                        End If
                                    Else
                                        bTipo_obra_correcto = True
                                    End If

                                End If

                                If bTipo_obra_correcto = True Then
                                    ' Id_form is inserted unquoted, so it is a numeric column.
                                    ' Only the first row for this form and language is used, and a
                                    ' form without a row in the current language is skipped
                                    ' entirely.
                                    sSQL = "SELECT * FROM Documentos WHERE Id_form = " & Documentos.Tables(0).Rows(iContador_2).Item("Id_form") & " AND Id_Idioma = " & idiomaToInt()
                                    docs_g = obj_acceso_datos.ejecuta_consulta(sSQL, Error_pasa_datos)

                                    If (Error_pasa_datos = "") Then

                                        If docs_g.Tables(0).Rows.Count > 0 Then

                                            ' The slot index only advances when a language row
                                            ' exists, so filtered-out rows leave unused slots at
                                            ' the end, which are trimmed after the loop.
                                            I_Documentos = I_Documentos + 1
                                            crear_memoria_proxecto.seccions(I_num_menus).documentos(I_Documentos).Id = docs_g.Tables(0).Rows(0).Item("Id_form")
                                            crear_memoria_proxecto.seccions(I_num_menus).documentos(I_Documentos).nome_documento = _
                                                docs_g.Tables(0).Rows(0).Item("titulo")
                                            ' Base path with no extension: project root, then
                                            ' dir_archivo, a separator, and nom_archivo. The
                                            ' existence checks add _extension to it.
                                            crear_memoria_proxecto.seccions(I_num_menus).documentos(I_Documentos).ruta_documento = Me.ruta_proxecto & docs_g.Tables(0).Rows(0).Item("dir_archivo") & System.IO.Path.DirectorySeparatorChar & _
                                            docs_g.Tables(0).Rows(0).Item("nom_archivo")

                                            crear_memoria_proxecto.seccions(I_num_menus).lista_documentos(I_Documentos) = New ListViewItem
                                            crear_memoria_proxecto.seccions(I_num_menus).lista_documentos(I_Documentos).Text = crear_memoria_proxecto.seccions(I_num_menus).documentos(I_Documentos).nome_documento
                                            'comprobar no sistema de ficheiros
                                            sSQL = "SELECT * FROM estados WHERE Id_form = " & Documentos.Tables(0).Rows(iContador_2).Item("Id_form") & " AND Id_Idioma = " & idiomaToInt()
                                            docs_g = obj_acceso_datos_g.ejecuta_consulta(sSQL, Error_pasa_datos)

                                            If (Error_pasa_datos = "") Then


                                                If (docs_g.Tables(0).Rows.Count > 0) Then


                                                    crear_memoria_proxecto.seccions(I_num_menus).documentos(I_Documentos).estado_documento = docs_g.Tables(0).Rows(0).Item("estado")

                                                    ' States 2 and 1 tick the item and mark it created.
                                                    ' Any other value depends only on whether the
                                                    ' generated RTF exists.
                                                    Select Case crear_memoria_proxecto.seccions(I_num_menus).documentos(I_Documentos).estado_documento

                                                        Case 2

                                                            crear_memoria_proxecto.seccions(I_num_menus).lista_documentos(I_Documentos).ForeColor = Me.cor_rematado

                                                            crear_memoria_proxecto.seccions(I_num_menus).lista_documentos(I_Documentos).Checked = True
                                                            crear_memoria_proxecto.seccions(I_num_menus).documentos(I_Documentos).foi_creado = True

                                                        Case 1


                                                            crear_memoria_proxecto.seccions(I_num_menus).lista_documentos(I_Documentos).ForeColor = Me.cor_grabado

                                                            crear_memoria_proxecto.seccions(I_num_menus).lista_documentos(I_Documentos).Checked = True
                                                            crear_memoria_proxecto.seccions(I_num_menus).documentos(I_Documentos).foi_creado = True

                                                        Case Else

                                                            'Miramos na carpeta do proxecto a ver se está xerado

                                                            If System.IO.File.Exists(crear_memoria_proxecto.seccions(I_num_menus).documentos(I_Documentos).ruta_documento + Me._extension) Then

                                                                crear_memoria_proxecto.seccions(I_num_menus).documentos(I_Documentos).estado_documento = 0
                                                                crear_memoria_proxecto.seccions(I_num_menus).lista_documentos(I_Documentos).ForeColor = Me.cor_xerado
                                                                crear_memoria_proxecto.seccions(I_num_menus).lista_documentos(I_Documentos).Checked = True
                                                                crear_memoria_proxecto.seccions(I_num_menus).documentos(I_Documentos).foi_creado = True

                                                            End If
                                                    End Select

                                                    ' This runs after the Select for every state, so a
                                                    ' missing generated file always wins. For example, a
                                                    ' state 2 document whose _gen.rtf is gone ends
                                                    ' black, unticked and not created.
                                                    If Not System.IO.File.Exists(crear_memoria_proxecto.seccions(I_num_menus).documentos(I_Documentos).ruta_documento + Me._extension) Then
                                                        crear_memoria_proxecto.seccions(I_num_menus).documentos(I_Documentos).estado_documento = 0
                                                        crear_memoria_proxecto.seccions(I_num_menus).lista_documentos(I_Documentos).ForeColor = Me.cor_negro
                                                        crear_memoria_proxecto.seccions(I_num_menus).lista_documentos(I_Documentos).Checked = False
                                                        crear_memoria_proxecto.seccions(I_num_menus).documentos(I_Documentos).foi_creado = False


                                                    End If

                                                Else 'Se está grabado en BBDD e non vale o mesmo para grabado que para xerado

                                                    'Miramos na carpeta do proxecto a ver se está xerado

                                                    If System.IO.File.Exists(crear_memoria_proxecto.seccions(I_num_menus).documentos(I_Documentos).ruta_documento + Me._extension) Then

                                                        ' With no estados row, the state comes only from the
                                                        ' file: blue and ticked when the generated RTF
                                                        ' exists, black and unticked otherwise.
                                                        crear_memoria_proxecto.seccions(I_num_menus).documentos(I_Documentos).estado_documento = 0
                                                        crear_memoria_proxecto.seccions(I_num_menus).lista_documentos(I_Documentos).ForeColor = Me.cor_xerado
                                                        crear_memoria_proxecto.seccions(I_num_menus).lista_documentos(I_Documentos).Checked = True
                                                        crear_memoria_proxecto.seccions(I_num_menus).documentos(I_Documentos).foi_creado = True

                                                    Else
                                                        crear_memoria_proxecto.seccions(I_num_menus).documentos(I_Documentos).estado_documento = 0
                                                        crear_memoria_proxecto.seccions(I_num_menus).lista_documentos(I_Documentos).ForeColor = Me.cor_negro
                                                        crear_memoria_proxecto.seccions(I_num_menus).lista_documentos(I_Documentos).Checked = False
                                                        crear_memoria_proxecto.seccions(I_num_menus).documentos(I_Documentos).foi_creado = False
                                                    End If

                                                End If

                                            Else

                                                'Miramos na carpeta do proxecto a ver se está xerado
                                                If System.IO.File.Exists(crear_memoria_proxecto.seccions(I_num_menus).documentos(I_Documentos).ruta_documento + Me._extension) Then

                                                    ' The same file-only rule applies when the estados
                                                    ' query itself reports an error.
                                                    crear_memoria_proxecto.seccions(I_num_menus).documentos(I_Documentos).estado_documento = 0
                                                    crear_memoria_proxecto.seccions(I_num_menus).lista_documentos(I_Documentos).ForeColor = Me.cor_xerado
                                                    crear_memoria_proxecto.seccions(I_num_menus).lista_documentos(I_Documentos).Checked = True
                                                    crear_memoria_proxecto.seccions(I_num_menus).documentos(I_Documentos).foi_creado = True

                                                Else
                                                    crear_memoria_proxecto.seccions(I_num_menus).documentos(I_Documentos).estado_documento = 0
                                                    crear_memoria_proxecto.seccions(I_num_menus).lista_documentos(I_Documentos).ForeColor = Me.cor_negro
                                                    crear_memoria_proxecto.seccions(I_num_menus).lista_documentos(I_Documentos).Checked = False
                                                    crear_memoria_proxecto.seccions(I_num_menus).documentos(I_Documentos).foi_creado = False
                                                End If
                                            End If 'end de saber que no hay error en sentencia estados
                                        End If
                                    End If 'end de saber que non hay erro na consulta normal da BBDD agrupada
                                End If
                            Next 'end de bucle de documentos


                            'Revisamos o tamaño por si hay algun documento eliminado por no ser compatible con el tipo de obra
                            If I_Documentos >= 0 Then ' ya hemos añadido algun documentos
                                ' Shrinks both arrays to the number of documents actually added.
                                ' Five catalogue rows with three passing the filters leave indices
                                ' 0 to 2.
                                ReDim Preserve crear_memoria_proxecto.seccions(I_num_menus).documentos(I_Documentos)
                                ReDim Preserve crear_memoria_proxecto.seccions(I_num_menus).lista_documentos(I_Documentos)
                            Else
                                ' No document in this menu survived the filters, so the section is
                                ' emptied and its slot is given back for the next menu.
                                crear_memoria_proxecto.seccions(I_num_menus).documentos = Nothing
                                crear_memoria_proxecto.seccions(I_num_menus).lista_documentos = Nothing

                                I_num_menus = I_num_menus - 1
                                I_Documentos = -1

                            End If

                        Else 'para manter as seccions hai que sacalo fora
                            ' The menu has no rows at all. The slot is given back in the same way
                            ' so the next section can reuse it.
                            crear_memoria_proxecto.seccions(I_num_menus).documentos = Nothing
                            crear_memoria_proxecto.seccions(I_num_menus).lista_documentos = Nothing
                            I_num_menus = I_num_menus - 1
                        End If

                    Else
                        ' The document query for this menu failed, so the section is dropped like
                        ' an empty one.
                        crear_memoria_proxecto.seccions(I_num_menus).documentos = Nothing
                        crear_memoria_proxecto.seccions(I_num_menus).lista_documentos = Nothing
                        I_num_menus = I_num_menus - 1

                    End If ' END COMPROBACION ERROR EN TABLAS

                    If I_num_menus > -1 Then

                        ReDim Preserve crear_memoria_proxecto.seccions(I_num_menus)
                        ReDim Preserve crear_memoria_proxecto.lista_seccions(I_num_menus)

                        crear_memoria_proxecto.seccions(I_num_menus).seleccionado = False

                    End If

                Next

                ' No section survived, so both arrays are cleared. Callers test seccions for
                ' Nothing before using them.
                If I_num_menus = -1 Then
                    crear_memoria_proxecto.lista_seccions = Nothing
                    crear_memoria_proxecto.seccions = Nothing
                End If
            Else
                ' The menu table returned no rows. When the menu query itself fails, neither
                ' branch runs, and only the name and seleccionado are set.
                crear_memoria_proxecto.lista_seccions = Nothing
                crear_memoria_proxecto.seccions = Nothing
            End If ' end de error en busca secciones

        End If
        Crear_proxecto = crear_memoria_proxecto
    End Function


    Private Sub lb_cierra_form_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lb_cierra_form.Click
        Me.Close()

    End Sub


    ''' <summary>
    ''' Rebuilds Proxectos(0) and lists only the first section's documents. The ListViewItems added
    ''' are the same objects held in lista_documentos, so ticking in the list changes the Checked
    ''' values that Comprobar_estado_boton_generar_documento and Merge_arquivos read. Items in other
    ''' sections keep the tick set by Crear_proxecto.
    ''' </summary>
    Private Sub Form_crear_indice_planos_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Inicializar_proxectos()

        If Not Proxectos(0).seccions Is Nothing Then

            If Proxectos(0).seccions.Length > 0 Then

                If Not Proxectos(0).seccions(0).lista_documentos Is Nothing Then

                    For iDocumentos_idioma As Integer = 0 To Proxectos(0).seccions(0).lista_documentos.Length - 1

                        Me.lst_documentos_seccion.Items.Add(Proxectos(0).seccions(0).lista_documentos(iDocumentos_idioma))

                    Next

                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Shows a notice instead of building when no document is both created and ticked.
    ''' </summary>
    Private Sub btn_Crear_proxecto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Crear_proxecto.Click

        If Not Comprobar_estado_boton_generar_documento() Then

            Me.mostrar_mensaje("crear_memoria_02", True, MsgBoxStyle.Information, "")

        Else

            Crear_documento()

        End If


    End Sub


    ''' <summary>
    ''' Quits every Word instance this form holds and ignores errors from instances that are already
    ''' gone. Resetting Version makes the next monta_indice_planos start Word again. It is called in
    ''' the middle of Merge_arquivos and again after merging.
    ''' </summary>
    Private Sub pecha_word()

        If Not (word_97 Is Nothing) Then
            Try
                word_97.Quit()
                word_97 = Nothing
            Catch e As Exception
            End Try
        End If
        If Not word_2000 Is Nothing Then
            Try
                word_2000.Quit()
                word_2000 = Nothing
            Catch e As Exception
            End Try

        End If
        If Not word_XPDll Is Nothing Then
            Try

                word_XPDll.Quit()
                word_XPDll = Nothing

            Catch e As Exception
            End Try
        End If
        If Not word_2003 Is Nothing Then
            Try

                word_2003.Quit()
                word_2003 = Nothing

            Catch e As Exception
            End Try
        End If
        If Not word_2007 Is Nothing Then
            Try

                word_2007.Quit()
                word_2007 = Nothing

            Catch e As Exception
            End Try
        End If
        Version = ""
    End Sub


    ''' <summary>
    ''' Starts Word if none is open, trying the newest interop library first and falling back
    ''' through 2003, XP, 2000 and 97. It then builds the cover when asked and merges the documents.
    ''' The first attempt catches any exception, but the 2003 and 2000 attempts catch only
    ''' COMException, so another exception type from them leaves this method.
    ''' </summary>
    Private Sub monta_indice_planos(ByVal con_portada As Boolean)

        'Si no existe el objeto word se crea
        Dim proxecto As Tipos_de_datos.Estructuras.crear_memoria_proxecto
        Dim portada_correcta As Boolean
        Dim path_actual As String


        If Version = "" Then
            Try

                word_2007 = New Microsoft.Office.Interop.Word.ApplicationClass()
                Version = "2007"
                oWORD = word_2007


            Catch ex As Exception

                Try
                    word_2003 = New word2003.ApplicationClass()
                    Version = "2003"
                    oWORD = word_2003
                Catch e As COMException

                    Try
                        'Si el programa termino mal alguna  vez la linea de arriba da una excepcion
                        'pero la instancia de word.txt se queda creada.

                        word_XPDll = New word2002.ApplicationClass()
                        Version = "XP"
                        oWORD = word_XPDll

                    Catch error_2b As Exception

                        Try

                            word_2000 = New word2000.ApplicationClass()
                            Version = "2000"
                            oWORD = word_2000

                        Catch error_2c As COMException
                            Try

                                word_97 = New word97.ApplicationClass()
                                Version = "97"
                                oWORD = word_97

                            Catch ex1 As COMException
                                ' No library could start Word. The method returns before the cover
                                ' and merge steps, so no index is written.
                                _no_existe_word = True

                                Exit Sub

                            End Try
                        End Try
                    End Try
                End Try

            End Try
        End If

        'Miramos o path na que estamos e almacenamolo para devolverllo ao salir
        'xa que nas nomas do office cambian o path de traballo.
        path_actual = System.IO.Directory.GetCurrentDirectory()

        ' Repaints the form, because the work below blocks the UI thread.
        Me.Refresh()

        portada_correcta = False

        If con_portada Then
            ' The cover is only inserted when generar_portada reports success. A failure there
            ' still lets the rest of the index be built.
            portada_correcta = generar_portada()
            Me.Refresh()
        End If

        proxecto = Proxectos(0)
        ' Version is passed by value. Merge_arquivos overwrites its own copy once it detects the
        ' running version.
        Me.Merge_arquivos(portada_correcta, proxecto, Me.Version)

        ' Quits the instance that Merge_arquivos started, which also resets Version for the next
        ' run.
        Me.pecha_word()

    End Sub

    ''' <summary>
    ''' Detects the running Word version, restarts Word with the matching library and creates a
    ''' hidden document from T2.dot. It then inserts the cover, blank.rtf and the regenerated intro,
    ''' followed by every document that is created, ticked and present as a generated RTF. Finally
    ''' it updates fields and saves to 01 Memoria under the project root. Errors inside the Word
    ''' block show a message and end the method.
    ''' </summary>
    Private Sub Merge_arquivos(ByVal con_portada As Boolean, ByVal proxecto As Tipos_de_datos.Estructuras.crear_memoria_proxecto, ByVal sVersion As String)
        Dim WordDoc As Object
        Dim WordRange As Object
        Dim directorio_actual As String = ""
        Dim versionWord As String

        Dim cad_nom_txt As String
        Dim plantilla As Object
        Dim NewDoc As Object
        Dim Indice As Object
        Dim fichero_actual As String
        Dim bTeme_ticket As Boolean
        Dim iContador_2 As Integer
        Dim iResultadoGuiaColegio As Integer

        directorio_actual = System.IO.Directory.GetCurrentDirectory()
        If Not oWORD Is Nothing Then

            ' The version of the running instance decides which interop library is used. "8.0"
            ' through "12.0" map to 97, 2000, XP, 2003 and 2007, a newer one to 2007. That instance is then quit and a
            ' fresh one of the same library is started.
            versionWord = CType(oWORD.version, String)
            ' oWORD is cleared before pecha_word, which only quits the typed fields. The version
            ' string read above is all that survives the restart.
            oWORD = Nothing
            Me.pecha_word()
            ' Example: a version of "16.0" gives Val 16, which is above 12, so Case "12.0" runs
            ' and the 2007 library is used.
            Select Case If(Val(versionWord) > 12, "12.0", versionWord)

                Case "8.0"
                    word_97 = New word97.ApplicationClass()
                    sVersion = "97"
                    oWORD = word_97
                    WordDoc = New word97.DocumentClass()
                    WordRange = word97.WdStoryType.wdMainTextStory
                Case "9.0"
                    word_2000 = New word2000.ApplicationClass()
                    sVersion = "2000"
                    oWORD = word_2000
                    WordDoc = New word2000.DocumentClass()
                    WordRange = word2000.WdStoryType.wdMainTextStory


                Case "11.0"

                    word_2003 = New word2003.ApplicationClass()
                    sVersion = "2003"
                    oWORD = word_2003
                    WordDoc = New word2003.DocumentClass()
                    WordRange = word2003.WdStoryType.wdMainTextStory


                Case "10.0"

                    word_XPDll = New word2002.ApplicationClass()
                    sVersion = "XP"
                    oWORD = word_XPDll
                    WordDoc = New word2002.DocumentClass()
                    WordRange = word2002.WdStoryType.wdMainTextStory

                Case "12.0"

                    word_2007 = New Microsoft.Office.Interop.Word.ApplicationClass
                    sVersion = "2007"
                    oWORD = word_2007
                    WordDoc = New Microsoft.Office.Interop.Word.DocumentClass()
                    WordRange = Microsoft.Office.Interop.Word.WdStoryType.wdMainTextStory

                Case Else


            End Select

        End If

        ' When the block above ran, it already set sVersion to match, so these assignments repeat
        ' it. The DocumentClass made here is replaced by Documents.Add below. WordRange holds the
        ' library's wdMainTextStory value, which is passed to Selection.StartOf.
        Select Case sVersion
            Case "97"
                oWORD = word_97
                WordDoc = New word97.DocumentClass()
                WordRange = word97.WdStoryType.wdMainTextStory
            Case "2000"
                oWORD = word_2000
                WordDoc = New word2000.DocumentClass()
                WordRange = word2000.WdStoryType.wdMainTextStory
            Case "XP"
                oWORD = word_XPDll
                WordDoc = New word2002.DocumentClass()
                WordRange = word2002.WdStoryType.wdMainTextStory
            Case "2003"
                oWORD = word_2003
                WordDoc = New word2003.DocumentClass()
                WordRange = word2003.WdStoryType.wdMainTextStory
            Case "2007"
                oWORD = word_2007
                WordDoc = New Microsoft.Office.Interop.Word.DocumentClass()
                WordRange = Microsoft.Office.Interop.Word.WdStoryType.wdMainTextStory

        End Select
        With oWORD
            Try
                'Ocultamos la aplicación de Word
                .Visible = False

                'Creamos nuevo documento para que tenga los cambios hechos porel objeto.
                Dim fichero_plantilla As String
                Dim fichero_portada As String
                Dim directorio_portada As String

                ' Uses the directory captured at the start of this method, so the template path
                ' does not depend on where Word later moves the working directory.
                fichero_plantilla = directorio_actual + "\memoria\templates\T2.dot"
                Dim DOCXIndice As Object
                DOCXIndice = fichero_plantilla
                Dim Visible As Object
                Dim Start As Object
                Dim ConfirmConversions As Object

                ' The second argument of Documents.Add is its NewTemplate parameter, so passing
                ' this value positionally creates an ordinary document based on T2.dot.
                Visible = False
                Start = 0
                ConfirmConversions = True


                Try

                    'Creamos un nuevo documento para seguir los mismos pasos que para el resto de los documentos
                    'y evitar problemas de funcionamiento como ocurria con el uso de plantillas para crear portadas
                    WordDoc = .Documents.Add(DOCXIndice, Visible)

                Catch exc As Exception
                    ' Rethrown so the outer Catch shows the message and restores the cursor.
                    Throw
                End Try


                'Miramos si debemos facer o fondo de portada
                'adjuntamos a portada
                Cursor = Cursors.WaitCursor
                If con_portada Then

                    ' Cover entry 7 in tabla_portada. The cover must already exist as a plain .rtf
                    ' (not _gen.rtf) under the project root, or it is silently skipped.
                    fichero_portada = funciones.get_fichero_rtf(7, idiomaToInt, oConn_cat, "tabla_portada")
                    directorio_portada = funciones.get_directorio_rtf(7, idiomaToInt, oConn_cat, "tabla_portada")
                    If System.IO.File.Exists(Me.ruta_proxecto + System.IO.Path.DirectorySeparatorChar + _
                              directorio_portada + System.IO.Path.DirectorySeparatorChar + _
                              fichero_portada + ".rtf") Then
                        'Insertamos portada
                        .Selection.InsertFile(Me.ruta_proxecto + System.IO.Path.DirectorySeparatorChar + _
                        directorio_portada + System.IO.Path.DirectorySeparatorChar + fichero_portada + ".rtf", ConfirmConversions:=False)


                        .Selection.InsertBreak(7)

                    End If

                End If

                ' blanco.rtf comes from the application folder and is inserted whether or not a
                ' cover was added.
                .Selection.InsertFile(directorio_actual + "\memoria\blanco.rtf", ConfirmConversions:=False)
                .Selection.StartOf(WordRange)
                ' Word measures these margins in points.
                With WordDoc.PageSetup
                    .TopMargin = 40 ' Sets top margin.
                    .BottomMargin = 40 ' Sets bottom margin.
                    .LeftMargin = 30 ' Sets left margin.
                    .RightMargin = 40 ' Sets right margin.
                End With



                Indice = System.Reflection.Missing.Value
                plantilla = "normal.dot"
                NewDoc = New Object
                NewDoc = False
                Start = New Object
                Start = 0
                ConfirmConversions = True

                'Pasamos ao documento novo os documentos xerados.
                '===============================================================================
                cad_nom_txt = get_ext_rtf()
                '===============================================================================

                Dim taboa_origen As String


                fichero_actual = funciones.get_fichero_rtf(Me.Id_Form, idiomaToInt, oConn_cat, "documentos")
                taboa_origen = funciones.get_directorio_rtf(Me.Id_Form, idiomaToInt, oConn_cat, "documentos")

                'Miramos se existe o subdirectorio de memoria
                If Not System.IO.Directory.Exists(Me.ruta_proxecto + "\memoria\Indice_de_planos") Then
                    System.IO.Directory.CreateDirectory(Me.ruta_proxecto + "\memoria\Indice_de_planos")
                End If
                'Buscamos se exite o rtf da introducción gardado
                Dim _fich_intro_1 As String
                Dim directorio_intro As String

                ' The intro is entry 6 in tabla_portada. xerar_intro regenerates its XML,
                ' stylesheet and _gen.rtf on every run before the existence check.
                _fich_intro_1 = funciones.get_fichero_rtf(6, idiomaToInt, oConn_cat, "tabla_portada")
                directorio_intro = funciones.get_directorio_rtf(6, idiomaToInt, oConn_cat, "tabla_portada")
                'Si no existe sacamos os datos da bbdd e xeramola
                Me.xerar_intro(6)
                If System.IO.File.Exists(Me.ruta_proxecto + System.IO.Path.DirectorySeparatorChar + _
                              directorio_intro + System.IO.Path.DirectorySeparatorChar + _
                              _fich_intro_1 + _extension) Then
                    'introducimos un salto de pagina
                    .Selection.InsertBreak(7)

                    'insertamos fichero
                    .Selection.InsertFile(Me.ruta_proxecto + System.IO.Path.DirectorySeparatorChar + _
                    directorio_intro + System.IO.Path.DirectorySeparatorChar + _fich_intro_1 + _extension, ConfirmConversions:=False)

                End If


                ' Loops over every section, including the ones not shown in the list. Kept
                ' sections always have document arrays, so .Length is safe here.
                For iContador_3 As Integer = 0 To proxecto.seccions.Length - 1

                    For iContador_2 = 0 To proxecto.seccions(iContador_3).documentos.Length - 1

                        fichero_actual = proxecto.seccions(iContador_3).documentos(iContador_2).ruta_documento
                        taboa_origen = proxecto.seccions(iContador_3).Tag
                        bTeme_ticket = proxecto.seccions(iContador_3).lista_documentos(iContador_2).Checked
                        ' A Boolean stored in an Integer gives True as -1 and False as 0.
                        iResultadoGuiaColegio = proxecto.seccions(iContador_3).documentos(iContador_2).foi_creado

                        ' The mixed And works bitwise. A ticked, created document gives True And
                        ' True And -1, which is -1 (true), while an uncreated one gives 0 (false).
                        ' Not applies to the comparison, so an empty path is skipped.
                        If Not fichero_actual = "" And bTeme_ticket And iResultadoGuiaColegio Then

                            ' Only the generated _gen.rtf is inserted. A ticked document whose
                            ' file has since been deleted is skipped without notice.
                            If System.IO.File.Exists(fichero_actual + _extension) Then

                                .Selection.InsertFile(fichero_actual + Me._extension, ConfirmConversions:=False)


                            End If

                        End If

                        'Para saber se engadimos novo documento debemos mirar o no 
                        .Selection.StartOf(WordRange)
                    Next
                Next

                ' The same path is passed to avisar_documento_creado in Crear_documento, with the
                ' language suffix from get_ext_rtf.
                WordDoc.Fields.Update()
                WordDoc.SaveAs(Me.ruta_proxecto + "\01 Memoria\Doc_indice_planos" + get_ext_rtf() + ".rtf")

                'When using a template with Word applications, the user must have BOTH read and write permissions
                'to the templates folder (usually where the templates are stored are c:\windows\temp or
                'the folder referenced in the environmental variables of the operating system). This is necessary
                'because Word automatically opens these templates as read\write and if the user does not have write permission
                'the document (.doc) will not open. (cuando salvas el doc de word (para cerrarlo) coge automaticamente la
                'plantilla del directorio de temporales y la graba en el "application data" y si el usuario no es administrador
                'no tiene permisos para esta accion, solucionado dando permisos de control total de al grupo de usuarios

                'Liberamos espacio
                WordDoc = Nothing

            Catch ex As Exception
                Try
                    ' Late-bound call whose errors are ignored, so the message below is always
                    ' shown.
                    WordDoc.dispose()
                Catch exxep As Exception
                End Try

                Me.Cursor = Cursors.Arrow
                Idiomas.IdiomasUtilidades.mostrar_mensaxe(ex.Message, MsgBoxStyle.Exclamation, False)

                Exit Sub

            End Try
        End With

        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Single entry point for regenerating a tabla_portada entry. It forwards the id unchanged.
    ''' </summary>
    Private Sub xerar_intro(ByVal id As Integer)

        generar_rtf(id)
    End Sub

    ''' <summary>
    ''' Rebuilds one tabla_portada entry in three steps: delete the old XML and stylesheet, write
    ''' new XML from project data, then transform it into _gen.rtf. The XML and stylesheet are
    ''' hidden again at the end.
    ''' </summary>
    Private Sub generar_rtf(ByVal id As Integer)
        Dim _fich_intro_1 As String
        Dim directorio_intro As String

        _fich_intro_1 = funciones.get_fichero_rtf(id, idiomaToInt, oConn_cat, "tabla_portada")
        directorio_intro = funciones.get_directorio_rtf(id, idiomaToInt, oConn_cat, "tabla_portada")
        'Si exixten os arquivos, borramolos para evitar problemas cos cambios na estructura dos xml entre versivións
        If System.IO.File.Exists(Me.ruta_proxecto + directorio_intro + "\" + _fich_intro_1 + ".xslt") Then
            ' Attributes are reset first because the previous run left the file hidden, and a
            ' read-only flag would block the delete.
            System.IO.File.SetAttributes(Me.ruta_proxecto + directorio_intro + "\" + _fich_intro_1 + ".xslt", _
             System.IO.FileAttributes.Normal)
            System.IO.File.Delete(Me.ruta_proxecto + directorio_intro + "\" + _fich_intro_1 + ".xslt")

        End If

        If System.IO.File.Exists(Me.ruta_proxecto + directorio_intro + "\" + _fich_intro_1 + ".xml") Then
            System.IO.File.SetAttributes(Me.ruta_proxecto + directorio_intro + "\" + _fich_intro_1 + ".xml", _
                 System.IO.FileAttributes.Normal)
            System.IO.File.Delete(Me.ruta_proxecto + directorio_intro + "\" + _fich_intro_1 + ".xml")
        End If


        ' Order matters: genera_rtf loads the XML written here and the stylesheet it generates.
        montar_xml(_fich_intro_1, directorio_intro)
        genera_rtf(_fich_intro_1, directorio_intro)

        ' Ocultando arquivos xml e xslt
        System.IO.File.SetAttributes(Me.ruta_proxecto + directorio_intro + "\" + _fich_intro_1 + ".xslt", _
                 System.IO.FileAttributes.Hidden)
        System.IO.File.SetAttributes(Me.ruta_proxecto + directorio_intro + "\" + _fich_intro_1 + ".xml", _
                 System.IO.FileAttributes.Hidden)
    End Sub


    ''' <summary>
    ''' Writes the XML read by the intro stylesheet. It takes the description and address from the
    ''' first datos_proyecto row and joins the names of agents with id_tipo 4 into a single promotor
    ''' string.
    ''' </summary>
    Private Sub montar_xml(ByVal fichero As String, ByVal directorio As String)
        Dim accD As Acceso_datos.Acceso_datos
        Dim rs_datos As System.Data.DataSet
        Dim rs_agentes As System.Data.DataSet
        Dim str_descripcion, str_direccion As String
        Dim str_promotor As String
        Dim err_valor As String = ""

        accD = New Acceso_datos.Acceso_datos
        accD.conexion = oConn_P

        rs_datos = accD.ejecuta_consulta("select * from datos_proyecto", err_valor)

        If err_valor = "" Then

            ' Only the first project row is used. With no row or a query error, the fields stay
            ' Nothing.
            If rs_datos.Tables(0).Rows.Count > 0 Then

                str_descripcion = funciones.FixNull(rs_datos.Tables(0).Rows(0).Item("descripcion"))
                str_direccion = funciones.FixNull(rs_datos.Tables(0).Rows(0).Item("direccion"))
            End If
        End If

        rs_agentes = accD.ejecuta_consulta("SELECT * FROM Datos_Agentes where id_tipo=4", err_valor)

        If err_valor = "" Then

            If rs_agentes.Tables(0).Rows.Count > 0 Then

                Dim cadena_promotor As String

                Dim iContador_2 As Integer
                ' Example with three agents: "Ana  Paz", then ", Luis  Rey", then the localized
                ' conjunction followed by "Eva  Gil". One agent gives only the first entry, and
                ' two agents give the first plus the conjunction entry. Name and surname are
                ' separated by two spaces.
                For iContador_2 = 0 To CType(rs_agentes.Tables.Item("tabla").Rows.Count, Integer) - 1
                    If iContador_2 = 0 Then

                        cadena_promotor = cadena_promotor & funciones.FixNull(rs_agentes.Tables.Item("tabla").Rows(iContador_2).Item("Nombre")) & _
                        "  " & funciones.FixNull(rs_agentes.Tables.Item("tabla").Rows(iContador_2).Item("Apellido"))

                    End If
                    If iContador_2 > 0 And iContador_2 <> rs_agentes.Tables.Item("tabla").Rows.Count - 1 Then
                        cadena_promotor = cadena_promotor & ", " & funciones.FixNull(rs_agentes.Tables.Item("tabla").Rows(iContador_2).Item("Nombre")) & _
                        "  " & funciones.FixNull(rs_agentes.Tables.Item("tabla").Rows(iContador_2).Item("Apellido"))
                    End If
                    If iContador_2 > 0 And iContador_2 = rs_agentes.Tables.Item("tabla").Rows.Count - 1 Then
                        cadena_promotor = cadena_promotor & mostrar_mensaje("conjuncion_Y", False) & funciones.FixNull(rs_agentes.Tables.Item("tabla").Rows(iContador_2).Item("Nombre")) & _
                         "  " & funciones.FixNull(rs_agentes.Tables.Item("tabla").Rows(iContador_2).Item("Apellido"))
                    End If
                Next
                str_promotor = cadena_promotor
            End If

        End If

        ' The folder is joined to the project root with no separator, the same way generar_rtf
        ' does.
        If Not System.IO.Directory.Exists(ruta_proxecto & directorio) Then
            System.IO.Directory.CreateDirectory(ruta_proxecto & directorio)
        End If

        ' Opened with append False, so any existing file is overwritten. The text is encoded as
        ' UTF-8.
        Dim oStreamWriter As System.IO.StreamWriter = _
           New System.IO.StreamWriter(ruta_proxecto & directorio & "\" & fichero & ".xml", False, _
           System.Text.Encoding.UTF8)

        Dim str As String = "<?xml version=""1.0"" encoding=""UTF-8"" ?>"
        str = str & "" & _
            "<?xml-stylesheet href=""24-NBE_CT-79KG.xslt"" type=""text/xsl""?>" & _
            "<informe>"

        str = str & "" & _
        "<descripcion>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(str_descripcion) & "</descripcion>"

        str = str & "" & _
        "<direccion>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(str_direccion) & "</direccion>"

        str = str & "" & _
        "<promotor>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(str_promotor) & "</promotor>"

        oStreamWriter.WriteLine(str)

        ' The closing tag goes on its own line after the body.
        oStreamWriter.WriteLine("</informe>")
        oStreamWriter.Close()

    End Sub
    Private Sub genera_rtf(ByVal fichero As String, ByVal directorio As String)
        Dim directorio_actual As String
        Dim doc_xml As XmlDocument
        Dim miTransformacion As XslTransform

        directorio_actual = System.IO.Directory.GetCurrentDirectory.ToString
        'Generate the style sheet that does the transform

        funciones.gen_xslt(fichero & ".rtf", directorio, fichero, Me.ruta_proxecto, directorio_actual)

        doc_xml = New XmlDocument
        ' With no resolver, the load fetches no external DTDs or entities.
        doc_xml.XmlResolver = Nothing

        directorio_actual = System.IO.Directory.GetCurrentDirectory.ToString

        ' Load the xml document
        Try

            doc_xml.Load(Me.ruta_proxecto + directorio + System.IO.Path.DirectorySeparatorChar + fichero + ".xml")
        Catch err1 As Exception
            MsgBox(err1.Message, MsgBoxStyle.Critical)

        End Try

        ' Create the transform object
        miTransformacion = New XslTransform

        Dim ifile As XmlTextWriter
        Try
            ' Written in the system's default ANSI encoding, not UTF-8.
            ifile = New XmlTextWriter(Me.ruta_proxecto + directorio + System.IO.Path.DirectorySeparatorChar + fichero + Me._extension, System.Text.Encoding.Default)
            miTransformacion.Load(Me.ruta_proxecto + directorio + System.IO.Path.DirectorySeparatorChar + fichero + ".xslt")
            ' Transform the gotten document with the stylesheet
            miTransformacion.Transform(doc_xml, Nothing, ifile, Nothing)
            ifile.Close()
            ' Post-processes the finished RTF in place, after the writer is closed.
            Global.funciones.funciones.Quitar_marcas_en_RTF(Me.ruta_proxecto + directorio + System.IO.Path.DirectorySeparatorChar + fichero + Me._extension)
        Catch errTr3 As Exception
            MsgBox(errTr3.Message)
        End Try
    End Sub

#End Region

    ''' <summary>
    ''' Returns True on the first document that is both created and ticked. It relies on documents
    ''' and lista_documentos having the same length, which Crear_proxecto guarantees.
    ''' </summary>
    Private Function Comprobar_estado_boton_generar_documento() As Boolean

        If Not Proxectos Is Nothing Then

            For iContador As Integer = 0 To Proxectos.Length - 1

                If Not Proxectos(iContador).seccions Is Nothing Then

                    For iContador_2 As Integer = 0 To Proxectos(iContador).seccions.Length - 1

                        If Not Proxectos(iContador).seccions(iContador_2).lista_documentos Is Nothing Then
                            For iContador_3 As Integer = 0 To Proxectos(iContador).seccions(iContador_2).documentos.Length - 1
                                If Proxectos(iContador).seccions(iContador_2).documentos(iContador_3).foi_creado And _
                                    Proxectos(iContador).seccions(iContador_2).lista_documentos(iContador_3).Checked Then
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

    ''' <summary>Composes the plans index and tells where it was saved.</summary>
    Private Sub Crear_documento()
        ' The cover is always requested here.
        monta_indice_planos(True)
        avisar_documento_creado(Me, "indice_planos", Me.ruta_proxecto + "\01 Memoria\Doc_indice_planos" + get_ext_rtf() + ".rtf")
    End Sub

    ''' <summary>The plans index's cover is id 7 of tabla_portada.</summary>
    Private Function generar_portada() As Boolean
        ' abrir_portada gets all three connections. Its result decides whether Merge_arquivos
        ' inserts the cover.
        Return abrir_portada(Me, 7, ruta_proxecto, oConn_cat, oConn_P, oConn_G)
    End Function

    ''' <summary>
    ''' Attached with AddHandler in both constructors, not through Handles.
    ''' </summary>
    Private Sub Ctrl_informacion_01_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        amosar_lenda(Me)
    End Sub
End Class
