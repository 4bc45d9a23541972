' Edits one record of the doc_loe6 table and seven Control_lista_axentes lists on a two-page form,
' and turns them into an RTF report. Load sets the shared connection on each list, fills the lists
' and the controls, and only then attaches the change handlers that set modificado. Saving stores
' the lists, replaces the table with a single row, and then builds an XML file. That file is
' turned into RTF through an XSLT file generated next to it. montar_xml and genera_rtf depend on
' fichero and directorio being set first, and montar_xml also needs the Datos_Proyecto row that
' cargar_otros loads. Closing the form saves again when modificado is still set.
Imports OleDb
Imports Acceso_Datos
Imports VisualizadorRTF
Imports Tipos_Datos
Imports Agentes
Partial Public Class Frm_doc_loe6
    Inherits formulario_resx.form_resx

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Raised with "doc_loe" after every state write in grabar_estado and grabar_estado_finalizar,
    ''' so a listener can refresh after both a save and a finish.
    ''' </summary>
    Public Event evento_estado(ByVal menu As String)

    ''' <summary>
    ''' The caller must assign these before the form loads. oConn_P carries the form data, the agent
    ''' lists and the state writes, while oConn_Cat is used only to look up the report file name and
    ''' folder.
    ''' </summary>
    Public oConn_P, oConn_G, oConn_Cat As OleDbConnection
    ''' <summary>
    ''' Prefixed straight onto directorio with no separator added between them, so the two values
    ''' together must already form a valid path.
    ''' </summary>
    Public ruta_proyecto As String


    ''' <summary>
    ''' Receives the error text from each query or update, and each call overwrites it, so after a
    ''' save it holds only the result of the INSERT.
    ''' </summary>
    Friend error_txt As String

    ''' <summary>
    ''' Set to True by every change handler and cleared at the end of grabar_datos.
    ''' Form_doc_loe6_Closing saves only while it is True.
    ''' </summary>
    Friend modificado As Boolean = False
    Friend bool_cambio As Boolean = False
    ''' <summary>
    ''' Base name of the report files (.xml, .xslt, _gen.rtf); directorio is the folder they live in
    ''' below ruta_proyecto. Both are set just before montar_xml and genera_rtf, which read them.
    ''' </summary>
    Friend fichero As String
    Friend directorio As String


    Public id_proyecto As Integer
    ''' <summary>
    ''' Declared with upper bound 1, so it holds two panels, indexes 0 and 1. Load fills them.
    ''' panel_actual starts at 0 and every navigation handler keeps it inside 0..paneles.Length - 1.
    ''' </summary>
    Private paneles(1) As Panel
    Private panel_actual As Integer


    'flag para controlar cargado de formulario
    Private inicio As Boolean = True

    ''' <summary>
    ''' Shared by cargar_otros and grabar_datos. Each one points it at oConn_P before querying and
    ''' closes it when done.
    ''' </summary>
    Private acceso_bd As New Acceso_datos.Acceso_datos
    ''' <summary>
    ''' Holds Datos_Proyecto. montar_xml reads row 0 of its first table for municipio, descripcion,
    ''' direccion and numero_direccion, so that table must have at least one row when a report is
    ''' built.
    ''' </summary>
    Private oData_set_general As DataSet
    ''' <summary>
    ''' Holds the doc_loe6 rows; only row 0 is read.
    ''' </summary>
    Private oData_set_particular As DataSet

    ''' <summary>
    ''' Indexed by Month - 1, so month 1 maps to "Enero" at index 0. montar_xml uses this list
    ''' unless idiomaToInt() returns 1.
    ''' </summary>
    Private meses() As String = New String() {"Enero", "Febrero", "Marzo", "Abril", "Mayo", _
            "Junio", "Julio", "Agosto", "Septiembre", "Octubre", "Noviembre", "Diciembre"}
    ''' <summary>
    ''' Kept so generar_rtf can close the previous viewer before opening a new one, which leaves at
    ''' most one viewer per form.
    ''' </summary>
    Private form_visualizador As VisualizadorRTF.visualizadorRTF



    ''' <summary>
    ''' Closing is wired here with AddHandler rather than Handles, so the auto-save in
    ''' Form_doc_loe6_Closing runs for every way the form is closed.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        AddHandler Me.Closing, AddressOf Form_doc_loe6_Closing
    End Sub

#End Region


