' Edits one doc_loe9 record (a final date and a licence text) plus five agent lists, saves them,
' and builds an RTF document from them. On load the agent list controls are bound to oConn_P and
' filled, the stored record and the Datos_Proyecto rows are read, and only then are change
' handlers attached that set modificado. Saving, by Grabar, Finalizar or closing with pending
' changes, writes the agent lists and replaces the doc_loe9 row. It then resolves fichero and
' directorio, writes the XML with montar_xml and transforms it into "_gen.rtf" with genera_rtf.
' The caller must set oConn_P, oConn_Cat and ruta_proyecto before the form loads, and montar_xml
' relies on oData_set_general filled during load.
Imports System
Imports System.IO
Imports Microsoft.Win32
Imports OleDb
Imports System.Math
Imports System.Runtime.InteropServices
Imports funciones.funciones
Imports Acceso_datos.Acceso_datos
Imports VisualizadorRTF.visualizadorRTF
Imports forms_comunes.FuncionesComunes
Imports Agentes

Imports Idiomas

''' <summary>
''' Form for one document type; its generated files are located through Id_Form and idiomaToInt(),
''' which this class only calls.
''' </summary>
Public Class Frm_doc_loe9
    Inherits formulario_resx.form_resx

#Region "Declaraciones"

    ''' <summary>
    ''' Main connection: used for every read and write of this form and handed to the five agent
    ''' list controls, so it must be assigned before Load runs.
    ''' </summary>
    Public oConn_P As OleDbConnection
    Public oConn_G As OleDbConnection
    ''' <summary>
    ''' Used only to look up the template file name and directory for the current Id_Form and
    ''' language.
    ''' </summary>
    Public oConn_Cat As OleDbConnection
    ''' <summary>
    ''' Prefix joined directly to directorio, a directory separator, fichero and an extension to
    ''' build every file path this form writes or reads.
    ''' </summary>
    Public ruta_proyecto As String

    ''' <summary>
    ''' Receives the error text from each query or update through acceso_bd; every call overwrites
    ''' the previous value.
    ''' </summary>
    Friend error_txt As String
    ''' <summary>
    ''' Set to True by any change handler, checked when the form closes, and reset to False after
    ''' grabar_datos writes.
    ''' </summary>
    Friend modificado As Boolean = False
    Friend bool_cambio As Boolean = False


    ''' <summary>
    ''' fichero and directorio are shared by montar_xml, genera_rtf and generar_rtf, so both must
    ''' hold the same values across one generation or the XML and the RTF land in different places.
    ''' </summary>
    Friend fichero As String
    Friend directorio As String

    Dim ds1_cliente As DataSet
    Dim ds2_cliente As DataSet

    Dim ds1_arquitecto As DataSet
    Dim ds2_arquitecto As DataSet

    Dim ds1_arq_autor As DataSet
    Dim ds2_arq_autor As DataSet

    Dim ds1_constructor As DataSet
    Dim ds2_constructor As DataSet

    Dim ds1_aparejador As DataSet
    Dim ds2_aparejador As DataSet

    Public id_proyecto As Integer

    Dim paneles(1) As Panel
    Dim panel_actual As Integer

    Dim inicio As Boolean = True

    ''' <summary>
    ''' Single data access object; its conexion is pointed at oConn_P before each batch of
    ''' statements and closed afterwards.
    ''' </summary>
    Dim acceso_bd As New Acceso_datos.Acceso_datos()
    ''' <summary>
    ''' Datos_Proyecto rows read at load; montar_xml reads only the first row of the first table for
    ''' the building description and address.
    ''' </summary>
    Dim oData_set_general As DataSet
    Dim oData_set_particular As DataSet
    ''' <summary>
    ''' Default month names, indexed by Month - 1; montar_xml may replace them with a local list
    ''' depending on idiomaToInt().
    ''' </summary>
    Dim meses() As String = {"Enero", "Febrero", "Marzo", "Abril", "Mayo", "Junio", "Julio", "Agosto", _
                            "Septiembre", "Octubre", "Noviembre", "Diciembre"}

    ''' <summary>
    ''' At most one viewer is kept; generar_rtf closes the previous one before opening a new one.
    ''' </summary>
    Dim form_visualizador As VisualizadorRTF.visualizadorRTF
#End Region


#Region "Eventos Modificados"

    ''' <summary>
    ''' Raised with "doc_loe" after every state save so the owner can refresh whatever shows the
    ''' document's state.
    ''' </summary>
    Public Event evento_estado(ByVal menu As String)

#End Region


#Region "Constructor"

    Public Sub New()
        MyBase.New()

        InitializeComponent()

        ' Hooked here so unsaved changes are written when the form closes, whichever way it is
        ' closed.
        AddHandler MyBase.Closing, AddressOf Form_doc_loe9_Closing
    End Sub

#End Region


#Region "Load"

    ''' <summary>
    ''' Load order matters: agent lists, then the stored record, then change handlers, so values
    ''' loaded into controls do not mark the form as modified.
    ''' </summary>
    Private Sub Form_doc_loe9_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        '-----------Cargar datos para agentes--------------

        Control_lista_axentes_constructor.ConexionPrincipal = oConn_P
        ' Each list control gets the connection before its data is loaded, so all five read and
        ' later write through the same database.
        Control_lista_axentes_director_de_obra.ConexionPrincipal = oConn_P
        Control_lista_axentes_director_ejec_obra.ConexionPrincipal = oConn_P
        Control_lista_axentes_cliente.ConexionPrincipal = oConn_P
        Control_lista_axentes_proyectista.ConexionPrincipal = oConn_P

        ' All five lists are loaded under the same key "Agentes_documentos_LOE" and this form's
        ' Name; grabar_datos saves them under that key, the control's Name and the form's Name.
        Clase_estructuras_axente.Cargar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_constructor, Me.Name, oConn_P)
        Clase_estructuras_axente.Cargar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_director_de_obra, Me.Name, oConn_P)
        Clase_estructuras_axente.Cargar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_director_ejec_obra, Me.Name, oConn_P)
        Clase_estructuras_axente.Cargar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_cliente, Me.Name, oConn_P)
        Clase_estructuras_axente.Cargar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_proyectista, Me.Name, oConn_P)
        cargar_otros()

        ' Attached after cargar_otros, so setting DateTimePicker1 and tb_licencia from the
        ' database does not set modificado.
        asigna_eventos(Me.Controls)


    End Sub

#End Region


#Region "Cargar otros"

    ''' <summary>
    ''' Reads the stored date and licence into the controls and caches Datos_Proyecto for
    ''' montar_xml.
    ''' </summary>
    Private Sub cargar_otros()

        acceso_bd.conexion = oConn_P
        ' All rows are read but only row 0 is used; grabar_datos keeps the table at one row by
        ' deleting before inserting.
        oData_set_particular = acceso_bd.ejecuta_consulta("SELECT * FROM doc_loe9", error_txt)
        ' With no stored row the date and licence controls keep their designer values.
        If (oData_set_particular.Tables("tabla").Rows.Count > 0) Then
            DateTimePicker1.Value = CDate(funciones.funciones.FixNull(oData_set_particular.Tables("tabla").Rows(0).Item("fecha_final")))
            tb_licencia.Text = funciones.funciones.FixNull(oData_set_particular.Tables("tabla").Rows(0).Item("licencia_obra"))
        End If
        ' Read on the same open connection before it is closed below.
        oData_set_general = acceso_bd.ejecuta_consulta("SELECT * FROM Datos_Proyecto", error_txt)
        ' Any exception from closing the connection is swallowed.
        Try
            acceso_bd.cerrar_conexion()

        Catch ex As Exception

        End Try
    End Sub

#End Region


#Region "Procedimientos auxiliares para modificado"

    ''' <summary>
    ''' Attaches a change handler to each checkbox, textbox, date picker and checked list box,
    ''' matched by the lowercased full type name; only Panels are descended into, so controls inside
    ''' other containers get no handler here.
    ''' </summary>
    Private Sub asigna_eventos(ByVal coleccion_controles As System.Windows.Forms.Control.ControlCollection)

        Dim contador As Integer
        For contador = 0 To coleccion_controles.Count - 1
            ' For example a plain TextBox yields "system.windows.forms.textbox"; a derived class
            ' with a different type name matches none of the branches.
            Dim tipo As String = LCase(coleccion_controles.Item(contador).GetType().ToString)
            If StrComp(tipo, "gui.forms.wincheckbox") = 0 OrElse _
            StrComp(tipo, "system.windows.forms.checkbox") = 0 Then
                Dim vble As CheckBox = CType(coleccion_controles.Item(contador), CheckBox)
                AddHandler vble.CheckedChanged, AddressOf evento_ckmodificado
            ElseIf StrComp(tipo, "gui.forms.wintextbox") = 0 OrElse _
            StrComp(tipo, "system.windows.forms.textbox") = 0 Then
                Dim vble As TextBox = CType(coleccion_controles.Item(contador), TextBox)
                AddHandler vble.TextChanged, AddressOf evento_tbmodificado
            ElseIf StrComp(tipo, "system.windows.forms.panel") = 0 Then
                ' Recursion into a Panel's own Controls collection.
                asigna_eventos(coleccion_controles.Item(contador).Controls)
            ElseIf StrComp(tipo, "gui.forms.winradiobutton") = 0 OrElse _
             StrComp(tipo, "system.windows.forms.radiobutton") = 0 Then
            ElseIf StrComp(tipo, "system.windows.forms.datetimepicker") = 0 Then
                ' The date picker reuses the checkbox handler, since all handlers only set
                ' modificado.
                AddHandler CType(coleccion_controles.Item(contador), DateTimePicker).ValueChanged, AddressOf evento_ckmodificado
            ElseIf StrComp(tipo, "system.windows.forms.checkedlistbox") = 0 Then
                Dim vble As Windows.Forms.CheckedListBox = CType(coleccion_controles.Item(contador), Windows.Forms.CheckedListBox)
                AddHandler vble.SelectedValueChanged, AddressOf ck_ListBox_modificado
            End If
        Next


    End Sub

    ''' <summary>
    ''' The three handlers below all do the same thing: flag that the form holds unsaved changes.
    ''' </summary>
    Private Sub evento_ckmodificado(ByVal sender As System.Object, ByVal e As System.EventArgs)
        modificado = True

    End Sub

    Private Sub evento_tbmodificado(ByVal sender As System.Object, ByVal e As System.EventArgs)
        modificado = True
    End Sub

    Private Sub ck_ListBox_modificado(ByVal sender As System.Object, ByVal e As System.EventArgs)
        modificado = True
    End Sub

#End Region

#Region "Botones Grabar, visualizar"

#Region "Grabar"

    ''' <summary>
    ''' Saves data and records state 1 through grabar_estado; Finalizar saves the same data but
    ''' records state 2.
    ''' </summary>
    Private Sub btn_grabar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_grabar.Click
        grabar_datos()
        grabar_estado()
    End Sub

    ''' <summary>
    ''' Writes the five agent lists and the doc_loe9 row, clears the modified flags, then
    ''' regenerates the XML and RTF files.
    ''' </summary>
    Private Sub grabar_datos()

        ' Each list is saved under its control's Name together with the form's Name and its
        ' current Elementos.
        Clase_estructuras_axente.Gardar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_constructor.Name, Me.Name, Control_lista_axentes_constructor.Elementos, oConn_P)
        Clase_estructuras_axente.Gardar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_director_de_obra.Name, Me.Name, Control_lista_axentes_director_de_obra.Elementos, oConn_P)
        Clase_estructuras_axente.Gardar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_director_ejec_obra.Name, Me.Name, Control_lista_axentes_director_ejec_obra.Elementos, oConn_P)
        Clase_estructuras_axente.Gardar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_cliente.Name, Me.Name, Control_lista_axentes_cliente.Elementos, oConn_P)
        Clase_estructuras_axente.Gardar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_proyectista.Name, Me.Name, Control_lista_axentes_proyectista.Elementos, oConn_P)


        acceso_bd.conexion = oConn_P

        ' Deleting every row before inserting keeps a single row, which is the one cargar_otros
        ' reads back.
        error_txt = acceso_bd.ejecuta_actualizacion("DELETE FROM  doc_loe9")
        ' Single quotes in the licence are doubled so they stay inside the SQL literal, e.g. obra
        ' 'A' becomes obra ''A''; the date is written as a short date in the current culture.
        Dim sentencia_insert As String = "INSERT INTO doc_loe9 (fecha_final,licencia_obra) VALUES ('" _
            + DateTimePicker1.Value.ToShortDateString + "', '" + tb_licencia.Text.Replace("'", "''") + "')"
        error_txt = acceso_bd.ejecuta_actualizacion(sentencia_insert)

        Try
            acceso_bd.cerrar_conexion()

        Catch ex As Exception

        End Try
        ' Cleared after writing so the Closing handler does not save the same data again.
        modificado = False
        ' Each agent list control's own Modificado flag is reset too.
        For Each lista As Agentes.Control_lista_axentes In {Control_lista_axentes_director_de_obra, Control_lista_axentes_director_ejec_obra, Control_lista_axentes_proyectista, Control_lista_axentes_constructor, Control_lista_axentes_cliente} : lista.Modificado = False : Next

        ' File name and directory come from the catalogue connection for this form and language
        ' and must be set before montar_xml and genera_rtf use them.
        fichero = funciones.funciones.get_fichero_rtf(Id_Form, idiomaToInt(), oConn_Cat, "documentos")
        directorio = funciones.funciones.get_directorio_rtf(Id_Form, idiomaToInt(), oConn_Cat, "documentos")
        montar_xml()
        genera_rtf()

    End Sub

#End Region


    '------------
    Private Sub lb_cierra_form_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb_cierra_form.Click
        Me.Close()
    End Sub
    '------------

    Private Sub btn_visualizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_visualizar.Click
        ' Builds the files from the values currently on screen without writing to the database or
        ' clearing modificado.
        fichero = funciones.funciones.get_fichero_rtf(Id_Form, idiomaToInt(), oConn_Cat, "documentos")
        directorio = funciones.funciones.get_directorio_rtf(Id_Form, idiomaToInt(), oConn_Cat, "documentos")
        generar_rtf(fichero, directorio)
    End Sub

#End Region


#Region "Generar rtf"

    ''' <summary>
    ''' Writes fichero.xml with one element per agent role, the final date, the licence and the
    ''' building data from Datos_Proyecto. Names in each role are joined as "nombre apellidos":
    ''' every name but the last two gets ", ", the second to last gets the text of
    ''' mostrar_mensaje("conjuncion_Y") and the last gets nothing. With three agents this gives "N1
    ''' A1, N2 A2" plus that text plus "N3 A3"; with two, the first gets the conjunction.
    ''' </summary>
    Private Sub montar_xml()

        Dim file As StreamWriter
        ' False means an existing file is overwritten, never appended to; output is UTF-8.
        file = New System.IO.StreamWriter(ruta_proyecto + directorio + System.IO.Path.DirectorySeparatorChar + fichero + ".xml", False, System.Text.Encoding.UTF8)
        Dim xml As String
        xml = "<?xml version=""1.0"" encoding=""UTF-8"" ?>"
        ' Fixed stylesheet processing instruction written into every generated XML.
        xml += "<?xml-stylesheet href=""24-NBE_CT-79KG.xslt"" type=""text/xsl""?>"

        xml += "<informe>"


        '-----------CONSTRUCTORES------------

        xml = xml + "<constructor>"

        ' With no Elementos the element is written empty.
        If Control_lista_axentes_constructor.Elementos Is Nothing = False Then
            Dim longitud As Integer = Control_lista_axentes_constructor.Elementos.Length
            Dim con As Integer
            For con = 0 To longitud - 1
                ' A single agent takes the same form as the last one, with no separator.
                If longitud = 1 Then
                    xml = xml + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_constructor.Elementos(con).axente.nombre) + " " + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_constructor.Elementos(con).axente.apellidos)

                ElseIf con = (longitud - 1) Then
                    xml = xml + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_constructor.Elementos(con).axente.nombre) + " " + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_constructor.Elementos(con).axente.apellidos)

                ElseIf con = (longitud - 2) Then
                    xml = xml + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_constructor.Elementos(con).axente.nombre) + " " + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_constructor.Elementos(con).axente.apellidos) + mostrar_mensaje("conjuncion_Y", False)

                Else
                    xml = xml + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_constructor.Elementos(con).axente.nombre) + " " + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_constructor.Elementos(con).axente.apellidos) + ", "

                End If
            Next
        End If

        xml = xml + "</constructor>"


        '-----------PROMOTORES------------
        xml = xml + "<promotor>"
        If Control_lista_axentes_cliente.Elementos Is Nothing = False Then
            Dim longitud As Integer = Control_lista_axentes_cliente.Elementos.Length
            Dim con As Integer
            For con = 0 To longitud - 1
                If longitud = 1 Then
                    xml = xml + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_cliente.Elementos(con).axente.nombre) + " " + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_cliente.Elementos(con).axente.apellidos)

                ElseIf con = (longitud - 1) Then
                    xml = xml + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_cliente.Elementos(con).axente.nombre) + " " + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_cliente.Elementos(con).axente.apellidos)

                ElseIf con = (longitud - 2) Then
                    xml = xml + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_cliente.Elementos(con).axente.nombre) + " " + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_cliente.Elementos(con).axente.apellidos) + mostrar_mensaje("conjuncion_Y", False)

                Else
                    xml = xml + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_cliente.Elementos(con).axente.nombre) + " " + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_cliente.Elementos(con).axente.apellidos) + ", "

                End If
            Next
        End If
        xml = xml + "</promotor>"


        ' Local list shadows the meses field; when idiomaToInt() returns 1 the second list is
        ' used. Day 5 of month 3 with the default list gives "5 de Marzo de " followed by the
        ' year.
        Dim meses() As String = If(idiomaToInt() = 1, New String() {"Xaneiro", "Febreiro", "Marzo", "Abril", "Maio", "Xuño", "Xullo", "Agosto", "Setembro", "Outubro", "Novembro", "Decembro"}, Me.meses)
        '-----------FECHA FINAL------------

        xml = xml + "<fecha_final>" + DateTimePicker1.Value.Day.ToString + " de " + meses(DateTimePicker1.Value.Month - 1) + " de " + DateTimePicker1.Value.Year.ToString + "</fecha_final>"

        '-----------LICENCIA------------
        xml = xml + "<licencia>" + funciones.clase_xml.pasar_texto_a_texto_xml(tb_licencia.Text) + "</licencia>"

        '-----------PROYECTISTA------------
        xml = xml + "<proyectista>"


        If Control_lista_axentes_proyectista.Elementos Is Nothing = False Then
            Dim longitud As Integer = Control_lista_axentes_proyectista.Elementos.Length
            Dim con As Integer
            For con = 0 To longitud - 1
                If longitud = 1 Then
                    xml = xml + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_proyectista.Elementos(con).axente.nombre) + " " + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_proyectista.Elementos(con).axente.apellidos)
                ElseIf con = (longitud - 1) Then
                    xml = xml + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_proyectista.Elementos(con).axente.nombre) + " " + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_proyectista.Elementos(con).axente.apellidos)
                ElseIf con = (longitud - 2) Then
                    xml = xml + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_proyectista.Elementos(con).axente.nombre) + " " + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_proyectista.Elementos(con).axente.apellidos) + mostrar_mensaje("conjuncion_Y", False)
                Else
                    xml = xml + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_proyectista.Elementos(con).axente.nombre) + " " + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_proyectista.Elementos(con).axente.apellidos) + ", "
                End If
            Next
        End If
        xml = xml + "</proyectista>"


        '-----------DIRECTOR DE OBRA------------

        xml = xml + "<director_obra>"
        If Control_lista_axentes_director_de_obra.Elementos Is Nothing = False Then
            Dim longitud As Integer = Control_lista_axentes_director_de_obra.Elementos.Length
            Dim con As Integer
            For con = 0 To longitud - 1
                If longitud = 1 Then
                    xml = xml + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_de_obra.Elementos(con).axente.nombre) + " " + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_de_obra.Elementos(con).axente.apellidos)
                ElseIf con = (longitud - 1) Then
                    xml = xml + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_de_obra.Elementos(con).axente.nombre) + " " + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_de_obra.Elementos(con).axente.apellidos)
                ElseIf con = (longitud - 2) Then
                    xml = xml + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_de_obra.Elementos(con).axente.nombre) + " " + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_de_obra.Elementos(con).axente.apellidos) + mostrar_mensaje("conjuncion_Y", False)
                Else
                    xml = xml + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_de_obra.Elementos(con).axente.nombre) + " " + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_de_obra.Elementos(con).axente.apellidos) + ", "
                End If
            Next
        End If
        xml = xml + "</director_obra>"


        '-----------DIRECTOR EJEC OBRA------------

        xml = xml + "<director_ejec_obra>"
        If Control_lista_axentes_director_ejec_obra.Elementos Is Nothing = False Then
            Dim longitud As Integer = Control_lista_axentes_director_ejec_obra.Elementos.Length
            Dim con As Integer
            For con = 0 To longitud - 1
                If longitud = 1 Then
                    xml = xml + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_ejec_obra.Elementos(con).axente.nombre) + " " + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_ejec_obra.Elementos(con).axente.apellidos)
                ElseIf con = (longitud - 1) Then
                    xml = xml + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_ejec_obra.Elementos(con).axente.nombre) + " " + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_ejec_obra.Elementos(con).axente.apellidos)
                ElseIf con = (longitud - 2) Then
                    xml = xml + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_ejec_obra.Elementos(con).axente.nombre) + " " + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_ejec_obra.Elementos(con).axente.apellidos) + mostrar_mensaje("conjuncion_Y", False)
                Else
                    xml = xml + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_ejec_obra.Elementos(con).axente.nombre) + " " + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_ejec_obra.Elementos(con).axente.apellidos) + ", "
                End If
            Next
        End If
        xml = xml + "</director_ejec_obra>"

        '-----------EDIFICIO------------

        xml = xml + "<edificio>" + funciones.clase_xml.pasar_texto_a_texto_xml(oData_set_general.Tables(0).Rows(0).Item("descripcion").ToString) + "</edificio>"
        ' Datos_Proyecto must hold at least one row here; the address is written as "direccion
        ' numero_direccion, municipio".
        xml = xml + "<emplazamiento>" + funciones.clase_xml.pasar_texto_a_texto_xml(oData_set_general.Tables(0).Rows(0).Item("direccion").ToString) + " " + funciones.clase_xml.pasar_texto_a_texto_xml(oData_set_general.Tables(0).Rows(0).Item("numero_direccion").ToString) + ", " + funciones.clase_xml.pasar_texto_a_texto_xml(oData_set_general.Tables(0).Rows(0).Item("municipio").ToString) + "</emplazamiento>"

        ' The accent conversion runs over the whole string after each field was escaped, and
        ' before the closing tag is written.
        xml = pasar_texto_a_texto_xml_rtf_acentos(xml)

        ' The root closing tag is written separately, after the converted content.
        file.WriteLine(xml)
        file.WriteLine("</informe>")
        file.Close()
    End Sub

    ''' <summary>
    ''' Transforms fichero.xml with fichero.xslt into fichero_gen.rtf; montar_xml must have written
    ''' the XML first.
    ''' </summary>
    Private Sub genera_rtf()

        '----------Traducción del txt con las etiquetas XML al fichero rtf----------

        Dim dir_actual As String = Directory.GetCurrentDirectory().ToString()
        ' gen_xslt runs before the stylesheet at directorio/fichero.xslt is loaded for the
        ' transform.
        Dim g As New funciones.funciones()
        g.gen_xslt(fichero + ".rtf", directorio, fichero, ruta_proyecto, dir_actual)

        Dim doc As New System.Xml.XmlDocument
        ' With no resolver, external resources such as DTDs referenced by the XML are not fetched
        ' while loading.
        doc.XmlResolver = Nothing
        Dim t As System.Xml.Xsl.XslTransform
        dir_actual = Directory.GetCurrentDirectory().ToString()


        Try

            ' A load failure only shows a message box; execution continues and the transform runs
            ' on whatever doc holds.
            doc.Load(ruta_proyecto + directorio + System.IO.Path.DirectorySeparatorChar + fichero + ".xml")

        Catch error_carga As Exception
            MsgBox(error_carga.Message, MsgBoxStyle.Critical)
        End Try

        t = New System.Xml.Xsl.XslTransform
        Dim file As System.Xml.XmlTextWriter
        ' Output uses Encoding.Default, the system's ANSI code page, not the UTF-8 of the input
        ' XML.
        file = New System.Xml.XmlTextWriter(ruta_proyecto + directorio + System.IO.Path.DirectorySeparatorChar + fichero + "_gen.rtf", System.Text.Encoding.Default)

        t.Load(ruta_proyecto + directorio + System.IO.Path.DirectorySeparatorChar + fichero + ".xslt")
        t.Transform(doc, Nothing, file, Nothing)
        file.Close()
        ' Post-processing is applied to the finished file, after the writer has been closed.
        Global.funciones.funciones.Quitar_marcas_en_RTF(ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & "_gen.rtf")
    End Sub

