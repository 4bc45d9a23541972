' Edits the data for one LOE document: five agent lists, a final date and a licence text, and
' turns them into an RTF report. Load connects the agent lists to oConn_P and fills them. It then
' reads the saved doc_loe7 row and the Datos_Proyecto row, and hooks change handlers that set
' modificado. Saving happens through the save or finish button, or on closing while modificado is
' True. It writes the agent lists and replaces the doc_loe7 row, then builds an XML report and
' transforms it through an XSLT into a _gen.rtf file. The view button rebuilds the RTF from the
' current screen values without saving and shows it in a viewer window.
Imports Acceso_datos.Acceso_datos
Imports VisualizadorRTF.visualizadorRTF
Imports System.IO
Imports OleDb
Imports Idiomas.IdiomasUtilidades
Imports System.Runtime.InteropServices


Partial Public Class Frm_doc_loe7
    Inherits formulario_resx.form_resx

    ''' <summary>
    ''' Closing is hooked with AddHandler rather than a Handles clause. Its handler saves whenever
    ''' modificado is True, so every way of closing the window writes pending edits.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        AddHandler MyBase.Closing, AddressOf Me.Form_doc_loe7_Closing
    End Sub

    ''' <summary>
    ''' Principal connection, used for the agent lists, doc_loe7, Datos_Proyecto and the state
    ''' record. It must be set by the caller before Load runs.
    ''' </summary>
    Public oConn_P As OleDbConnection
    Public oConn_G As OleDbConnection
    ''' <summary>
    ''' Used only to resolve the RTF file name and directory for this form and language.
    ''' </summary>
    Public oConn_Cat As OleDbConnection
    ''' <summary>
    ''' Concatenated straight onto directorio with no separator in between, so one of the two must
    ''' supply it. Every .xml, .xslt and _gen.rtf path is built this way.
    ''' </summary>
    Public ruta_proyecto As String
    ''' <summary>
    ''' Receives the message returned by each acceso_bd call and is overwritten by the next one.
    ''' Only the last call's message remains.
    ''' </summary>
    Friend error_txt As String
    ''' <summary>
    ''' Dirty flag. It is set by every change handler and cleared at the end of Load and in
    ''' grabar_datos. The closing handler reads it to decide whether to save.
    ''' </summary>
    Friend modificado As Boolean = False
    Friend bool_cambio As Boolean = False
    ''' <summary>
    ''' fichero and directorio must both be set before montar_xml and genera_rtf run. Both methods
    ''' read them to build their paths.
    ''' </summary>
    Friend fichero As String
    Friend directorio As String
    Public id_proyecto As Integer
    Private paneles(1) As Panel
    Dim panel_actual As Integer
    Private inicio As Boolean = True
    ''' <summary>
    ''' One helper shared by all queries. Its conexion is reassigned to oConn_P before each use and
    ''' closed afterwards.
    ''' </summary>
    Private acceso_bd As New Acceso_datos.Acceso_datos
    ''' <summary>
    ''' Filled once at Load. montar_xml reads Tables(0).Rows(0) for the building, address and
    ''' municipality, so Datos_Proyecto needs at least one row. Project changes made after the form
    ''' opened are not seen until it is reopened.
    ''' </summary>
    Private oData_set_general As DataSet
    ''' <summary>
    ''' Read only at Load to restore the date and licence.
    ''' </summary>
    Private oData_set_particular As DataSet
    ''' <summary>
    ''' Index 0 is January. It is used with Month - 1 to write dates; Galician names replace it in Galician.
    ''' </summary>
    Private meses() As String = {"Enero", "Febrero", "Marzo", "Abril", "Mayo", "Junio", "Julio", "Agosto", "Septiembre", "Octubre", "Noviembre", "Diciembre"}
    ''' <summary>
    ''' Holds the last viewer opened, so generar_rtf can close it before opening a new one and only
    ''' one stays open.
    ''' </summary>
    Private form_visualizador As VisualizadorRTF.visualizadorRTF

    ''' <summary>
    ''' Connections are assigned before the lists are loaded, because loading reads through them.
    ''' </summary>
    Private Sub Form_doc_loe7_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Control_lista_axentes_constructor.ConexionPrincipal = oConn_P
        Control_lista_axentes_director_de_obra.ConexionPrincipal = oConn_P
        Control_lista_axentes_director_ejec_obra.ConexionPrincipal = oConn_P
        Control_lista_axentes_cliente.ConexionPrincipal = oConn_P
        Control_lista_axentes_proyectista.ConexionPrincipal = oConn_P

        ' The same table name and Me.Name key are used again in grabar_datos. Saving identifies
        ' each list by its control name, so renaming a control detaches it from its saved entries.
        Agentes.Clase_estructuras_axente.Cargar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_constructor, Me.Name, oConn_P)
        Agentes.Clase_estructuras_axente.Cargar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_director_de_obra, Me.Name, oConn_P)
        Agentes.Clase_estructuras_axente.Cargar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_director_ejec_obra, Me.Name, oConn_P)
        Agentes.Clase_estructuras_axente.Cargar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_cliente, Me.Name, oConn_P)
        Agentes.Clase_estructuras_axente.Cargar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_proyectista, Me.Name, oConn_P)

        'Llamada a la función que carga las tablas de controles de documentación
        cargar_otros()


        ' Hooked after cargar_otros has set the date and licence, so restoring saved values does
        ' not mark the form as changed.
        asigna_eventos(Controls)

        ' The agent lists' change events are wired by Handles and may fire while they load, so the
        ' flag is reset here.
        modificado = False

    End Sub

    ''' <summary>
    ''' Only the first doc_loe7 row is read. grabar_datos deletes every row and inserts one, so
    ''' after a save the table holds one row. An empty table leaves the controls at their designer
    ''' values.
    ''' </summary>
    Private Sub cargar_otros()
        acceso_bd.conexion = Me.oConn_P
        oData_set_particular = _
            acceso_bd.ejecuta_consulta("SELECT * FROM doc_loe7", error_txt)
        If Me.oData_set_particular.Tables("tabla").Rows.Count > 0 Then
            ' The date was stored as ToShortDateString text, so CDate parses it back under the
            ' current culture.
            Me.DateTimePicker1.Value = CDate(funciones.funciones.FixNull(oData_set_particular.Tables("tabla").Rows(0).Item("fecha_final")))
            Me.tb_licencia.Text = funciones.funciones.FixNull(oData_set_particular.Tables("tabla").Rows(0).Item("licencia_obra"))
        End If

        Me.oData_set_general = acceso_bd.ejecuta_consulta("SELECT * FROM Datos_Proyecto", Me.error_txt)
        ' A failure while closing the connection is ignored, and the loaded data sets are kept.
        Try
            acceso_bd.cerrar_conexion()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Walks a control collection and hooks change events by type name, descending into plain
    ''' panels by recursion. The RadioButton branch hooks nothing.
    ''' </summary>
    Private Sub asigna_eventos(ByVal coleccion_controles As System.Windows.Forms.Control.ControlCollection)
        Dim i As Integer 'Contador contra el número total de controles  
        Dim CKB As System.Windows.Forms.CheckBox 'CheckBox
        Dim TB As System.Windows.Forms.TextBox ' TExBox
        Dim CBL As System.Windows.Forms.CheckedListBox ' Lista
        Dim cadena As String ' Almacena el nombre del objeto

        'Repetiremos  desde 0 hasta el númer de elementos
        For i = 0 To coleccion_controles.Count - 1
            ' Matching is on the exact lower-cased type name. Subclasses such as
            ' controles.PanelRedondeado are not recursed into, and the agent lists are not hooked here.
            cadena = LCase(coleccion_controles(i).GetType().ToString)

            If cadena = "gui.forms.wincheckbox" Or cadena = "system.windows.forms.checkbox" Then
                CKB = coleccion_controles(i)
                'El controls(i) es un Checkbox, le asignamos su evento al que malda a evento_ckmodificado()
                AddHandler CKB.CheckedChanged, AddressOf Me.evento_ckmodificado

            ElseIf cadena = "gui.forms.wintextbox" Or cadena = "system.windows.forms.textbox" Then
                TB = coleccion_controles(i)
                'Le asignamos su evento al que malda a evento_tbmodificado()
                AddHandler TB.TextChanged, AddressOf Me.evento_tbmodificado
            ElseIf cadena = "system.windows.forms.panel" Then
                ' Recursion reaches the controls inside a plain Panel. Nested panels are handled
                ' at any depth.
                asigna_eventos(coleccion_controles(i).Controls)
            ElseIf cadena = "gui.forms.winradiobutton" Or cadena = "system.windows.forms.radiobutton" Then
                'Radiobuttons no hay que trat
            ElseIf cadena = "system.windows.forms.datetimepicker" Then
                ' The DateTimePicker shares evento_ckmodificado, since every handler here only
                ' sets modificado.
                AddHandler CType(coleccion_controles(i), DateTimePicker).ValueChanged, AddressOf Me.evento_ckmodificado
            ElseIf cadena = "system.windows.forms.checkedlistbox" Then
                ' SelectedValueChanged is hooked rather than ItemCheck.
                CBL = coleccion_controles(i)
                'Le asignamos su evento al que malda a ck_ListBox_modificado()
                AddHandler CBL.SelectedValueChanged, AddressOf Me.ck_ListBox_modificado
            End If
        Next
    End Sub
    ''' <summary>
    ''' The three handlers below are identical. They only mark the form dirty, and nothing is saved
    ''' until a button is pressed or the form closes.
    ''' </summary>
    Private Sub evento_ckmodificado(ByVal sender As Object, ByVal e As System.EventArgs)

        modificado = True

    End Sub
    Private Sub evento_tbmodificado(ByVal sender As Object, ByVal e As System.EventArgs)

        modificado = True

    End Sub

    Private Sub ck_ListBox_modificado(ByVal sender As Object, ByVal e As System.EventArgs)

        modificado = True

    End Sub

    ''' <summary>
    ''' Saves the data and records state 1, then raises evento_estado.
    ''' </summary>
    Private Sub btn_grabar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_grabar.Click

        grabar_datos()

        grabar_estado()

    End Sub
    ''' <summary>
    ''' Persists the agent lists and the doc_loe7 row, clears the dirty flags, then regenerates the
    ''' XML and RTF outputs.
    ''' </summary>
    Private Sub grabar_datos()


        Agentes.Clase_estructuras_axente.Gardar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_constructor.Name, Me.Name, Control_lista_axentes_constructor.Elementos, oConn_P)
        Agentes.Clase_estructuras_axente.Gardar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_director_de_obra.Name, Me.Name, Control_lista_axentes_director_de_obra.Elementos, oConn_P)
        Agentes.Clase_estructuras_axente.Gardar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_director_ejec_obra.Name, Me.Name, Control_lista_axentes_director_ejec_obra.Elementos, oConn_P)
        Agentes.Clase_estructuras_axente.Gardar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_cliente.Name, Me.Name, Control_lista_axentes_cliente.Elementos, oConn_P)
        Agentes.Clase_estructuras_axente.Gardar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_proyectista.Name, Me.Name, Control_lista_axentes_proyectista.Elementos, oConn_P)

        acceso_bd.conexion = Me.oConn_P
        ' Delete then insert keeps a single row. If the insert fails after the delete, the table
        ' is left empty and the error only reaches error_txt.
        Me.error_txt = acceso_bd.ejecuta_actualizacion("DELETE FROM  doc_loe7")
        Dim cadena As String

        ' Single quotes in the licence are doubled so the text stays one SQL literal; for example
        ' a'b becomes a''b. The date goes in as short-date text in the current culture.
        cadena = "INSERT INTO doc_loe7 (fecha_final,licencia_obra) VALUES ('" + Me.DateTimePicker1.Value.ToShortDateString + "', '" + Me.tb_licencia.Text.Replace("'", "''") + "')"
        Me.error_txt = acceso_bd.ejecuta_actualizacion(cadena)
        Try
            acceso_bd.cerrar_conexion()
        Catch ex As Exception
        End Try

        ' Flags are cleared before the outputs are generated, so an error in montar_xml or
        ' genera_rtf still leaves the form marked as saved.
        modificado = False
        ' Each agent list keeps its own Modificado flag, which is cleared together with the
        ' form's.
        For Each lista As Agentes.Control_lista_axentes In {Control_lista_axentes_proyectista, Control_lista_axentes_constructor, Control_lista_axentes_cliente, Control_lista_axentes_director_de_obra, Control_lista_axentes_director_ejec_obra} : lista.Modificado = False : Next
        ' Names are looked up by Id_Form and the current language, so the report is built for the
        ' language in use.
        fichero = funciones.funciones.get_fichero_rtf(Me.Id_Form, Me.idiomaToInt, Me.oConn_Cat, "documentos")
        directorio = funciones.funciones.get_directorio_rtf(Me.Id_Form, Me.idiomaToInt, Me.oConn_Cat, "documentos")

        ' montar_xml must finish first, because genera_rtf loads the .xml file it writes.
        montar_xml()
        genera_rtf()
    End Sub

    ''' <summary>
    ''' Close raises Closing, which saves first if modificado is True.
    ''' </summary>
    Private Sub lb_cierra_form_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb_cierra_form.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Rebuilds and shows the report from what is on screen. Nothing is written to the database,
    ''' and modificado is left unchanged.
    ''' </summary>
    Private Sub btn_visualizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_visualizar.Click

        fichero = funciones.funciones.get_fichero_rtf(Me.Id_Form, Me.idiomaToInt, Me.oConn_Cat, "documentos")
        directorio = funciones.funciones.get_directorio_rtf(Me.Id_Form, Me.idiomaToInt, Me.oConn_Cat, "documentos")
        generar_rtf(fichero, directorio)

    End Sub

    ''' <summary>
    ''' Builds the whole report as one string, in a fixed element order. The agent names and titles
    ''' are XML-escaped, and a final accent conversion runs over everything.
    ''' </summary>
    Private Sub montar_xml()

        Dim fichero_xml As IO.StreamWriter
        ' False means overwrite. The file is rewritten in UTF-8 on every call.
        fichero_xml = New StreamWriter(ruta_proyecto + Me.directorio + System.IO.Path.DirectorySeparatorChar + fichero + ".xml", False, System.Text.Encoding.UTF8)
        Dim texto_xml As String
        texto_xml = "<?xml version=""1.0"" encoding=""UTF-8"" ?>"
        ' genera_rtf does not follow this stylesheet reference. It loads fichero + ".xslt"
        ' explicitly.
        texto_xml = texto_xml + "<?xml-stylesheet href=""24-NBE_CT-79KG.xslt"" " & "type=""text/xsl""?><informe>"

        ' Each list block uses its own count and index. xv is a count in the director titles block
        ' and is reused as the index in the last block.
        Dim i, ii, ii2, iii, iv, v, vi, vii, viii, iix, xv, xvi, xvii As Integer

        texto_xml = texto_xml + "<constructor>"

        ' A list that is Nothing is skipped; an empty array gives zero iterations. In both cases
        ' the element is written empty.
        If Not Control_lista_axentes_constructor.Elementos Is Nothing Then
            i = Control_lista_axentes_constructor.Elementos.Length
            For ii = 0 To i - 1
                ' Names are joined with ", " and the last two with the language's "and" (conjuncion_Y). Three agents A, B, C
                ' give "A, B y C", one gives "A", and a list that is Nothing or empty leaves the
                ' element empty. The single-item branch writes the same text as the last-item
                ' branch.
                If i = 1 Then
                    ' Name and surname are escaped separately and joined by a single space.
                    texto_xml = texto_xml + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_constructor.Elementos(ii).axente.nombre) + " " + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_constructor.Elementos(ii).axente.apellidos)
                Else
                    If ii = i - 1 Then
                        texto_xml = texto_xml + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_constructor.Elementos(ii).axente.nombre) + " " + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_constructor.Elementos(ii).axente.apellidos)
                    Else
                        If ii = i - 2 Then
                            texto_xml = texto_xml + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_constructor.Elementos(ii).axente.nombre) + " " + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_constructor.Elementos(ii).axente.apellidos) + mostrar_mensaje("conjuncion_Y", False)
                        Else
                            texto_xml = texto_xml + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_constructor.Elementos(ii).axente.nombre) + " " + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_constructor.Elementos(ii).axente.apellidos) + ", "
                        End If
                    End If
                End If
            Next
        End If
        texto_xml = texto_xml + "</constructor>"

        texto_xml = texto_xml + "<promotor>"
        ' The client list is written under the promotor element with the same joining rules.
        If Not Control_lista_axentes_cliente.Elementos Is Nothing Then
            ii2 = Control_lista_axentes_cliente.Elementos.Length
            For iii = 0 To ii2 - 1
                If ii2 = 1 Then
                    texto_xml = texto_xml + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_cliente.Elementos(iii).axente.nombre) + " " + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_cliente.Elementos(iii).axente.apellidos)
                Else
                    If iii = ii2 - 1 Then
                        texto_xml = texto_xml + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_cliente.Elementos(iii).axente.nombre) + " " + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_cliente.Elementos(iii).axente.apellidos)
                    Else
                        If iii = ii2 - 2 Then
                            texto_xml = texto_xml + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_cliente.Elementos(iii).axente.nombre) + " " + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_cliente.Elementos(iii).axente.apellidos) + mostrar_mensaje("conjuncion_Y", False)
                        Else
                            texto_xml = texto_xml + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_cliente.Elementos(iii).axente.nombre) + " " + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_cliente.Elementos(iii).axente.apellidos) + ", "

                        End If
                    End If
                End If
            Next
        End If
        texto_xml = texto_xml + "</promotor>"

        ' This local array hides the field for the rest of the method. Language 1 picks the
        ' Galician names, and any other value keeps the Spanish field.
        Dim meses() As String = If(idiomaToInt() = 1, New String() {"Xaneiro", "Febreiro", "Marzo", "Abril", "Maio", "Xuño", "Xullo", "Agosto", "Setembro", "Outubro", "Novembro", "Decembro"}, Me.meses)
        ' Month 3 gives index 2, "Marzo". The day has no leading zero, so day 5 of that month
        ' gives "5 de Marzo de " followed by the four-digit year.
        texto_xml = texto_xml + "<fecha_final>" + Me.DateTimePicker1.Value.Day.ToString + " de " + meses(Me.DateTimePicker1.Value.Month - 1) + " de " + Me.DateTimePicker1.Value.Year.ToString + "</fecha_final>"
        ' The municipality comes from the first Datos_Proyecto row and precedes the same date text
        ' with ", a ".
        texto_xml = texto_xml + "<fecha_lugar>" + funciones.clase_xml.pasar_texto_a_texto_xml(oData_set_general.Tables(0).Rows(0)("municipio").ToString) + ", a " + Me.DateTimePicker1.Value.Day.ToString + " de " + meses(Me.DateTimePicker1.Value.Month - 1) + " de " + Me.DateTimePicker1.Value.Year.ToString + "</fecha_lugar>"

        ' The licence is written exactly as typed, only escaped.
        texto_xml = texto_xml + "<licencia>" + funciones.clase_xml.pasar_texto_a_texto_xml(Me.tb_licencia.Text) + "</licencia>"

        'proyectista
        texto_xml = texto_xml + "<proyectista>"
        ' The designer list is joined like the constructor list.
        If Not Control_lista_axentes_proyectista.Elementos Is Nothing Then
            v = Control_lista_axentes_proyectista.Elementos.Length
            For vi = 0 To v - 1
                If v = 1 Then
                    texto_xml = texto_xml + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_proyectista.Elementos(vi).axente.nombre) + " " + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_proyectista.Elementos(vi).axente.apellidos)
                Else
                    If vi = v - 1 Then
                        texto_xml = texto_xml + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_proyectista.Elementos(vi).axente.nombre) + " " + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_proyectista.Elementos(vi).axente.apellidos)
                    Else
                        If vi = v - 2 Then
                            texto_xml = texto_xml + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_proyectista.Elementos(vi).axente.nombre) + " " + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_proyectista.Elementos(vi).axente.apellidos) + mostrar_mensaje("conjuncion_Y", False)
                        Else
                            texto_xml = texto_xml + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_proyectista.Elementos(vi).axente.nombre) + " " + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_proyectista.Elementos(vi).axente.apellidos) + ", "
                        End If
                    End If
                End If
            Next
        End If
        texto_xml = texto_xml + "</proyectista>"

        texto_xml = texto_xml + "<director_obra>"
        ' The works director names use the same list that the titles block reads further down.
        If Not Control_lista_axentes_director_de_obra.Elementos Is Nothing Then
            vii = Control_lista_axentes_director_de_obra.Elementos.Length
            For iv = 0 To vii - 1
                If vii = 1 Then
                    texto_xml = texto_xml + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_de_obra.Elementos(iv).axente.nombre) + " " + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_de_obra.Elementos(iv).axente.apellidos)
                Else
                    If iv = vii - 1 Then
                        texto_xml = texto_xml + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_de_obra.Elementos(iv).axente.nombre) + " " + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_de_obra.Elementos(iv).axente.apellidos)
                    Else
                        If iv = vii - 2 Then
                            texto_xml = texto_xml + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_de_obra.Elementos(iv).axente.nombre) + " " + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_de_obra.Elementos(iv).axente.apellidos) + mostrar_mensaje("conjuncion_Y", False)
                        Else
                            texto_xml = texto_xml + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_de_obra.Elementos(iv).axente.nombre) + " " + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_de_obra.Elementos(iv).axente.apellidos) + ", "
                        End If
                    End If
                End If
            Next
        End If
        texto_xml = texto_xml + "</director_obra>"

        texto_xml = texto_xml + "<director_ejec_obra>"
        ' The execution director names use the same list that the last titles block reads.
        If Not Control_lista_axentes_director_ejec_obra.Elementos Is Nothing Then
            iix = Control_lista_axentes_director_ejec_obra.Elementos.Length
            For viii = 0 To iix - 1
                If iix = 1 Then
                    texto_xml = texto_xml + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_ejec_obra.Elementos(viii).axente.nombre) + " " + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_ejec_obra.Elementos(viii).axente.apellidos)
                Else
                    If viii = iix - 1 Then
                        texto_xml = texto_xml + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_ejec_obra.Elementos(viii).axente.nombre) + " " + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_ejec_obra.Elementos(viii).axente.apellidos)
                    Else
                        If viii = iix - 2 Then
                            texto_xml = texto_xml + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_ejec_obra.Elementos(viii).axente.nombre) + " " + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_ejec_obra.Elementos(viii).axente.apellidos) + mostrar_mensaje("conjuncion_Y", False)
                        Else
                            texto_xml = texto_xml + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_ejec_obra.Elementos(viii).axente.nombre) + " " + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_ejec_obra.Elementos(viii).axente.apellidos) + ", "
                        End If
                    End If
                End If
            Next
        End If
        texto_xml = texto_xml + "</director_ejec_obra>"

        ' The building description comes from the descripcion column of the first project row.
        texto_xml = texto_xml + "<edificio>" + funciones.clase_xml.pasar_texto_a_texto_xml(oData_set_general.Tables(0).Rows(0)("descripcion").ToString) + "</edificio>"
        ' The result is "direccion numero, municipio", as the window shows it.
        texto_xml = texto_xml + "<emplazamiento>" + funciones.clase_xml.pasar_texto_a_texto_xml(oData_set_general.Tables(0).Rows(0)("direccion").ToString) + " " + funciones.clase_xml.pasar_texto_a_texto_xml(oData_set_general.Tables(0).Rows(0)("numero_direccion").ToString) + ", " + funciones.clase_xml.pasar_texto_a_texto_xml(oData_set_general.Tables(0).Rows(0)("municipio").ToString) + "</emplazamiento>"

        texto_xml = texto_xml + "<titulacion_dir_obra>"
        ' Titles are written only if at least one director has a non-empty titulacion; otherwise
        ' the element stays empty. When they are written, empty titles still take their place. For
        ' example, "Arq", "" and "Ing" give "Arq, ", then the conjunction, then "Ing".
        If Not Control_lista_axentes_director_de_obra.Elementos Is Nothing AndAlso Array.Exists(Control_lista_axentes_director_de_obra.Elementos, Function(elemento) elemento.axente.titulacion <> "") Then
            xv = Control_lista_axentes_director_de_obra.Elementos.Length
            For xvi = 0 To xv - 1
                If xv = 1 Then
                    texto_xml = texto_xml + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_de_obra.Elementos(xvi).axente.titulacion)
                Else
                    If xvi = xv - 1 Then
                        texto_xml = texto_xml + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_de_obra.Elementos(xvi).axente.titulacion)
                    Else
                        If xvi = xv - 2 Then
                            texto_xml = texto_xml + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_de_obra.Elementos(xvi).axente.titulacion) + mostrar_mensaje("conjuncion_Y", False)
                        Else
                            texto_xml = texto_xml + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_de_obra.Elementos(xvi).axente.titulacion) + ", "
                        End If
                    End If
                End If
            Next
        End If
        texto_xml = texto_xml + "</titulacion_dir_obra>"

        texto_xml = texto_xml + "<titulacion_dir_ejec_obra>"
        ' Same rule for the execution director titles.
        If Not Control_lista_axentes_director_ejec_obra.Elementos Is Nothing AndAlso Array.Exists(Control_lista_axentes_director_ejec_obra.Elementos, Function(elemento) elemento.axente.titulacion <> "") Then
            xvii = Control_lista_axentes_director_ejec_obra.Elementos.Length
            ' xv is free for reuse as the index here, because its count was used only in the
            ' previous block.
            For xv = 0 To xvii - 1
                If xvii = 1 Then
                    texto_xml = texto_xml + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_ejec_obra.Elementos(xv).axente.titulacion)
                Else
                    If xv = xvii - 1 Then
                        texto_xml = texto_xml + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_ejec_obra.Elementos(xv).axente.titulacion)
                    Else
                        If xv = xvii - 2 Then
                            texto_xml = texto_xml + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_ejec_obra.Elementos(xv).axente.titulacion) + mostrar_mensaje("conjuncion_Y", False)
                        Else
                            texto_xml = texto_xml + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_ejec_obra.Elementos(xv).axente.titulacion) + ", "
                        End If
                    End If
                End If
            Next
        End If
        texto_xml = texto_xml + "</titulacion_dir_ejec_obra>"

        ' The accent conversion runs over the whole assembled text, markup included, after the
        ' per-field escaping.
        texto_xml = funciones.funciones.pasar_texto_a_texto_xml_rtf_acentos(texto_xml)
        fichero_xml.WriteLine(texto_xml)
        ' The root element is closed on its own line after the body.
        fichero_xml.WriteLine("</informe>")
        ' Close flushes the file, which must happen before genera_rtf loads it.
        fichero_xml.Close()

    End Sub

    ''' <summary>
    ''' Prepares the stylesheet, transforms the report XML into fichero_gen.rtf, then post-processes
    ''' that RTF in place.
    ''' </summary>
    Private Sub genera_rtf()

        Dim pa As String = System.IO.Directory.GetCurrentDirectory.ToString
        Dim objeto_generar_rtf As New funciones.funciones
        ' Called with the .rtf template name and the working directory before fichero + ".xslt" is
        ' loaded further down.
        objeto_generar_rtf.gen_xslt(Me.fichero + ".rtf", Me.directorio, Me.fichero, Me.ruta_proyecto, pa)

        Dim archivo_generado As System.Xml.XmlTextWriter
        Dim xmlDoc As New System.Xml.XmlDocument
        ' With no resolver, external resources referenced by the XML are not fetched during Load.
        xmlDoc.XmlResolver = Nothing
        Dim xslDoc As System.Xml.Xsl.XslTransform
        pa = System.IO.Directory.GetCurrentDirectory.ToString
        ' A load failure only shows a message box. Execution continues to the transform.
        Try
            xmlDoc.Load(ruta_proyecto + Me.directorio + System.IO.Path.DirectorySeparatorChar + Me.fichero + ".xml")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
        Dim xlstran As New System.Xml.Xsl.XslTransform
        ' The output uses Encoding.Default, the system ANSI code page, not the UTF-8 of the input
        ' XML.
        archivo_generado = New System.Xml.XmlTextWriter(ruta_proyecto + Me.directorio + System.IO.Path.DirectorySeparatorChar + Me.fichero + "_gen.rtf", System.Text.Encoding.Default)

        xslDoc = New System.Xml.Xsl.XslTransform
        xslDoc.Load(ruta_proyecto + Me.directorio + System.IO.Path.DirectorySeparatorChar + Me.fichero + ".xslt")
        ' The transform runs without arguments or a resolver, writing straight into the _gen.rtf
        ' writer.
        xslDoc.Transform(xmlDoc, Nothing, archivo_generado, Nothing)

        ' The writer is closed before Quitar_marcas_en_RTF reopens the same file to rewrite it.
        archivo_generado.Close()
        Global.funciones.funciones.Quitar_marcas_en_RTF(ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & "_gen.rtf")

    End Sub


    ''' <summary>
    ''' Records state 1 for this form and language, then raises evento_estado with "doc_loe" so a
    ''' listener can refresh.
    ''' </summary>
    Private Sub grabar_estado()

        funciones.funciones.grabar_estado(Me.Id_Form, Me.idiomaToInt, 1, oConn_P)

        RaiseEvent evento_estado("doc_loe")

    End Sub
    ''' <summary>
    ''' Same as grabar_estado but records state 2.
    ''' </summary>
    Private Sub grabar_estado_finalizar()

        funciones.funciones.grabar_estado(Me.Id_Form, Me.idiomaToInt, 2, oConn_P)
        RaiseEvent evento_estado("doc_loe")

    End Sub


    ''' <summary>
    ''' Saves, then records state 2 instead of 1.
    ''' </summary>
    Private Sub btn_finalizar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_finalizar.Click

        grabar_datos()
        grabar_estado_finalizar()

    End Sub

    ''' <summary>
    ''' One handler for all five lists; any list change marks the form dirty.
    ''' </summary>
    Private Sub Control_lista_axentes_Evento_modificouse(ByVal c As Agentes.Control_lista_axentes) Handles Control_lista_axentes_proyectista.Evento_modificouse, Control_lista_axentes_director_ejec_obra.Evento_modificouse, Control_lista_axentes_director_de_obra.Evento_modificouse, Control_lista_axentes_constructor.Evento_modificouse, Control_lista_axentes_cliente.Evento_modificouse
        modificado = True
    End Sub


    Public Event evento_estado(ByVal menu As String)
    ''' <summary>
    ''' Sets fichero and directorio from the arguments, rebuilds both outputs, and opens the
    ''' generated RTF. The viewer is made a child of this form's MDI parent and placed at this
    ''' form's position.
    ''' </summary>
    Private Sub generar_rtf(ByVal fich As String, ByVal dir As String)
        fichero = fich
        directorio = dir
        montar_xml()
        genera_rtf()
        If Not form_visualizador Is Nothing Then
            form_visualizador.Close()
        End If
        form_visualizador = New VisualizadorRTF.visualizadorRTF
        form_visualizador.fichero = ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & "_gen.rtf"
        form_visualizador.MdiParent = Me.ParentForm
        form_visualizador.Left = Me.Left
        form_visualizador.Top = Me.Top
        form_visualizador.Show()
    End Sub

    ''' <summary>
    ''' Saves only when modificado is True. It records state 1, so closing with unsaved changes
    ''' after a finish sets the state back from 2 to 1.
    ''' </summary>
    Private Sub Form_doc_loe7_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
        If modificado Then
            grabar_datos()
            grabar_estado()
        End If
    End Sub
End Class
