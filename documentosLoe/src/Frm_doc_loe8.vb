Imports Idiomas.IdiomasUtilidades

Imports Acceso_datos.Acceso_datos
Imports System.IO
Imports System.IO.File

Public Class Frm_doc_loe8
    ''' <summary>
    ''' oConn_P, oConn_Cat and ruta_proyecto must be assigned before the form loads or saves; Load,
    ''' grabar_datos and the RTF steps read them.
    ''' </summary>
    Public oConn_P As OleDb.OleDbConnection
    Public oConn_G As OleDb.OleDbConnection
    Public oConn_Cat As OleDb.OleDbConnection
    ''' <summary>
    ''' Joined directly to directorio with no separator between them. For example "C:\obra\" +
    ''' "docs" + "\" + "cert" + ".xml" gives "C:\obra\docs\cert.xml".
    ''' </summary>
    Public ruta_proyecto As String
    
    Friend error_txt As String
    Friend modificado As Boolean = False
    Friend bool_cambio As Boolean = False
    Friend fichero As String
    Friend directorio As String
    Public id_proyecto As Integer

    Dim paneles(1) As Panel
    Dim panel_actual As Integer
    Dim inicio As Boolean = True

    Dim acceso_bd As New Acceso_datos.Acceso_datos
    Dim oData_set_general As DataSet
    Dim oData_set_particular As DataSet

    ''' <summary>
    ''' Indexed by Month - 1, so January (1) is element 0 and December (12) is element 11. The
    ''' fecha_lugar element reads "&lt;municipio&gt;, a &lt;day&gt; de &lt;month&gt; de
    ''' &lt;year&gt;".
    ''' </summary>
    Dim meses() As String = New String() {"Enero", "Febrero", "Marzo", "Abril", "Mayo", "Junio", "Julio", "Agosto", "Septiembre", "Octubre", "Noviembre", "Diciembre"}
    Dim form_visualizador As VisualizadorRTF.visualizadorRTF
    Public Event evento_estado(ByVal menu As String)

    Public Sub New()
        MyBase.New()

        'El Diseñador de Windows Forms requiere esta llamada.
        InitializeComponent()

        'Agregar cualquier inicialización después de la llamada a InitializeComponent()
        AddHandler MyBase.Closing, AddressOf Form_doc_loe8_Closing
    End Sub

    ''' <summary>
    ''' Sub <c>Form_doc_loe8_Load</c> Carga de los documentos
    ''' </summary>
    ''' <param name="sender">
    ''' Origen de la llamada
    ''' </param>
    ''' <param name="e">
    ''' Contiene los eventos de la llamada
    ''' </param>
    ''' <remarks>
    ''' NO LO TOCA
    ''' </remarks>
    Private Sub Form_doc_loe8_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '************** AXENTES *********************
        Control_lista_axentes_constructor.ConexionPrincipal = oConn_P
        Control_lista_axentes_director_de_obra.ConexionPrincipal = oConn_P
        Control_lista_axentes_director_ejec_obra.ConexionPrincipal = oConn_P
        Control_lista_axentes_cliente.ConexionPrincipal = oConn_P

        ' All four lists use the same table name and form name. Saving passes each control's Name
        ' to Gardar_datos_lista_axentes, so renaming a list control or the form changes what is
        ' sent there.
        Agentes.Clase_estructuras_axente.Cargar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_constructor, Me.Name, oConn_P)
        Agentes.Clase_estructuras_axente.Cargar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_director_de_obra, Me.Name, oConn_P)
        Agentes.Clase_estructuras_axente.Cargar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_director_ejec_obra, Me.Name, oConn_P)
        Agentes.Clase_estructuras_axente.Cargar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_cliente, Me.Name, oConn_P)
        '********************************************
        Me.cargar_otros()
        ' Handlers are attached only after cargar_otros has filled the fields, so loading stored
        ' values doesn't set modificado. Moving this call earlier would mark every freshly opened
        ' form as changed.
        Me.asigna_eventos(Me.Controls)
    End Sub

#Region "carga documento"
    ''' <summary>
    ''' Sub <c>cargar_otros</c> Carga de datos del Documento
    ''' </summary>
    ''' <remarks>
    ''' NO LO TOCA
    ''' </remarks>

    Private Sub cargar_otros()
        acceso_bd.conexion = oConn_P
        oData_set_particular = acceso_bd.ejecuta_consulta("SELECT * FROM doc_loe8", error_txt)
        ' With no stored row the fields keep their designer defaults, and DateTimePicker1 shows
        ' the current date.
        If oData_set_particular.Tables("tabla").Rows.Count > 0 Then

            Me.DateTimePicker1.Value = funciones.funciones.FixNull(oData_set_particular.Tables("tabla").Rows(0)("fecha_final"))
            Me.tb_licencia.Text = funciones.funciones.FixNull(oData_set_particular.Tables("tabla").Rows(0)("licencia_obra"))
            ' Column dir_obra holds the value of work from tb_valor_unidades, and grabar_datos
            ' writes the same column, so loading and saving must change together.
            Me.tb_valor_unidades.Text = funciones.funciones.FixNull(oData_set_particular.Tables("tabla").Rows(0)("dir_obra"))

        End If

        ' montar_xml reads Tables(0).Rows(0) of this set for municipio, descripcion, direccion and
        ' numero_direccion, so Datos_Proyecto needs at least one row before saving.
        oData_set_general = acceso_bd.ejecuta_consulta("SELECT * FROM Datos_Proyecto", error_txt)

        Try
            ' A failure to close is ignored so that loading finishes.
            acceso_bd.cerrar_conexion()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' function <c>asigna_eventos</c> Captura los cambios que se produzcan en los distintos elementos que componen el formulario
    ''' </summary>
    ''' <remarks>
    ''' NO LO TOCA
    ''' </remarks>
    Private Sub asigna_eventos(ByVal coleccion_controles As System.Windows.Forms.Control.ControlCollection)

        'primero recorre todos los objetos del formulario y le asigna eventos
        Dim cbox As System.Windows.Forms.CheckBox
        Dim tbox As System.Windows.Forms.TextBox
        Dim clb As System.Windows.Forms.CheckedListBox
        Dim tipo As String


        Dim i As Integer
        For i = 0 To coleccion_controles.Count - 1
            ' Matching is on the exact lower-cased full type name, so any type not spelled here is
            ' skipped. WinRoundPanel1 is controles.PanelRedondeado and is not recursed into; it
            ' holds only buttons. The agent lists are not hooked either and report through
            ' Evento_modificouse.
            tipo = LCase(coleccion_controles.Item(i).GetType.ToString)
            Select Case tipo
                Case "gui.forms.wincheckbox", "system.windows.forms.checkbox"
                    cbox = coleccion_controles.Item(i)
                    AddHandler cbox.CheckedChanged, AddressOf Me.evento_ckmodificado
                Case "gui.forms.wintextbox", "system.windows.forms.textbox"
                    tbox = coleccion_controles.Item(i)
                    AddHandler tbox.TextChanged, AddressOf Me.evento_tbmodificado
                Case "system.windows.forms.panel"
                    asigna_eventos(coleccion_controles.Item(i).Controls)
                ' Radio buttons are matched but get no handler.
                Case "gui.forms.winradiobutton", "system.windows.forms.radiobutton"
                Case "system.windows.forms.datetimepicker"
                    AddHandler CType(coleccion_controles.Item(i), DateTimePicker).ValueChanged, AddressOf Me.evento_ckmodificado

                Case "system.windows.forms.checkedlistbox"
                    clb = coleccion_controles.Item(i)
                    AddHandler clb.SelectedValueChanged, AddressOf Me.ck_ListBox_modificado
            End Select
        Next

    End Sub

    ''' <summary>
    ''' Sub <c>evento_ckmodificado</c> Sucede cuando se modifica algun chek
    ''' </summary>
    ''' <param name="sender">
    ''' Origen de la llamada
    ''' </param>
    ''' <param name="e">
    ''' Contiene los eventos de la llamada
    ''' </param>
    ''' <remarks>
    ''' NO LO TOCA
    ''' </remarks>
    Private Sub evento_ckmodificado(ByVal sender As Object, ByVal e As System.EventArgs)
        modificado = True
    End Sub

    ''' <summary>
    ''' Sub <c>evento_tbmodificado</c> Sucede cuando se modifica algun text
    ''' </summary>
    ''' <param name="sender">
    ''' Origen de la llamada
    ''' </param>
    ''' <param name="e">
    ''' Contiene los eventos de la llamada
    ''' </param>
    ''' <remarks>
    ''' NO LO TOCA
    ''' </remarks>
    Private Sub evento_tbmodificado(ByVal sender As Object, ByVal e As System.EventArgs)
        modificado = True
    End Sub

    ''' <summary>
    ''' Sub <c>ck_ListBox_modificado</c> Sucede cuando se modifica algun "CheckedListBox"
    ''' </summary>
    ''' <param name="sender">
    ''' Origen de la llamada
    ''' </param>
    ''' <param name="e">
    ''' Contiene los eventos de la llamada
    ''' </param>
    ''' <remarks>
    ''' NO LO TOCA
    ''' </remarks>
    Private Sub ck_ListBox_modificado(ByVal sender As Object, ByVal e As System.EventArgs)
        modificado = True
    End Sub

    ''' <summary>
    ''' Sub <c>btn_grabar_Click</c> Botón de Grabar Datos
    ''' </summary>
    ''' <param name="sender">
    ''' Origen de la llamada
    ''' </param>
    ''' <param name="e">
    ''' Contiene los eventos de la llamada
    ''' </param>
    ''' <remarks>
    ''' NO LO TOCA
    ''' </remarks>
    Private Sub btn_grabar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_grabar.Click
        ' Saving and RTF generation run before the state write, so the document is marked started
        ' only after grabar_datos returns.
        Me.grabar_datos()
        Me.grabar_estado()
    End Sub

    ''' <summary>
    ''' Sub <c>grabar_datos</c> Rutina de grabar datos
    ''' </summary>
    ''' <remarks>
    ''' NO LO TOCA
    ''' </remarks>
    Private Sub grabar_datos()

        '************** AXENTES ********************/
        Agentes.Clase_estructuras_axente.Gardar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_constructor.Name, Me.Name, Control_lista_axentes_constructor.Elementos, oConn_P)
        Agentes.Clase_estructuras_axente.Gardar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_director_de_obra.Name, Me.Name, Control_lista_axentes_director_de_obra.Elementos, oConn_P)
        Agentes.Clase_estructuras_axente.Gardar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_director_ejec_obra.Name, Me.Name, Control_lista_axentes_director_ejec_obra.Elementos, oConn_P)
        Agentes.Clase_estructuras_axente.Gardar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_cliente.Name, Me.Name, Control_lista_axentes_cliente.Elementos, oConn_P)
        '********************************************/
        'borra todos los registros de esta obra
        acceso_bd.conexion = oConn_P
        error_txt = acceso_bd.ejecuta_actualizacion("DELETE FROM  doc_loe8")
        ' The date is stored as ToShortDateString text, which follows the current culture's short
        ' date format, and is read back through FixNull into DateTimePicker1. Text fields double
        ' their single quotes so they stay inside the SQL literals.
        Dim sql As String
        'inserta los registros
        sql = "INSERT INTO doc_loe8 (fecha_final, licencia_obra, dir_obra) VALUES ('" + Me.DateTimePicker1.Value.ToShortDateString + "', '" + Me.tb_licencia.Text.Replace("'", "''") + "', '" + Me.tb_valor_unidades.Text.Replace("'", "''") + "')"
        error_txt = acceso_bd.ejecuta_actualizacion(sql)

        Try
            acceso_bd.cerrar_conexion()
        Catch ex As Exception
        End Try

        ' Cleared once the database rows are written; the XML and RTF steps below do not touch the
        ' flag.
        modificado = False
        For Each lista As Agentes.Control_lista_axentes In {Control_lista_axentes_director_de_obra, Control_lista_axentes_director_ejec_obra, Control_lista_axentes_constructor, Control_lista_axentes_cliente} : lista.Modificado = False : Next
        ' fichero and directorio must be set before montar_xml and genera_rtf, which build every
        ' path from them.
        fichero = funciones.funciones.get_fichero_rtf(Me.Id_Form, Me.idiomaToInt, oConn_Cat, "documentos")
        directorio = funciones.funciones.get_directorio_rtf(Me.Id_Form, Me.idiomaToInt, oConn_Cat, "documentos")        'genera el xml y el xslt
        Me.montar_xml()

        'cargar el rtf
        Me.genera_rtf()

    End Sub

    ''' <summary>
    ''' Sub <c>lb_cierra_form_Click</c> Cierra el Formulario
    ''' </summary>
    ''' <param name="sender">
    ''' Origen de la llamada
    ''' </param>
    ''' <param name="e">
    ''' Contiene los eventos de la llamada
    ''' </param>
    ''' <remarks>
    ''' NO LO TOCA
    ''' </remarks>

    Private Sub lb_cierra_form_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lb_cierra_form.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Sub <c>btn_visualizar_Click</c> Genera el RTF y lo muestra
    ''' </summary>
    ''' <param name="sender">
    ''' Origen de la llamada
    ''' </param>
    ''' <param name="e">
    ''' Contiene los eventos de la llamada
    ''' </param>
    ''' <remarks>
    ''' NO LO TOCA
    ''' </remarks>
    Private Sub btn_visualizar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_visualizar.Click
        fichero = funciones.funciones.get_fichero_rtf(Me.Id_Form, Me.idiomaToInt, oConn_Cat, "documentos")
        directorio = funciones.funciones.get_directorio_rtf(Me.Id_Form, Me.idiomaToInt, oConn_Cat, "documentos")
        ' Looks up fichero and directorio again, but nothing is saved here, so edits still on
        ' screen are not written to the database first.
        generar_rtf(fichero, directorio)
    End Sub

    Private Sub montar_xml()
        Dim i As Integer
        Dim archivo As StreamWriter
        Dim xml_string As String
        Dim num_elementos As Integer

        'creamos el archivo XML
        archivo = New StreamWriter(ruta_proyecto + directorio + System.IO.Path.DirectorySeparatorChar + fichero + ".xml", False, System.Text.Encoding.UTF8)
        'escribimos la cabeceray el estilo
        xml_string = "<?xml version=""1.0"" encoding=""UTF-8"" ?>"
        xml_string = xml_string + "<?xml-stylesheet href=""24-NBE_CT-79KG.xslt"" type=""text/xsl""?><informe>"

        'constructores
        xml_string = xml_string + "<constructor>"
        If Not Control_lista_axentes_constructor.Elementos Is Nothing Then
            num_elementos = Control_lista_axentes_constructor.Elementos.Length
            ' Each name is "nombre apellidos", joined with ", " and a final "and" (conjuncion_Y): three agents A,
            ' B, C give "A, B y C", two give "A y B", one gives "A". A Nothing list leaves the
            ' element empty. The num_elementos = 1 branch produces the same text as the last-item
            ' branch.
            For i = 0 To num_elementos - 1
                'contruimos la lista
                If num_elementos = 1 Then
                    xml_string = xml_string + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_constructor.Elementos(i).axente.nombre) + " " + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_constructor.Elementos(i).axente.apellidos)

                Else
                    If i = num_elementos - 1 Then
                        xml_string = xml_string + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_constructor.Elementos(i).axente.nombre) + " " + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_constructor.Elementos(i).axente.apellidos)
                    Else
                        If i = num_elementos - 2 Then
                            xml_string = xml_string + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_constructor.Elementos(i).axente.nombre) + " " + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_constructor.Elementos(i).axente.apellidos) + mostrar_mensaje("conjuncion_Y", False)
                        Else
                            xml_string = xml_string + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_constructor.Elementos(i).axente.nombre) + " " + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_constructor.Elementos(i).axente.apellidos) + ", "
                        End If
                    End If
                End If

            Next
        End If
        xml_string = xml_string + "</constructor>"
        'promotor
        xml_string = xml_string + "<promotor>"
        ' This block and the two director blocks below use the same joining as the constructor
        ' block.
        If Not Control_lista_axentes_cliente.Elementos Is Nothing Then
            num_elementos = Control_lista_axentes_cliente.Elementos.Length
            For i = 0 To num_elementos - 1
                'contruimos la lista
                If num_elementos = 1 Then
                    xml_string = xml_string + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_cliente.Elementos(i).axente.nombre) + " " + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_cliente.Elementos(i).axente.apellidos)
                Else
                    If i = num_elementos - 1 Then
                        xml_string = xml_string + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_cliente.Elementos(i).axente.nombre) + " " + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_cliente.Elementos(i).axente.apellidos)
                    Else
                        If i = num_elementos - 2 Then
                            xml_string = xml_string + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_cliente.Elementos(i).axente.nombre) + " " + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_cliente.Elementos(i).axente.apellidos) + mostrar_mensaje("conjuncion_Y", False)
                        Else
                            xml_string = xml_string + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_cliente.Elementos(i).axente.nombre) + " " + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_cliente.Elementos(i).axente.apellidos) + ", "
                        End If
                    End If
                End If
            Next
        End If
        xml_string = xml_string + "</promotor>"
        Dim meses() As String = If(idiomaToInt() = 1, New String() {"Xaneiro", "Febreiro", "Marzo", "Abril", "Maio", "Xuño", "Xullo", "Agosto", "Setembro", "Outubro", "Novembro", "Decembro"}, Me.meses)
        'fecha
        xml_string = xml_string + "<fecha_lugar>" + funciones.clase_xml.pasar_texto_a_texto_xml(oData_set_general.Tables(0).Rows(0).Item("municipio").ToString) + ", a " + DateTimePicker1.Value.Day.ToString + " de " + meses(DateTimePicker1.Value.Month - 1) + " de " + DateTimePicker1.Value.Year.ToString + "</fecha_lugar>"
        'licencia
        xml_string = xml_string + "<licencia>" + funciones.clase_xml.pasar_texto_a_texto_xml(tb_licencia.Text) + "</licencia>"
        'director de obra
        xml_string = xml_string + "<director_obra>"
        If Not Control_lista_axentes_director_de_obra.Elementos Is Nothing Then
            num_elementos = Control_lista_axentes_director_de_obra.Elementos.Length
            For i = 0 To num_elementos - 1
                'contruimos la lista
                If num_elementos = 1 Then
                    xml_string = xml_string + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_de_obra.Elementos(i).axente.nombre) + " " + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_de_obra.Elementos(i).axente.apellidos)
                Else
                    If i = num_elementos - 1 Then
                        xml_string = xml_string + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_de_obra.Elementos(i).axente.nombre) + " " + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_de_obra.Elementos(i).axente.apellidos)
                    Else
                        If i = num_elementos - 2 Then
                            xml_string = xml_string + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_de_obra.Elementos(i).axente.nombre) + " " + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_de_obra.Elementos(i).axente.apellidos) + mostrar_mensaje("conjuncion_Y", False)
                        Else
                            xml_string = xml_string + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_de_obra.Elementos(i).axente.nombre) + " " + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_de_obra.Elementos(i).axente.apellidos) + ", "
                        End If
                    End If
                End If
            Next
        End If
        xml_string = xml_string + "</director_obra>"
        'director de la ejecución de obra
        xml_string = xml_string + "<director_ejec_obra>"
        If Not Control_lista_axentes_director_ejec_obra.Elementos Is Nothing Then
            num_elementos = Control_lista_axentes_director_ejec_obra.Elementos.Length
            For i = 0 To num_elementos - 1
                'contruimos la lista
                If num_elementos = 1 Then
                    xml_string = xml_string + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_ejec_obra.Elementos(i).axente.nombre) + " " + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_ejec_obra.Elementos(i).axente.apellidos)
                Else
                    If i = num_elementos - 1 Then
                        xml_string = xml_string + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_ejec_obra.Elementos(i).axente.nombre) + " " + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_ejec_obra.Elementos(i).axente.apellidos)
                    Else
                        If i = num_elementos - 2 Then
                            xml_string = xml_string + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_ejec_obra.Elementos(i).axente.nombre) + " " + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_ejec_obra.Elementos(i).axente.apellidos) + mostrar_mensaje("conjuncion_Y", False)
                        Else
                            xml_string = xml_string + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_ejec_obra.Elementos(i).axente.nombre) + " " + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_ejec_obra.Elementos(i).axente.apellidos) + ", "
                        End If
                    End If
                End If
            Next
        End If
        xml_string = xml_string + "</director_ejec_obra>"
        'edificio
        xml_string = xml_string + "<edificio>" + funciones.clase_xml.pasar_texto_a_texto_xml(oData_set_general.Tables(0).Rows(0).Item("descripcion").ToString) + "</edificio>"
        'emplazamiento
        xml_string = xml_string + "<emplazamiento>" + funciones.clase_xml.pasar_texto_a_texto_xml(oData_set_general.Tables(0).Rows(0).Item("direccion").ToString) + " " + funciones.clase_xml.pasar_texto_a_texto_xml(oData_set_general.Tables(0).Rows(0).Item("numero_direccion").ToString) + ", " + funciones.clase_xml.pasar_texto_a_texto_xml(oData_set_general.Tables(0).Rows(0).Item("municipio").ToString) + "</emplazamiento>"
        'coste
        xml_string = xml_string + "<coste>" + funciones.clase_xml.pasar_texto_a_texto_xml(tb_valor_unidades.Text) + "</coste>"

        ' Runs over the whole string, tags included; "</informe>" is written after it without
        ' conversion.
        xml_string = funciones.funciones.pasar_texto_a_texto_xml_rtf_acentos(xml_string)

        archivo.WriteLine(xml_string)
        archivo.WriteLine("</informe>")
        ' Closing flushes the file, and genera_rtf loads it straight after, so this must stay
        ' before that call.
        archivo.Close()

    End Sub

    Private Sub genera_rtf()
        Dim dom As Xml.XmlDocument
        Dim myXslTrans As Xml.Xsl.XslTransform
        Dim rutaxslt As String
        Dim fic_alegacion As Xml.XmlTextWriter
        Dim Fich_alegaciones_rtf_resultante As String
        'generar el xlst
        rutaxslt = System.IO.Directory.GetCurrentDirectory().ToString
        Dim funciones_obj As New funciones.funciones
        funciones_obj.gen_xslt(Me.fichero + ".rtf", Me.directorio, Me.fichero, Me.ruta_proyecto, rutaxslt)

        '-------------------------------------
        dom = New Xml.XmlDocument
        ' With no resolver, external DTDs and entities referenced by the file are not fetched
        ' during loading.
        dom.XmlResolver = Nothing

        rutaxslt = System.IO.Directory.GetCurrentDirectory().ToString
        Try
            dom.Load(ruta_proyecto + directorio + System.IO.Path.DirectorySeparatorChar + fichero + ".xml")
        Catch ex As Exception
            ' On a load error the message is shown and no _gen.rtf is written. The error is not
            ' passed on, so grabar_datos still returns normally and grabar_estado runs.
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            Exit Sub
        End Try

        myXslTrans = New Xml.Xsl.XslTransform
        ' Output goes to "<fichero>_gen.rtf", a different name from the "<fichero>.rtf" passed to
        ' gen_xslt.
        Fich_alegaciones_rtf_resultante = ruta_proyecto + directorio + System.IO.Path.DirectorySeparatorChar + fichero + "_gen.rtf"
        ' Encoding.Default is the system ANSI code page, while the input XML was written as UTF-8.
        fic_alegacion = New Xml.XmlTextWriter(Fich_alegaciones_rtf_resultante, System.Text.Encoding.Default)
        myXslTrans.Load(ruta_proyecto + directorio + System.IO.Path.DirectorySeparatorChar + fichero + ".xslt")
        myXslTrans.Transform(dom, Nothing, fic_alegacion, Nothing)
        ' Close flushes the RTF; without it the file can be left incomplete.
        fic_alegacion.Close()
        Global.funciones.funciones.Quitar_marcas_en_RTF(ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & "_gen.rtf")

    End Sub

    ''' <summary>
    ''' function <c>grabar_estado</c> Pone en la base de datos que el Documento esta Iniciado
    ''' </summary>
    ''' <remarks>
    ''' NO LO TOCA
    ''' </remarks>
    Private Sub grabar_estado()
        ' State 1 marks the document started and grabar_estado_finalizar writes 2; both raise
        ' evento_estado with "doc_loe".
        funciones.funciones.grabar_estado(Me.Id_Form, Me.idiomaToInt, 1, oConn_P)
        RaiseEvent evento_estado("doc_loe")
    End Sub

    ''' <summary>
    ''' function <c>grabar_estado_finalizar</c> Pone en la base de datos que el Documento esta Finalizado
    ''' </summary>
    ''' <remarks>
    ''' NO LO TOCA
    ''' </remarks>
    Private Sub grabar_estado_finalizar()
        funciones.funciones.grabar_estado(Me.Id_Form, Me.idiomaToInt, 2, oConn_P)
        RaiseEvent evento_estado("doc_loe")
    End Sub
#End Region

    ''' <summary>
    ''' Sub <c>btn_finalizar_Click</c> Botón de Finalizar Documento
    ''' </summary>
    ''' <param name="sender">
    ''' Origen de la llamada
    ''' </param>
    ''' <param name="e">
    ''' Contiene los eventos de la llamada
    ''' </param>
    ''' <remarks>
    ''' NO LO TOCA
    ''' </remarks>
    Private Sub btn_finalizar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_finalizar.Click
        ' Saves exactly as Grabar does, then writes state 2 directly without writing state 1
        ' first.
        Me.grabar_datos()
        Me.grabar_estado_finalizar()
    End Sub

    ''' <summary>
    ''' Sub <c>Control_lista_axentes_Evento_modificouse</c> Agentes Modificados- NO lo toca
    ''' </summary>
    ''' <param name="c">
    ''' Control de Axentes
    ''' </param>
    ''' <remarks>
    ''' NO LO TOCA
    ''' </remarks>
    Private Sub Control_lista_axentes_Evento_modificouse(ByVal c As Agentes.Control_lista_axentes) Handles Control_lista_axentes_constructor.Evento_modificouse, Control_lista_axentes_cliente.Evento_modificouse, Control_lista_axentes_director_ejec_obra.Evento_modificouse, Control_lista_axentes_director_de_obra.Evento_modificouse
        ' asigna_eventos does not reach the agent lists, so their changes mark the form modified
        ' through this handler.
        modificado = True

    End Sub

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

    Private Sub Form_doc_loe8_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
        If modificado Then
            grabar_datos()
            grabar_estado()
        End If
    End Sub
End Class