#End Region


#Region "Estado"


    ''' <summary>
    ''' Records state 1 for this form and language, then notifies listeners.
    ''' </summary>
    Private Sub grabar_estado()

        funciones.funciones.grabar_estado(Id_Form, idiomaToInt(), 1, Me.oConn_P)
        RaiseEvent evento_estado("doc_loe")
    End Sub

    ''' <summary>
    ''' Same as grabar_estado but records state 2; used only by Finalizar.
    ''' </summary>
    Private Sub grabar_estado_finalizar()

        funciones.funciones.grabar_estado(Id_Form, idiomaToInt(), 2, Me.oConn_P)
        RaiseEvent evento_estado("doc_loe")
    End Sub

#End Region


#Region "Botón Finalizar"

    ''' <summary>
    ''' Finalizar always saves, even with no pending changes, then records state 2.
    ''' </summary>
    Private Sub btn_finalizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_finalizar.Click

        grabar_datos()
        grabar_estado_finalizar()

    End Sub

#End Region

#Region "Cambio Control Agentes"

    ''' <summary>
    ''' A change in any of the five agent lists marks the form as modified, so closing will save.
    ''' </summary>
    Private Sub Control_lista_axentes_Evento_modificouse(ByVal c As Agentes.Control_lista_axentes) Handles _
    Control_lista_axentes_proyectista.Evento_modificouse, Control_lista_axentes_director_ejec_obra.Evento_modificouse, _
    Control_lista_axentes_director_de_obra.Evento_modificouse, Control_lista_axentes_constructor.Evento_modificouse, _
    Control_lista_axentes_cliente.Evento_modificouse
        modificado = True

    End Sub

#End Region

    ''' <summary>
    ''' Regenerates the XML and RTF for the given file and directory, then shows the generated
    ''' "_gen.rtf" in a new viewer.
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
        ' The viewer joins the same MDI parent and opens at this form's position.
        form_visualizador.MdiParent = Me.ParentForm
        form_visualizador.Left = Me.Left
        form_visualizador.Top = Me.Top
        form_visualizador.Show()
    End Sub

    ''' <summary>
    ''' Saving on close happens only when modificado is True; the close is never cancelled.
    ''' </summary>
    Private Sub Form_doc_loe9_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
        If modificado Then
            grabar_datos()
            grabar_estado()
        End If
    End Sub
End Class