#Region "Eventos"
    ''' <summary>
    ''' Moves back one panel and stops at index 0. It hides every panel and then shows only the
    ''' current one. The progress bar position is 1-based, so it is refreshed to panel_actual + 1
    ''' even when nothing moved.
    ''' </summary>
    Private Sub LinkLabel_anterior_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel_anterior.LinkClicked
        If panel_actual > 0 Then
            panel_actual -= 1
            For i As Integer = 0 To paneles.Length - 1
                paneles(i).Visible = False
            Next
            paneles(panel_actual).Visible = True
        End If
        progressCaracteristicas.PosicionActual = panel_actual + 1
    End Sub

    ''' <summary>
    ''' Moves forward one panel and stops at the last index (1 with two panels). The progress
    ''' position is updated the same way as in the previous-link handler.
    ''' </summary>
    Private Sub LinkLabel_siguiente_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel_siguiente.LinkClicked
        If panel_actual < paneles.Length - 1 Then
            panel_actual += 1
            For i As Integer = 0 To paneles.Length - 1
                paneles(i).Visible = False
            Next
            paneles(panel_actual).Visible = True
        End If
        progressCaracteristicas.PosicionActual = panel_actual + 1
    End Sub

    ''' <summary>
    ''' Turns the click position on the progress bar into a panel index by splitting the bar into
    ''' PasosTotales equal steps.
    ''' </summary>
    Private Sub progressCaracteristicas_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles progressCaracteristicas.MouseDown
        Dim l, w As Integer

        Dim pos_mouse As Double
        l = sender.location.x
        ' sender is the progress bar itself, read late-bound, so the step width follows the bar's
        ' current size.
        w = sender.size.width
        ' The step width splits the bar's own width: with the designer's width
        ' 809 it is Math.Round(809 / 2), and 404.5 rounds to even, giving 404.
        Dim tam_paso As Double = Math.Round(w / progressCaracteristicas.PasosTotales)

        ' The \ operator rounds the Double step to a whole number and divides without remainder,
        ' so X = 500 gives 500 \ 404 = 1, the second panel.
        pos_mouse = e.X \ (tam_paso)

        ' Only indexes 0 to PasosTotales - 1 are accepted. With width 809 and a step of 404, a
        ' click at X = 808 gives 808 \ 404 = 2, which is rejected, so the panel stays as it was
        ' while the position is still refreshed below.
        If pos_mouse < (progressCaracteristicas.PasosTotales) And pos_mouse >= 0 Then
            panel_actual = pos_mouse
            For i As Integer = 0 To paneles.Length - 1
                paneles(i).Visible = False
            Next
            paneles(panel_actual).Visible = True
        End If
        progressCaracteristicas.PosicionActual = panel_actual + 1

    End Sub

    ''' <summary>
    ''' The order matters. The lists need their connection before they are loaded, cargar_otros
    ''' fills the controls and oData_set_general, and paneles is filled before any navigation can
    ''' index into it. asigna_eventos runs last, so the values written while loading do not set
    ''' modificado.
    ''' </summary>
    Private Sub Form_doc_loe6_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Control_lista_axentes_constructor.ConexionPrincipal = oConn_P
        Control_lista_axentes_director_de_obra.ConexionPrincipal = oConn_P
        Control_lista_axentes_director_ejec_obra.ConexionPrincipal = oConn_P
        Control_lista_axentes_ent_constructora.ConexionPrincipal = oConn_P
        Control_lista_axentes_ent_promotora.ConexionPrincipal = oConn_P
        Control_lista_axentes_cliente.ConexionPrincipal = oConn_P
        Control_lista_axentes_proyectista.ConexionPrincipal = oConn_P


        ' Each list is loaded from the same "Agentes_documentos_LOE" source using this form's
        ' Name. grabar_datos saves them with the same source and form name plus the control's
        ' Name.
        Clase_estructuras_axente.Cargar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_constructor, Me.Name, oConn_P)
        Clase_estructuras_axente.Cargar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_director_de_obra, Me.Name, oConn_P)
        Clase_estructuras_axente.Cargar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_director_ejec_obra, Me.Name, oConn_P)
        Clase_estructuras_axente.Cargar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_ent_constructora, Me.Name, oConn_P)
        Clase_estructuras_axente.Cargar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_ent_promotora, Me.Name, oConn_P)
        Clase_estructuras_axente.Cargar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_cliente, Me.Name, oConn_P)
        Clase_estructuras_axente.Cargar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_proyectista, Me.Name, oConn_P)

        cargar_otros()

        ' Until these assignments run the array entries are Nothing, and the navigation handlers
        ' would fail on them.
        paneles(0) = Panel1
        paneles(1) = Panel2

        paneles(0).BringToFront()

        asigna_eventos(Me.Controls)
    End Sub


#End Region

#Region "Carga y grabacion de datos"
    ''' <summary>
    ''' Fills the controls from row 0 of doc_loe6. Date and text columns go through FixNull, and the
    ''' motivo columns are converted from their string form with CBool, so "True" and "False" become
    ''' the radio states. When the table is empty the controls keep their designer values. After
    ''' that it loads Datos_Proyecto for the report.
    ''' </summary>
    Private Sub cargar_otros()

        acceso_bd.conexion = oConn_P

        oData_set_particular = acceso_bd.ejecuta_consulta("SELECT * FROM doc_loe6", error_txt)
        ' "tabla" is the table name ejecuta_consulta returns. grabar_datos deletes all rows before
        ' inserting one, so after a save there is only one row to read.
        If oData_set_particular.Tables("tabla").Rows.Count > 0 Then

            DateTimePicker1.Value = CDate(funciones.funciones.FixNull(oData_set_particular.Tables("tabla").Rows(0)("fecha_final")))
            tb_licencia.Text = funciones.funciones.FixNull(oData_set_particular.Tables("tabla").Rows(0)("licencia_obra"))

            tb_justif_rechazo.Text = funciones.funciones.FixNull(oData_set_particular.Tables("tabla").Rows(0)("justif_rechazo"))
            tb_plazo.Text = funciones.funciones.FixNull(oData_set_particular.Tables("tabla").Rows(0)("plazo"))
            DateTimePicker2.Value = CDate(funciones.funciones.FixNull(oData_set_particular.Tables("tabla").Rows(0)("fecha_recepcion")))
            rb_motivo1.Checked = CBool(oData_set_particular.Tables("tabla").Rows(0)("motivo1").ToString())
            rb_motivo2.Checked = CBool(oData_set_particular.Tables("tabla").Rows(0)("motivo2").ToString())


        End If

        'datos comúns
        oData_set_general = acceso_bd.ejecuta_consulta("SELECT * FROM Datos_Proyecto", error_txt)

        ' A failure while closing the connection is swallowed, so loading carries on with whatever
        ' data was read.
        Try
            acceso_bd.cerrar_conexion()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Walks a control collection and attaches the modification handlers by matching the lowercase
    ''' full type name. It recurses only into Panel controls, so controls inside any other kind of
    ''' container are not reached. Checkboxes, radio buttons and date pickers all share
    ''' evento_ckmodificado.
    ''' </summary>
    Private Sub asigna_eventos(ByVal coleccion_controles As System.Windows.Forms.Control.ControlCollection)
        Dim k As Integer

        Dim checkb As CheckBox
        Dim tb As TextBox
        Dim cklb As CheckedListBox
        Dim tipo_control As String
        For k = 0 To coleccion_controles.Count - 1
            ' For example, a standard TextBox yields "system.windows.forms.textbox". A subclass
            ' reports its own type name, so it matches only if that name is listed below.
            tipo_control = LCase(coleccion_controles.Item(k).GetType.ToString)
            Select Case tipo_control
                Case "gui.forms.wincheckbox", "system.windows.forms.checkbox"
                    checkb = coleccion_controles.Item(k)
                    AddHandler checkb.CheckedChanged, AddressOf evento_ckmodificado
                Case "gui.forms.wintextbox", "system.windows.forms.textbox"
                    tb = coleccion_controles.Item(k)
                    AddHandler tb.TextChanged, AddressOf evento_tbmodificado
                Case "system.windows.forms.panel"
                    asigna_eventos(coleccion_controles.Item(k).Controls)
                Case "gui.forms.winradiobutton", "system.windows.forms.radiobutton"
                    AddHandler CType(coleccion_controles.Item(k), RadioButton).CheckedChanged, AddressOf evento_ckmodificado
                Case "system.windows.forms.datetimepicker"
                    AddHandler CType(coleccion_controles.Item(k), DateTimePicker).ValueChanged, AddressOf evento_ckmodificado

                Case "system.windows.forms.checkedlistbox"
                    cklb = coleccion_controles.Item(k)
                    AddHandler cklb.SelectedValueChanged, AddressOf ck_ListBox_modificado
            End Select

        Next
    End Sub

    ''' <summary>
    ''' Like the two handlers below, it only raises the flag. The actual save happens in
    ''' grabar_datos.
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
    ''' A plain save writes the data and then records state 1. btn_finalizar_Click does the same
    ''' with state 2.
    ''' </summary>
    Private Sub btn_grabar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_grabar.Click
        grabar_datos()
        grabar_estado()
    End Sub

    ''' <summary>
    ''' Saves the seven agent lists and replaces the doc_loe6 row. It then clears every modification
    ''' flag, looks up the report name and folder for this form and language, and rebuilds the XML
    ''' and RTF from the controls.
    ''' </summary>
    Private Sub grabar_datos()
        Clase_estructuras_axente.Gardar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_constructor.Name, Me.Name, Control_lista_axentes_constructor.Elementos, oConn_P)
        Clase_estructuras_axente.Gardar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_director_de_obra.Name, Me.Name, Control_lista_axentes_director_de_obra.Elementos, oConn_P)
        Clase_estructuras_axente.Gardar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_director_ejec_obra.Name, Me.Name, Control_lista_axentes_director_ejec_obra.Elementos, oConn_P)
        Clase_estructuras_axente.Gardar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_ent_constructora.Name, Me.Name, Control_lista_axentes_ent_constructora.Elementos, oConn_P)
        Clase_estructuras_axente.Gardar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_ent_promotora.Name, Me.Name, Control_lista_axentes_ent_promotora.Elementos, oConn_P)
        Clase_estructuras_axente.Gardar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_cliente.Name, Me.Name, Control_lista_axentes_cliente.Elementos, oConn_P)
        Clase_estructuras_axente.Gardar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_proyectista.Name, Me.Name, Control_lista_axentes_proyectista.Elementos, oConn_P)

        acceso_bd.conexion = oConn_P

        ' Every row is removed before the single INSERT, so the table holds one row per save.
        ' cargar_otros depends on this because it reads only row 0.
        error_txt = acceso_bd.ejecuta_actualizacion("DELETE FROM  doc_loe6")

        ' Single quotes in the text fields are doubled, so a'b is stored as a''b. The radio states
        ' are written as the literal True or False. Dates use ToShortDateString, which follows the
        ' current culture's short date format.
        Dim s_insert As String = "INSERT INTO " & _
                            "doc_loe6 (fecha_final,licencia_obra,motivo1,motivo2,justif_rechazo,plazo,fecha_recepcion) " & _
                            "VALUES ('" & _
                            DateTimePicker1.Value.ToShortDateString & "', '" & _
                            tb_licencia.Text.Replace("'", "''") & "'," & _
                            rb_motivo1.Checked.ToString & "," & _
                            rb_motivo2.Checked.ToString & ",'" & _
                            tb_justif_rechazo.Text.Replace("'", "''") & "', '" & _
                            tb_plazo.Text.Replace("'", "''") & "', '" & _
                            DateTimePicker2.Value.ToShortDateString & "')"

        error_txt = acceso_bd.ejecuta_actualizacion(s_insert)




        Try
            acceso_bd.cerrar_conexion()
        Catch ex As Exception

        End Try


        ' Clears the form flag and each list's Modificado after saving, so closing right away does
        ' not save a second time.
        modificado = False
        For Each lista As Agentes.Control_lista_axentes In {Control_lista_axentes_proyectista, Control_lista_axentes_ent_constructora, Control_lista_axentes_constructor, Control_lista_axentes_ent_promotora, Control_lista_axentes_cliente, Control_lista_axentes_director_de_obra, Control_lista_axentes_director_ejec_obra} : lista.Modificado = False : Next

        ' File name and folder are looked up again on every save, by form id and language, before
        ' montar_xml reads them.
        fichero = funciones.funciones.get_fichero_rtf(Id_Form, Me.idiomaToInt, oConn_Cat, "documentos")
        directorio = funciones.funciones.get_directorio_rtf(Id_Form, Me.idiomaToInt, oConn_Cat, "documentos")
        Me.montar_xml()
        Me.genera_rtf()

    End Sub

