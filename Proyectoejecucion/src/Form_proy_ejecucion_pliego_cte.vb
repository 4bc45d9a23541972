' Builds one of three documents, chosen by TipoDocumento: the technical specifications, the use
' manual or the maintenance manual. The document comes either from free text or from a checkable
' tree of sections. load_xml_estruct reads estructuras.xml into the flat arrayNodos table, where
' each entry records its parent's index and its children's indexes. The tree view and the
' Polgarinho1/Panel_polgarinho list both read and write the check states kept there. Saving runs
' through grabar_datos, and grabar_XML then writes the tree, with any added, renamed or moved
' entries, over the project's estructuras.xml, which the next load prefers. Load has to build the
' tree with load_xml_estruct before cargar_datos_estructuras applies the stored checks, because
' those are matched against entries the tree created.
Imports Tipos_de_datos
Imports Tipos_de_datos.Enumerados
Imports Tipos_de_datos.Estructuras
Imports System.IO
Imports System.Xml
Imports System.Xml.Serialization
Imports TXTextControl

Partial Public Class Form_proy_ejecucion_pliego_cte
    Inherits formulario_resx.form_resx
    ''' <summary>
    ''' Receives the error text of acceso_bd queries; cargar_datos_estructuras reads rows only when
    ''' it comes back empty.
    ''' </summary>
    Private error_txt As String
    ''' <summary>
    ''' Project connection, set by the caller before the window loads; it holds Pliego_CTE,
    ''' Datos_Proyecto, Datos_Agentes and the per-document control table.
    ''' </summary>
    Public oConn_P As OleDb.OleDbConnection
    ''' <summary>
    ''' Only checked for being set, together with oConn_P, in cargar_datos_proxecto.
    ''' </summary>
    Public oConn_G As OleDb.OleDbConnection
    ''' <summary>
    ''' Passed to get_fichero_rtf and get_directorio_rtf to look up the document's file name and
    ''' folder for the current language.
    ''' </summary>
    Public oConn_CAT As OleDb.OleDbConnection
    ''' <summary>
    ''' Shared by several loaders; each of them points its conexion at oConn_P before querying.
    ''' </summary>
    Private acceso_bd As New Acceso_datos.Acceso_datos
    Public ruta_proyecto As String
    Private funcions As New funciones.funciones
    ''' <summary>
    ''' Set by mode changes and by text edits, and cleared after grabar_datos and at the end of
    ''' Load. The Closing handler saves only while it is True.
    ''' </summary>
    Private modificado As Boolean = False
    ''' <summary>
    ''' Holds the one preview window; btn_visualizar_Click closes the previous one before opening
    ''' another.
    ''' </summary>
    Private form_visualizador As VisualizadorRTF.visualizadorRTF
    ''' <summary>
    ''' The document's base file name from the catalog. montar_xml_texto and xerar_xml_asistencia
    ''' swap it for a template name while they run and restore it at the end.
    ''' </summary>
    Private fichero As String
    Private directorio As String
    ''' <summary>
    ''' Project and agent texts filled by cargar_datos_proxecto and cargar_agentes.
    ''' </summary>
    Private sProxecto As String
    Private sConcello As String
    Private sSituacion As String
    Private sPromotores As String
    Private sContratistas As String
    Private sArquitectos As String
    Private sAparejador As String
    Private sDescripcion As String
    Private sLicencia As String
    ''' <summary>
    ''' The wizard steps, in order. panel_actual indexes it, and Poner_Panel and Quitar_Panel keep
    ''' progressCaracteristicas.PasosTotales equal to its length.
    ''' </summary>
    Dim paneles(0) As Panel
    Private panel_actual As Integer
    Private _lista_pliego_CTE() As Tipos_de_datos_proy_ejec.Elem_lista_pliego_cte
    Private _elemento_seleccionado As controles.Ctrl_Elem_lista_pliego_cte = Nothing
    ''' <summary>
    ''' Sub-folders and file prefixes for the assisted RTF fragments, one per document type;
    ''' Xerar_rtf_asistencia picks one by TipoDocumento.
    ''' </summary>
    Private _directorio_PCTE As String = "PCTE"
    Private _directorio_MU As String = "MU"
    Private _directorio_MM As String = "MM"
    Private _tipo_documento As Tipos_de_datos.Enumerados.tipo_documento_arbol
    ''' <summary>
    ''' Base name of the embedded notice resource; cargar_aviso appends the language's RTF extension
    ''' to it.
    ''' </summary>
    Private Const RTF_01 As String = "aviso_arbore"
    ''' <summary>
    ''' Raised with "memoria" after each save, once the state value has been stored.
    ''' </summary>
    Public Event evento_estado(ByVal menu As String)
    ''' <summary>
    ''' Template base names that montar_xml_texto (Plantilla) and xerar_xml_asistencia (Plantilla_B)
    ''' use in place of fichero while they generate.
    ''' </summary>
    Public Plantilla As String = "Plantilla"
    Public Plantilla_B As String = "Plantilla_B"
    Private dataSetArbol As System.Data.DataSet

    ''' <summary>
    ''' Closing and the preview button are wired here with AddHandler, because their handlers carry
    ''' no Handles clause.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'El Diseñador de Windows Forms requiere esta llamada.
        InitializeComponent()
        'Agregar cualquier inicialización después de la llamada a InitializeComponent()
        AddHandler MyBase.Closing, AddressOf Form_proy_ejecucion_pliego_cte_Closing
        AddHandler btn_visualizar.Click, AddressOf btn_visualizar_Click
    End Sub
    ''' <summary>
    ''' Declared WithEvents so the Handles clauses below attach when load_xml_estruct assigns it.
    ''' Until then it is Nothing, which Radio_vista_caminho_CheckedChanged tests for.
    ''' </summary>
    Friend WithEvents m_ctlTriStateTreeView As controles.TriStateTreeView

    ''' <summary>
    ''' Needs to be set before the window loads. Load uses it for the control table name, and
    ''' load_xml_estruct uses it for the root caption, the labels and which rtf attribute each tree
    ''' node carries.
    ''' </summary>
    Public Property TipoDocumento() As Tipos_de_datos.Enumerados.tipo_documento_arbol
        Get
            Return _tipo_documento
        End Get
        Set(ByVal value As Tipos_de_datos.Enumerados.tipo_documento_arbol)
            _tipo_documento = value
        End Set
    End Property

    Private Sub PonerTextosLabels()
        Select Case TipoDocumento
            Case tipo_documento_arbol.Pliego_cond_tec
                ' The specifications keep the captions their window's language gives them (its resx).
            Case tipo_documento_arbol.Manual_Uso
                ' A language number of 1 takes the Galician caption; any other number takes the
                ' Spanish one.
                Label62.Text = If(idiomaToInt() = 1, "De que xeito desexa describir o Manual de uso?", "¿De que manera desea describir el Manual de Uso?")
                Lbl_titulo.Text = If(idiomaToInt() = 1, "Manual de uso", "Manual de Uso")
            Case tipo_documento_arbol.Manual_mantemento
                Label62.Text = If(idiomaToInt() = 1, "De que xeito desexa describir o Manual de mantemento?", "¿De que manera desea describir el Manual de Mantenimiento?")
                Lbl_titulo.Text = If(idiomaToInt() = 1, "Manual de mantemento", "Manual de mantenimiento")
        End Select
    End Sub

    ' A language change reloads the specifications' captions file; the manuals take their own titles back.
    Public Overrides Sub recargar_formulario()
        PonerTextosLabels()
        ' InitializeComponent_menu adds all six items on every call, so the old ones are cleared
        ' first. TriStateTreeView_MouseUp relies on that order when it reaches items 1 and 2.
        oContextMenu.MenuItems.Clear()
        InitializeComponent_menu()
    End Sub

    ''' <summary>
    ''' Steps back one panel by hiding every panel and showing the new one on top. On the first
    ''' panel it only refreshes the bar and links. PosicionActual is 1-based, hence panel_actual +
    ''' 1.
    ''' </summary>
    Private Sub LinkLabel_anterior_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_anterior.LinkClicked
        If panel_actual > 0 Then
            panel_actual -= 1
            For i As Integer = 0 To paneles.Length - 1
                paneles(i).Visible = False
            Next
            paneles(panel_actual).Visible = True
            paneles(panel_actual).BringToFront()
        End If
        progressCaracteristicas.PosicionActual = panel_actual + 1
        comprobar_lb_siguiente_y_anterior()
    End Sub

    ''' <summary>
    ''' Mirror of the previous-step handler: steps forward unless already on the last entry of
    ''' paneles.
    ''' </summary>
    Private Sub LinkLabel_siguiente_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_seguinte.LinkClicked
        If panel_actual < paneles.Length - 1 Then
            panel_actual += 1
            For i As Integer = 0 To paneles.Length - 1
                paneles(i).Visible = False
            Next
            paneles(panel_actual).Visible = True
            paneles(panel_actual).BringToFront()
        End If
        progressCaracteristicas.PosicionActual = panel_actual + 1
        comprobar_lb_siguiente_y_anterior()
    End Sub

    ''' <summary>
    ''' Maps the click's x position to a step by dividing the bar into equal slices. Width 300 with
    ''' 3 steps gives slices of 100, so a click at x = 150 floors 1.5 to step 1, the second panel.
    ''' Clicks on the current step or outside 0..PasosTotales-1 only refresh the links.
    ''' </summary>
    Private Sub progressCaracteristicas_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles progressCaracteristicas.MouseDown
        Dim pasos, paso As Integer
        Dim ancho As Integer = sender.size.width
        pasos = progressCaracteristicas.PasosTotales
        paso = CInt(Math.Floor(e.X / (ancho / pasos)))
        If paso < progressCaracteristicas.PasosTotales And paso >= 0 And Not paso = panel_actual Then
            panel_actual = paso
            For i As Integer = 0 To paneles.Length - 1
                paneles(i).Visible = False
            Next
            paneles(panel_actual).Visible = True
            paneles(panel_actual).BringToFront()
        End If
        progressCaracteristicas.PosicionActual = panel_actual + 1
        comprobar_lb_siguiente_y_anterior()
    End Sub

    ''' <summary>
    ''' Hides "next" on the last step and "previous" on the first. It hides the bar itself when
    ''' there is one step or none, as in text mode where only Panel0 remains.
    ''' </summary>
    Private Sub comprobar_lb_siguiente_y_anterior()
        If progressCaracteristicas.PosicionActual = progressCaracteristicas.PasosTotales Then
            Lkl_seguinte.Visible = False
        Else
            Lkl_seguinte.Visible = True
        End If
        If progressCaracteristicas.PosicionActual = 1 Then
            Lkl_anterior.Visible = False
        Else
            Lkl_anterior.Visible = True
        End If
        If progressCaracteristicas.PasosTotales <= 1 Then
            progressCaracteristicas.Visible = False
        Else
            progressCaracteristicas.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Inserts p right after p_anterior, but only when p is not yet listed and p_anterior is, so
    ''' repeated mode toggles never add it twice. With {A, B, C}, inserting after A grows the array
    ''' to four slots, moves C to slot 3 and B to slot 2, then puts p in slot 1, giving {A, p, B,
    ''' C}.
    ''' </summary>
    Private Sub Poner_Panel(ByVal p As Panel, ByVal p_anterior As Panel)
        Dim pos As Integer = Array.IndexOf(paneles, p)
        Dim pos_anterior As Integer = Array.IndexOf(paneles, p_anterior)
        If pos = -1 And pos_anterior > -1 Then
            Dim num As Integer = paneles.Length
            ' VB's ReDim takes an upper bound, so a bound of num adds exactly one slot.
            ReDim Preserve paneles(num)
            For i As Integer = num To pos_anterior + 2 Step -1
                paneles(i) = paneles(i - 1)
            Next
            ' Sent to the back so the panel currently on screen stays on top even though p is made
            ' visible.
            p.SendToBack()
            p.Visible = True
            paneles(pos_anterior + 1) = p
            progressCaracteristicas.PasosTotales = paneles.Length
            comprobar_lb_siguiente_y_anterior()
        End If
    End Sub

    ''' <summary>
    ''' Removes p by shifting the later panels one place left and dropping the last slot. {A, p, B}
    ''' becomes {A, B}; a panel not in the list changes nothing.
    ''' </summary>
    Private Sub Quitar_Panel(ByVal p As Panel)
        Dim pos As Integer = Array.IndexOf(paneles, p)
        If pos > -1 Then
            paneles(pos).Visible = False
            Dim num As Integer = paneles.Length
            For i As Integer = pos To num - 2
                paneles(i) = paneles(i + 1)
            Next
            ' An upper bound of num - 2 leaves num - 1 slots, one fewer than before.
            ReDim Preserve paneles(num - 2)
            progressCaracteristicas.PasosTotales = paneles.Length
            comprobar_lb_siguiente_y_anterior()
        End If
    End Sub

    ''' <summary>
    ''' Saves data and state value 1 under a wait cursor. The tree's XML is written afterwards, once
    ''' the cursor is back.
    ''' </summary>
    Private Sub btn_grabar_datos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_grabar_datos.Click
        Dim cursor_actual As System.Windows.Forms.Cursor = Me.Cursor
        Me.Cursor = Cursors.WaitCursor
        grabar_estado()
        Me.Cursor = cursor_actual
        grabar_XML()
    End Sub

    ''' <summary>
    ''' Stores the form's data, then records state value 1 for this Id_Form and language on the
    ''' project connection.
    ''' </summary>
    Private Sub grabar_estado()
        grabar_datos()
        funciones.funciones.grabar_estado(Id_Form, idiomaToInt(), 1, oConn_P)
        RaiseEvent evento_estado("memoria")
    End Sub

    ''' <summary>
    ''' Same as grabar_estado, but it records state value 2; it is reached from the finish button.
    ''' </summary>
    Private Sub grabar_estado_finalizar()
        grabar_datos()
        funciones.funciones.grabar_estado(Id_Form, idiomaToInt(), 2, oConn_P)
        RaiseEvent evento_estado("memoria")
    End Sub

    Private Sub btn_finalizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_finalizar.Click
        Dim cursor_actual As System.Windows.Forms.Cursor = Me.Cursor
        Me.Cursor = Cursors.WaitCursor
        grabar_estado_finalizar()
        Me.Cursor = cursor_actual
        grabar_XML()
    End Sub

    Private Sub lb_cierra_form_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb_cierra_form.Click
        Me.Close()
    End Sub

    Private Sub grabar_datos()
        ' Control values go to a table named after the form plus _controis, here
        ' Form_proy_ejecucion_pliego_cte_controis, for a manual with its Id_Form before _controis, so each
        ' document keeps its own way. This happens in both modes.
        funciones.Clase_paneis_estaticos.Gardar_valores_na_taboa_dun_formulario(Me, oConn_P, Me.Name & If(TipoDocumento = tipo_documento_arbol.Pliego_cond_tec, "", CStr(Id_Form)) & "_controis")
        ' In tree view the checks live on the tree's nodes, so they are copied into arrayNodos
        ' first. In list view CheckPolgarinho has already written them there. The rows are stored
        ' before the RTF is built from the same states.
        If Radio_01_asistencia.Checked Then
            If Radio_vista_arbol.Checked Then recollerValorArbol()
            grabar_datos_estructuras()
            Xerar_rtf_asistencia()
        ElseIf Radio_01_texto.Checked Then
            ' The document's name is taken first in the window's language, also after a language change
            ' with the window open, so the text is kept under the name the window reads it from.
            Xerar_rtf_texto()
            grabar_datos_textcontrol()
        End If
        ' Cleared in every case, including when neither mode is chosen and only the control values
        ' were stored.
        modificado = False
    End Sub

    ''' <summary>
    ''' Applies stored check states to the entries load_xml_estruct built, matching each Pliego_CTE
    ''' row's Id to an entry's id_nodo. The int in checkeado is cast to CheckState (0 Unchecked, 1
    ''' Checked, 2 Indeterminate). Rows with no matching entry are ignored, and a failed query
    ''' leaves every entry unchecked.
    ''' </summary>
    Private Sub cargar_datos_estructuras()
        Dim ds As DataSet
        Dim id As String
        Dim sql As String = ""
        acceso_bd.conexion = oConn_P
        sql = "select * from Pliego_CTE"
        ds = acceso_bd.ejecuta_consulta(sql, error_txt)
        If error_txt = "" Then
            If ds.Tables(0).Rows.Count > 0 Then
                For i As Integer = 0 To ds.Tables(0).Rows.Count - 1
                    id = funciones.funciones.FixNull(ds.Tables(0).Rows(i)("Id"))
                    For j As Integer = 0 To arrayNodos.Length - 1
                        If arrayNodos(j).id_nodo = id Then
                            arrayNodos(j).boolChecked = CType(funciones.funciones.obten_entero(ds.Tables(0).Rows(i)("checkeado")), CheckState)
                            If arrayNodos(j).boolChecked = CheckState.Checked Or arrayNodos(j).boolChecked = CheckState.Indeterminate Then
                                ' Every entry starts Unchecked, so only checked or partial rows
                                ' can change an ancestor; those recompute the parent chain up to
                                ' the root.
                                comprobarCheckPai(j)
                            End If
                            Exit For
                        End If
                    Next
                Next
            End If
        End If
    End Sub

    ''' <summary>
    ''' Rewrites Pliego_CTE in full, creating it when missing. The root (index 0) is never stored,
    ''' so slot 0 of the batch holds the delete. Four entries give sql(0) = delete and sql(1..3) =
    ''' one insert each. Single quotes in ids are doubled to fit the SQL literal.
    ''' </summary>
    Private Sub grabar_datos_estructuras()
        funciones.funciones.compruebaExisteTabla("Pliego_CTE", oConn_P, " (Id text(255)NULL ,checkeado int)")
        acceso_bd.conexion = oConn_P
        Dim sql(arrayNodos.Length - 1) As String
        sql(0) = "delete * from Pliego_CTE"
        For i As Integer = 1 To arrayNodos.Length - 1
            sql(i) = "insert into Pliego_CTE (Id,checkeado) values ('" & Replace(arrayNodos(i).id_nodo, "'", "''") & "'," & CInt(arrayNodos(i).boolChecked) & ")"
        Next
        error_txt = acceso_bd.ejecuta_multiples_actualizaciones(sql)
    End Sub

    Private Sub grabar_datos_textcontrol()
        Dim textos(0) As controles.TextControl_01
        textos(0) = TextControl_011
        ' fichero here is the document name Xerar_rtf_texto has just looked up, so the text lands
        ' under the project's 07 BD\Textos folder for that document.
        funciones.funciones.Gardar_TextControis(textos, ruta_proyecto & Path.DirectorySeparatorChar & "07 BD" & Path.DirectorySeparatorChar & "Textos" & Path.DirectorySeparatorChar & fichero)
        funciones.Clase_paneis_estaticos.Gardar_valores_na_taboa_dun_formulario(Me, oConn_P, Me.Name & If(TipoDocumento = tipo_documento_arbol.Pliego_cond_tec, "", CStr(Id_Form)) & "_controis")
    End Sub

    Private Sub grabar_datos_xerais()
        acceso_bd.conexion = oConn_P
        Dim ds As DataSet = acceso_bd.ejecuta_consulta("select * from pliego_condiciones_generales", error_txt)
    End Sub

    Private Sub grabar_datos_particulares()
        acceso_bd.conexion = oConn_P
        Dim ds As DataSet = acceso_bd.ejecuta_consulta("select * from pliego_condiciones_particulares", error_txt)
    End Sub

    Private Sub grabar_datas()
        Dim sql As String = "DELETE * FROM Pliego_generales_datos"
    End Sub

    Private Sub cargar_datos()
    End Sub

    Private Sub carga_datas()
    End Sub

    ''' <summary>
    ''' Runs only when both the general and the project connections are set. It reads the first
    ''' Datos_Proyecto row. The location joins street, number, municipality and province with ", ",
    ''' so values A, 5, B, C give "A, 5, B, C", and empty fields still leave the separators.
    ''' </summary>
    Private Sub cargar_datos_proxecto()
        Dim acceso As Acceso_datos.Acceso_datos
        Dim ds As DataSet
        Dim error_local As String
        If Not oConn_G Is Nothing And Not oConn_P Is Nothing Then
            acceso = New Acceso_datos.Acceso_datos
            acceso.conexion = oConn_P
            Dim sql As String = "SELECT * FROM Datos_Proyecto"
            ds = acceso.ejecuta_consulta(sql, error_local)
            If error_local = "" Then
                If ds.Tables(0).Rows.Count > 0 Then
                    sDescripcion = funciones.funciones.FixNull(ds.Tables(0).Rows(0)("descripcion"))
                    sSituacion = funciones.funciones.FixNull(ds.Tables(0).Rows(0)("direccion")) & ", " & funciones.funciones.FixNull(ds.Tables(0).Rows(0)("numero_direccion")) & ", " & funciones.funciones.FixNull(ds.Tables(0).Rows(0)("municipio")) & ", " & funciones.funciones.FixNull(ds.Tables(0).Rows(0)("provincia"))
                    sProxecto = funciones.funciones.FixNull(ds.Tables(0).Rows(0)("nombre_proy"))
                    sConcello = funciones.funciones.FixNull(ds.Tables(0).Rows(0)("municipio"))
                End If
            End If
            acceso.cerrar_conexion()
        End If
    End Sub

    ''' <summary>
    ''' Query errors are caught into error_local. Agent type codes 4, 1 and 2 fill sPromotores,
    ''' sArquitectos and sAparejador.
    ''' </summary>
    Private Sub cargar_agentes()
        Dim acceso As New Acceso_datos.Acceso_datos
        Dim ds As DataSet
        Dim error_local As String
        Dim sql As String = ""
        Try
            acceso.conexion = oConn_P
            ds = acceso.ejecuta_consulta("SELECT * FROM Datos_Agentes  ", error_local)
        Catch ex As Exception
            error_local = ex.Message
        End Try
        sPromotores = devuelve_nombre_agentes(ds, 4)
        sArquitectos = devuelve_nombre_agentes(ds, 1)
        sAparejador = devuelve_nombre_agentes(ds, 2)
    End Sub

    ''' <summary>
    ''' Filters the agents table with DataTable.Select on id_tipo and joins each "Nome  Apellido"
    ''' pair (two spaces) with ", ". Two rows give "N1  A1, N2  A2"; no rows give an empty string.
    ''' </summary>
    Private Function devuelve_nombre_agentes(ByVal ds As DataSet, ByVal iTipoAgente As Integer) As String
        Dim filtro As String
        Dim filas() As DataRow
        Dim nombres As String = ""
        filtro = " ((id_tipo) = " & iTipoAgente & ")"
        filas = ds.Tables(0).Select(filtro)
        If filas.Length > 0 Then
            For i As Integer = 0 To filas.Length - 1
                If i = 0 Then
                    nombres = funciones.funciones.FixNull(filas(i)("Nome")) & "  " & funciones.funciones.FixNull(filas(i)("Apellido"))
                Else
                    nombres = nombres & ", " & funciones.funciones.FixNull(filas(i)("Nome")) & "  " & funciones.funciones.FixNull(filas(i)("Apellido"))
                End If
            Next
        End If
        Return nombres
    End Function

    Private Sub Xerar_rtf_texto()
        Dim ruta_actual As String = Directory.GetCurrentDirectory().ToString()
        ' Looks the document's name and folder up again in the current language before building,
        ' so a language change with the window open writes under the current names.
        fichero = funciones.funciones.get_fichero_rtf(Id_Form, idiomaToInt(), oConn_CAT, "documentos")
        directorio = funciones.funciones.get_directorio_rtf(Id_Form, idiomaToInt(), oConn_CAT, "documentos")
        montar_xml_texto(fichero, directorio)
    End Sub

    ''' <summary>
    ''' Builds the assisted document in the hidden text control and saves it as
    ''' &lt;fichero&gt;_gen.rtf in the project. The type's header fragment, named by the prefix
    ''' alone (e.g. MU.rtf), goes first. Then each non-root entry's fragment is appended in
    ''' arrayNodos order. Fragment paths are the working directory, then directorio, then the
    ''' three-letter language folder, then the type folder.
    ''' </summary>
    Private Sub Xerar_rtf_asistencia()
        If Radio_vista_arbol.Checked Then recollerValorArbol()
        Dim dir_tipo As String
        Dim ruta_gen As String
        Dim ruta_rtf As String
        Dim ruta_usu As String
        Dim ruta_actual As String = Directory.GetCurrentDirectory().ToString()
        fichero = funciones.funciones.get_fichero_rtf(Id_Form, idiomaToInt(), oConn_CAT, "documentos")
        directorio = funciones.funciones.get_directorio_rtf(Id_Form, idiomaToInt(), oConn_CAT, "documentos")
        Dim sRtf As String
        Dim prefixo As String
        Select Case TipoDocumento
            Case tipo_documento_arbol.Pliego_cond_tec
                dir_tipo = _directorio_PCTE
                prefixo = "PCTE"
            Case tipo_documento_arbol.Manual_Uso
                dir_tipo = _directorio_MU
                prefixo = "MU"
            Case tipo_documento_arbol.Manual_mantemento
                dir_tipo = _directorio_MM
                prefixo = "MM"
        End Select
        ruta_rtf = ruta_actual & directorio & Path.DirectorySeparatorChar & Get_idioma_en_tres_caracteres() & Path.DirectorySeparatorChar & dir_tipo & Path.DirectorySeparatorChar
        ruta_usu = ruta_actual & directorio & Path.DirectorySeparatorChar & Get_idioma_en_tres_caracteres() & Path.DirectorySeparatorChar & "USU" & Path.DirectorySeparatorChar
        ' Clears the control and places the caret at the end of its empty text, so the first
        ' Selection.Load inserts at the start.
        TextControl_08_invisible.TextControl.Text = ""
        TextControl_08_invisible.TextControl.SelectAll()
        TextControl_08_invisible.TextControl.Select(TextControl_08_invisible.TextControl.Selection.Length, 0)
        Engadir_RTF_a_TextControl(ruta_rtf, prefixo)
        For i As Integer = 1 To arrayNodos.Length - 1
            sRtf = ""
            Select Case TipoDocumento
                Case tipo_documento_arbol.Pliego_cond_tec
                    sRtf = arrayNodos(i).sRtfNodo
                Case tipo_documento_arbol.Manual_Uso
                    sRtf = arrayNodos(i).sRtfNodo_MU
                Case tipo_documento_arbol.Manual_mantemento
                    sRtf = arrayNodos(i).sRtfNodo_MM
            End Select
            If Not sRtf = "" And Not sRtf Is Nothing Then
                ' Indeterminate counts as included, so a section with some chosen sub-sections
                ' keeps its own fragment. The USU folder copy is preferred: for prefix "MU" and
                ' rtf name "12", USU\MU_12.rtf is used when present, otherwise MU\MU_12.rtf.
                If Not arrayNodos(i).boolChecked = CheckState.Unchecked And (File.Exists(ruta_rtf & prefixo & "_" & sRtf & ".rtf") Or File.Exists(ruta_usu & prefixo & "_" & sRtf & ".rtf")) Then
                    If File.Exists(ruta_usu & prefixo & "_" & sRtf & ".rtf") Then
                        Engadir_RTF_a_TextControl(ruta_usu, prefixo & "_" & sRtf)
                    Else
                        Engadir_RTF_a_TextControl(ruta_rtf, prefixo & "_" & sRtf)
                    End If
                End If
            End If
        Next
        ruta_gen = ruta_proyecto & directorio & Path.DirectorySeparatorChar & fichero & "_gen.rtf"
        TextControl_08_invisible.TextControl.Save(ruta_gen, TXTextControl.StreamType.RichTextFormat)
    End Sub

    ''' <summary>
    ''' Inserts the file at the caret, then moves the caret to the end so the next call appends
    ''' after it. A load that throws is swallowed, so an unreadable fragment adds nothing while the
    ''' rest still goes in.
    ''' </summary>
    Private Sub Engadir_RTF_a_TextControl(ByVal ruta As String, ByVal ctrl As String)
        Try
            TextControl_08_invisible.TextControl.Selection.Load(ruta & ctrl & ".rtf", TXTextControl.StreamType.RichTextFormat)
        Catch ex As Exception
        End Try
        TextControl_08_invisible.TextControl.SelectAll()
        TextControl_08_invisible.TextControl.Select(TextControl_08_invisible.TextControl.Selection.Length, 0)
    End Sub

    ''' <summary>
    ''' Generates the text-mode document through the Plantilla template. It writes a small XML
    ''' holding the title to Plantilla.xml and has clase_xml.gen_rtf turn it into Plantilla_gen.rtf.
    ''' It passes the placeholder name mem_texto_rtf_mem, TextControl_011 and the template path to
    ''' Insertar_textos_TXTextControl. Finally it moves the result onto &lt;fichero&gt;_gen.rtf. It
    ''' is called with directorio, so the XML and the generated files share one folder.
    ''' </summary>
    Private Sub montar_xml_texto(ByVal fich As String, ByVal dir As String)
        Dim ruta_destino, ruta_orixe, ruta_sen_ext As String
        Dim fichero_orixinal As String = fich
        ' fichero is switched to the template name because gen_rtf and the paths below take the
        ' base name from it; the last line restores the document's name.
        fichero = Plantilla
        Dim oXml As funciones.clase_xml
        Dim nomes() As String
        Dim oSW As StreamWriter
        Dim texto_xml As String = ""
        Dim textos() As controles.TextControl_01
        oSW = New StreamWriter(ruta_proyecto & dir & Path.DirectorySeparatorChar & fichero & ".xml", False, System.Text.Encoding.UTF8)
        oXml = New funciones.clase_xml(oConn_P, oConn_CAT, ruta_proyecto, idioma, Nothing)
        texto_xml = "<?xml version=""1.0"" encoding=""UTF-8"" ?>"
        texto_xml &= "<?xml-stylesheet href=""24-NBE_CT-79KG.xslt"" type=""text/xsl""?><informe>"
        texto_xml = texto_xml & "<titulo_rtf>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Lbl_titulo.Text) & "</titulo_rtf>"
        oSW.WriteLine(texto_xml)
        oSW.WriteLine("</informe>")
        oSW.Close()
        oXml.gen_rtf(fichero, directorio, True, True, False, False, False, False, "", True)
        ruta_destino = ruta_proyecto & directorio & Path.DirectorySeparatorChar & fichero_orixinal & "_gen.rtf"
        ruta_orixe = ruta_proyecto & directorio & Path.DirectorySeparatorChar & fichero & "_gen.rtf"
        ruta_sen_ext = ruta_proyecto & directorio & Path.DirectorySeparatorChar & fichero
        ReDim nomes(0)
        ReDim textos(0)
        nomes(0) = "mem_texto_rtf_mem"
        textos(0) = TextControl_011
        funciones.funciones.Insertar_textos_TXTextControl(nomes, textos, ruta_sen_ext, TextControl_08_invisible.TextControl, "_gen.rtf")
        ' File.Move throws when the target exists, so the old output is deleted first. If the
        ' delete or move fails, the errors are swallowed and the previous _gen.rtf stays in place.
        If File.Exists(ruta_destino) Then
            Try
                File.Delete(ruta_destino)
            Catch ex As Exception
            End Try
        End If
        Try
            File.Move(ruta_orixe, ruta_destino)
        Catch ex As Exception
        End Try
        fichero = fichero_orixinal
    End Sub

    ''' <summary>
    ''' Same template pattern as montar_xml_texto, using Plantilla_B. Its title comes from the
    ''' message resources and four text blocks come from the PCTE_textos_xml resource in the current
    ''' language. The whole string, header included, goes through the accent conversion before it is
    ''' written.
    ''' </summary>
    Private Sub xerar_xml_asistencia(ByVal fich As String, ByVal dir As String)
        Dim ruta_destino, ruta_orixe, ruta_sen_ext As String
        Dim fichero_orixinal As String = fich
        fichero = Plantilla_B
        Dim oXml As funciones.clase_xml
        Dim nomes() As String
        Dim oSW As StreamWriter
        Dim texto_xml As String = ""
        Dim textos() As controles.TextControl_01
        oSW = New StreamWriter(ruta_proyecto & dir & Path.DirectorySeparatorChar & fichero & ".xml", False, System.Text.Encoding.UTF8)
        oXml = New funciones.clase_xml(oConn_P, oConn_CAT, ruta_proyecto, idioma, Nothing)
        texto_xml = "<?xml version=""1.0"" encoding=""UTF-8"" ?>"
        texto_xml &= "<?xml-stylesheet href=""24-NBE_CT-79KG.xslt"" type=""text/xsl""?><informe>"
        texto_xml = texto_xml & "<titulo_rtf>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(mostrar_mensaje("titulo_pliego_cte", False, MsgBoxStyle.Information, "")) & "</titulo_rtf>"
        texto_xml = texto_xml & "<texto_rtf>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("texto_rtf", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "PCTE_textos_xml", True)) & "</texto_rtf>"
        texto_xml = texto_xml & "<actuaciones_previas>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("actuaciones_previas", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "PCTE_textos_xml", True)) & "</actuaciones_previas>"
        texto_xml = texto_xml & "<derribos_1_1>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("derribos_1_1", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "PCTE_textos_xml", True)) & "</derribos_1_1>"
        texto_xml = texto_xml & "<derribos_1_1_1>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("derribos_1_1_1", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "PCTE_textos_xml", True)) & "</derribos_1_1_1>"
        texto_xml = funciones.funciones.pasar_texto_a_texto_xml_rtf_acentos(texto_xml)
        oSW.WriteLine(texto_xml)
        oSW.WriteLine("</informe>")
        oSW.Close()
        oXml.gen_rtf(fichero, directorio, True, True, False, False, False, False, "", True)
        ruta_destino = ruta_proyecto & directorio & Path.DirectorySeparatorChar & fichero_orixinal & "_gen.rtf"
        ruta_orixe = ruta_proyecto & directorio & Path.DirectorySeparatorChar & fichero & "_gen.rtf"
        ruta_sen_ext = ruta_proyecto & directorio & Path.DirectorySeparatorChar & fichero
        ReDim nomes(0)
        ReDim textos(0)
        nomes(0) = "mem_texto_rtf_mem"
        textos(0) = TextControl_011
        funciones.funciones.Insertar_textos_TXTextControl(nomes, textos, ruta_sen_ext, TextControl_08_invisible.TextControl, "_gen.rtf")
        If File.Exists(ruta_destino) Then
            Try
                File.Delete(ruta_destino)
            Catch ex As Exception
            End Try
        End If
        Try
            File.Move(ruta_orixe, ruta_destino)
        Catch ex As Exception
        End Try
        fichero = fichero_orixinal
    End Sub

    Private Sub Form_proy_ejecucion_pliego_cte_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The tree's menu is captioned in the window's language, known once it loads.
        InitializeComponent_menu()
        ' A title set here is replaced by PonerTextosLabels, called later from load_xml_estruct,
        ' whenever TipoDocumento is one of its two manuals.
        Select Case Id_Form
            Case 114
                Lbl_titulo.Text = mostrar_mensaje("titulo_le_inst_uso_mant", False, MsgBoxStyle.Information, "")
            Case 115
                Lbl_titulo.Text = mostrar_mensaje("titulo_le_plan_mant", False, MsgBoxStyle.Information, "")
        End Select
        ' The wizard starts with the single Panel0; choosing the assisted mode inserts
        ' Panel1_generales after it.
        paneles(0) = Panel0
        Dim ruta_texto, ruta_base As String
        Dim textos() As controles.TextControl_01
        Dim visible_ant As Boolean
        For i As Integer = 0 To paneles.Length - 1
            paneles(i).Visible = True
        Next
        fichero = funciones.funciones.get_fichero_rtf(Id_Form, idiomaToInt(), oConn_CAT, "documentos")
        directorio = funciones.funciones.get_directorio_rtf(Id_Form, idiomaToInt(), oConn_CAT, "documentos")
        paneles(0).Visible = True
        panel_actual = 0
        paneles(0).BringToFront()
        TextControl_011.TextControl.AcceptsTab = True
        ReDim textos(0)
        textos(0) = TextControl_011
        ' Control values, the mode radios among them, come from the same per-document table
        ' grabar_datos writes to.
        funciones.Clase_paneis_estaticos.Cargar_valores_da_taboa_dun_formulario(Me, oConn_P, Me.Name & If(TipoDocumento = tipo_documento_arbol.Pliego_cond_tec, "", CStr(Id_Form)) & "_controis")
        visible_ant = TPanel.Visible
        TPanel.Visible = True
        ' Prefers the text saved in the project. When the project has no file for TextControl_011
        ' under 07 BD\Textos\<fichero>, it falls back to the program folder's copy under the
        ' current directory.
        ruta_base = ruta_proyecto & Path.DirectorySeparatorChar & "07 BD" & Path.DirectorySeparatorChar & "Textos" & Path.DirectorySeparatorChar & fichero
        ruta_texto = ruta_proyecto & Path.DirectorySeparatorChar & "07 BD" & Path.DirectorySeparatorChar & "Textos" & Path.DirectorySeparatorChar & fichero & Path.DirectorySeparatorChar & TextControl_011.Name
        If Not File.Exists(ruta_texto) Then
            ruta_base = Environment.CurrentDirectory & Path.DirectorySeparatorChar & "07 BD\Textos" & Path.DirectorySeparatorChar & fichero
        End If
        funciones.funciones.Cargar_TextControis(textos, ruta_base)
        ' TPanel is shown only while the texts load, and its former visibility is then put back.
        TPanel.Visible = visible_ant
        ' Cleared so the values and text set while loading don't count as unsaved changes.
        modificado = False
        funciones.funciones.compruebaExisteTabla("Pliego_generales_datos", oConn_P, " (data_licencia DATETIME, data_firma_documento DATETIME, numero_licencia text(255)) ")
        cargar_datos()
        ' The tree and arrayNodos have to exist before cargar_datos_estructuras can match stored
        ' rows to entries.
        load_xml_estruct()
        cargar_datos_estructuras()
        iniciar_vista()
        cargar_aviso()
        ' When this changes the radio, Radio_vista_arbol_CheckedChanged pushes the loaded checks
        ' into the tree and shows it in place of the list iniciar_vista showed.
        Radio_vista_arbol.Checked = True
    End Sub

    ''' <summary>
    ''' Assisted mode hides the free-text panel and adds Panel1_generales as the step after Panel0.
    ''' modificado is set when the radio is unchecked as well as when it is checked.
    ''' </summary>
    Private Sub Radio_01_asistencia_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_01_asistencia.CheckedChanged
        If Radio_01_asistencia.Checked Then
            TPanel.ocultar_des()
            TPanel.Visible = False
            Poner_Panel(Panel1_generales, Panel0)
            progressCaracteristicas.Visible = True
        End If
        modificado = True
    End Sub

    ''' <summary>
    ''' Text mode drops the extra step again and shows the free-text panel.
    ''' </summary>
    Private Sub Radio_01_texto_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_01_texto.CheckedChanged
        If Radio_01_texto.Checked Then
            Quitar_Panel(Panel1_generales)
            progressCaracteristicas.Visible = False
            TPanel.mostrar_des()
            TPanel.Visible = True
        End If
        modificado = True
    End Sub

    Private Sub TextControl_011_TextoModificado(ByVal sender As controles.TextControl_01) Handles TextControl_011.TextoModificado
        modificado = True
    End Sub

    ''' <summary>
    ''' Creates the tree control at run time inside Panel_treeView, 82 px from the left with margins
    ''' on every side. The root node gets Tag "0" and becomes arrayNodos(0). It then reads
    ''' estructuras.xml, from the project if present and otherwise from the program folder. It fills
    ''' arrayNodos, gives the same array to the tree and shows the top-level list.
    ''' </summary>
    Private Sub load_xml_estruct()
        m_ctlTriStateTreeView = New controles.TriStateTreeView(StateImageList)
        m_ctlTriStateTreeView.ImageList = IconsImageList
        m_ctlTriStateTreeView.BorderStyle = BorderStyle.None
        Panel_treeView.Controls.Add(m_ctlTriStateTreeView)
        m_ctlTriStateTreeView.Left = 82
        m_ctlTriStateTreeView.Top = 8
        m_ctlTriStateTreeView.Width = Panel_treeView.Width - 252
        m_ctlTriStateTreeView.Height = Panel_treeView.Height - 16
        Dim root As String
        Dim listaNodos As XmlNodeList
        Dim oDoc As XmlDocument
        Dim node As TreeNode
        Select Case TipoDocumento
            Case tipo_documento_arbol.Pliego_cond_tec
                root = "PLIEGO DE CONDICIONES"
            Case tipo_documento_arbol.Manual_Uso
                root = "MANUAL DE USO"
            Case tipo_documento_arbol.Manual_mantemento
                root = "MANUAL DE MANTENIMIENTO"
        End Select

        ' Runs after Load's Id_Form captions, so the manual titles replace them.
        PonerTextosLabels()
        node = m_ctlTriStateTreeView.AddTreeNode(m_ctlTriStateTreeView.Nodes, root, 0, controles.CheckBoxState.None, "0", "PLIEGO")

        ReDim arrayNodos(0)
        arrayNodos(0).objNodoArbol = node
        arrayNodos(0).objNodoArbolPadre = Nothing
        arrayNodos(0).id_nodo = "0"
        arrayNodos(0).titulo_nodo = root
        arrayNodos(0).iPosicionEnArray = 0
        arrayNodos(0).sRtfNodo = ""
        arrayNodos(0).sRtfNodo_MU = ""
        arrayNodos(0).sRtfNodo_MM = ""
        arrayNodos(0).boolEnNorma = True
        ' An empty array rather than Nothing, so crear_estruc and comprobarCheckPai can read
        ' arrayFillos.Length on any entry.
        ReDim Preserve arrayNodos(0).arrayFillos(-1)
        oDoc = New XmlDocument
        ' With no resolver, XmlDocument fetches no external DTDs or entities while loading.
        oDoc.XmlResolver = Nothing
        If System.IO.File.Exists(ruta_proyecto & Path.DirectorySeparatorChar & "00 Documentos\Otros" & Path.DirectorySeparatorChar & "estructuras.xml") Then
            oDoc.Load(ruta_proyecto & Path.DirectorySeparatorChar & "00 Documentos\Otros" & Path.DirectorySeparatorChar & "estructuras.xml")
        Else
            oDoc.Load(System.Environment.CurrentDirectory & Path.DirectorySeparatorChar & "00 Documentos\Otros" & Path.DirectorySeparatorChar & "estructuras.xml")
        End If
        listaNodos = oDoc.SelectNodes("/Nodos/Nodo")
        crear_estruc(arrayNodos(0), listaNodos, 0)
        m_ctlTriStateTreeView.ArrayNodos = arrayNodos
        Polgarinho1.AddPolgarinhoLink(arrayNodos(0).titulo_nodo, "0")
        obter_fillosNodo(0)
    End Sub

    ''' <summary>
    ''' Walks the XML depth-first and appends each Nodo to arrayNodos straight after its parent's
    ''' earlier subtree. A(A1) followed by B gives 0 root, 1 A, 2 A1, 3 B, with root.arrayFillos =
    ''' {1, 3} and A.arrayFillos = {2}. Each entry stores its parent's index and all three rtf
    ''' names, while its tree node carries only the current type's one.
    ''' </summary>
    Private Sub crear_estruc(ByVal nodo_padre As Tipos_de_datos.Estructuras.estructura_xml, ByVal lista_nodos As XmlNodeList, ByVal posicion_padre As Integer)
        Try
            For Each item As XmlNode In lista_nodos
                Dim titulo As String = item.Attributes.GetNamedItem("NombreNodo").Value
                Dim bEnNorma As Boolean
                Dim iIdImagen As Integer = 0 'No tiene imagen
                Dim posImg As Integer = 0
                Try
                    ' A missing or non-numeric IdImagen falls back to 0; a missing or invalid
                    ' enNorma falls back to True.
                    iIdImagen = CInt(item.Attributes.GetNamedItem("IdImagen").Value)
                Catch ex As Exception
                    iIdImagen = 0
                End Try
                ' NombreNodo, codigo, rtf, rtf_mu and rtf_mm have no fallback. A missing one
                ' throws, and the outer Catch ends that level's loop while keeping the entries
                ' already added.
                Dim idNodo As String = item.Attributes.GetNamedItem("codigo").Value
                Dim sRtfNodo As String = item.Attributes.GetNamedItem("rtf").Value
                Dim sRtfNodo_MU As String = item.Attributes.GetNamedItem("rtf_mu").Value
                Dim sRtfNodo_MM As String = item.Attributes.GetNamedItem("rtf_mm").Value
                Try
                    bEnNorma = CBool(item.Attributes.GetNamedItem("enNorma").Value)
                Catch ex As Exception
                    bEnNorma = True
                End Try
                Dim sRtf As String
                Select Case TipoDocumento
                    Case tipo_documento_arbol.Pliego_cond_tec
                        sRtf = sRtfNodo
                    Case tipo_documento_arbol.Manual_Uso
                        sRtf = sRtfNodo_MU
                    Case tipo_documento_arbol.Manual_mantemento
                        sRtf = sRtfNodo_MM
                End Select
                ReDim Preserve arrayNodos(arrayNodos.Length)
                arrayNodos(arrayNodos.Length - 1).objNodoArbol = m_ctlTriStateTreeView.AddTreeNode(nodo_padre.objNodoArbol.Nodes, titulo, iIdImagen, controles.CheckBoxState.Unchecked, idNodo, sRtf)
                arrayNodos(arrayNodos.Length - 1).objNodoArbolPadre = nodo_padre.objNodoArbol
                arrayNodos(arrayNodos.Length - 1).id_nodo = idNodo
                arrayNodos(arrayNodos.Length - 1).idImagen = iIdImagen
                arrayNodos(arrayNodos.Length - 1).titulo_nodo = titulo
                arrayNodos(arrayNodos.Length - 1).xml_nodo = item
                arrayNodos(arrayNodos.Length - 1).iPosicionEnArray = arrayNodos.Length - 1
                arrayNodos(arrayNodos.Length - 1).iPosicionPadreEnArray = posicion_padre
                arrayNodos(arrayNodos.Length - 1).sRtfNodo = sRtfNodo
                arrayNodos(arrayNodos.Length - 1).sRtfNodo_MU = sRtfNodo_MU
                arrayNodos(arrayNodos.Length - 1).sRtfNodo_MM = sRtfNodo_MM
                arrayNodos(arrayNodos.Length - 1).boolEnNorma = bEnNorma
                ReDim Preserve arrayNodos(arrayNodos.Length - 1).arrayFillos(-1)
                ReDim Preserve arrayNodos(posicion_padre).arrayFillos(arrayNodos(posicion_padre).arrayFillos.Length)
                arrayNodos(posicion_padre).arrayFillos(arrayNodos(posicion_padre).arrayFillos.Length - 1) = arrayNodos.Length - 1
                Dim listaNodosFillos As XmlNodeList = item.SelectNodes("./Nodo")
                If listaNodosFillos.Count > 0 Then
                    crear_estruc(arrayNodos(arrayNodos.Length - 1), listaNodosFillos, arrayNodos.Length - 1)
                End If
            Next
        Catch ex As Exception

        End Try


    End Sub
    ''' <summary>
    ''' Children come from the XML as read, not from arrayFillos. The root has no xml_nodo, so its
    ''' children are read again from estructuras.xml using the same project-then-program-folder
    ''' rule.
    ''' </summary>
    Private Function devolveListaNodosFillos(ByVal indice As Integer) As XmlNodeList
        Dim oNodo As XmlNode = arrayNodos(indice).xml_nodo
        Dim listaNodos As XmlNodeList
        If indice = 0 Then
            'Entonces lo rellena desde a la raíz
            Dim oDoc As XmlDocument
            oDoc = New XmlDocument
            oDoc.XmlResolver = Nothing
            If System.IO.File.Exists(ruta_proyecto & Path.DirectorySeparatorChar & "00 Documentos\Otros" & Path.DirectorySeparatorChar & "estructuras.xml") Then
                oDoc.Load(ruta_proyecto & Path.DirectorySeparatorChar & "00 Documentos\Otros" & Path.DirectorySeparatorChar & "estructuras.xml")
            Else
                oDoc.Load(System.Environment.CurrentDirectory & Path.DirectorySeparatorChar & "00 Documentos\Otros" & Path.DirectorySeparatorChar & "estructuras.xml")
            End If
            listaNodos = oDoc.SelectNodes("/Nodos/Nodo")
        Else
            listaNodos = oNodo.SelectNodes("./Nodo")
        End If
        Return listaNodos
    End Function
    ''' <summary>
    ''' Replaces the list with one control per child of entry indice, stacked at (height + 2) ×
    ''' position: with a height of 20 the tops are 0, 22, 44. Each control's Tag is the arrayNodos
    ''' index found by matching codigo. Entries that have children hide their checkbox, so only
    ''' leaves are ticked here and their parents follow through comprobarCheckPai.
    ''' </summary>
    Private Sub obter_fillosNodo(ByVal indice As Integer)
        Panel_polgarinho.Controls.Clear()
        Dim oNodo As XmlNode = arrayNodos(indice).xml_nodo
        Dim listaNodos As XmlNodeList
        listaNodos = devolveListaNodosFillos(indice)
        Dim id_nodo As String
        Dim oControl_lista As controles.Ctrl_Elem_lista_pliego_cte
        Dim titulo_nodo As String
        Dim posHijo As Integer
        For Each oNodo In listaNodos
            oControl_lista = New controles.Ctrl_Elem_lista_pliego_cte
            titulo_nodo = oNodo.Attributes.GetNamedItem("NombreNodo").Value
            id_nodo = oNodo.Attributes.GetNamedItem("codigo").Value
            oControl_lista.Texto = titulo_nodo
            oControl_lista.Left = 8
            oControl_lista.Top = (oControl_lista.Height + 2) * posHijo
            oControl_lista.Color_fondo_seleccionado = Color.FromArgb(226, 236, 242)
            oControl_lista.Color_fondo_no_seleccionado = Color.FromArgb(226, 236, 242)
            AddHandler oControl_lista.Evento_LinkClicked, AddressOf LinkClickPolgarinho
            AddHandler oControl_lista.Evento_CheckedChanged, AddressOf CheckPolgarinho
            posHijo += 1
            Panel_polgarinho.Controls.Add(oControl_lista)
            For i As Integer = 0 To arrayNodos.Length - 1
                If arrayNodos(i).id_nodo = id_nodo Then
                    oControl_lista.Tag = i
                    oControl_lista.EstadoCkb = arrayNodos(i).boolChecked
                    Dim listaNodosFillos As XmlNodeList = devolveListaNodosFillos(i)
                    If listaNodosFillos.Count > 0 Then
                        oControl_lista.OcultaCheck = True
                    End If
                    Exit For
                End If
            Next
        Next

    End Sub

    ''' <summary>
    ''' Descends only into entries that have children, pushing a breadcrumb link that carries the
    ''' entry's index.
    ''' </summary>
    Private Sub LinkClickPolgarinho(ByVal e As controles.Ctrl_Elem_lista_pliego_cte)
        If e.Tag IsNot Nothing Then
            Dim pos As Integer = CInt(e.Tag)
            Dim listaNodosFillos As XmlNodeList = devolveListaNodosFillos(pos)
            If listaNodosFillos.Count > 0 Then
                Polgarinho1.AddPolgarinhoLink(arrayNodos(pos).titulo_nodo, pos)
                obter_fillosNodo(pos)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Stores the list item's new state and recomputes every ancestor.
    ''' </summary>
    Private Sub CheckPolgarinho(ByVal e As controles.Ctrl_Elem_lista_pliego_cte)
        If e.Tag IsNot Nothing Then
            Dim pos As Integer = CInt(e.Tag)
            arrayNodos(pos).boolChecked = e.EstadoCkb
            comprobarCheckPai(pos)
        End If
    End Sub
    ''' <summary>
    ''' Sets the parent to Checked when all children are Checked, to Unchecked when all are
    ''' Unchecked, and to Indeterminate otherwise, then repeats one level up until the root (index
    ''' 0) is reached. Children Checked and Unchecked make the parent Indeterminate. The loop stops
    ''' early once the result can only be mixed.
    ''' </summary>
    Private Sub comprobarCheckPai(ByVal indice As Integer)
        If indice > 0 Then
            Dim posPadre As Integer = arrayNodos(indice).iPosicionPadreEnArray
            Dim todoDesmarcado As Boolean
            Dim todoMarcado As Boolean = True
            todoDesmarcado = True
            If Not arrayNodos(posPadre).arrayFillos Is Nothing And arrayNodos(posPadre).arrayFillos.Length > 0 Then
                For i As Integer = 0 To arrayNodos(posPadre).arrayFillos.Length - 1
                    Dim chckFillo As System.Windows.Forms.CheckState = arrayNodos(arrayNodos(posPadre).arrayFillos(i)).boolChecked
                    If chckFillo = CheckState.Unchecked Then
                        todoMarcado = False
                    ElseIf chckFillo = CheckState.Checked Then
                        todoDesmarcado = False
                    ElseIf chckFillo = CheckState.Indeterminate Then
                        todoMarcado = False
                        todoDesmarcado = False
                    End If
                    If todoDesmarcado = False And todoMarcado = False Then
                        Exit For
                    End If
                Next
                If todoMarcado Then
                    arrayNodos(posPadre).boolChecked = CheckState.Checked
                ElseIf todoDesmarcado Then
                    arrayNodos(posPadre).boolChecked = CheckState.Unchecked
                Else
                    arrayNodos(posPadre).boolChecked = CheckState.Indeterminate
                End If
            End If
            comprobarCheckPai(posPadre)
        End If
    End Sub

    Private Sub Polgarinho1_ItemClicked(ByVal sender As System.Object, ByVal e As controles.polgarinho.ItemClickedEventArgs) Handles Polgarinho1.ItemClicked
        ' ItemPosicion is the arrayNodos index given to AddPolgarinhoLink; the root link was given
        ' the string "0", which CInt turns into 0.
        If Not (e.ItemPosicion Is Nothing) Then
            Dim posArrayNodos As Integer = CInt(e.ItemPosicion)
            obter_fillosNodo(posArrayNodos)
        End If
    End Sub

    ''' <summary>
    ''' Copies arrayNodos states onto the tree's nodes by matching each node's Tag to id_nodo. The
    ''' search starts at index 1 and at the top nodes' children, so the root node is not set.
    ''' </summary>
    Private Sub CargarValoresCheckArbol()
        For Each nodo As TreeNode In m_ctlTriStateTreeView.Nodes
            cargaValorCheckArbol(nodo)
        Next
    End Sub
    Private Sub cargaValorCheckArbol(ByVal padre As TreeNode)
        For Each n As TreeNode In padre.Nodes
            For i As Integer = 1 To arrayNodos.Length - 1
                If arrayNodos(i).id_nodo = n.Tag Then
                    Select Case arrayNodos(i).boolChecked
                        Case CheckState.Checked
                            m_ctlTriStateTreeView.SetTreeNodeState(n, controles.CheckBoxState.Checked)
                        Case CheckState.Indeterminate
                            m_ctlTriStateTreeView.SetTreeNodeState(n, controles.CheckBoxState.Indeterminate)
                        Case CheckState.Unchecked
                            m_ctlTriStateTreeView.SetTreeNodeState(n, controles.CheckBoxState.Unchecked)
                    End Select
                    Exit For
                End If
            Next
            cargaValorCheckArbol(n)
        Next
    End Sub


    ''' <summary>
    ''' Runs on both check and uncheck, pushing the stored states into the tree before showing it.
    ''' </summary>
    Private Sub Radio_vista_arbol_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_vista_arbol.CheckedChanged
        CargarValoresCheckArbol()
        Panel_treeView.Visible = True
        Panel_polgarinho.Visible = False

        Polgarinho1.Visible = False
    End Sub

    Private Sub Radio_vista_caminho_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_vista_caminho.CheckedChanged
        If sender.checked Then
            ' Before load_xml_estruct creates the tree nothing happens. Afterwards, the tree's
            ' checks go into arrayNodos first so the list shows what the tree had, and the
            ' breadcrumb restarts at the root.
            If Not m_ctlTriStateTreeView Is Nothing Then
                recollerValorArbol()
                Polgarinho1.LimpaControl()
                Polgarinho1.AddPolgarinhoLink(arrayNodos(0).titulo_nodo, "0")
                obter_fillosNodo(0)
                Panel_treeView.Visible = False
                Panel_polgarinho.Visible = True
                Polgarinho1.Visible = True
            End If
        End If
    End Sub

    Private Sub iniciar_vista()

        Panel_treeView.Visible = False
        Panel_polgarinho.Visible = True
        Polgarinho1.Visible = True
    End Sub

    ''' <summary>
    ''' Flat table of the structure in depth-first order, with index 0 for the root; it starts
    ''' empty. Several handlers replace it with the tree's ArrayNodos because the tree's menu
    ''' actions work on that array.
    ''' </summary>
    Dim arrayNodos(-1) As Tipos_de_datos.Estructuras.estructura_xml

    ''' <summary>
    ''' Runs for every mouse button, alongside TriStateTreeView_MouseUp, which handles the same
    ''' event.
    ''' </summary>
    Private Sub m_ctlTriStateTreeView_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles m_ctlTriStateTreeView.MouseUp
        recollerValorArbol()
    End Sub
    Private Sub recollerValorArbol()
        For Each nodo As TreeNode In m_ctlTriStateTreeView.Nodes
            collerValorCheckArbol(nodo)
        Next
    End Sub
    ''' <summary>
    ''' n.Checked is a Boolean, so each entry is written back only as Checked or Unchecked; an
    ''' Indeterminate state set by comprobarCheckPai becomes one of the two.
    ''' </summary>
    Private Sub collerValorCheckArbol(ByVal padre As TreeNode)
        For Each n As TreeNode In padre.Nodes
            For i As Integer = 1 To arrayNodos.Length - 1
                If arrayNodos(i).id_nodo = n.Tag Then
                    Dim chck As Boolean = n.Checked
                    If chck = False Then
                        arrayNodos(i).boolChecked = CheckState.Unchecked
                    ElseIf chck = True Then
                        arrayNodos(i).boolChecked = CheckState.Checked
                    End If
                    Exit For
                End If
            Next
            collerValorCheckArbol(n)
        Next
    End Sub

    Private Sub cargar_aviso()
        ' The embedded resource name is RTF_01 followed by the language's RTF extension; it is
        ' shown with empty book, chapter and text ids.
        Dim s_stream As Stream = Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(RTF_01 & Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas)))
        Dim ID_Libro As String = ""
        Dim Id_Capitulo As String = ""
        Dim ID_Texto As String = ""
        Control_informacion_01.Cargar_RTF(s_stream, RichTextBoxStreamType.RichText, ID_Libro, Id_Capitulo, ID_Texto, controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
    End Sub

#Region "TreeView Context Menu"

    Private Sub InitializeComponent_menu()
        Me.oContextMenu.MenuItems.Add(mostrar_mensaje("menu_engadir_elemento", False), New System.EventHandler(AddressOf Me.engadirClick))
        Me.oContextMenu.MenuItems.Add(mostrar_mensaje("menu_eliminar_elemento", False), New System.EventHandler(AddressOf Me.eliminarClick))
        Me.oContextMenu.MenuItems.Add(mostrar_mensaje("menu_modificar_elemento", False), New System.EventHandler(AddressOf Me.modificarClick))
        Me.oContextMenu.MenuItems.Add("-")
        Me.oContextMenu.MenuItems.Add(mostrar_mensaje("menu_subir_elemento", False), New System.EventHandler(AddressOf Me.subirClick))
        Me.oContextMenu.MenuItems.Add(mostrar_mensaje("menu_baixar_elemento", False), New System.EventHandler(AddressOf Me.bajarClick))
    End Sub

    ''' <summary>
    ''' Opens the element dialog with an id the tree derives from the selected node and its array
    ''' position. On OK the tree adds the node, and the entry whose id matches the tree's idMenu
    ''' takes the dialog's title. All three rtf names are set to the id, so its fragments are found
    ''' as &lt;prefix&gt;_&lt;id&gt;.rtf. idMenu is cleared afterwards in either case.
    ''' </summary>
    Private Sub engadirClick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim oForm_Libro_Edificio_Definir_Elemento_Arbol As New Form_Libro_Edificio_Definir_Elemento_Arbol
        directorio = funciones.funciones.get_directorio_rtf(Id_Form, Me.idiomaToInt, oConn_CAT, "documentos")
        arrayNodos = m_ctlTriStateTreeView.ArrayNodos
        oForm_Libro_Edificio_Definir_Elemento_Arbol.add_dir_idiomas(dir_idiomas)
        oForm_Libro_Edificio_Definir_Elemento_Arbol.cargar_idioma(idioma, True)
        oForm_Libro_Edificio_Definir_Elemento_Arbol.id = m_ctlTriStateTreeView.DevueleveIdNodo(getPosArrayNodoxId(CStr(m_ctlTriStateTreeView.SelectedNode.Tag)), m_ctlTriStateTreeView.SelectedNode)
        oForm_Libro_Edificio_Definir_Elemento_Arbol.Directorio = directorio
        oForm_Libro_Edificio_Definir_Elemento_Arbol.TipoDocumento = TipoDocumento

        If oForm_Libro_Edificio_Definir_Elemento_Arbol.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            Call m_ctlTriStateTreeView.engadirClick(sender, e)
            oForm_Libro_Edificio_Definir_Elemento_Arbol.id = m_ctlTriStateTreeView.idMenu
            For i As Integer = 0 To m_ctlTriStateTreeView.ArrayNodos.Length - 1
                With m_ctlTriStateTreeView.ArrayNodos(i)
                    If .id_nodo = oForm_Libro_Edificio_Definir_Elemento_Arbol.id Then
                        .objNodoArbol.Text = oForm_Libro_Edificio_Definir_Elemento_Arbol.titulo
                        .titulo_nodo = oForm_Libro_Edificio_Definir_Elemento_Arbol.titulo

                        .sRtfNodo = .id_nodo
                        .sRtfNodo_MM = .id_nodo
                        .sRtfNodo_MU = .id_nodo
                    End If
                End With
            Next

        End If
        m_ctlTriStateTreeView.idMenu = ""
    End Sub

    ''' <summary>
    ''' The tree's own modificarClick runs first, and the dialog's id is then read from idMenu. On
    ''' OK the matching entry gets the new title and all three rtf names are reset to its id.
    ''' </summary>
    Private Sub modificarClick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Call m_ctlTriStateTreeView.modificarClick(sender, e)
        Dim oForm_Libro_Edificio_Definir_Elemento_Arbol As New Form_Libro_Edificio_Definir_Elemento_Arbol
        directorio = funciones.funciones.get_directorio_rtf(Id_Form, Me.idiomaToInt, oConn_CAT, "documentos")
        arrayNodos = m_ctlTriStateTreeView.ArrayNodos
        oForm_Libro_Edificio_Definir_Elemento_Arbol.add_dir_idiomas(dir_idiomas)
        oForm_Libro_Edificio_Definir_Elemento_Arbol.cargar_idioma(idioma, True)
        oForm_Libro_Edificio_Definir_Elemento_Arbol.id = m_ctlTriStateTreeView.idMenu
        oForm_Libro_Edificio_Definir_Elemento_Arbol.titulo = m_ctlTriStateTreeView.SelectedNode.Text
        oForm_Libro_Edificio_Definir_Elemento_Arbol.Directorio = directorio
        oForm_Libro_Edificio_Definir_Elemento_Arbol.TipoDocumento = TipoDocumento
        If oForm_Libro_Edificio_Definir_Elemento_Arbol.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            For i As Integer = 0 To m_ctlTriStateTreeView.ArrayNodos.Length - 1
                With m_ctlTriStateTreeView.ArrayNodos(i)
                    If .id_nodo = oForm_Libro_Edificio_Definir_Elemento_Arbol.id Then
                        .objNodoArbol.Text = oForm_Libro_Edificio_Definir_Elemento_Arbol.titulo
                        .titulo_nodo = oForm_Libro_Edificio_Definir_Elemento_Arbol.titulo

                        .sRtfNodo = .id_nodo
                        .sRtfNodo_MM = .id_nodo
                        .sRtfNodo_MU = .id_nodo
                    End If
                End With
            Next
        End If
        m_ctlTriStateTreeView.idMenu = ""

    End Sub

    Private Sub eliminarClick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Call m_ctlTriStateTreeView.eliminarClick(sender, e)
    End Sub

    ''' <summary>
    ''' After a move, check states are pushed again from arrayNodos onto the nodes, matched by id,
    ''' and the tree is shown.
    ''' </summary>
    Private Sub subirClick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Call m_ctlTriStateTreeView.subirClick(sender, e)
        CargarValoresCheckArbol()
        Panel_treeView.Visible = True
    End Sub

    Private Sub bajarClick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Call m_ctlTriStateTreeView.bajarClick(sender, e)
        CargarValoresCheckArbol()
        Panel_treeView.Visible = True
    End Sub
    Private Sub TriStateTreeView_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles m_ctlTriStateTreeView.MouseUp
        ' A right-click selects the node under the pointer and opens the menu there, with delete
        ' and modify made visible. A click on empty space shows nothing. A left-click takes the
        ' tree's array and reads its checks.
        If e.Button = MouseButtons.Right Then
            'Mark the selected node
            Dim punto As System.Drawing.Point = New System.Drawing.Point(e.X, e.Y)
            Dim oNode As TreeNode = m_ctlTriStateTreeView.GetNodeAt(punto)
            If oNode Is Nothing Then Exit Sub
            With m_ctlTriStateTreeView
                .SelectedNode = oNode
                Me.oContextMenu.MenuItems(1).Visible = True
                Me.oContextMenu.MenuItems(2).Visible = True
            End With
            'Show the context menu
            Me.oContextMenu.Show(m_ctlTriStateTreeView, punto)
        ElseIf e.Button = MouseButtons.Left Then
            arrayNodos = m_ctlTriStateTreeView.ArrayNodos
            recollerValorArbol()
        End If
    End Sub
#End Region

    ''' <summary>
    ''' Linear search in the tree's array; returns -1 when no entry has the id.
    ''' </summary>
    Private Function getPosArrayNodoxId(ByVal id As String) As Integer
        Dim posArray As Integer = -1
        For i As Integer = 0 To m_ctlTriStateTreeView.ArrayNodos.Length - 1
            If id = m_ctlTriStateTreeView.ArrayNodos(i).id_nodo Then
                posArray = i
                Exit For
            End If
        Next
        Return posArray
    End Function


    ''' <summary>
    ''' Starts a fresh Nodos root on each save so earlier saves don't pile up, then overwrites the
    ''' project's estructuras.xml. XmlSerializer names the root element after the class, Nodos, and
    ''' its array elements Nodo, which is the /Nodos/Nodo path load_xml_estruct reads.
    ''' </summary>
    Private Sub grabar_XML()
        oNodo = New Nodos
        Dim oXmlS As New XmlSerializer(GetType(Nodos))
        Dim oSW As StreamWriter = New StreamWriter(ruta_proyecto & Path.DirectorySeparatorChar & "00 Documentos\Otros" & Path.DirectorySeparatorChar & "estructuras.xml")
        arrayNodos = m_ctlTriStateTreeView.ArrayNodos
        crearXMLArbol()
        oXmlS.Serialize(oSW, oNodo)
        oSW.Close()
    End Sub
    ''' <summary>
    ''' The top node is the root, so its children become the /Nodos/Nodo elements and the root
    ''' itself is not written.
    ''' </summary>
    Private Sub crearXMLArbol()
        For Each nodo As TreeNode In m_ctlTriStateTreeView.Nodes
            crearXMLNodosArbol(nodo, oNodo)
        Next
    End Sub
    ''' <summary>
    ''' Same shape that crear_estruc reads back: an element per entry with its attributes and nested
    ''' Nodo children. The array starts empty so ReDim Preserve on Length can grow it.
    ''' </summary>
    Public Class Nodos
        <System.Xml.Serialization.XmlElementAttribute("Nodo")> Public nodo() As Nodos = New Nodos() {}
        <System.Xml.Serialization.XmlAttributeAttribute("codigo")> Public codigo As String
        <System.Xml.Serialization.XmlAttributeAttribute("NombreNodo")> Public NombreNodo As String
        <System.Xml.Serialization.XmlAttributeAttribute("IdImagen")> Public IdImagen As Integer
        <System.Xml.Serialization.XmlAttributeAttribute("rtf")> Public rtf As String
        <System.Xml.Serialization.XmlAttributeAttribute("rtf_mu")> Public rtf_mu As String
        <System.Xml.Serialization.XmlAttributeAttribute("rtf_mm")> Public rtf_mm As String
        ''' <summary>
        ''' Filled from CStr of a Boolean, giving "True" or "False", which CBool reads back on load.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute("enNorma")> Public enNorma As String
    End Class
    Private oNodo As New Nodos
    ''' <summary>
    ''' Walks the tree in its current display order, so moves made with subir and bajar persist. It
    ''' appends one child per node whose Tag matches an entry id, then recurses into that newly
    ''' appended child. Tree A(A1), B yields Nodo A containing Nodo A1, followed by Nodo B.
    ''' </summary>
    Private Sub crearXMLNodosArbol(ByVal padre As TreeNode, ByRef XML As Nodos)
        For Each n As TreeNode In padre.Nodes
            For i As Integer = 1 To arrayNodos.Length - 1
                If arrayNodos(i).id_nodo = n.Tag Then
                    Dim oNodoF As New Nodos
                    oNodoF.codigo = arrayNodos(i).id_nodo
                    oNodoF.NombreNodo = arrayNodos(i).titulo_nodo
                    oNodoF.IdImagen = arrayNodos(i).idImagen
                    oNodoF.rtf = arrayNodos(i).sRtfNodo
                    oNodoF.rtf_mm = arrayNodos(i).sRtfNodo_MM
                    oNodoF.rtf_mu = arrayNodos(i).sRtfNodo_MU
                    Try
                        oNodoF.enNorma = CStr(arrayNodos(i).boolEnNorma)
                    Catch ex As Exception

                    End Try
                    ReDim Preserve XML.nodo(XML.nodo.Length)
                    XML.nodo(XML.nodo.Length - 1) = oNodoF
                    Exit For
                End If
            Next
            crearXMLNodosArbol(n, XML.nodo(XML.nodo.Length - 1))
        Next
    End Sub


    ''' <summary>
    ''' The edit dialog opens only on a double-click over the node that is already selected, and
    ''' only for entries whose enNorma is False.
    ''' </summary>
    Private Sub m_ctlTriStateTreeView_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m_ctlTriStateTreeView.DoubleClick
        Dim node As TreeNode
        Dim p As Point
        p = m_ctlTriStateTreeView.PointToClient(System.Windows.Forms.Cursor.Position)
        node = m_ctlTriStateTreeView.GetNodeAt(p)
        If Not node Is Nothing Then
            With m_ctlTriStateTreeView
                If node Is .SelectedNode Then
                    If (.ArrayNodos(getPosArrayNodoxId(CStr(node.Tag))).boolEnNorma = False) Then
                        Call modificarClick(node, e)
                    End If
                End If
            End With
        End If
    End Sub

    Private Sub btn_visualizar_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Saves first so the preview shows the current content.
        grabar_datos()
        ' With neither mode chosen grabar_datos writes no document, so there is none to show.
        If Not (Radio_01_asistencia.Checked Or Radio_01_texto.Checked) Then Exit Sub
        fichero = get_fichero_rtf(Id_Form, idiomaToInt, oConn_Cat, "documentos")
        directorio = get_directorio_rtf(Id_Form, idiomaToInt, oConn_Cat, "documentos")
        If Not form_visualizador Is Nothing Then
            form_visualizador.Close()
        End If
        form_visualizador = New VisualizadorRTF.visualizadorRTF
        ' Opens the freshly written <fichero>_gen.rtf as a child of the same MDI parent.
        form_visualizador.fichero = ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & "_gen.rtf"
        form_visualizador.MdiParent = Me.MdiParent
        form_visualizador.Show()
    End Sub

    ''' <summary>
    ''' With unsaved changes, closing saves them as state value 1 without asking, and the close goes
    ''' ahead.
    ''' </summary>
    Private Sub Form_proy_ejecucion_pliego_cte_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
        If modificado Then
            grabar_estado()
        End If
    End Sub
End Class
