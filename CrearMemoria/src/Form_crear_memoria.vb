' Builds one report document per project phase from smaller RTF documents. For each of five phases
' the form lists sections and documents read from per-phase catalog tables, filtered by
' Tipo_de_obra and Tipo_de_colexio, and marks each document by the state stored in the project
' database and by whether its generated RTF file exists. Inicializar_proxectos fills the shared
' Proxectos array at Load, the radio handlers record the chosen phase in _proxecto_seleccionado
' and show its lists, and the ListViewItems shown are the same objects the merge later reads. On
' the button, monta_memoria starts Word through COM interop, Merge_arquivos joins a template, an
' optional cover, a regenerated introduction and every checked document and saves the result as
' RTF, and pecha_word then quits Word. The connections, ruta_proxecto, Tipo_de_obra and
' Tipo_de_colexio must be set before the form loads, because Load reads all of them.
Imports System.IO
Imports System.Xml
Imports System.Xml.Xsl
Imports System.Reflection
Imports VBIDE.CommandBar
Imports Acceso_datos.Acceso_datos
Imports Idiomas.IdiomasUtilidades
Imports VBIDE


    
''' <summary>
''' Proxectos, _proxecto_seleccionado, the radio buttons, generar_portada and the cover ids in
''' Merge_arquivos all use the same phase order: estudo_previo, anteproxecto, proxecto_basico,
''' proxecto_execucion, proxecto_basico_execucion, at indexes 0 to 4.
''' </summary>
Public Class Form_crear_memoria

    ''' <summary>
    ''' This constructor leaves the three connection fields Nothing. Load builds every phase from
    ''' them, so a caller using it has to assign oConn_cat, oConn_P and oConn_G, and ruta_proxecto,
    ''' before showing the form.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'El Diseñador de Windows Forms requiere esta llamada.
        InitializeComponent()

        'Agregue cualquier inicialización después de la llamada a InitializeComponent()
        AddHandler Ctrl_informacion_01.Click, AddressOf Ctrl_informacion_01_Click
    End Sub

    ''' <summary>
    ''' The connections are stored before InitializeComponent, so they are in place by Load.
    ''' oConnCat serves the section, document and cover lookups, oConnP the document states and
    ''' project data, and oConnG is only handed on to abrir_portada.
    ''' </summary>
    Public Sub New(ByVal oConnCat As OleDb.OleDbConnection, ByVal oConnP As OleDb.OleDbConnection, ByVal oConnG As OleDb.OleDbConnection)
        MyBase.New()

        'El Diseñador de Windows Forms requiere esta llamada.
        oConn_cat = oConnCat
        oConn_P = oConnP
        oConn_G = oConnG
        InitializeComponent()

        'Agregue cualquier inicialización después de la llamada a InitializeComponent()
        AddHandler Ctrl_informacion_01.Click, AddressOf Ctrl_informacion_01_Click
    End Sub

    'datos de conexión a las BBDD con las que vamos a trabajar
    Public oConn_cat As OleDb.OleDbConnection
    Public oConn_P As OleDb.OleDbConnection
    Public oConn_G As OleDb.OleDbConnection
    ''' <summary>
    ''' Crear_proxecto and generar_rtf append the database directory straight after this path, while
    ''' the cover and introduction checks in Merge_arquivos put a separator between them. The stored
    ''' directory values have to produce valid paths in both forms.
    ''' </summary>
    Public ruta_proxecto As String
    Public id_proyecto As Integer
    ''' <summary>
    ''' Five entries, one per phase, rebuilt whole by Inicializar_proxectos. Each kept section holds
    ''' at least one document, and its documentos and lista_documentos arrays have the same length.
    ''' </summary>
    Private Proxectos() As Tipos_de_datos.Estructuras.crear_memoria_proxecto

    'colores para marcar estados de los documentos
    Dim cor_rematado As System.Drawing.Color = System.Drawing.Color.Green
    Dim cor_grabado As System.Drawing.Color = System.Drawing.Color.Orange
    Dim cor_xerado As System.Drawing.Color = System.Drawing.Color.FromArgb(128, 128, 255)
    Dim cor_negro As System.Drawing.Color = System.Drawing.Color.Black
    'funciones =>para acceder a los tipos de informes
    Private funciones As New funciones.funciones
    ''' <summary>
    ''' Crear_proxecto compares CStr of these enum values with the comma lists in TIPO_OBRA and
    ''' colexios. CStr of a VB enum gives its numeric value, so those columns must hold numbers.
    ''' Changing the values after Load has no effect until Inicializar_proxectos runs again.
    ''' </summary>
    Public Tipo_de_obra As Tipos_de_datos.Enumerados.Tipo_de_obras = Tipos_de_datos.Enumerados.Tipo_de_obras.Mantemento
    Public Tipo_de_colexio As Tipos_de_datos.Enumerados.Colegios_arquitectos = Tipos_de_datos.Enumerados.Colegios_arquitectos.Compostela
    'Word Application
    ' variables que vamos a usar para poder acceder a los objetos de word
    Private word_97 As word97.ApplicationClass
    Private word_2000 As word2000.Application
    Private word_2003 As word2003.Application
    Private word_2007 As Microsoft.Office.Interop.Word.Application
    Private word_XPDll As word2002.Application
    ''' <summary>
    ''' An empty string means no Word instance is known. monta_memoria sets it to "2007", "2003",
    ''' "XP", "2000" or "97" when it starts an instance, and pecha_word clears it.
    ''' </summary>
    Private Version As String = ""


    ''' <summary>
    ''' Late-bound handle to the running instance. Merge_arquivos reads its version and drives it
    ''' through With, so no interop type is fixed at compile time.
    ''' </summary>
    Private oWORD As Object


    ''' <summary>
    ''' Set when none of the five interop classes could be created. monta_memoria then returns
    ''' without merging.
    ''' </summary>
    Private _no_existe_word As Boolean = False
    ''' <summary>
    ''' -1 until a phase radio is checked; after that it indexes Proxectos.
    ''' </summary>
    Private _proxecto_seleccionado As Integer = -1
    ''' <summary>
    ''' Appended to a document path to find its generated file. For example, ruta_documento
    ''' "C:\obra\docs\d1" is looked up as "C:\obra\docs\d1_gen.rtf".
    ''' </summary>
    Private _extension As String = "_gen.rtf"
    Public Overrides Sub recargar_formulario()
        recargar_idioma()
        ' Open when the language changes, the phases' lists are built again in it.
        If Proxectos IsNot Nothing Then
            ' Rebuilding rereads both databases and the disk. Checkbox changes made in the list
            ' views since the last build are therefore replaced by the stored state.
            Inicializar_proxectos()
            If _proxecto_seleccionado > -1 Then
                Cargar_proxecto(_proxecto_seleccionado)
                ' The inline array maps the saved index back to its radio button in Proxectos
                ' order, so that the title follows the reloaded text.
                lb_titulo_proxecto.Text = {Radio_estudo_previo, Radio_anteproxecto, radio_proxecto_basico, radio_proxecto_execucion, radio_proxecto_basico_execucion}(_proxecto_seleccionado).Text
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sets the help text of Ctrl_interrogacion_01 from the crear_memoria_01 message.
    ''' </summary>
    Private Sub recargar_idioma()
        Ctrl_interrogacion_01.mensaxe = mostrar_mensaje("crear_memoria_01", False, MsgBoxStyle.Information, "")
    End Sub
    ''' <summary>
    ''' Chooses the language suffix of the saved report. For example, idioma "Galego" gives "_gal",
    ''' so the file becomes memoria_anteproxecto_gal.rtf. Any other value falls through both cases,
    ''' and the String function returns Nothing, which adds nothing to the name.
    ''' </summary>
    Private Function get_ext_rtf() As String
        Select Case LCase(idioma)
            Case "espanol"
                Return "_esp"
            Case "galego"
                Return "_gal"
        End Select
    End Function

    ''' <summary>
    ''' ReDim discards the previous five entries. Each entry is built with its phase's display name
    ''' and the catalog table that lists its documents, in the fixed phase order.
    ''' </summary>
    Private Sub Inicializar_proxectos()

        ReDim Proxectos(4)
        Proxectos(0) = Crear_proxecto(mostrar_mensaje("estudo_previo", False, MsgBoxStyle.Information, ""), "Documentos_estudio_previo")
        Proxectos(1) = Crear_proxecto(mostrar_mensaje("anteproxecto", False, MsgBoxStyle.Information, ""), "Documentos_anteproyecto")
        Proxectos(2) = Crear_proxecto(mostrar_mensaje("proxecto_basico", False, MsgBoxStyle.Information, ""), "Documentos_proyecto_basico")
        Proxectos(3) = Crear_proxecto(mostrar_mensaje("proxecto_execucion", False, MsgBoxStyle.Information, ""), "Documentos_proyecto_ejecucion")
        Proxectos(4) = Crear_proxecto(mostrar_mensaje("proxecto_basico_execucion", False, MsgBoxStyle.Information, ""), "Documentos_proyecto_basico_ejecucion")
    End Sub
    ''' <summary>
    ''' Builds one phase. Section names come from DISTINCT MENU, ORDEN, so a MENU stored with two
    ''' ORDEN values appears as two sections. Each section's documents are filtered by work type and
    ''' college, matched to a Documentos row in the current language, and given a state. Sections
    ''' that end with no document are dropped in place. If the first query fails, only nome_proxecto
    ''' and seleccionado are set and seccions keeps its default.
    ''' </summary>
    Private Function Crear_proxecto(ByVal nombre As String, ByVal taboa As String) As Tipos_de_datos.Estructuras.crear_memoria_proxecto
        Dim obx_acceso_datos As New Acceso_datos.Acceso_datos
        Dim obx_AD_doc_estados As New Acceso_datos.Acceso_datos

        Dim ds_documentos As DataSet
        Dim ds_estados As DataSet
        Dim ds_doc_estados As DataSet
        Dim ds_secciones As DataSet

        Dim strSQL As String
        Dim Proxecto As New Tipos_de_datos.Estructuras.crear_memoria_proxecto

        Proxecto.nome_proxecto = nombre
        Proxecto.seleccionado = False
        obx_acceso_datos.conexion = Me.oConn_cat
        obx_AD_doc_estados.conexion = Me.oConn_P

        'Seleccionamos de cada proxecto as seccions 
        strSQL = "SELECT DISTINCT MENU, ORDEN FROM " & taboa & " ORDER BY orden"
        Dim Validar As Boolean
        ' Passed to each ejecuta_consulta call and tested right after it. The code treats an empty
        ' value as success and anything else as a failed query.
        Dim error_double As String

        ds_secciones = obx_acceso_datos.ejecuta_consulta(strSQL, error_double)
        If error_double = "" Then
            'Creamos as seccions dos proxectos
            Dim X, i, u, tope, tope2, tope3 As Integer
            Dim aux As String
            Dim control As Integer
            tope = ds_secciones.Tables(0).Rows.Count

            ' X is the index of the last kept section and may fall back by one when a section is
            ' dropped. The next section then reuses that slot.
            X = -1
            If tope > 0 Then
                ' Both arrays are sized for every section first. They are then trimmed to X+1
                ' after each section, so that at the end they hold only kept sections.
                ReDim Proxecto.seccions(tope - 1)
                ReDim Proxecto.lista_seccions(tope - 1)
                For i = 0 To tope - 1
                    X = X + 1
                    ReDim Preserve Proxecto.seccions(X)
                    ReDim Preserve Proxecto.lista_seccions(X)
                    ' The MENU value serves three purposes: it is the section Tag that
                    ' Merge_arquivos reads, the message key for the section's display name, and
                    ' the filter for its documents.
                    aux = ds_secciones.Tables(0).Rows(i).Item("menu")
                    ' Cargamos Seccion
                    Proxecto.seccions(X).Tag = aux
                    Proxecto.seccions(X).nome_seccion = mostrar_mensaje(aux, False, MsgBoxStyle.Information, "")
                    'creamos items para o listview
                    Proxecto.lista_seccions(X) = New ListViewItem
                    Proxecto.lista_seccions(X).Text = Proxecto.seccions(X).nome_seccion
                    'Como vamos a consultar ó mesmo tempo dúas táboas, creamos unha función especial
                    'Preguntamos polo estado en Documentos estados
                    strSQL = "SELECT * FROM " & taboa & " WHERE menu = '" & Replace(aux, "'", "''") & "' ORDER BY orden_memoria"
                    ds_documentos = obx_acceso_datos.ejecuta_consulta(strSQL, error_double)
                    If error_double = "" Then
                        control = ds_documentos.Tables(0).Rows.Count
                        ' u is the index of the last kept document. The slots are filled from 0 no
                        ' matter how many rows the filters skip.
                        u = -1
                        Validar = False
                        If control > 0 Then
                            ' Sized for every row that the section's query returned. The arrays
                            ' are shrunk to u+1 after the loop.
                            ReDim Proxecto.seccions(X).documentos(control - 1)
                            ReDim Proxecto.seccions(X).lista_documentos(control - 1)
                            For tope2 = 0 To control - 1
                                'comprobamos que os actos de control que sustentan ó documento son idóneos para o tipo de obra que estamos editando
                                'actos de control que aplican ó documento
                                Dim tipos_de_obras As String = Global.funciones.funciones.FixNull(ds_documentos.Tables(0).Rows(tope2).Item("TIPO_OBRA"))
                                Dim Tipos_de_Colexios As String = Global.funciones.funciones.FixNull(ds_documentos.Tables(0).Rows(tope2).Item("colexios"))
                                'tipos de ola obra aos que aplica o acto
                                If tipos_de_obras <> "" Then
                                    ' Split keeps surrounding spaces. With a work type whose value
                                    ' is 3, "1,3" matches but "1, 3" does not, because the second
                                    ' element is " 3".
                                    Dim array_tipo_de_obras() As String = tipos_de_obras.Split(New Char() {","c})
                                    If Array.IndexOf(array_tipo_de_obras, CStr(Tipo_de_obra)) > -1 Then
                                        Validar = True
                                    Else
                                        Validar = False
                                    End If
                                Else
                                    Validar = True
                                End If

                                'colexios ós que aplica o acto
                                If Validar = True Then
                                    If Tipos_de_Colexios <> "" Then
                                        Dim Array_Tipo_de_Colexios() As String = Tipos_de_Colexios.Split(New Char() {","c})
                                        If Array.IndexOf(Array_Tipo_de_Colexios, CStr(Tipo_de_colexio)) > -1 Then
                                            Validar = True
                                        Else
                                            Validar = False
                                        End If
                                    Else
                                        Validar = True
                                    End If
                                End If
                                'debemos ver si este documento ha de ser iinsertado o no
                                If Validar = True Then
                                    'buscamos o id
                                    strSQL = "SELECT * FROM Documentos WHERE Id_form = " & ds_documentos.Tables(0).Rows(tope2).Item("Id_form") & " AND Id_Idioma = " & idiomaToInt()
                                    ds_estados = obx_acceso_datos.ejecuta_consulta(strSQL, error_double)

                                    If error_double = "" Then
                                        If ds_estados.Tables(0).Rows.Count > 0 Then
                                            u = u + 1
                                            ' modificado para que en bbdd se garde a ruta entera, e non so a carpeta que contén o doc
                                            Proxecto.seccions(X).documentos(u).Id = ds_estados.Tables(0).Rows(0).Item("Id_form")
                                            Proxecto.seccions(X).documentos(u).nome_documento = ds_estados.Tables(0).Rows(0).Item("titulo")
                                            ' The path is stored without an extension. For
                                            ' example, ruta_proxecto "C:\obra", dir_archivo
                                            ' "\docs" and nom_archivo "d1" give "C:\obra\docs\d1",
                                            ' and _extension is added wherever the file is needed.
                                            Proxecto.seccions(X).documentos(u).ruta_documento = ruta_proxecto & ds_estados.Tables(0).Rows(0).Item("dir_archivo") & System.IO.Path.DirectorySeparatorChar & ds_estados.Tables(0).Rows(0).Item("nom_archivo")
                                            Proxecto.seccions(X).lista_documentos(u) = New ListViewItem
                                            Proxecto.seccions(X).lista_documentos(u).Text = Proxecto.seccions(X).documentos(u).nome_documento
                                            'aquí chequeamos o estado 
                                            strSQL = "SELECT * FROM estados WHERE Id_form = " & ds_documentos.Tables(0).Rows(tope2).Item("Id_form") & " AND Id_Idioma = " & idiomaToInt()
                                            ds_doc_estados = obx_AD_doc_estados.ejecuta_consulta(strSQL, error_double)
                                            If error_double = "" Then
                                                If ds_doc_estados.Tables(0).Rows.Count > 0 Then
                                                    Proxecto.seccions(X).documentos(u).estado_documento = ds_doc_estados.Tables(0).Rows(0).Item("estado")

                                                    ' States 2 and 1 mark the document as created and
                                                    ' checked without looking at the disk. Any other
                                                    ' state counts only if the generated file exists.
                                                    Select Case Proxecto.seccions(X).documentos(u).estado_documento
                                                        Case 2
                                                            Proxecto.seccions(X).lista_documentos(u).ForeColor = cor_rematado
                                                            Proxecto.seccions(X).lista_documentos(u).Checked = True
                                                            Proxecto.seccions(X).documentos(u).foi_creado = True
                                                        Case 1
                                                            Proxecto.seccions(X).lista_documentos(u).ForeColor = cor_grabado
                                                            Proxecto.seccions(X).lista_documentos(u).Checked = True
                                                            Proxecto.seccions(X).documentos(u).foi_creado = True
                                                        Case Else
                                                            ' comprobamos que exista o ficheiro de memoria
                                                            If System.IO.File.Exists(Proxecto.seccions(X).documentos(u).ruta_documento & Me._extension) Then
                                                                Proxecto.seccions(X).documentos(u).estado_documento = 0
                                                                Proxecto.seccions(X).lista_documentos(u).ForeColor = cor_xerado
                                                                Proxecto.seccions(X).lista_documentos(u).Checked = True
                                                                Proxecto.seccions(X).documentos(u).foi_creado = True
                                                            End If
                                                    End Select
                                                    ' The file test runs after the Select for every
                                                    ' state. For example, a document stored as state 2
                                                    ' whose _gen.rtf is missing ends as state 0: black,
                                                    ' unchecked and not created.
                                                    If Not System.IO.File.Exists(Proxecto.seccions(X).documentos(u).ruta_documento & Me._extension) Then
                                                        'pasa que o estado non é 1 nin 2 e o documento no rtf
                                                        Proxecto.seccions(X).documentos(u).estado_documento = 0
                                                        Proxecto.seccions(X).lista_documentos(u).ForeColor = cor_negro
                                                        Proxecto.seccions(X).lista_documentos(u).Checked = False
                                                        Proxecto.seccions(X).documentos(u).foi_creado = False
                                                    End If
                                                Else
                                                    'pasa simplemente que non hay estado
                                                    ' comprobamos que exista o ficheiro de memoria
                                                    If System.IO.File.Exists(Proxecto.seccions(X).documentos(u).ruta_documento & Me._extension) Then
                                                        Proxecto.seccions(X).documentos(u).estado_documento = 0
                                                        Proxecto.seccions(X).lista_documentos(u).ForeColor = cor_xerado
                                                        Proxecto.seccions(X).lista_documentos(u).Checked = True
                                                        Proxecto.seccions(X).documentos(u).foi_creado = True
                                                    Else
                                                        Proxecto.seccions(X).documentos(u).estado_documento = 0
                                                        Proxecto.seccions(X).lista_documentos(u).ForeColor = cor_negro
                                                        Proxecto.seccions(X).lista_documentos(u).Checked = False
                                                        Proxecto.seccions(X).documentos(u).foi_creado = False
                                                    End If
                                                End If
                                            Else
                                                'non hay estado
                                                ' comprobamos que exista o ficheiro de memoria
                                                If System.IO.File.Exists(Proxecto.seccions(X).documentos(u).ruta_documento & Me._extension) Then
                                                    Proxecto.seccions(X).documentos(u).estado_documento = 0
                                                    Proxecto.seccions(X).lista_documentos(u).ForeColor = cor_xerado
                                                    Proxecto.seccions(X).lista_documentos(u).Checked = True
                                                    Proxecto.seccions(X).documentos(u).foi_creado = True
                                                Else
                                                    Proxecto.seccions(X).documentos(u).estado_documento = 0
                                                    Proxecto.seccions(X).lista_documentos(u).ForeColor = cor_negro
                                                    Proxecto.seccions(X).lista_documentos(u).Checked = False
                                                    Proxecto.seccions(X).documentos(u).foi_creado = False
                                                End If
                                            End If
                                        End If
                                    End If
                                    'e xa seguir o fio cargando docuemntos
                                End If
                            Next
                            ' Shrinks both arrays to the u+1 documents that passed the filters and have a title.
                            ' This keeps documentos(j) aligned with lista_documentos(j), which the
                            ' merge and the button check read in pairs.
                            If u >= 0 Then
                                ReDim Preserve Proxecto.seccions(X).documentos(u)
                                ReDim Preserve Proxecto.seccions(X).lista_documentos(u)
                            Else
                                ' No document survived the filters or the Documentos lookup. The
                                ' section's arrays are cleared and X steps back, so the next
                                ' section overwrites this slot.
                                Proxecto.seccions(X).documentos = Nothing
                                Proxecto.seccions(X).lista_documentos = Nothing
                                X = X - 1
                                u = -1
                            End If
                        Else
                            ' The section's query returned no rows, so the section is dropped the
                            ' same way.
                            Proxecto.seccions(X).documentos = Nothing
                            Proxecto.seccions(X).lista_documentos = Nothing
                            X = X - 1
                        End If
                    Else
                        ' The document query for this section failed, and the section is dropped
                        ' as well.
                        Proxecto.seccions(X).documentos = Nothing
                        Proxecto.seccions(X).lista_documentos = Nothing
                        X = X - 1
                    End If
                    ' The arrays are trimmed after every section, kept or dropped. Their length
                    ' therefore stays X+1, and a dropped slot at the end does not survive.
                    If X > -1 Then
                        ReDim Preserve Proxecto.seccions(X)
                        ReDim Preserve Proxecto.lista_seccions(X)
                        Proxecto.seccions(X).seleccionado = False
                    End If
                Next
                ' No section was kept. Both arrays are set to Nothing, which Cargar_proxecto and
                ' Comprobar_estado_boton_generar_documento test before looping.
                If X = -1 Then
                    Proxecto.lista_seccions = Nothing
                    Proxecto.seccions = Nothing
                End If
            Else
                Proxecto.lista_seccions = Nothing
                Proxecto.seccions = Nothing
            End If
        End If
        Return Proxecto
    End Function

 
    Private Sub lb_cierra_form_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lb_cierra_form.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Shows the documents of the selected section in the second list. Because Cargar_proxecto adds
    ''' lista_seccions in order, the selected index is also the index into seccions. Every kept
    ''' section has at least one document, so UBound never meets Nothing here.
    ''' </summary>
    Private Sub lst_seccions_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lst_seccions.SelectedIndexChanged
        Dim Indice As Integer = 0
        Dim tope As Integer
        Dim item_seleccionado As Integer
        Dim ruta_document As String = ""
        Dim estado_xera_docum As String = ""

        ' The section panel is hidden first and shown again only when a section is selected.
        ' Clearing the selection therefore leaves it hidden.
        If TransPanel2.Visible = True Then
            TransPanel2.ocultar_des()
            TransPanel2.Visible = False
        End If
        If lst_seccions.SelectedItems Is Nothing Then
            item_seleccionado = -1
        Else
            If lst_seccions.SelectedItems.Count > 0 Then
                item_seleccionado = lst_seccions.SelectedIndices(0)
            Else
                item_seleccionado = -1
            End If
        End If

        ' Clear must come before Add. A ListViewItem already owned by a ListView cannot be added
        ' again, and these items are the shared ones stored in Proxectos.
        lst_documentos_seccion.Items.Clear()

        If item_seleccionado > -1 Then
            TransPanel2.mostrar_des()
            TransPanel2.Visible = True
            ' The phase is taken from the checked radio rather than from _proxecto_seleccionado.
            ' Both follow the same 0 to 4 order.
            If Me.Radio_estudo_previo.Checked = True Then
                Me.lbl_titulo_seccion.Text = Proxectos(0).seccions(item_seleccionado).nome_seccion
                For Indice = 0 To UBound(Proxectos(0).seccions(item_seleccionado).lista_documentos)
                    ' The added items are the objects held in Proxectos. A checkbox the user
                    ' changes here is the Checked value that Merge_arquivos and the button check
                    ' read later.
                    Me.lst_documentos_seccion.Items.Add(Proxectos(0).seccions(item_seleccionado).lista_documentos(Indice))
                Next
            ElseIf Me.Radio_anteproxecto.Checked = True Then
                Me.lbl_titulo_seccion.Text = Proxectos(1).seccions(item_seleccionado).nome_seccion
                tope = UBound(Proxectos(1).seccions(item_seleccionado).lista_documentos)
                For Indice = 0 To tope
                    Me.lst_documentos_seccion.Items.Add(Proxectos(1).seccions(item_seleccionado).lista_documentos(Indice))
                Next
            ElseIf Me.radio_proxecto_basico.Checked = True Then
                Me.lbl_titulo_seccion.Text = Proxectos(2).seccions(item_seleccionado).nome_seccion
                tope = UBound(Proxectos(2).seccions(item_seleccionado).lista_documentos)
                For Indice = 0 To tope
                    Me.lst_documentos_seccion.Items.Add(Proxectos(2).seccions(item_seleccionado).lista_documentos(Indice))
                Next
            ElseIf Me.radio_proxecto_execucion.Checked = True Then
                Me.lbl_titulo_seccion.Text = Proxectos(3).seccions(item_seleccionado).nome_seccion
                tope = UBound(Proxectos(3).seccions(item_seleccionado).lista_documentos)
                For Indice = 0 To tope
                    Me.lst_documentos_seccion.Items.Add(Proxectos(3).seccions(item_seleccionado).lista_documentos(Indice))
                Next
            ElseIf Me.radio_proxecto_basico_execucion.Checked = True Then
                Me.lbl_titulo_seccion.Text = Proxectos(4).seccions(item_seleccionado).nome_seccion
                tope = UBound(Proxectos(4).seccions(item_seleccionado).lista_documentos)
                For Indice = 0 To tope
                    Me.lst_documentos_seccion.Items.Add(Proxectos(4).seccions(item_seleccionado).lista_documentos(Indice))
                Next
            End If

        End If
    End Sub

    ''' <summary>
    ''' All five phases are built at load, so every database query and file check for the form runs
    ''' here, before any phase is chosen.
    ''' </summary>
    Private Sub Form_memoria_visado_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        recargar_idioma()
        Inicializar_proxectos()
    End Sub

    Private Sub btn_Crear_proxecto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Crear_proxecto.Click
        ' Composition starts only if the selected phase has at least one document that is both
        ' created and checked. Otherwise the crear_memoria_02 message is shown.
        If Comprobar_estado_boton_generar_documento() Then
            If Radio_estudo_previo.Checked = True Then
                boton_memoria("estudo_previo")
            ElseIf Radio_anteproxecto.Checked = True Then
                boton_memoria("anteproxecto")
            ElseIf radio_proxecto_basico.Checked = True Then
                boton_memoria("proxecto_basico")
            ElseIf radio_proxecto_execucion.Checked = True Then
                boton_memoria("proxecto_execucion")
            ElseIf radio_proxecto_basico_execucion.Checked = True Then
                boton_memoria("proxecto_basico_execucion")
            End If

        Else
            'lanzamos mensaxe
            mostrar_mensaje("crear_memoria_02", True, MsgBoxStyle.Information, "")
        End If
    End Sub

    ''' <summary>
    ''' Quits every Word instance that is still referenced and swallows any error. A field is set to
    ''' Nothing only after Quit succeeds, so an instance that fails to quit stays referenced.
    ''' Version is always cleared, so the next monta_memoria probes again.
    ''' </summary>
    Private Sub pecha_word()
        Dim ex2000 As Exception
        Dim ex97 As Exception
        Dim exXP As Exception
        Dim ex2003 As Exception
        Dim ex2007 As Exception
        If Not word_97 Is Nothing Then
            Try
                ' Missing.Value leaves each optional Quit argument unspecified for the COM call.
                word_97.Quit(SaveChanges:=Missing.Value, OriginalFormat:=Missing.Value, RoutingSlip:=Missing.Value)
                word_97 = Nothing
                ' try.quit application
            Catch ex97
            End Try
        End If
        If Not word_2000 Is Nothing Then
            Try
                word_2000.Quit(SaveChanges:=Missing.Value, OriginalFormat:=Missing.Value, RoutingSlip:=Missing.Value)
                word_2000 = Nothing
                ' try.quit application
            Catch ex2000
            End Try
        End If
        If Not word_XPDll Is Nothing Then
            Try
                word_XPDll.Quit(SaveChanges:=Missing.Value, OriginalFormat:=Missing.Value, RoutingSlip:=Missing.Value)
                word_XPDll = Nothing
                ' try.quit application
            Catch exXP
            End Try
        End If
        If Not word_2003 Is Nothing Then
            Try
                word_2003.Quit(SaveChanges:=Missing.Value, OriginalFormat:=Missing.Value, RoutingSlip:=Missing.Value)
                word_2003 = Nothing
                ' try.quit application
            Catch ex2003
            End Try
        End If
        If Not word_2007 Is Nothing Then
            Try
                word_2007.Quit(SaveChanges:=Missing.Value, OriginalFormat:=Missing.Value, RoutingSlip:=Missing.Value)
                word_2007 = Nothing
                ' try.quit application
            Catch ex2007
            End Try
        End If
        Version = ""

    End Sub


    ''' <summary>
    ''' Records phase 0, raises its label, fills the section list and shows the first panel. When
    ''' the radio is unchecked, both panels are hidden.
    ''' </summary>
    Private Sub Radio_estudo_previo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_estudo_previo.CheckedChanged
        If Radio_estudo_previo.Checked = True Then
            _proxecto_seleccionado = 0
            Seleccionar_imaxe_activa(_proxecto_seleccionado)
            Cargar_proxecto(0)
            Me.lb_titulo_proxecto.Text = Radio_estudo_previo.Text
            Me.TransPanel1.mostrar_des()
            Me.TransPanel1.Visible = True
        Else
            Me.TransPanel1.ocultar_des()
            Me.TransPanel1.Visible = False
            Me.TransPanel2.ocultar_des()
            Me.TransPanel2.Visible = False

        End If
    End Sub

    ''' <summary>
    ''' Same sequence for phase 1; the index must match Proxectos(1).
    ''' </summary>
    Private Sub Radio_anteproxecto_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_anteproxecto.CheckedChanged
        If Radio_anteproxecto.Checked = True Then
            _proxecto_seleccionado = 1
            Seleccionar_imaxe_activa(_proxecto_seleccionado)
            Cargar_proxecto(1)
            Me.lb_titulo_proxecto.Text = Radio_anteproxecto.Text
            Me.TransPanel1.mostrar_des()
            Me.TransPanel1.Visible = True
        Else
            Me.TransPanel1.ocultar_des()
            Me.TransPanel1.Visible = False
            Me.TransPanel2.ocultar_des()
            Me.TransPanel2.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Same sequence for phase 2.
    ''' </summary>
    Private Sub radio_proxecto_basico_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radio_proxecto_basico.CheckedChanged
        If radio_proxecto_basico.Checked = True Then
            _proxecto_seleccionado = 2
            Seleccionar_imaxe_activa(_proxecto_seleccionado)
            Cargar_proxecto(2)
            Me.lb_titulo_proxecto.Text = Me.radio_proxecto_basico.Text
            Me.TransPanel1.mostrar_des()
            Me.TransPanel1.Visible = True

        Else
            Me.TransPanel1.ocultar_des()
            Me.TransPanel1.Visible = False
            Me.TransPanel2.ocultar_des()
            Me.TransPanel2.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Same sequence for phase 3.
    ''' </summary>
    Private Sub radio_proxecto_execucion_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radio_proxecto_execucion.CheckedChanged
        If radio_proxecto_execucion.Checked = True Then
            _proxecto_seleccionado = 3
            Seleccionar_imaxe_activa(_proxecto_seleccionado)
            Cargar_proxecto(3)
            Me.lb_titulo_proxecto.Text = radio_proxecto_execucion.Text
            Me.TransPanel1.mostrar_des()
            Me.TransPanel1.Visible = True

        Else
            Me.TransPanel1.ocultar_des()
            Me.TransPanel1.Visible = False
            Me.TransPanel2.ocultar_des()
            Me.TransPanel2.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Same sequence for phase 4.
    ''' </summary>
    Private Sub radio_proxecto_basico_execucion_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radio_proxecto_basico_execucion.CheckedChanged
        If radio_proxecto_basico_execucion.Checked = True Then
            _proxecto_seleccionado = 4
            Seleccionar_imaxe_activa(_proxecto_seleccionado)
            Cargar_proxecto(4)
            Me.lb_titulo_proxecto.Text = radio_proxecto_basico_execucion.Text
            Me.TransPanel1.mostrar_des()
            Me.TransPanel1.Visible = True

        Else
            Me.TransPanel1.ocultar_des()
            Me.TransPanel1.Visible = False
            Me.TransPanel2.ocultar_des()
            Me.TransPanel2.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Empties both list views and hides the section panel, then adds the phase's section items in
    ''' array order. A phase with no kept section leaves the list empty.
    ''' </summary>
    Private Sub Cargar_proxecto(ByVal pos As Integer)

        Dim Indice As Integer
        Dim tope As Integer

        ' borramos items dos listview

        Me.lst_seccions.Items.Clear()
        ' Mono's Clear raises no SelectedIndexChanged, whose handler hides the section's panel.
        TransPanel2.ocultar_des()
        TransPanel2.Visible = False
        Me.lst_documentos_seccion.Items.Clear()
        'metemos no listview o array lista_seccions
        If Not Proxectos(pos).lista_seccions Is Nothing Then
            tope = UBound(Proxectos(pos).lista_seccions)
            For Indice = 0 To tope
                Me.lst_seccions.Items.Add(Proxectos(pos).lista_seccions(Indice))
            Next
        End If


    End Sub
    ''' <summary>
    ''' preguntar_por_portada always returns True, so each of these five wrappers asks monta_memoria
    ''' for a cover for its phase.
    ''' </summary>
    Private Sub xera_estudo_previo()
        monta_memoria("estudo_previo", Me.preguntar_por_portada())
    End Sub

    Private Sub xera_anteproxecto()
        monta_memoria("anteproxecto", Me.preguntar_por_portada())
    End Sub

    Private Sub xera_proxecto_basico()
        monta_memoria("proxecto_basico", Me.preguntar_por_portada())
    End Sub

    Private Sub xera_proxecto_execucion()
        monta_memoria("proxecto_execucion", Me.preguntar_por_portada())
    End Sub

    Private Sub xera_proxecto_basico_execucion()
        monta_memoria("proxecto_basico_execucion", Me.preguntar_por_portada())
    End Sub
    ''' <summary>
    ''' Makes sure a Word instance exists, optionally builds the cover, picks the phase from caso,
    ''' merges and always quits Word afterwards. When Version is empty it tries the interop classes
    ''' from newest to oldest, and each failure falls through to the next.
    ''' </summary>
    Private Sub monta_memoria(ByVal caso As String, ByVal con_portada As Boolean)
        Dim proxecto As Tipos_de_datos.Estructuras.crear_memoria_proxecto
        Dim con_portada_build As Boolean

        If Version = "" Then
            Try
                word_2007 = New Microsoft.Office.Interop.Word.ApplicationClass
                Version = "2007"
                oWORD = word_2007
            Catch ex2007 As Exception
                Try
                    word_2003 = New word2003.ApplicationClass
                    Version = "2003"
                    oWORD = word_2003

                Catch exXP As System.Runtime.InteropServices.COMException

                    Try
                        word_XPDll = New word2002.ApplicationClass
                        Version = "XP"
                        oWORD = word_XPDll
                    Catch ex2000 As Exception

                        Try
                            word_2000 = New word2000.ApplicationClass
                            Version = "2000"
                            oWORD = word_2000
                        Catch ex97 As System.Runtime.InteropServices.COMException

                            Try
                                word_97 = New word97.ApplicationClass
                                Version = "97"
                                oWORD = word_97
                            Catch ep As System.Runtime.InteropServices.COMException
                                ' If no version could be created, the method returns before the
                                ' merge and before pecha_word.
                                Me._no_existe_word = True
                                Exit Sub
                            End Try
                        End Try
                    End Try
                End Try
            End Try
        End If

        Dim directorio As String = System.IO.Directory.GetCurrentDirectory

        ' Repaints the form before the slow COM work that follows, and again after the cover
        ' window closes.
        Me.Refresh()
        'canda non xera portada con_portada_build valerá false
        con_portada_build = False
        ' con_portada_build is True only when abrir_portada reports a finished cover. Closing the
        ' cover window leaves the report without one.
        If con_portada = True Then
            'pasamos como parámetro a tabla para conseguir o nome do template que queremos usar
            con_portada_build = generar_portada(caso)
            Me.Refresh()
        End If
        Try
            ' caso selects the phase with the same names and order as Proxectos.
            Select Case caso
                Case "estudo_previo"
                    proxecto = Proxectos(0)
                Case "anteproxecto"
                    proxecto = Proxectos(1)
                Case "proxecto_basico"
                    proxecto = Proxectos(2)
                Case "proxecto_execucion"
                    proxecto = Proxectos(3)
                Case "proxecto_basico_execucion"
                    proxecto = Proxectos(4)
            End Select
        Catch ex As Exception

        End Try
        ' pecha_word runs after every merge, including one that ended in the merge's own error
        ' handler. Each composition therefore starts a new Word instance.
        Me.Merge_arquivos(caso, con_portada_build, proxecto, Version)
        pecha_word()
    End Sub

    ''' <summary>
    ''' Builds the report in Word. The steps are: restart Word at the detected version, create a
    ''' document from T2.dot, insert the cover file if asked, insert blanco.rtf, set the margins,
    ''' regenerate and insert the introduction, insert every created and checked document, update
    ''' the fields and save. Any error inside the Try is shown as a message, and nothing is saved.
    ''' </summary>
    Private Sub Merge_arquivos(ByVal caso As String, ByVal con_portada As Boolean, ByVal proxecto As Tipos_de_datos.Estructuras.crear_memoria_proxecto, ByVal version As String)
        Dim oWordDoc = Nothing
        Dim wdRange = Nothing

        Dim fichero_portada As String
        Dim directorio_portada As String
        Dim Existe As Boolean


        Dim fichero As String
        Dim directorio As String

        Dim ruta_plantilla As String

        Dim Seccion As Object
        Dim tx As Object
        Dim tx_final As Object
        Dim RevisionsMode As Object
        Dim rtf As String
        Dim Estilo As Object

        Dim tipo_de_documento As String
        Dim existe_portada As Boolean


        Dim i, j As Integer
        Dim control As String = "" ' para o control de versiones de word

        Dim directorio_actual As String
        directorio_actual = System.IO.Directory.GetCurrentDirectory

        ' Asks the running instance for its version string, quits every instance, then starts a
        ' fresh one of the matching interop class. The mapping is "8.0" to 97, "9.0" to 2000,
        ' "10.0" to XP, "11.0" to 2003 and "12.0" or newer to 2007.
        If Not oWORD Is Nothing Then
            control = CStr(oWORD.version())
            oWORD = Nothing
            pecha_word()
            ' Any version above 12 is treated as "12.0". For example, "14.0" has Val 14, becomes
            ' "12.0" and uses the Microsoft.Office.Interop.Word classes. "12.0" itself stays as it
            ' is because 12 is not above 12.
            Select Case If(Val(control) > 12, "12.0", control)
                Case "8.0"
                    word_97 = New word97.ApplicationClass
                    ' Only the version parameter is set here. The form's Version field was cleared
                    ' by pecha_word just above and stays empty.
                    version = "97"
                    oWORD = word_97
                    oWordDoc = New word97.DocumentClass
                    wdRange = word97.WdStoryType.wdMainTextStory
                Case "9.0"
                    word_2000 = New word2000.ApplicationClass
                    version = "2000"
                    oWORD = word_2000
                    oWordDoc = New word2000.DocumentClass
                    wdRange = word2000.WdStoryType.wdMainTextStory
                Case "11.0"
                    word_2003 = New word2003.ApplicationClass
                    version = "2003"
                    oWORD = word_2003
                    oWordDoc = New word2003.DocumentClass
                    wdRange = word2003.WdStoryType.wdMainTextStory
                Case "10.0"
                    word_XPDll = New word2002.ApplicationClass
                    version = "XP"
                    oWORD = word_XPDll
                    oWordDoc = New word2002.DocumentClass
                    wdRange = word2002.WdStoryType.wdMainTextStory
                Case "12.0"
                    word_2007 = New Microsoft.Office.Interop.Word.ApplicationClass
                    version = "2007"
                    oWORD = word_2007
                    oWordDoc = New Microsoft.Office.Interop.Word.DocumentClass
                    wdRange = Microsoft.Office.Interop.Word.WdStoryType.wdMainTextStory

            End Select


        End If


        ' Repeats the mapping from the version string, so this path also works when oWORD was
        ' Nothing on entry. It assigns oWORD from the field that the block above set.
        Select Case version
            Case "97"
                oWORD = word_97
                oWordDoc = New word97.DocumentClass
                wdRange = word97.WdStoryType.wdMainTextStory
            Case "2000"
                oWORD = word_2000
                oWordDoc = New word2000.DocumentClass
                wdRange = word2000.WdStoryType.wdMainTextStory
            Case "XP"
                oWORD = word_XPDll
                oWordDoc = New word2002.DocumentClass
                wdRange = word2002.WdStoryType.wdMainTextStory
            Case "2003"
                oWORD = word_2003
                oWordDoc = New word2003.DocumentClass
                wdRange = word2003.WdStoryType.wdMainTextStory

            Case "2007"
                oWORD = word_2007

                oWordDoc = New Microsoft.Office.Interop.Word.DocumentClass
                wdRange = Microsoft.Office.Interop.Word.WdStoryType.wdMainTextStory

        End Select
        With oWORD
            Try
                .Visible = False
                ' The template path depends on the current working directory at the time of the
                ' call, as do the blanco.rtf path below.
                ruta_plantilla = directorio_actual & "\memoria\templates\T2.dot"
                Dim template As Object
                Dim NewTemp As Object
                Dim DocType As Object
                Dim Templates As Object

                template = ruta_plantilla
                NewTemp = False
                DocType = 0
                Templates = True
                Try

                    ' A failure here is shown by the Catch below, which saves nothing.
                    oWordDoc = .Documents.Add(template, NewTemp)
                Catch ex As Exception
                    Throw
                End Try
                ' The wait cursor is reset in the error handler or at the end of the method.
                Cursor = Cursors.WaitCursor
                If con_portada = True Then
                    ' The covers are ids 1 to 5 of tabla_portada in phase order, the same
                    ' numbering as generar_portada. Here the file is read with a plain .rtf
                    ' extension, not _extension.
                    Select Case caso
                        Case "estudo_previo"
                            fichero_portada = Global.funciones.funciones.get_fichero_rtf(1, idiomaToInt(), Me.oConn_cat, "tabla_portada")
                            directorio_portada = Global.funciones.funciones.get_directorio_rtf(1, idiomaToInt(), Me.oConn_cat, "tabla_portada")
                        Case "anteproxecto"
                            fichero_portada = Global.funciones.funciones.get_fichero_rtf(2, idiomaToInt(), Me.oConn_cat, "tabla_portada")
                            directorio_portada = Global.funciones.funciones.get_directorio_rtf(2, idiomaToInt(), Me.oConn_cat, "tabla_portada")
                        Case "proxecto_basico"
                            fichero_portada = Global.funciones.funciones.get_fichero_rtf(3, idiomaToInt(), Me.oConn_cat, "tabla_portada")
                            directorio_portada = Global.funciones.funciones.get_directorio_rtf(3, idiomaToInt(), Me.oConn_cat, "tabla_portada")
                        Case "proxecto_execucion"
                            fichero_portada = Global.funciones.funciones.get_fichero_rtf(4, idiomaToInt(), Me.oConn_cat, "tabla_portada")
                            directorio_portada = Global.funciones.funciones.get_directorio_rtf(4, idiomaToInt(), Me.oConn_cat, "tabla_portada")
                        Case "proxecto_basico_execucion"
                            fichero_portada = Global.funciones.funciones.get_fichero_rtf(5, idiomaToInt(), Me.oConn_cat, "tabla_portada")
                            directorio_portada = Global.funciones.funciones.get_directorio_rtf(5, idiomaToInt(), Me.oConn_cat, "tabla_portada")
                    End Select

                    If System.IO.File.Exists(Me.ruta_proxecto & System.IO.Path.DirectorySeparatorChar & directorio_portada & System.IO.Path.DirectorySeparatorChar & fichero_portada & ".rtf") Then
                        RevisionsMode = .selection

                        RevisionsMode.InsertFile(Me.ruta_proxecto & System.IO.Path.DirectorySeparatorChar & directorio_portada & System.IO.Path.DirectorySeparatorChar & fichero_portada & ".rtf", ConfirmConversions:=False)
                        RevisionsMode = .selection
                        ' The break follows the cover so that the rest starts after it.
                        RevisionsMode.InsertBreak(7)
                    End If
                End If

                Seccion = .selection

                ' blanco.rtf goes in at the selection. StartOf is then called with the
                ' wdMainTextStory value of the detected version before the next insertion.
                Seccion.InsertFile(directorio_actual & "\memoria\blanco.rtf", ConfirmConversions:=False)
                Seccion = .selection
                Seccion.StartOf(wdRange)
                'insertamos salto de páxina para meter coperta e índice
                Dim iTemplates As Object
                ' The margins are set through a late-bound reference to the new document, so the
                ' same code works for every interop version.
                iTemplates = oWordDoc
                With iTemplates.PageSetup
                    .TopMargin = 40
                    .BottomMargin = 40
                    .LeftMargin = 30
                    .RightMargin = 40
                End With
                iTemplates = Nothing
                tx = Missing.Value

                Dim vtemplate As Object

                vtemplate = "normal.dot"
                tx_final = New Object
                tx_final = False
                Estilo = New Object
                Estilo = 0
                RevisionsMode = True
                rtf = get_ext_rtf()

                Dim cont_insertaturs As Integer = 0


                tipo_de_documento = Global.funciones.funciones.get_fichero_rtf(Me.Id_Form, idiomaToInt(), Me.oConn_cat, "documentos")
                directorio = Global.funciones.funciones.get_directorio_rtf(Me.Id_Form, idiomaToInt(), Me.oConn_cat, "documentos")

                ' Creates ruta_proxecto\memoria\caso if needed. SaveAs below writes to
                ' ruta_proxecto\01 Memoria, which this method does not create, so that folder must
                ' already exist.
                If Not System.IO.Directory.Exists(Me.ruta_proxecto & "\memoria\" & caso) Then
                    System.IO.Directory.CreateDirectory(Me.ruta_proxecto & "\memoria\" & caso)
                End If


                ' Id 6 of tabla_portada is the introduction. xerar_intro rebuilds its XML, XSLT
                ' and _gen.rtf from current project data, and the result is inserted after a break
                ' only if that file now exists.
                fichero = Global.funciones.funciones.get_fichero_rtf(6, idiomaToInt(), Me.oConn_cat, "tabla_portada")
                directorio = Global.funciones.funciones.get_directorio_rtf(6, idiomaToInt(), Me.oConn_cat, "tabla_portada")
                ' tenndoe en conta que os ficheiros rtfs xa existen, queda pedir ó rtf no caso de que exista ingresalo no documento de saida
                ' xerar rtf de introdución
                xerar_intro(6)
                If System.IO.File.Exists(Me.ruta_proxecto & System.IO.Path.DirectorySeparatorChar & directorio & System.IO.Path.DirectorySeparatorChar & fichero & Me._extension) Then
                    RevisionsMode = .selection
                    RevisionsMode.InsertBreak(7)
                    RevisionsMode = .selection
                    RevisionsMode.InsertFile(Me.ruta_proxecto & System.IO.Path.DirectorySeparatorChar & directorio & System.IO.Path.DirectorySeparatorChar & fichero & Me._extension, ConfirmConversions:=False)

                End If

                ' proxecto.seccions is not Nothing here, because the button check found a created
                ' and checked document in the same phase. Every kept section has documents, so the
                ' inner UBound is safe as well.
                For i = 0 To UBound(proxecto.seccions)
                    For j = 0 To UBound(proxecto.seccions(i).documentos)

                        tipo_de_documento = proxecto.seccions(i).documentos(j).ruta_documento
                        tx = proxecto.seccions(i).Tag
                        ' Existe is the user's checkbox on the shared ListViewItem, which is why
                        ' unchecking a document in the list leaves it out of the report.
                        Existe = proxecto.seccions(i).lista_documentos(j).Checked


                        Dim foi_creado As Integer = CInt(proxecto.seccions(i).documentos(j).foi_creado)
                        ' CInt(True) is -1, so Existe And foi_creado works bitwise. -1 And -1
                        ' gives -1 (True), while a False on either side gives 0, so the test acts
                        ' as a logical And.
                        If Existe And foi_creado And tipo_de_documento <> "" Then

                            ' The file is tested again at merge time, because it can have been
                            ' removed since the lists were built.
                            If System.IO.File.Exists(tipo_de_documento & Me._extension) Then
                                RevisionsMode = .selection

                                RevisionsMode.InsertFile(tipo_de_documento & Me._extension, ConfirmConversions:=False)

                            End If
                        End If


                        Seccion = .selection
                        ' The selection is repositioned with StartOf after each document, whether
                        ' or not the document was inserted.
                        Seccion.StartOf(wdRange)

                    Next


                Next


                ' Updates every field in the document before it is saved.
                oWordDoc.Fields.Update()
                ' For example, ruta_proxecto "C:\obra", caso "anteproxecto" and idioma "galego"
                ' give C:\obra\01 Memoria\memoria_anteproxecto_gal.rtf. boton_memoria builds the
                ' same path for its notice, so both must change together.
                oWordDoc.SaveAs("" & ruta_proxecto & "\01 Memoria\" & "memoria_" & caso & get_ext_rtf() & ".rtf")
                oWordDoc = Nothing

            Catch ex_word As Exception
                ' Any error from the late-bound dispose is ignored, so that the original Word
                ' error message is still shown.
                Try
                    oWordDoc.dispose()
                Catch ex_dispose As Exception
                End Try
                Cursor = Cursors.Arrow
                Idiomas.IdiomasUtilidades.mostrar_mensaxe(ex_word.Message, MsgBoxStyle.Exclamation, False)
                Exit Sub
            End Try
        End With
        Cursor = Cursors.Default

    End Sub

    Private Sub lst_seccions_ItemCheck(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ItemCheckEventArgs) Handles lst_seccions.ItemCheck
        Dim item_seleccionado As Integer
        If lst_seccions.SelectedItems.Count = 0 Then
            item_seleccionado = -1
        Else
            item_seleccionado = lst_seccions.SelectedIndices(0)
        End If


        If item_seleccionado > -1 Then


            If Me.Radio_anteproxecto.Checked = True Then

            End If

        End If
    End Sub

    Private Sub xerar_intro(ByVal id As Integer)
        generar_rtf(id)

    End Sub

    ''' <summary>
    ''' Regenerates the introduction or another tabla_portada entry. It deletes the old XSLT and
    ''' XML, writes new XML from project data, transforms it into _gen.rtf, and hides the two
    ''' intermediate files. Paths join ruta_proxecto and directorio without a separator and add "\"
    ''' before the file name.
    ''' </summary>
    Private Sub generar_rtf(ByVal id As Integer)
        ' Función que xera o documento rtf a partir do documento xml

        Dim fichero As String
        Dim directorio As String

        fichero = Global.funciones.funciones.get_fichero_rtf(id, idiomaToInt(), Me.oConn_cat, "tabla_portada")
        directorio = Global.funciones.funciones.get_directorio_rtf(id, idiomaToInt(), Me.oConn_cat, "tabla_portada")


        'xerar rtf
        If System.IO.File.Exists(ruta_proxecto & directorio & "\" & fichero & ".xslt") Then
            ' Resetting the attributes to Normal before Delete means a read-only flag left on the
            ' file cannot stop the delete.
            System.IO.File.SetAttributes(ruta_proxecto & directorio & "\" & fichero & ".xslt", System.IO.FileAttributes.Normal)
            System.IO.File.Delete(ruta_proxecto & directorio & "\" & fichero & ".xslt")
        End If

        If System.IO.File.Exists(ruta_proxecto & directorio & "\" & fichero & ".xml") Then
            System.IO.File.SetAttributes(ruta_proxecto & directorio & "\" & fichero & ".xml", System.IO.FileAttributes.Normal)
            System.IO.File.Delete(ruta_proxecto & directorio & "\" & fichero & ".xml")
        End If

        'xerar rtf de introdución

        montar_xml(fichero, directorio)
        genera_rtf(fichero, directorio)


        ' Both files must exist by now; SetAttributes throws for a missing file.
        System.IO.File.SetAttributes(Me.ruta_proxecto & directorio & "\" & fichero & ".xslt", System.IO.FileAttributes.Hidden)
        System.IO.File.SetAttributes(Me.ruta_proxecto & directorio & "\" & fichero & ".xml", System.IO.FileAttributes.Hidden)

    End Sub
    ''' <summary>
    ''' Writes the introduction's XML with three elements: descripcion and direccion from the first
    ''' datos_proyecto row, and promotor built from every Datos_Agentes row with id_tipo 4. When a
    ''' query fails or returns no rows, the matching variables are left unassigned and reach the XML
    ''' writer that way.
    ''' </summary>
    Private Sub montar_xml(ByVal fichero As String, ByVal directorio As String)
        'Xera documentos XML a partir dunha función externa
        ' ll variables
        Dim ds_datos_proyecto As DataSet
        Dim ds_tabla As DataSet
        Dim obx_bd_proyecto As New Acceso_datos.Acceso_datos
        Dim Localizacion, descripcion, Proyectista As String
        Dim error_double As String = ""
        Dim promotor As String

        obx_bd_proyecto.conexion = Me.oConn_P
        ' carga de datos persoaias
        ds_datos_proyecto = obx_bd_proyecto.ejecuta_consulta("select * from datos_proyecto", error_double)
        If error_double = "" Then
            If ds_datos_proyecto.Tables(0).Rows.Count > 0 Then
                descripcion = Global.funciones.funciones.FixNull(ds_datos_proyecto.Tables(0).Rows(0).Item("descripcion"))
                Localizacion = Global.funciones.funciones.FixNull(ds_datos_proyecto.Tables(0).Rows(0).Item("direccion"))
            End If
        End If

        ds_tabla = obx_bd_proyecto.ejecuta_consulta("SELECT * FROM Datos_Agentes where id_tipo=4", error_double)
        If error_double = "" Then
            If ds_tabla.Tables(0).Rows.Count > 0 Then
                Dim i As Integer
                ' The loop reads the table named "tabla", so ejecuta_consulta must give its result
                ' table that name. The count test above uses Tables(0).
                For i = 0 To ds_tabla.Tables("tabla").Rows.Count - 1
                    ' Names are joined as "Nombre  Apellido" with two spaces. For rows R1, R2 and
                    ' R3 the result is "R1, R2" followed by the conjuncion_Y text and then R3,
                    ' with no space added around that text. Two rows give "R1" + conjunction +
                    ' "R2", and one row gives just "R1".
                    If i = 0 Then
                        promotor = promotor & Global.funciones.funciones.FixNull(ds_tabla.Tables("tabla").Rows(i).Item("Nombre")) & "  " & Global.funciones.funciones.FixNull(ds_tabla.Tables("tabla").Rows(i).Item("Apellido"))
                    End If
                    If i > 0 And Not (i = ds_tabla.Tables("tabla").Rows.Count - 1) Then
                        promotor = promotor & ", " & Global.funciones.funciones.FixNull(ds_tabla.Tables("tabla").Rows(i).Item("Nombre")) & "  " & Global.funciones.funciones.FixNull(ds_tabla.Tables("tabla").Rows(i).Item("Apellido"))
                    End If
                    If i > 0 And i = ds_tabla.Tables("tabla").Rows.Count - 1 Then
                        promotor = promotor & mostrar_mensaje("conjuncion_Y", False) & Global.funciones.funciones.FixNull(ds_tabla.Tables("tabla").Rows(i).Item("Nombre")) & "  " & Global.funciones.funciones.FixNull(ds_tabla.Tables("tabla").Rows(i).Item("Apellido"))
                    End If
                Next
            End If
        End If
        ' obtemos os datos do proyecto

        ' montamos o XML para a memoria
        'CREAMOS O FICHERO PARA INCLUIR NO WORD

        If Not System.IO.Directory.Exists(ruta_proxecto & directorio) Then
            System.IO.Directory.CreateDirectory(ruta_proxecto & directorio)
        End If

        ' Overwrites any existing file (append False) and writes it as UTF-8.
        Dim sw As New StreamWriter(ruta_proxecto & directorio & "\" & fichero & ".xml", False, System.Text.Encoding.UTF8)
        Dim linea_xml As String

        linea_xml = "<?xml version=""1.0"" encoding=""UTF-8"" ?>"
        ' The stylesheet instruction names a fixed file. genera_rtf does not use it and loads
        ' fichero.xslt explicitly.
        linea_xml = linea_xml & "<?xml-stylesheet href=""24-NBE_CT-79KG.xslt"" type=""text/xsl""?><informe>"

        linea_xml = linea_xml & "<descripcion>"
        linea_xml = linea_xml & Global.funciones.clase_xml.pasar_texto_a_texto_xml(descripcion)
        linea_xml = linea_xml & "</descripcion>"

        linea_xml = linea_xml & "<direccion>"
        linea_xml = linea_xml & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Localizacion)
        linea_xml = linea_xml & "</direccion>"

        linea_xml = linea_xml & "<promotor>"
        linea_xml = linea_xml & Global.funciones.clase_xml.pasar_texto_a_texto_xml(promotor)
        linea_xml = linea_xml & "</promotor>"

        ' The whole document except the closing tag is written as one line.
        sw.WriteLine(linea_xml)
        sw.WriteLine("</informe>")
        sw.Close()

    End Sub

    ''' <summary>
    ''' Calls gen_xslt with the file and directories, then loads fichero.xslt from the same
    ''' directory; because generar_rtf deleted the old one, that call has to produce it. It
    ''' transforms the XML into fichero_gen.rtf and passes the result to Quitar_marcas_en_RTF.
    ''' </summary>
    Private Sub genera_rtf(ByVal fichero As String, ByVal directorio As String)
        Dim directorio_actual As String = System.IO.Directory.GetCurrentDirectory.ToString
        Me.funciones.gen_xslt(fichero & ".rtf", directorio, fichero, ruta_proxecto, directorio_actual)
        Dim xmlDoc As New XmlDocument
        ' With no resolver, Load does not fetch external DTDs or entities.
        xmlDoc.XmlResolver = Nothing
        directorio_actual = System.IO.Directory.GetCurrentDirectory.ToString
        Try
            xmlDoc.Load(ruta_proxecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & ".xml")
        Catch ex As Exception
            ' A failed load is only reported. The transform below then runs on the empty document.
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try

        Dim myXslTrans As New XslTransform()

        Dim writer As XmlTextWriter
        Try
            ' The output is written in the system's default ANSI encoding, not UTF-8 like the XML
            ' input.
            writer = New XmlTextWriter(ruta_proxecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & Me._extension, System.Text.Encoding.Default)
            myXslTrans.Load(ruta_proxecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & ".xslt")
            myXslTrans.Transform(xmlDoc, Nothing, writer, Nothing)
            writer.Close()
            Global.funciones.funciones.Quitar_marcas_en_RTF(ruta_proxecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & Me._extension)
        Catch ex1 As Exception
            MsgBox(ex1.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Returns True as soon as one document of the selected phase is both created and checked. For
    ''' example, a phase whose only created document the user unchecked returns False, and the
    ''' button shows crear_memoria_02 instead of composing.
    ''' </summary>
    Private Function Comprobar_estado_boton_generar_documento() As Boolean
        'función que comproba se o botón de xerar o documento memoria debe estar
        'activado ou desactivado, tedo en conta se existe ou non, calquera documento
        'asociado á memoria, indistintamente do proxecto no que se atope.
        If Me._proxecto_seleccionado >= 0 Then
            If Not Proxectos Is Nothing Then
                If Not Proxectos(Me._proxecto_seleccionado).seccions Is Nothing Then
                    Dim i As Integer
                    Dim j As Integer
                    For i = 0 To UBound(Proxectos(Me._proxecto_seleccionado).seccions)
                        If Not Proxectos(Me._proxecto_seleccionado).seccions(i).lista_documentos Is Nothing Then
                            ' The loop bound comes from documentos while the test reads
                            ' lista_documentos at the same index. Crear_proxecto keeps both arrays
                            ' the same length.
                            For j = 0 To UBound(Proxectos(Me._proxecto_seleccionado).seccions(i).documentos)
                                If Proxectos(Me._proxecto_seleccionado).seccions(i).documentos(j).foi_creado = True And Proxectos(Me._proxecto_seleccionado).seccions(i).lista_documentos(j).Checked = True Then
                                    Return True
                                End If
                            Next
                        End If
                    Next
                End If
            End If
        End If
        Return False
    End Function
    ''' <summary>
    ''' Brings the label of the chosen phase to the front and sends the other four back. The indexes
    ''' follow the same 0 to 4 phase order.
    ''' </summary>
    Private Sub Seleccionar_imaxe_activa(ByVal pos As Integer)
        Select Case pos
            Case 0
                Me.Lbl_a_02.SendToBack()
                Me.Lbl_p_b_e_02.SendToBack()
                Me.Lbl_p_e_02.SendToBack()
                Me.Lbl_p_b_02.SendToBack()
                Me.Lbl_e_p_02.BringToFront()
            Case 1
                Me.Lbl_e_p_02.SendToBack()
                Me.Lbl_p_b_e_02.SendToBack()
                Me.Lbl_p_e_02.SendToBack()
                Me.Lbl_p_b_02.SendToBack()
                Me.Lbl_a_02.BringToFront()
            Case 2
                Me.Lbl_e_p_02.SendToBack()
                Me.Lbl_p_b_e_02.SendToBack()
                Me.Lbl_p_e_02.SendToBack()
                Me.Lbl_a_02.SendToBack()
                Me.Lbl_p_b_02.BringToFront()

            Case 3
                Me.Lbl_e_p_02.SendToBack()
                Me.Lbl_p_b_e_02.SendToBack()
                Me.Lbl_a_02.SendToBack()
                Me.Lbl_p_b_02.SendToBack()
                Me.Lbl_p_e_02.BringToFront()

            Case 4
                Me.Lbl_e_p_02.SendToBack()
                Me.Lbl_a_02.SendToBack()
                Me.Lbl_p_e_02.SendToBack()
                Me.Lbl_p_b_02.SendToBack()
                Me.Lbl_p_b_e_02.BringToFront()

        End Select
    End Sub


    ''' <summary>
    ''' Composes the report of the chosen phase and tells where it was saved. Without Word nothing is composed.
    ''' </summary>
    Private Sub boton_memoria(ByVal caso As String)
        Select Case caso
            Case "estudo_previo"
                xera_estudo_previo()
            Case "anteproxecto"
                xera_anteproxecto()
            Case "proxecto_basico"
                xera_proxecto_basico()
            Case "proxecto_execucion"
                xera_proxecto_execucion()
            Case "proxecto_basico_execucion"
                xera_proxecto_basico_execucion()
        End Select
        ' The notice is given after monta_memoria returns, whatever happened inside it, with the
        ' same path that Merge_arquivos saves to.
        avisar_documento_creado(Me, caso, ruta_proxecto & "\01 Memoria\" & "memoria_" & caso & get_ext_rtf() & ".rtf")
    End Sub

    ''' <summary>
    ''' The cover window itself asks: finishing it gives the report its cover, closing it leaves the report without one.
    ''' </summary>
    Private Function preguntar_por_portada() As Boolean
        Return True
    End Function

    ''' <summary>The phases' covers are ids 1 to 5 of tabla_portada, in the order of Proxectos.</summary>
    Private Function generar_portada(ByVal caso As String) As Boolean
        ' The index plus one gives the cover id. For example, "proxecto_execucion" is at index 3
        ' and becomes id 4, matching Merge_arquivos. An unknown caso gives IndexOf -1 and id 0.
        Dim id_portada As Integer = Array.IndexOf(New String() {"estudo_previo", "anteproxecto", "proxecto_basico", "proxecto_execucion", "proxecto_basico_execucion"}, caso) + 1
        ' abrir_portada's result becomes con_portada_build in monta_memoria.
        Return abrir_portada(Me, id_portada, ruta_proxecto, oConn_cat, oConn_P, oConn_G)
    End Function

    ''' <summary>
    ''' Wired with AddHandler in both constructors rather than with Handles. It shows the legend
    ''' through amosar_lenda.
    ''' </summary>
    Private Sub Ctrl_informacion_01_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        amosar_lenda(Me)
    End Sub
End Class