#End Region

#Region "botones de Debajo"
    Private Sub lb_cierra_form_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb_cierra_form.Click
        Me.Close()
    End Sub

    Private Sub btn_visualizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_visualizar.Click
        fichero = funciones.funciones.get_fichero_rtf(Id_Form, Me.idiomaToInt, oConn_Cat, "documentos")
        directorio = funciones.funciones.get_directorio_rtf(Id_Form, Me.idiomaToInt, oConn_Cat, "documentos")
        generar_rtf(fichero, directorio)
    End Sub
#End Region


#Region "Funciones personalizadas"
    ''' <summary>
    ''' Writes fichero.xml under ruta_proyecto &amp; directorio with one element per report field.
    ''' Each agent list is rendered as "nombre apellidos" joined by ", ", with
    ''' mostrar_mensaje("conjuncion_Y") between the last two. For three entries A, B and C the loop
    ''' adds ", " after A, the conjunction after B and nothing after C. Two entries give A, then the
    ''' conjunction, then B, and an empty or Nothing list leaves the element empty.
    ''' </summary>
    Private Sub montar_xml()


        ' The False argument overwrites any existing file, and the text is written as UTF-8 to
        ' match the declaration below.
        Dim archivo As New IO.StreamWriter(ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & ".xml", False, System.Text.Encoding.UTF8)
        Dim objeto_funciones As New funciones.funciones
        Dim texto As String


        Dim i, l, n, o, q, s As Integer
        Dim j, k, m, p, r, t As Integer

        Dim u, v, w, x As Integer
        Dim y, z As Integer
        Dim i1, i2, i3 As Integer

        texto = "<?xml version=""1.0"" encoding=""UTF-8"" ?>"
        ' The root element informe is opened here and closed by the second WriteLine at the end of
        ' the method.
        texto = texto & "<?xml-stylesheet href=""24-NBE_CT-79KG.xslt"" type=""text/xsl""?><informe>"
        ' constructor
        texto = texto & "<constructor>"
        If Not Me.Control_lista_axentes_constructor.Elementos Is Nothing Then
            i1 = Me.Control_lista_axentes_constructor.Elementos.Length
            For i = 0 To i1 - 1
                ' The single-entry case gives the same output as the last-entry branch: the name
                ' with no separator after it.
                If i1 = 1 Then
                    texto = texto & funciones.clase_xml.pasar_texto_a_texto_xml(Me.Control_lista_axentes_constructor.Elementos(i).axente.nombre) & " " & funciones.clase_xml.pasar_texto_a_texto_xml(Me.Control_lista_axentes_constructor.Elementos(i).axente.apellidos)
                Else
                    If i = i1 - 1 Then
                        texto = texto & funciones.clase_xml.pasar_texto_a_texto_xml(Me.Control_lista_axentes_constructor.Elementos(i).axente.nombre) & " " & funciones.clase_xml.pasar_texto_a_texto_xml(Me.Control_lista_axentes_constructor.Elementos(i).axente.apellidos)
                    ElseIf i = i1 - 2 Then
                        texto = texto & funciones.clase_xml.pasar_texto_a_texto_xml(Me.Control_lista_axentes_constructor.Elementos(i).axente.nombre) & " " & funciones.clase_xml.pasar_texto_a_texto_xml(Me.Control_lista_axentes_constructor.Elementos(i).axente.apellidos) & mostrar_mensaje("conjuncion_Y", False)
                    Else
                        texto = texto & funciones.clase_xml.pasar_texto_a_texto_xml(Me.Control_lista_axentes_constructor.Elementos(i).axente.nombre) & " " & funciones.clase_xml.pasar_texto_a_texto_xml(Me.Control_lista_axentes_constructor.Elementos(i).axente.apellidos) & ", "
                    End If
                End If
            Next
        End If
        texto = texto & "</constructor>"
        'cliente
        texto = texto & "<promotor>"
        If Not Me.Control_lista_axentes_cliente.Elementos Is Nothing Then
            j = Me.Control_lista_axentes_cliente.Elementos.Length
            For k = 0 To j - 1
                If j = 1 Then
                    texto = texto & funciones.clase_xml.pasar_texto_a_texto_xml(Me.Control_lista_axentes_cliente.Elementos(k).axente.nombre) & " " & funciones.clase_xml.pasar_texto_a_texto_xml(Me.Control_lista_axentes_cliente.Elementos(k).axente.apellidos)
                Else
                    If k = j - 1 Then
                        texto = texto & funciones.clase_xml.pasar_texto_a_texto_xml(Me.Control_lista_axentes_cliente.Elementos(k).axente.nombre) & " " & funciones.clase_xml.pasar_texto_a_texto_xml(Me.Control_lista_axentes_cliente.Elementos(k).axente.apellidos)
                    ElseIf k = j - 2 Then
                        texto = texto & funciones.clase_xml.pasar_texto_a_texto_xml(Me.Control_lista_axentes_cliente.Elementos(k).axente.nombre) & " " & funciones.clase_xml.pasar_texto_a_texto_xml(Me.Control_lista_axentes_cliente.Elementos(k).axente.apellidos) & mostrar_mensaje("conjuncion_Y", False)
                    Else
                        texto = texto & funciones.clase_xml.pasar_texto_a_texto_xml(Me.Control_lista_axentes_cliente.Elementos(k).axente.nombre) & " " & funciones.clase_xml.pasar_texto_a_texto_xml(Me.Control_lista_axentes_cliente.Elementos(k).axente.apellidos) & ", "
                    End If
                End If
            Next
        End If
        texto = texto & "</promotor>"
        ' This local copy hides the meses field. When idiomaToInt() returns 1 the second set of
        ' month names is used, and otherwise the field's list is used.
        Dim meses() As String = If(idiomaToInt() = 1, New String() {"Xaneiro", "Febreiro", "Marzo", "Abril", "Maio", "Xuño", "Xullo", "Agosto", "Setembro", "Outubro", "Novembro", "Decembro"}, Me.meses)
        'fecha final
        texto = texto & "<fecha_final>" & Me.DateTimePicker1.Value.Day.ToString & " de " & meses(Me.DateTimePicker1.Value.Month - 1) & " de " & Me.DateTimePicker1.Value.Year.ToString & "</fecha_final>"
        'fecha lugar obra
        texto = texto & "<fecha_lugar>" & funciones.clase_xml.pasar_texto_a_texto_xml(Me.oData_set_general.Tables(0).Rows(0)("municipio").ToString) & ", a " & Me.DateTimePicker1.Value.Day.ToString & " de " & meses(Me.DateTimePicker1.Value.Month - 1) & " de " & Me.DateTimePicker1.Value.Year.ToString & "</fecha_lugar>"
        ' fecha recepcion
        texto = texto & "<fecha_recepcion>" & Me.DateTimePicker2.Value.Day.ToString & " de " & meses(Me.DateTimePicker2.Value.Month - 1) & " de " & Me.DateTimePicker2.Value.Year.ToString & "</fecha_recepcion>"
        'licencia
        texto = texto & "<licencia>" & funciones.clase_xml.pasar_texto_a_texto_xml(Me.tb_licencia.Text) & "</licencia>"
        'proyectista
        texto = texto & "<proyectista>"
        If Not Me.Control_lista_axentes_proyectista.Elementos Is Nothing Then
            l = Me.Control_lista_axentes_proyectista.Elementos.Length
            For m = 0 To l - 1
                If l = 1 Then
                    texto = texto & funciones.clase_xml.pasar_texto_a_texto_xml(Me.Control_lista_axentes_proyectista.Elementos(m).axente.nombre) & " " & funciones.clase_xml.pasar_texto_a_texto_xml(Me.Control_lista_axentes_proyectista.Elementos(m).axente.apellidos)
                Else
                    If m = l - 1 Then
                        texto = texto & funciones.clase_xml.pasar_texto_a_texto_xml(Me.Control_lista_axentes_proyectista.Elementos(m).axente.nombre) & " " & funciones.clase_xml.pasar_texto_a_texto_xml(Me.Control_lista_axentes_proyectista.Elementos(m).axente.apellidos)
                    ElseIf m = l - 2 Then
                        texto = texto & funciones.clase_xml.pasar_texto_a_texto_xml(Me.Control_lista_axentes_proyectista.Elementos(m).axente.nombre) & " " & funciones.clase_xml.pasar_texto_a_texto_xml(Me.Control_lista_axentes_proyectista.Elementos(m).axente.apellidos) & mostrar_mensaje("conjuncion_Y", False)
                    Else
                        texto = texto & funciones.clase_xml.pasar_texto_a_texto_xml(Me.Control_lista_axentes_proyectista.Elementos(m).axente.nombre) & " " & funciones.clase_xml.pasar_texto_a_texto_xml(Me.Control_lista_axentes_proyectista.Elementos(m).axente.apellidos) & ", "
                    End If
                End If
            Next
        End If
        texto = texto & "</proyectista>"
        ' director obra
        texto = texto & "<director_obra>"
        If Not Me.Control_lista_axentes_director_de_obra.Elementos Is Nothing Then
            n = Me.Control_lista_axentes_director_de_obra.Elementos.Length
            For o = 0 To n - 1
                If n = 1 Then
                    texto = texto & funciones.clase_xml.pasar_texto_a_texto_xml(Me.Control_lista_axentes_director_de_obra.Elementos(o).axente.nombre) & " " & funciones.clase_xml.pasar_texto_a_texto_xml(Me.Control_lista_axentes_director_de_obra.Elementos(o).axente.apellidos)
                Else
                    If o = n - 1 Then
                        texto = texto & funciones.clase_xml.pasar_texto_a_texto_xml(Me.Control_lista_axentes_director_de_obra.Elementos(o).axente.nombre) & " " & funciones.clase_xml.pasar_texto_a_texto_xml(Me.Control_lista_axentes_director_de_obra.Elementos(o).axente.apellidos)
                    ElseIf o = n - 2 Then
                        texto = texto & funciones.clase_xml.pasar_texto_a_texto_xml(Me.Control_lista_axentes_director_de_obra.Elementos(o).axente.nombre) & " " & funciones.clase_xml.pasar_texto_a_texto_xml(Me.Control_lista_axentes_director_de_obra.Elementos(o).axente.apellidos) & mostrar_mensaje("conjuncion_Y", False)
                    Else
                        texto = texto & funciones.clase_xml.pasar_texto_a_texto_xml(Me.Control_lista_axentes_director_de_obra.Elementos(o).axente.nombre) & " " & funciones.clase_xml.pasar_texto_a_texto_xml(Me.Control_lista_axentes_director_de_obra.Elementos(o).axente.apellidos) & ", "
                    End If
                End If
            Next
        End If
        texto = texto & "</director_obra>"
        'director ejecucion obra
        texto = texto & "<director_ejec_obra>"
        If Not Me.Control_lista_axentes_director_ejec_obra.Elementos Is Nothing Then
            p = Me.Control_lista_axentes_director_ejec_obra.Elementos.Length
            For q = 0 To p - 1
                If p = 1 Then
                    texto = texto & funciones.clase_xml.pasar_texto_a_texto_xml(Me.Control_lista_axentes_director_ejec_obra.Elementos(q).axente.nombre) & " " & funciones.clase_xml.pasar_texto_a_texto_xml(Me.Control_lista_axentes_director_ejec_obra.Elementos(q).axente.apellidos)
                Else
                    If q = p - 1 Then
                        texto = texto & funciones.clase_xml.pasar_texto_a_texto_xml(Me.Control_lista_axentes_director_ejec_obra.Elementos(q).axente.nombre) & " " & funciones.clase_xml.pasar_texto_a_texto_xml(Me.Control_lista_axentes_director_ejec_obra.Elementos(q).axente.apellidos)
                    ElseIf q = p - 2 Then
                        texto = texto & funciones.clase_xml.pasar_texto_a_texto_xml(Me.Control_lista_axentes_director_ejec_obra.Elementos(q).axente.nombre) & " " & funciones.clase_xml.pasar_texto_a_texto_xml(Me.Control_lista_axentes_director_ejec_obra.Elementos(q).axente.apellidos) & mostrar_mensaje("conjuncion_Y", False)
                    Else
                        texto = texto & funciones.clase_xml.pasar_texto_a_texto_xml(Me.Control_lista_axentes_director_ejec_obra.Elementos(q).axente.nombre) & " " & funciones.clase_xml.pasar_texto_a_texto_xml(Me.Control_lista_axentes_director_ejec_obra.Elementos(q).axente.apellidos) & ", "
                    End If
                End If
            Next
        End If
        texto = texto & "</director_ejec_obra>"
        'edificio
        texto = texto & "<edificio>" & funciones.clase_xml.pasar_texto_a_texto_xml(Me.oData_set_general.Tables(0).Rows(0)("descripcion").ToString) & "</edificio>"
        'emplazamiento
        texto = texto & "<emplazamiento>" & funciones.clase_xml.pasar_texto_a_texto_xml(Me.oData_set_general.Tables(0).Rows(0)("direccion").ToString) & " " & funciones.clase_xml.pasar_texto_a_texto_xml(Me.oData_set_general.Tables(0).Rows(0)("numero_direccion").ToString) & ", " & funciones.clase_xml.pasar_texto_a_texto_xml(Me.oData_set_general.Tables(0).Rows(0)("municipio").ToString) & "</emplazamiento>"
        'plazo
        texto = texto & "<plazo>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Me.tb_plazo.Text) & "</plazo>"
        'justiciacion rechazo
        texto = texto & "<justificacion_rechazo>" & If(Me.rb_motivo2.Checked, Replace(funciones.clase_xml.pasar_texto_a_texto_xml(Me.tb_justif_rechazo.Text), Chr(13), " \par "), "") & "</justificacion_rechazo>"
        ' motivos
        texto = texto & objeto_funciones.xml_radio(Me.rb_motivo2.Checked, "obra_no_condiciones")
        texto = texto & objeto_funciones.xml_radio(Me.rb_motivo1.Checked, "obra_no_terminada")

        'titulacion director obra
        texto = texto & "<titulacion_dir_obra>"

        ' The titles are written only if at least one director has a non-empty titulacion. When
        ' they are, every entry is joined, including empty ones, so an empty title still leaves
        ' its separator.
        If Not Me.Control_lista_axentes_director_de_obra.Elementos Is Nothing AndAlso Array.Exists(Me.Control_lista_axentes_director_de_obra.Elementos, Function(elemento) elemento.axente.titulacion <> "") Then

            x = Me.Control_lista_axentes_director_de_obra.Elementos.Length
            For y = 0 To x - 1
                If x = 1 Then
                    texto = texto & funciones.clase_xml.pasar_texto_a_texto_xml(Me.Control_lista_axentes_director_de_obra.Elementos(y).axente.titulacion)
                Else
                    If y = x - 1 Then
                        texto = texto & funciones.clase_xml.pasar_texto_a_texto_xml(Me.Control_lista_axentes_director_de_obra.Elementos(y).axente.titulacion)
                    ElseIf y = x - 2 Then
                        texto = texto & funciones.clase_xml.pasar_texto_a_texto_xml(Me.Control_lista_axentes_director_de_obra.Elementos(y).axente.titulacion) & mostrar_mensaje("conjuncion_Y", False)
                    Else
                        texto = texto & funciones.clase_xml.pasar_texto_a_texto_xml(Me.Control_lista_axentes_director_de_obra.Elementos(y).axente.titulacion) & ", "
                    End If
                End If
            Next
        End If
        texto = texto & "</titulacion_dir_obra>"
        'titulacion_dir ejec
        texto = texto & "<titulacion_dir_ejec_obra>"

        ' Same rule as the titles above, applied to the list read by the director_ejec_obra
        ' element.
        If Not Me.Control_lista_axentes_director_ejec_obra.Elementos Is Nothing AndAlso Array.Exists(Me.Control_lista_axentes_director_ejec_obra.Elementos, Function(elemento) elemento.axente.titulacion <> "") Then
            w = Me.Control_lista_axentes_director_ejec_obra.Elementos.Length
            For v = 0 To w - 1
                If w = 1 Then
                    texto = texto & funciones.clase_xml.pasar_texto_a_texto_xml(Me.Control_lista_axentes_director_ejec_obra.Elementos(v).axente.titulacion)
                Else
                    If v = w - 1 Then
                        texto = texto & funciones.clase_xml.pasar_texto_a_texto_xml(Me.Control_lista_axentes_director_ejec_obra.Elementos(v).axente.titulacion)
                    ElseIf v = w - 2 Then
                        texto = texto & funciones.clase_xml.pasar_texto_a_texto_xml(Me.Control_lista_axentes_director_ejec_obra.Elementos(v).axente.titulacion) & mostrar_mensaje("conjuncion_Y", False)
                    Else
                        texto = texto & funciones.clase_xml.pasar_texto_a_texto_xml(Me.Control_lista_axentes_director_ejec_obra.Elementos(v).axente.titulacion) & ", "
                    End If
                End If
            Next
        End If
        texto = texto & "</titulacion_dir_ejec_obra>"
        'entidad_promotora
        texto = texto & "<entidad_promotora>"


        ' The entities are joined with the same separators as the people lists, using nombre and
        ' apellidos.
        If Not Me.Control_lista_axentes_ent_promotora.Elementos Is Nothing Then
            z = Me.Control_lista_axentes_ent_promotora.Elementos.Length
            For i2 = 0 To z - 1
                If z = 1 Then
                    texto = texto & funciones.clase_xml.pasar_texto_a_texto_xml(Me.Control_lista_axentes_ent_promotora.Elementos(i2).axente.nombre) & " " & funciones.clase_xml.pasar_texto_a_texto_xml(Me.Control_lista_axentes_ent_promotora.Elementos(i2).axente.apellidos)
                Else
                    If i2 = z - 1 Then
                        texto = texto & funciones.clase_xml.pasar_texto_a_texto_xml(Me.Control_lista_axentes_ent_promotora.Elementos(i2).axente.nombre) & " " & funciones.clase_xml.pasar_texto_a_texto_xml(Me.Control_lista_axentes_ent_promotora.Elementos(i2).axente.apellidos)
                    ElseIf i2 = z - 2 Then
                        texto = texto & funciones.clase_xml.pasar_texto_a_texto_xml(Me.Control_lista_axentes_ent_promotora.Elementos(i2).axente.nombre) & " " & funciones.clase_xml.pasar_texto_a_texto_xml(Me.Control_lista_axentes_ent_promotora.Elementos(i2).axente.apellidos) & mostrar_mensaje("conjuncion_Y", False)
                    Else
                        texto = texto & funciones.clase_xml.pasar_texto_a_texto_xml(Me.Control_lista_axentes_ent_promotora.Elementos(i2).axente.nombre) & " " & funciones.clase_xml.pasar_texto_a_texto_xml(Me.Control_lista_axentes_ent_promotora.Elementos(i2).axente.apellidos) & ", "
                    End If
                End If
            Next
        End If

        texto = texto & "</entidad_promotora>"
        'constructora
        texto = texto & "<entidad_constructora>"


        If Not Me.Control_lista_axentes_ent_constructora.Elementos Is Nothing Then
            r = Me.Control_lista_axentes_ent_constructora.Elementos.Length
            For s = 0 To r - 1
                If r = 1 Then
                    texto = texto & funciones.clase_xml.pasar_texto_a_texto_xml(Me.Control_lista_axentes_ent_constructora.Elementos(s).axente.nombre) & " " & funciones.clase_xml.pasar_texto_a_texto_xml(Me.Control_lista_axentes_ent_constructora.Elementos(s).axente.apellidos)
                Else
                    If s = r - 1 Then
                        texto = texto & funciones.clase_xml.pasar_texto_a_texto_xml(Me.Control_lista_axentes_ent_constructora.Elementos(s).axente.nombre) & " " & funciones.clase_xml.pasar_texto_a_texto_xml(Me.Control_lista_axentes_ent_constructora.Elementos(s).axente.apellidos)
                    ElseIf s = r - 2 Then
                        texto = texto & funciones.clase_xml.pasar_texto_a_texto_xml(Me.Control_lista_axentes_ent_constructora.Elementos(s).axente.nombre) & " " & funciones.clase_xml.pasar_texto_a_texto_xml(Me.Control_lista_axentes_ent_constructora.Elementos(s).axente.apellidos) & mostrar_mensaje("conjuncion_Y", False)
                    Else
                        texto = texto & funciones.clase_xml.pasar_texto_a_texto_xml(Me.Control_lista_axentes_ent_constructora.Elementos(s).axente.nombre) & " " & funciones.clase_xml.pasar_texto_a_texto_xml(Me.Control_lista_axentes_ent_constructora.Elementos(s).axente.apellidos) & ", "
                    End If
                End If
            Next
        End If

        texto = texto & "</entidad_constructora>"

        ' The whole body goes through the accent conversion once, just before it is written, which
        ' includes the XML declaration and the stylesheet line.
        texto = funciones.funciones.pasar_texto_a_texto_xml_rtf_acentos(texto)
        archivo.WriteLine(texto)
        ' Written as a separate line, so the root opened in the header is closed after the
        ' converted body.
        archivo.WriteLine("</informe>")
        archivo.Close()

    End Sub

    ''' <summary>
    ''' Generates fichero.xslt with gen_xslt, loads fichero.xml, and transforms it into
    ''' fichero_gen.rtf. The output then goes through Quitar_marcas_en_RTF. Errors are shown in a
    ''' message box and the method returns normally, so its callers continue either way.
    ''' </summary>
    Private Sub genera_rtf()
        Dim path_actual, fichero_err As String
        path_actual = System.IO.Directory.GetCurrentDirectory.ToString
        Dim objeto_funciones As New funciones.funciones

        objeto_funciones.gen_xslt(fichero & ".rtf", directorio, fichero, ruta_proyecto, path_actual)

        Dim xml_doc As New Xml.XmlDocument
        ' With no resolver set, Load does not fetch external resources that the XML refers to.
        xml_doc.XmlResolver = Nothing
        path_actual = System.IO.Directory.GetCurrentDirectory.ToString
        Try
            ' If Load fails, the message is shown and xml_doc stays empty. The transform below
            ' still runs on it, and any error it raises is shown by the second Catch.
            xml_doc.Load(ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & ".xml")
        Catch err As Exception
            MsgBox(err.Message, MsgBoxStyle.Critical)
        End Try

        Dim XSLTransform As New Xml.Xsl.XslTransform

        Try


            ' Written with Encoding.Default, the system code page, unlike the UTF-8 input file.
            Dim output As New Xml.XmlTextWriter(ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & "_gen.rtf", System.Text.Encoding.Default)
            Dim objeto_xslt As New Xml.Xsl.XslTransform

            objeto_xslt.Load(ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & ".xslt")
            ' Runs with no argument list and no resolver, so the stylesheet can rely only on the
            ' input document.
            objeto_xslt.Transform(xml_doc, Nothing, output, Nothing)

            output.Close()
            ' Works on the finished file on disk, so it must run after output.Close() has flushed
            ' it.
            Global.funciones.funciones.Quitar_marcas_en_RTF(ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & "_gen.rtf")
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try

    End Sub

    ''' <summary>
    ''' The justification panel is shown only for the contract-conditions reason. tb_justif_rechazo
    ''' is saved whichever reason is chosen, and printed only under that reason.
    ''' </summary>
    Private Sub rb_motivo2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb_motivo2.CheckedChanged
        If Me.rb_motivo2.Checked Then
            Panel_motivo.Visible = True
        Else
            Panel_motivo.Visible = False
        End If
    End Sub

#End Region


#Region " grabar_estados "

    ''' <summary>
    ''' Records state 1 for this form and language on oConn_P, then notifies listeners.
    ''' </summary>
    Private Sub grabar_estado()
        funciones.funciones.grabar_estado(Id_Form, Me.idiomaToInt, 1, oConn_P)
        RaiseEvent evento_estado("doc_loe")
    End Sub
    ''' <summary>
    ''' Same as grabar_estado, but records state 2. Only btn_finalizar_Click calls it.
    ''' </summary>
    Private Sub grabar_estado_finalizar()
        funciones.funciones.grabar_estado(Id_Form, Me.idiomaToInt, 2, oConn_P)
        RaiseEvent evento_estado("doc_loe")
    End Sub
#End Region

    ''' <summary>
    ''' Finishing saves everything first, so the finished state is recorded only after grabar_datos
    ''' has run.
    ''' </summary>
    Private Sub btn_finalizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_finalizar.Click

        grabar_datos()
        grabar_estado_finalizar()

    End Sub


    ''' <summary>
    ''' One handler serves all seven lists, so a change in any of them marks the form as modified,
    ''' just like the control handlers do.
    ''' </summary>
    Private Sub Control_lista_axentes_Evento_modificouse(ByVal c As Control_lista_axentes) Handles Control_lista_axentes_constructor.Evento_modificouse, Control_lista_axentes_director_de_obra.Evento_modificouse, Control_lista_axentes_director_ejec_obra.Evento_modificouse, Control_lista_axentes_ent_constructora.Evento_modificouse, Control_lista_axentes_ent_promotora.Evento_modificouse, Control_lista_axentes_cliente.Evento_modificouse, Control_lista_axentes_proyectista.Evento_modificouse
        modificado = True
    End Sub
    ''' <summary>
    ''' Rebuilds the XML and RTF from the current control values without writing to the database, so
    ''' a preview can show unsaved edits. It closes any earlier viewer and opens a new one on
    ''' fichero_gen.rtf as an MDI child of this form's parent, placed at this form's position.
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
    ''' Saves and records state 1 only while modificado is True. The close is never cancelled, so a
    ''' failure during the save does not keep the form open.
    ''' </summary>
    Private Sub Form_doc_loe6_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
        If modificado Then
            grabar_datos()
            grabar_estado()
        End If
    End Sub
End Class
