' Edits one installation section of a project: eight option panels stored in database tables, one
' standalone text box, a list of appliances that can grow or shrink (each with a location and a
' flow), and either a free-text mode or an assisted mode with several pages. Load reads everything
' through the project connection (oConn_P) and the catalog connection (oConn_Cat), and saving
' writes it back, then builds an XML report that clase_xml turns into an RTF document. The
' modificado flag is shared by all the change handlers; it is cleared after Load and after each
' save, and if it is set when the form closes, the form saves on its own. The two radio buttons
' add or remove the extra pages in paneles, which the Next, Previous and progress-bar handlers
' step through.
Imports OleDb

Public Class frm_instal_aguacalsan
    Inherits formulario_resx.form_resx
    ''' <summary>
    ''' The id becomes id_proyecto, which is the Id_Proyecto value that grabar_valor writes when it
    ''' inserts a new value row; the visualise and help click handlers are attached here because
    ''' they carry no Handles clause.
    ''' </summary>
    Public Sub New(ByVal id As Integer)
        MyBase.New()

        'El Diseñador de Windows Forms requiere esta llamada.
        InitializeComponent()
        'Agregue cualquier inicialización después de la llamada a InitializeComponent()
        id_proyecto = id

        AddHandler Buttonvisualizar.Click, AddressOf Buttonvisualizar_Click
        AddHandler Lbl_axuda.Click, AddressOf Lbl_axuda_Click
    End Sub

    ''' <summary>
    ''' Raised with "memoria" right after grabar_estado or grabar_estado_finalizar has stored this
    ''' form's status.
    ''' </summary>
    Public Event evento_estado(ByVal menu As String)
    ''' <summary>
    ''' Set by every wired change handler and by the appliance add and delete links; cleared at the
    ''' end of Load and of grabar_datos; when it is still True on Closing, the form saves and
    ''' records status 1.
    ''' </summary>
    Private modificado As Boolean = False
    Public Event evento_imagen(ByVal memoria As String, ByVal valor As Integer)

    ''' <summary>
    ''' Project root folder; the custom text path ("07 BD", "Textos", form name) and the report
    ''' folder from get_directorio_rtf are appended to it.
    ''' </summary>
    Public ruta_proyecto As String
    Public Tipo_de_obra As Tipos_de_datos.Enumerados.Tipo_de_obras = 0
    Public Plantilla As String = ""
    Public error_txt As String
    ''' <summary>
    ''' Holds one entry, filled by cargar_controles_no_almacenados; its value lives in the
    ''' Ins_Agu_Cal_ idioma and Val tables rather than in a dynamic panel table.
    ''' </summary>
    Private tex_box_no_generados(0) As Text_box_no_gen
    ''' <summary>
    ''' Eight entries (0 to 7) set by cargar_controles_paneles; grabar_datos and generar_rtf loop a
    ''' fixed 0 To 7 over them, so that count must stay equal to this array's size.
    ''' </summary>
    Private paneles_control(7) As funciones.clase_paneles_dinamicos.Controles_paneles
    ''' <summary>
    ''' The pages the user steps through, in order, with panel_actual as the index of the visible
    ''' one; it starts with Panel0 alone and grows or shrinks through Poner_Panel and Quitar_Panel,
    ''' which keep progressCaracteristicas.PasosTotales equal to its length.
    ''' </summary>
    Private paneles(0) As Panel
    Private panel_actual, contador_panel As Integer
    Public id_proyecto As Integer
    Private descripcion_instalacion(4) As String
    Private instalacion As String
    Private array_var(1), array_valores(1), gas, local As String
    Public promotor, ubicacion As String
    Private acceso_bd As New Acceso_datos.Acceso_datos
    ''' <summary>
    ''' oConn_P serves the project tables (values, appliances, locales, agents); oConn_Cat serves
    ''' the language lookup and the report file names. Both must be assigned before Load runs.
    ''' </summary>
    Public oConn_P, oConn_G, oConn_Cat As OleDbConnection
    Private f As New funciones.funciones
    Private form_axuda_caudales As New controles.form_informacion_caudais
    Private form_visualizadorRTF As VisualizadorRTF.visualizadorRTF
    Private panel_din As funciones.clase_paneles_dinamicos
    ''' <summary>
    ''' One entry per appliance row; each entry's index equals the Tag on its three controls, which
    ''' cambio_local and ActualizaAparatoActual use to find the entry. It starts as an empty array.
    ''' </summary>
    Private ArrayAparatos(-1) As funciones.funciones.desc_aparatos
    ''' <summary>
    ''' Locales in the order of id_nivel; item i of every location combo stands for ArrayLocales(i),
    ''' because the combos are filled in this order.
    ''' </summary>
    Private ArrayLocales(-1) As desc_locales
    Private ds_locales As DataSet
    ''' <summary>
    ''' Index of the appliance row whose control was last entered; it keeps its default of 0 until
    ''' some row gets focus, so Delete then acts on the first row.
    ''' </summary>
    Private aparato_seleccionado As Integer

    Public Structure Text_box_no_gen
        Public textbox As System.Windows.Forms.TextBox
        Public nombre As String
        Public tabla As String
    End Structure

    Friend Structure desc_aparatos
        Friend aparato As System.Windows.Forms.TextBox
        Friend ubicacion As controles.control_combo_flat
        Friend caudal As controles.Textbox_num
        Friend id_local As Integer
    End Structure

    Friend Structure desc_locales
        Friend id, id_planta As Integer
        Friend sNombre As String
    End Structure

    ''' <summary>
    ''' Rebuilds panel_din so that it picks up the current idioma, then reloads the captions of each
    ''' mapped panel without calling carga_valores, so the values already entered stay in place.
    ''' </summary>
    Public Overrides Sub recargar_formulario()
        panel_din = New funciones.clase_paneles_dinamicos(oConn_P, oConn_Cat, id_proyecto, paneles_control, idioma, Nothing)
        Dim n As Integer
        For n = 0 To paneles_control.Length - 1
            If Not paneles_control(n).panel Is Nothing Then
                panel_din.cargar_idioma_en_paneles(paneles_control(n).panel, paneles_control(n).tabla, True)
            End If
        Next
    End Sub
    Private Sub frm_instal_aguacalsan_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim n As Integer
        ' Panel0 starts as the only page; Panel1 to Panel4 join paneles only when the assisted
        ' radio button is checked.
        paneles(0) = Panel0
        Dim n1, n2 As Integer
        For n1 = 0 To paneles.Length - 1
            paneles(n1).Visible = False
        Next
        paneles(0).Visible = True
        paneles(0).BringToFront()
        panel_actual = 0

        ' Static control values are loaded before the dynamic panels are built.
        funciones.Clase_paneis_estaticos.Cargar_valores_da_taboa_dun_formulario(Me, oConn_P, Me.Name & "_controis")

        cargar_controles_paneles()
        cargar_controles_no_almacenados()
        ' panel_din receives paneles_control in its constructor, so it must be created after
        ' cargar_controles_paneles has filled the mapping.
        panel_din = New funciones.clase_paneles_dinamicos(oConn_P, oConn_Cat, id_proyecto, paneles_control, idioma, Nothing)
        For n2 = 0 To paneles_control.Length - 1
            If Not paneles_control(n2).panel Is Nothing Then
                ' Each panel's controls are built with carga_panel_form before carga_valores fills
                ' them from its table.
                panel_din.carga_panel_form(paneles_control(n2).panel, paneles_control(n2).tabla)
                panel_din.carga_valores(paneles_control(n2).panel, paneles_control(n2).tabla)
            End If
        Next
        For n1 = 0 To tex_box_no_generados.Length - 1
            Dim nombre As String = tex_box_no_generados(n1).nombre
            Dim valor As String
            ' Gets Nothing when no value row exists, which leaves the box empty.
            valor = obtener_valor(nombre, tex_box_no_generados(n1).tabla)
            tex_box_no_generados(n1).textbox.Text = valor
        Next
        ' Must run before carga_lista: numero_aparatos fills the location combos only when
        ' ds_locales is set, and carga_lista matches saved ids against ArrayLocales.
        carga_locales()
        carga_lista("Ins_Agu_Cal_Apa_Tab")
        ' Change handlers are attached only after the values have been loaded, so loading does not
        ' flag changes; the appliance rows attach their own handlers in numero_aparatos, fire
        ' during load, and are covered by resetting modificado at the end.
        eventos_paneles(Panel0)
        eventos_paneles(Panel1)
        eventos_paneles(Panel2)
        eventos_paneles(Panel3)
        eventos_paneles(Panel4)

        ' For Basico, Ejecucion and Final the label is hidden and the radio buttons are left as
        ' they are; any other work type forces text mode and hides the group box that lets the
        ' user choose.
        Select Case Tipo_de_obra
            Case Tipos_de_datos.Enumerados.Tipo_de_obras.Basico, Tipos_de_datos.Enumerados.Tipo_de_obras.Ejecucion, Tipos_de_datos.Enumerados.Tipo_de_obras.Final
                Lbl_P06_01.Visible = False

            Case Else
                Lbl_P06_01.Visible = True
                ' Setting Checked runs Radio_01_texto_CheckedChanged, which sets modificado; the
                ' flag is cleared again at the end of Load.
                Radio_01_texto.Checked = True
                Gbx_tipo_justificacion.Visible = False
        End Select
        paneles(panel_actual).BringToFront()
        comprobar_lb_siguiente_y_anterior()
        Dim text_controles(0) As controles.TextControl_01
        text_controles(0) = TextControl_011

        ' Loads the rich text of TextControl_011 from a file named after this form inside the
        ' project's text folder.
        funciones.funciones.Cargar_TextControis(text_controles, ruta_proyecto & System.IO.Path.DirectorySeparatorChar & "07 BD" & System.IO.Path.DirectorySeparatorChar & "Textos" & System.IO.Path.DirectorySeparatorChar & Me.Name)
        modificado = False
    End Sub


    ''' <summary>
    ''' If the query fails or returns no rows, ArrayLocales is left as it was (empty on first load),
    ''' so the location combos get no items.
    ''' </summary>
    Private Sub carga_locales()
        acceso_bd.conexion = oConn_P
        ds_locales = acceso_bd.ejecuta_consulta("select * from Pro_Nec_Niv_Loc_Tab order by id_nivel", error_txt)

        If error_txt = "" Then
            If ds_locales.Tables(0).Rows.Count > 0 Then
                With ds_locales.Tables(0)
                    Dim n As Integer
                    ReDim ArrayLocales(.Rows.Count - 1)
                    For n = 0 To .Rows.Count - 1
                        ArrayLocales(n).id = .Rows(n)("id")
                        ArrayLocales(n).id_planta = .Rows(n)("id_nivel")
                        ArrayLocales(n).sNombre = funciones.funciones.FixNull(.Rows(n)("nombre_local"))
                    Next
                End With
            End If
        End If
    End Sub
    ''' <summary>
    ''' Two-step lookup. First, on the catalog connection, it finds the id of the tabla+"idioma" row
    ''' whose Texto_xml is nombre in the current language; then, on the project connection, it reads
    ''' the tabla+"Val" row linked to that id. For example, tabla "Ins_Agu_Cal_" and nombre
    ''' "caudal_aparato_nodef" read Ins_Agu_Cal_idioma and then Ins_Agu_Cal_Val.
    ''' </summary>
    Private Function obtener_valor(ByVal nombre As String, ByVal tabla As String) As String
        acceso_bd.conexion = oConn_Cat
        Dim consulta As String = " Select id from " & tabla & "idioma where Texto_xml=""" & nombre & _
        """ and idioma = " & idiomaToInt().ToString
        Dim ds As DataSet = acceso_bd.ejecuta_consulta(consulta, error_txt)
        Dim id As Integer
        If ds.Tables(0).Rows.Count > 0 Then
            id = ds.Tables(0).Rows(0)("id")
        End If
        acceso_bd.conexion = oConn_P
        consulta = " Select * from " & tabla & "Val where Id_Relacionado=" & id.ToString
        ds = acceso_bd.ejecuta_consulta(consulta, error_txt)
        Dim valor As String
        If ds.Tables(0).Rows.Count > 0 Then
            Try
                ' A DBNull Valor fails the conversion to String and is returned as an empty
                ' string; with no row at all, the function returns Nothing.
                valor = ds.Tables(0).Rows(0)("Valor")
            Catch ex As Exception
                valor = ""
            End Try

        End If
        Return valor
    End Function
    ''' <summary>
    ''' Resolves id through the same lookup as obtener_valor, then updates the existing Val row or
    ''' inserts one, so each related id keeps at most one value written from here.
    ''' </summary>
    Private Sub grabar_valor(ByVal nombre As String, ByVal valor As String, ByVal tabla As String)
        acceso_bd.conexion = oConn_Cat
        Dim consulta As String = " Select id from " & tabla & "idioma where Texto_xml=""" & nombre & _
        """ and idioma = " & idiomaToInt().ToString
        Dim ds As DataSet = acceso_bd.ejecuta_consulta(consulta, error_txt)
        Dim id As Integer
        If ds.Tables(0).Rows.Count > 0 Then
            id = ds.Tables(0).Rows(0)("id")
        End If
        acceso_bd.conexion = oConn_P
        consulta = " Select * from " & tabla & "Val where Id_Relacionado=" & id.ToString
        ds = acceso_bd.ejecuta_consulta(consulta, error_txt)
        Dim valor_dev As String
        If ds.Tables(0).Rows.Count > 0 Then
            ' Embedded double quotes are doubled inside the quoted SQL literal: the value a"b is
            ' written as "a""b".
            consulta = "update  " & tabla & "Val  SET " & " Valor=""" & Replace(valor, """", """""") & """ where Id_Relacionado=" & id.ToString
            error_txt = acceso_bd.ejecuta_actualizacion(consulta)
            Try

            Catch ex As Exception
                error_txt = ex.Message
            End Try
        Else
            ' A new row is tied to this form's id_proyecto, set in the constructor.
            consulta = "insert into " & tabla & "Val (Id_Proyecto,Id_Relacionado,Valor) values (" & id_proyecto.ToString & "," & id.ToString & ",""" & Replace(valor, """", """""") & """)"
            error_txt = acceso_bd.ejecuta_actualizacion(consulta)
            Try

            Catch ex As Exception
                error_txt = ex.Message
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Maps each panel to the table prefix that panel_din and clase_xml add suffixes to; an index
    ''' here must match the same index in grabar_datos and generar_rtf.
    ''' </summary>
    Private Sub cargar_controles_paneles()
        'Normativa 
        paneles_control(0).panel = Panel_Normativa
        paneles_control(0).subpanel = Nothing
        paneles_control(0).tabla = "Ins_Agu_Cal_Nor_"
        'Descripcion y justificacion de la instalación
        paneles_control(1).panel = Panel_Descripcion
        paneles_control(1).subpanel = Nothing
        paneles_control(1).tabla = "Ins_Agu_Cal_Par_"
        'Partes componentes tubería
        paneles_control(2).panel = Panel_partes_tuberia
        paneles_control(2).subpanel = Nothing
        paneles_control(2).tabla = "Ins_Agu_Cal_Par_Tub_"
        'Partes componentes tubería de retorno
        paneles_control(3).panel = Panel_partes_tuberia_retorno
        paneles_control(3).subpanel = Nothing
        paneles_control(3).tabla = "Ins_Agu_Cal_Par_Tub_Ret_"
        'partes componentes distribución inferior
        paneles_control(4).panel = Panel_partes_distribucion_interior
        paneles_control(4).subpanel = Nothing
        paneles_control(4).tabla = "Ins_Agu_Cal_Par_Dis_Inf_"
        'partes componentes tubería de soporte
        paneles_control(5).panel = Panel_partes_tuberia_soporte
        paneles_control(5).subpanel = Nothing
        paneles_control(5).tabla = "Ins_Agu_Cal_Dis_Sop_"
        'equipo productor de calor
        paneles_control(6).panel = Panel_Equipo_productor_calor
        paneles_control(6).subpanel = Nothing
        paneles_control(6).tabla = "Ins_Agu_Cal_Equ_Pro_"
        'tubería de retorno
        paneles_control(7).panel = Panel_tuberia_retorno
        paneles_control(7).subpanel = Nothing
        paneles_control(7).tabla = "Ins_Agu_Cal_Jus_Tub_Ret_"
    End Sub
    Private Sub cargar_controles_no_almacenados()
        ' The flow box of the appliance tab is read and written through obtener_valor and
        ' grabar_valor instead of the dynamic panels.
        tex_box_no_generados(0).textbox = TextBoxCaudal_aparato
        tex_box_no_generados(0).nombre = "caudal_aparato_nodef"
        tex_box_no_generados(0).tabla = "Ins_Agu_Cal_"
    End Sub

    ''' <summary>
    ''' Rebuilds the appliance rows from the saved table: it creates one row of controls per record,
    ''' then fills each row's text, flow and location; on a query error it stops before touching any
    ''' control.
    ''' </summary>
    Private Sub carga_lista(ByVal tabla As String)

        acceso_bd.conexion = oConn_P
        Dim consulta As String = "Select * from " & tabla
        Dim ds As DataSet = acceso_bd.ejecuta_consulta(consulta, error_txt)
        If error_txt = "" Then
            If ds.Tables(0).Rows.Count > 0 Then
                ' With zero records numero_aparatos is not called, ArrayAparatos stays empty and
                ' the loop below runs no times.
                numero_aparatos(ds.Tables(0).Rows.Count, False)
            End If
        Else
            Exit Sub
        End If
        Dim n, id_proy As Integer
        Dim txt_aparato, txt_caudal, txt_aparato_sel As String
        For n = 0 To ds.Tables(0).Rows.Count - 1
            Dim sel_aparato As Integer = -1
            txt_aparato = funciones.funciones.FixNull(ds.Tables(0).Rows(n)("Aparato"))
            ' The Id_Proyecto column holds the local's id, because grabar_tabla writes each row's
            ' id_local into it.
            id_proy = ds.Tables(0).Rows(n)("id_proyecto")
            txt_caudal = funciones.funciones.FixNull(ds.Tables(0).Rows(n)("caudal"))
            txt_aparato_sel = ""

            Dim e As Integer
            For e = 0 To ArrayLocales.Length - 1
                If ArrayLocales(e).id = id_proy Then
                    txt_aparato_sel = ArrayLocales(e).sNombre
                    sel_aparato = e
                    Exit For
                End If
            Next
            ArrayAparatos(n).id_local = id_proy
            ArrayAparatos(n).aparato.Text = txt_aparato
            ArrayAparatos(n).caudal.Text = txt_caudal
            ' Setting SelectedIndex raises cambio_local, which stores the same id again. If no
            ' local matches, the combo keeps the first item that numero_aparatos selected, while
            ' id_local keeps the saved id.
            If sel_aparato >= 0 Then ArrayAparatos(n).ubicacion.SelectedIndex = sel_aparato
        Next
    End Sub
    ''' <summary>
    ''' With engadir False it replaces ArrayAparatos with numero new rows; with True it appends them
    ''' below the last row. Each row is a text box, a location combo and a flow box, laid out side
    ''' by side inside Panel_aparatos.
    ''' </summary>
    Private Sub numero_aparatos(ByVal numero As Integer, Optional ByVal engadir As Boolean = False)
        Dim antes, posy As Integer
        Dim posx As Integer = 8
        Dim text_aparato As System.Windows.Forms.TextBox
        Dim text_caudal As controles.Textbox_num
        Dim text_ubicacion As controles.control_combo_flat
        Dim id_local As Integer
        Dim nombre, punto As String

        posy = 2
        If engadir Then
            antes = ArrayAparatos.Length
            If antes = 0 Then
                ' When the list is empty, appending starts at the default position, x 8 and y 2.
                ReDim ArrayAparatos(numero - 1)
            Else
                ' New rows continue below the last existing row, at its x and 2 pixels under its
                ' bottom edge.
                posx = ArrayAparatos(antes - 1).aparato.Location.X
                posy = ArrayAparatos(antes - 1).aparato.Location.Y + ArrayAparatos(antes - 1).aparato.Height + 2
                ReDim Preserve ArrayAparatos(ArrayAparatos.Length + numero - 1)
            End If
        Else
            antes = 0
            ' Replace mode builds a new array but removes no existing controls; it is only called
            ' from carga_lista during Load, before any row exists.
            ReDim ArrayAparatos(numero - 1)
        End If


        Dim n As Integer
        For n = 0 To numero - 1
            text_aparato = New System.Windows.Forms.TextBox
            text_aparato.Size = New System.Drawing.Size(336, 24)
            ' Columns follow the widths plus 8-pixel gaps: with posx 8, the text box sits at x 8,
            ' the combo at 352 (8+344) and the flow box at 656 (8+648).
            text_aparato.Location = New System.Drawing.Point(posx, posy)
            text_aparato.BorderStyle = BorderStyle.FixedSingle
            Panel_aparatos.Controls.Add(text_aparato)
            ArrayAparatos(n + antes).aparato = text_aparato
            ' The Tag is the row's array index, which the Enter and selection handlers read back
            ' to find the row.
            text_aparato.Tag = n + antes
            AddHandler text_aparato.Enter, AddressOf ActualizaAparatoActual


            text_ubicacion = New controles.control_combo_flat
            text_ubicacion.BorderColor = System.Drawing.Color.FromArgb(226, 236, 242)
            text_ubicacion.Size = New System.Drawing.Size(296, 24)
            text_ubicacion.Location = New System.Drawing.Point(posx + 344, posy)
            text_ubicacion.Tag = n + antes
            ' This handler is attached before the items are added, so selecting index 0 below
            ' already sets id_local to ArrayLocales(0).id; a new row therefore defaults to the
            ' first local.
            AddHandler text_ubicacion.SelectedIndexChanged, AddressOf cambio_local
            AddHandler text_ubicacion.SelectedIndexChanged, AddressOf cambia_algo
            AddHandler text_ubicacion.Enter, AddressOf ActualizaAparatoActual
            Panel_aparatos.Controls.Add(text_ubicacion)
            ArrayAparatos(n + antes).ubicacion = text_ubicacion

            If Not ds_locales Is Nothing Then
                Dim i As Integer
                For i = 0 To ArrayLocales.Length - 1
                    id_local = ArrayLocales(i).id_planta
                    ' The floor number becomes the item prefix: id_planta 2 gives "(P 2)", 0 gives
                    ' "(PB)" and -2 gives "(S 2)", followed by a space and the local's name.
                    If id_local > 0 Then
                        punto = "(P " & id_local & ")"
                    Else
                        If id_local = 0 Then
                            punto = "(PB)"
                        Else
                            punto = "(S " & id_local * -1 & ")"
                        End If
                    End If
                    nombre = ArrayLocales(i).sNombre
                    text_ubicacion.Items.Add(punto & " " & nombre)
                Next
                If text_ubicacion.Items.Count > 0 Then
                    text_ubicacion.SelectedIndex = 0
                End If
            End If

            text_caudal = New controles.Textbox_num
            text_caudal.Size = New System.Drawing.Size(112, 24)
            text_caudal.Location = New System.Drawing.Point(posx + 648, posy)
            text_caudal.BorderStyle = BorderStyle.FixedSingle
            Panel_aparatos.Controls.Add(text_caudal)
            ArrayAparatos(n + antes).caudal = text_caudal
            text_caudal.Tag = n + antes
            AddHandler text_caudal.Enter, AddressOf ActualizaAparatoActual
            AddHandler text_caudal.TextChanged, AddressOf cambia_algo

            ' The next row starts 2 pixels below this one; with a height of 24, rows sit at y 2,
            ' 28, 54 and so on.
            posy = ArrayAparatos(n + antes).aparato.Location.Y + ArrayAparatos(antes + n).aparato.Height + 2
        Next
        ' Focus goes to the newest appended row, or to the first row after a full rebuild, and the
        ' delete link becomes usable once any row exists.
        If ArrayAparatos.Length > 0 Then
            If engadir Then
                ArrayAparatos(ArrayAparatos.Length - 1).aparato.Focus()
            Else
                ArrayAparatos(0).aparato.Focus()
            End If

            LinkLabel_Eliminar_aparato.Enabled = True
        End If

    End Sub
    ''' <summary>
    ''' Replace-all save: every row of the table is deleted, then one insert follows per current
    ''' row, in the order of ArrayAparatos.
    ''' </summary>
    Private Sub grabar_tabla(ByVal tabla As String)
        borra_lista_bd(tabla)
        Dim n, id_proy As Integer
        Dim txt_aparato, consulta, txt_caudal, txt_ubicacion As String
        For n = 0 To ArrayAparatos.Length - 1
            txt_aparato = ArrayAparatos(n).aparato.Text
            txt_ubicacion = ArrayAparatos(n).ubicacion.Text
            txt_caudal = ArrayAparatos(n).caudal.Text
            id_proy = ArrayAparatos(n).id_local
            ' Id_Proyecto receives the row's local id, and Ubicacion the combo's visible text,
            ' including the floor prefix such as "(PB) ".
            consulta = "insert into " & tabla & " (Id_Proyecto,Aparato,Ubicacion,Caudal) values (" & _
            id_proy & ",""" & Replace(txt_aparato, """", """""") & """,""" & Replace(txt_ubicacion, """", """""") & """,""" & Replace(txt_caudal, """", """""") & """)"
            almacena_lista_bd(consulta)
        Next
    End Sub
    ''' <summary>
    ''' Runs one statement on the project connection and closes it right after; a failure is kept in
    ''' error_txt and does not stop the remaining inserts.
    ''' </summary>
    Private Sub almacena_lista_bd(ByVal consulta As String)
        Dim r As Integer
        acceso_bd.conexion = oConn_P
        Dim consulta_act As String = consulta
        error_txt = acceso_bd.ejecuta_actualizacion(consulta_act)
        acceso_bd.cerrar_conexion()
    End Sub
    ''' <summary>
    ''' Deletes every row of tabla with no filter, so the whole appliance list is rewritten on each
    ''' save.
    ''' </summary>
    Private Sub borra_lista_bd(ByVal tabla As String)
        Dim r As Integer
        acceso_bd.conexion = oConn_P
        Dim consulta_act As String = "delete from " & tabla
        error_txt = acceso_bd.ejecuta_actualizacion(consulta_act)
        acceso_bd.cerrar_conexion()
    End Sub
    ''' <summary>
    ''' Save order: custom text file, static values, the eight dynamic panels, the separate text
    ''' boxes, the fixture list, then the report.
    ''' </summary>
    Private Sub grabar_datos()
        Dim text_controles(0) As controles.TextControl_01
        text_controles(0) = TextControl_011
        funciones.funciones.Gardar_TextControis(text_controles, ruta_proyecto & System.IO.Path.DirectorySeparatorChar & "07 BD" & System.IO.Path.DirectorySeparatorChar & "Textos" & System.IO.Path.DirectorySeparatorChar & Me.Name)

        funciones.Clase_paneis_estaticos.Gardar_valores_na_taboa_dun_formulario(Me, oConn_P, Me.Name & "_controis")
        Dim n As Integer
        ' The fixed range 0 To 7 covers the eight entries of paneles_control.
        For n = 0 To 7
            Me.panel_din.salva_paneles(CType(Me.paneles_control(n).panel, System.Windows.Forms.Panel), Me.paneles_control(n).tabla)
        Next
        funciones.Clase_paneis_estaticos.Gardar_valores_na_taboa_dun_formulario(Me, oConn_P, Me.Name & "_controis")
        Dim n1 As Integer
        Dim nombre, valor As String
        For n1 = 0 To tex_box_no_generados.Length - 1
            nombre = tex_box_no_generados(n1).nombre
            valor = tex_box_no_generados(n1).textbox.Text
            grabar_valor(nombre, valor, tex_box_no_generados(n1).tabla)
        Next
        Me.grabar_tabla("Ins_Agu_Cal_Apa_Tab")
        ' The report is rebuilt from the values just saved, and modificado is cleared only after
        ' it.
        generar_rtf()
        modificado = False
    End Sub
    ''' <summary>
    ''' Saves and records status 1; Button1 saves the same way but records status 2.
    ''' </summary>
    Private Sub WinButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WinButton1.Click
        grabar_datos()
        grabar_estado()
    End Sub

    ''' <summary>
    ''' Builds the report XML and converts it to RTF. Text mode writes only a title element and uses
    ''' the Plantilla file name; assisted mode writes the eight panels, the standalone box, the
    ''' appliances, the project location and the promoters under the form's usual file name.
    ''' </summary>
    Private Sub generar_rtf()
        Dim ficheroxml, directoriorelativo, ficherortf_word, nombre_plantilla As String
        ficherortf_word = funciones.funciones.get_fichero_rtf(Id_Form, idiomaToInt, oConn_Cat, "documentos")
        directoriorelativo = funciones.funciones.get_directorio_rtf(Id_Form, idiomaToInt, oConn_Cat, "documentos")

        Dim clase_plantillaxml As New funciones.clase_xml(oConn_P, oConn_Cat, ruta_proyecto, idioma, Nothing)
        Dim archivo As System.IO.StreamWriter
        Dim cadena_xml, ficherortf As String
        Dim n, n1, n2 As Integer
        Dim nombre, valor, fichero_rtf, fichero_rtf_bak As String
        If Me.Radio_01_texto.Checked Then
            ' nombre_plantilla keeps the form's usual file name so that the generated RTF can be
            ' moved back under it after conversion.
            nombre_plantilla = ficherortf_word
            ficherortf_word = Plantilla
            cadena_xml &= "<titulo_rtf>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(mostrar_mensaje("titulo_augacalsan", False, MsgBoxStyle.Information, "")) & "</titulo_rtf>"
        ElseIf Me.Radio_01_asistencia.Checked Then
            For n = 0 To 7
                cadena_xml &= clase_plantillaxml.xml_panel(paneles_control(n).panel, paneles_control(n).tabla)
            Next
            For n1 = 0 To tex_box_no_generados.Length - 1
                nombre = tex_box_no_generados(n1).nombre
                valor = tex_box_no_generados(n1).textbox.Text
                cadena_xml &= xml_valores(nombre, valor)
            Next
            cadena_xml &= xml_aparatos()
            ' Location and promoter text are escaped for XML before they are appended.
            cadena_xml = cadena_xml & "<ubicacion_proyecto>" & _
                        Global.funciones.clase_xml.pasar_texto_a_texto_xml(Me.ubicacion) & "</ubicacion_proyecto>" & _
                        "<promotor_proyecto>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(cargar_promotores()) & "</promotor_proyecto>"
        End If
        ' The XML file is overwritten on each run and named after ficherortf_word; in text mode
        ' that is the Plantilla name.
        archivo = New System.IO.StreamWriter(ruta_proyecto & directoriorelativo & "\" & ficherortf_word & ".xml", False, System.Text.Encoding.UTF8)

        archivo.WriteLine("<?xml version=""1.0"" encoding=""UTF-8"" ?>")
        ' The stylesheet reference uses the same base name with the .xslt extension.
        archivo.WriteLine("      <?xml-stylesheet href=""" & ficherortf_word & ".xslt"" type=""text/xsl""?>")
        archivo.WriteLine(" <informe> ")

        ' The accent conversion is applied to the whole body at once, after every element has been
        ' appended.
        cadena_xml = funciones.funciones.pasar_texto_a_texto_xml_rtf_acentos(cadena_xml)
        archivo.WriteLine(cadena_xml)


        archivo.WriteLine(" </informe> ")
        archivo.Close()

        ' clase_xml converts the XML just written into an RTF file for the same base name and
        ' folder.
        clase_plantillaxml.gen_rtf(ficherortf_word, directoriorelativo, True, False, False, False, False, False, "", True)

        If Me.Radio_01_texto.Checked Then

            fichero_rtf = ruta_proyecto & directoriorelativo & System.IO.Path.DirectorySeparatorChar & nombre_plantilla & "_gen.rtf"


            fichero_rtf_bak = ruta_proyecto & directoriorelativo & System.IO.Path.DirectorySeparatorChar & ficherortf_word & "_gen.rtf"

            Dim ruta_completa As String = ruta_proyecto & directoriorelativo & System.IO.Path.DirectorySeparatorChar & ficherortf_word
            ' This local string array hides the field of the same name; it carries the single tag
            ' "mem_texto_rtf_mem" under which the user's text is inserted into the generated RTF.
            Dim tex_box_no_generados(0) As String
            Dim text_controles(0) As controles.TextControl_01
            tex_box_no_generados(0) = "mem_texto_rtf_mem"
            text_controles(0) = TextControl_011
            funciones.funciones.Insertar_textos_TXTextControl(tex_box_no_generados, text_controles, ruta_completa, TextControl_08_invisible.TextControl, "_gen.rtf")

            ' File.Move fails when the destination exists, so the previous output is deleted
            ' first. The failed move, which a failed delete also causes, is shown.
            If System.IO.File.Exists(fichero_rtf) Then
                Try
                    System.IO.File.Delete(fichero_rtf)
                Catch ex As Exception

                End Try
            End If
            Try

                System.IO.File.Move(fichero_rtf_bak, fichero_rtf)
            Catch ex As Exception
                mostrar_mensaje(ex.Message, MsgBoxStyle.Exclamation)
            End Try

            ' Only this local variable is restored; nothing after this point reads it.
            ficherortf_word = nombre_plantilla

        End If

    End Sub
    ''' <summary>
    ''' Joins the names of agents with id_tipo 4: ", " after each name except the last two, message
    ''' 171 between the last two, and nothing after the last. With three rows A, B and C, this gives
    ''' "A B, " + "B" + the message + "C"; with one row it gives just that name. It uses its own
    ''' data-access object, so the shared acceso_bd keeps its connection.
    ''' </summary>
    Private Function cargar_promotores() As String
        Dim acceso_bd As New Acceso_datos.Acceso_datos
        Dim ds_promotor As DataSet
        Dim error_t As String
        Dim consulta As String = "SELECT * FROM Datos_Agentes WHERE id_tipo = 4"
        Dim texto_promotor As String = ""
        acceso_bd.conexion = oConn_P
        ds_promotor = acceso_bd.ejecuta_consulta(consulta, error_t)
        If error_t = "" Then
            Dim filas As Integer = ds_promotor.Tables(0).Rows.Count
            If filas > 0 Then
                Dim b_separacion As String = " "
                Dim n As Integer
                For n = 0 To filas - 1
                    ' For 3 rows: n 0 gets ", " (0 < 1), n 1 gets the message (1 < 2), n 2 gets
                    ' "".
                    If n < filas - 2 Then
                        b_separacion = ", "
                    Else
                        If n < filas - 1 Then
                            b_separacion = " " & mostrar_mensaje(171, False, MsgBoxStyle.Information, "") & " "
                        Else
                            b_separacion = ""
                        End If
                    End If
                    texto_promotor = texto_promotor & (ds_promotor.Tables(0).Rows(n)("nombre") & " " & ds_promotor.Tables(0).Rows(n)("apellido") & b_separacion)
                Next
            End If
        End If
        Return texto_promotor
    End Function
    ''' <summary>
    ''' Each appliance becomes one Aparatos element holding Aparato, Caudal and Ubicacion, in list
    ''' order; the text of the name and location is escaped for XML.
    ''' </summary>
    Private Function xml_aparatos() As String
        Dim n As Integer
        Dim xml As String = ""
        For n = 0 To ArrayAparatos.Length - 1
            xml &= "<Aparatos>"
            xml = xml & "<Aparato>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(ArrayAparatos(n).aparato.Text) & "</Aparato>"
            xml = xml & "<Caudal>" & ArrayAparatos(n).caudal.Text & "</Caudal>"
            xml = xml & "<Ubicacion>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(ArrayAparatos(n).ubicacion.Text) & "</Ubicacion>"
            xml &= "</Aparatos>"
        Next
        Return xml
    End Function
    ''' <summary>
    ''' Serialises a whole table with DataSet.GetXml, renames tabla elements to nombre and removes
    ''' the NewDataSet wrapper; it runs on whichever connection acceso_bd was last given.
    ''' </summary>
    Private Function xml_tabla(ByVal tabla As String, ByVal nombre As String) As String
        Dim consulta As String
        consulta = " Select * from " & tabla
        Dim ds As DataSet = acceso_bd.ejecuta_consulta(consulta, error_txt)
        Dim xml As String = ds.GetXml
        xml = xml.Replace("<tabla>", "<" & nombre & ">")
        xml = xml.Replace("</tabla>", "</" & nombre & ">")
        xml = xml.Replace("<NewDataSet>", "")
        xml = xml.Replace("</NewDataSet>", "")
        xml = xml.Replace("<NewDataSet/>", "")
        Return xml
    End Function
    ''' <summary>
    ''' The element content is valor, the box's text as it stands (unsaved on Visualizar), as the
    ''' appliances print theirs.
    ''' </summary>
    Private Function xml_valores(ByVal nombre As String, ByVal valor As String) As String
        Return "<" & nombre & ">" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(valor) & "</" & nombre & ">"
    End Function

    Private Sub Link_engadir_aparato_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel_Anhadir_Aparato.LinkClicked
        Try
            ' A row is added only when Existen_locales finds data; otherwise message
            ' "locales_adv_01" is shown.
            If Existen_locales() Then
                numero_aparatos(1, True)
                If ArrayAparatos.Length > 0 Then ArrayAparatos(ArrayAparatos.Length - 1).aparato.Focus()
                modificado = True
            Else
                mostrar_mensaje("locales_adv_01", True, MsgBoxStyle.Information, "")
            End If
        Catch ex As Exception
            ' Any exception is only kept in error_txt, and nothing is shown to the user.
            error_txt = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Removes the selected row's three controls, shifts the later entries up one index and moves
    ''' each into the screen slot of the row it replaces, then shrinks the array.
    ''' </summary>
    Private Sub Link_eliminar_aparato_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel_Eliminar_aparato.LinkClicked
        Dim cantidad_total As Integer = ArrayAparatos.Length
        If aparato_seleccionado >= 0 And aparato_seleccionado < cantidad_total Then
            Dim pos As Point = ArrayAparatos(aparato_seleccionado).aparato.Location
            Dim pos_u As Point = ArrayAparatos(aparato_seleccionado).ubicacion.Location
            Dim pos_c As Point = ArrayAparatos(aparato_seleccionado).caudal.Location
            Panel_aparatos.Controls.Remove(ArrayAparatos(aparato_seleccionado).aparato)
            Panel_aparatos.Controls.Remove(ArrayAparatos(aparato_seleccionado).caudal)
            Panel_aparatos.Controls.Remove(ArrayAparatos(aparato_seleccionado).ubicacion)
            ArrayAparatos(aparato_seleccionado).aparato.Dispose()
            ArrayAparatos(aparato_seleccionado).caudal.Dispose()
            ArrayAparatos(aparato_seleccionado).ubicacion.Dispose()
            Dim i As Integer
            ' Example with rows 0, 1 and 2, deleting row 0: row 1 moves to row 0's position with
            ' Tag 0, and row 2 moves to row 1's old position with Tag 1.
            For i = aparato_seleccionado To cantidad_total - 2
                ArrayAparatos(i) = ArrayAparatos(i + 1)
                ArrayAparatos(i).aparato.Location = pos
                ' Tags are renumbered so that each one keeps matching its new array index.
                ArrayAparatos(i).aparato.Tag = i
                ArrayAparatos(i).caudal.Location = pos_c
                ArrayAparatos(i).caudal.Tag = i
                ArrayAparatos(i).ubicacion.Location = pos_u
                ArrayAparatos(i).ubicacion.Tag = i
                pos = New Point(pos.X, pos.Y + 2 + ArrayAparatos(i).aparato.Height)
                pos_u = New Point(pos_u.X, pos_u.Y + 2 + ArrayAparatos(i).aparato.Height)
                pos_c = New Point(pos_c.X, pos_c.Y + 2 + ArrayAparatos(i).aparato.Height)
            Next
            ' With one row left before deletion this becomes ReDim Preserve (-1), an empty array.
            ReDim Preserve ArrayAparatos(cantidad_total - 2)
            ' Focus goes to the row that now holds the deleted index, or to the last row; with
            ' none left, the delete link is disabled.
            If aparato_seleccionado >= 0 And aparato_seleccionado < ArrayAparatos.Length - 1 Then
                ArrayAparatos(aparato_seleccionado).aparato.Focus()
            Else
                If ArrayAparatos.Length > 0 Then
                    ArrayAparatos(ArrayAparatos.Length - 1).aparato.Focus()
                Else
                    LinkLabel_Eliminar_aparato.Enabled = False
                End If
            End If
            modificado = True
        End If
    End Sub

    ''' <summary>
    ''' Does nothing past the last page, but still resyncs the progress bar (1-based) and the link
    ''' visibility.
    ''' </summary>
    Private Sub WinLinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_Seguinte.LinkClicked
        If panel_actual < paneles.Length - 1 Then
            panel_actual = panel_actual + 1
            Dim n As Integer
            For n = 0 To paneles.Length - 1
                paneles(n).Visible = False
            Next
            paneles(panel_actual).Visible = True
            paneles(panel_actual).BringToFront()
        End If
        progressCaracteristicas.PosicionActual = panel_actual + 1
        comprobar_lb_siguiente_y_anterior()

    End Sub
    ''' <summary>
    ''' Mirror of the Next handler: it stops at page 0 and always resyncs the progress bar and the
    ''' links.
    ''' </summary>
    Private Sub lkl_anterior_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_Anterior.LinkClicked
        If panel_actual > 0 Then
            panel_actual = panel_actual - 1
            Dim n As Integer
            For n = 0 To paneles.Length - 1
                paneles(n).Visible = False
            Next
            paneles(panel_actual).Visible = True
            paneles(panel_actual).BringToFront()
        End If
        progressCaracteristicas.PosicionActual = panel_actual + 1
        comprobar_lb_siguiente_y_anterior()
    End Sub
    ''' <summary>
    ''' Maps the click X to a page. With width 809 and five steps: step = Round(809 / 5) =
    ''' 162; a click at e.X 400 gives 2.47, floor 2, the third page.
    ''' </summary>
    Private Sub progressCaracteristicas_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles progressCaracteristicas.MouseDown

        Dim newx As Integer = sender.location.x
        Dim width As Integer = sender.size.width
        Dim t_pos As Integer = progressCaracteristicas.PasosTotales

        Dim paso As Double = Math.Round(width / t_pos)
        Dim posicion As Double = e.X / CLng(paso)

        ' The check uses the unrounded quotient, so with 5 steps of 162, e.X 810 gives 5.0, is
        ' rejected, and leaves panel_actual unchanged, while the links are still resynced.
        If posicion < CInt(progressCaracteristicas.PasosTotales) And posicion >= 0 Then

            panel_actual = CInt(Math.Floor(posicion))

            Dim n As Integer
            For n = 0 To paneles.Length - 1
                paneles(n).Visible = False
            Next
            paneles(panel_actual).Visible = True
            paneles(panel_actual).BringToFront()
        End If
        progressCaracteristicas.PosicionActual = panel_actual + 1
        comprobar_lb_siguiente_y_anterior()
    End Sub
    ''' <summary>
    ''' Hides Next on the last step and Previous on the first, and hides the progress bar entirely
    ''' when it has one step or fewer.
    ''' </summary>
    Private Sub comprobar_lb_siguiente_y_anterior()
        If progressCaracteristicas.PosicionActual = progressCaracteristicas.PasosTotales Then
            Lkl_Seguinte.Visible = False
        Else
            Lkl_Seguinte.Visible = True
        End If
        If progressCaracteristicas.PosicionActual = 1 Then
            Lkl_Anterior.Visible = False
        Else
            Lkl_Anterior.Visible = True
        End If
        If progressCaracteristicas.PasosTotales <= 1 Then
            progressCaracteristicas.Visible = False
        Else
            progressCaracteristicas.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Inserts p right after p_anterior only when p is not yet a page and p_anterior is one. For
    ''' example, with paneles {Panel0}, Poner_Panel(Panel1, Panel0) grows the array to 2, the shift
    ''' loop runs no times, and paneles(1) becomes Panel1.
    ''' </summary>
    Private Sub Poner_Panel(ByVal p As Panel, ByVal p_anterior As Panel)
        ' pone un panel a continuación de otro
        Dim pos As Integer = Array.IndexOf(paneles, p)
        Dim pos_ant As Integer = Array.IndexOf(paneles, p_anterior)
        If pos = -1 And pos_ant > -1 Then
            Dim antes As Integer = paneles.Length
            ReDim Preserve paneles(antes)
            Dim n1 As Integer
            For n1 = antes To pos_ant + 2 Step -1
                paneles(n1) = paneles(n1 - 1)
            Next
            ' The new page is made visible but sent to the back, so the current page stays on top.
            p.SendToBack()
            p.Visible = True
            paneles(pos_ant + 1) = p
            progressCaracteristicas.PasosTotales = paneles.Length
            comprobar_lb_siguiente_y_anterior()
        End If
    End Sub
    ''' <summary>
    ''' Removes p and closes the gap: {Panel0, Panel1, Panel2} minus Panel1 gives {Panel0, Panel2};
    ''' a panel that is not a page is ignored.
    ''' </summary>
    Private Sub Quitar_Panel(ByVal p As Panel)
        Dim pos As Integer = Array.IndexOf(paneles, p)
        If pos > -1 Then
            paneles(pos).Visible = False
            Dim antes As Integer = paneles.Length
            Dim n1 As Integer
            For n1 = pos To antes - 2
                paneles(n1) = paneles(n1 + 1)
            Next
            ReDim Preserve paneles(antes - 2)
            progressCaracteristicas.PasosTotales = paneles.Length
            comprobar_lb_siguiente_y_anterior()
        End If
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        grabar_datos()
        grabar_estado_finalizar()
    End Sub

    ''' <summary>
    ''' Walks a container's children and attaches cambia_algo by exact lowercased type name,
    ''' recursing into group boxes and panels.
    ''' </summary>
    Private Sub evento_paneles(ByVal panel As Panel)
        Dim control As System.Windows.Forms.Control
        Dim tipo_control As System.Type
        Dim Rb_Control As System.Windows.Forms.RadioButton
        Dim Chk_Control As System.Windows.Forms.CheckBox
        Dim Rf_Control As controles.control_radio_flat
        Dim Cadena As String
        For Each control In panel.Controls
            tipo_control = control.GetType
            Cadena = LCase(tipo_control.ToString)
            If Cadena = "system.windows.forms.groupbox" Then
                eventos_groupbox(control)
            ElseIf Cadena = "system.windows.forms.panel" OrElse Cadena = "controles.groupb" Then
                eventos_paneles(control)
            ElseIf Cadena = "system.windows.forms.panel" Then
                evento_paneles(control)
            ElseIf Cadena = "system.windows.forms.textbox" Then
                AddHandler control.TextChanged, AddressOf cambia_algo
            ElseIf Cadena = "system.windows.forms.radiobutton" OrElse Cadena = "controles.control_radio_flat" Then
                Rb_Control = control
                AddHandler Rb_Control.CheckedChanged, AddressOf cambia_algo
            ElseIf Cadena = "system.windows.forms.checkbox" Then
                Chk_Control = control
                AddHandler Chk_Control.CheckedChanged, AddressOf cambia_algo
            ElseIf Cadena = "controles.control_radio.flat" Then
                Rf_Control = control
                AddHandler Rf_Control.CheckedChanged, AddressOf cambia_algo
            End If

        Next
    End Sub
    ''' <summary>
    ''' Only exact type names match, so a derived control type that is not listed (for example
    ''' controles.Textbox_num) gets no change handler from this walk.
    ''' </summary>
    Private Sub eventos_paneles(ByVal panel As Control)
        Dim control As System.Windows.Forms.Control
        Dim tipo_control As System.Type
        Dim Rb_Control As System.Windows.Forms.RadioButton
        Dim Chk_Control As System.Windows.Forms.CheckBox
        Dim Cadena As String
        For Each control In panel.Controls
            tipo_control = control.GetType
            Cadena = LCase(tipo_control.ToString)
            If Cadena = "system.windows.forms.groupbox" Then
                eventos_groupbox(control)
            ElseIf Cadena = "system.windows.forms.panel" Then
                eventos_paneles(control)
            ElseIf Cadena = "system.windows.forms.panel" OrElse Cadena = "controles.transpanel" Then
                evento_paneles(control)
            ElseIf Cadena = "system.windows.forms.textbox" Then
                AddHandler control.TextChanged, AddressOf cambia_algo
            ElseIf Cadena = "system.windows.forms.radiobutton" OrElse Cadena = "controles.control_radio_flat" Then
                Rb_Control = control
                AddHandler Rb_Control.CheckedChanged, AddressOf cambia_algo
            ElseIf Cadena = "system.windows.forms.checkbox" Then
                Chk_Control = control
                AddHandler Chk_Control.CheckedChanged, AddressOf cambia_algo
            End If

        Next
    End Sub
    ''' <summary>
    ''' Same walk for group boxes: nested group boxes and panels recurse; text boxes, radio buttons
    ''' and check boxes get cambia_algo.
    ''' </summary>
    Private Sub eventos_groupbox(ByVal groupbox As Control)
        Dim control As System.Windows.Forms.Control
        Dim tipo_control As System.Type
        Dim Rb_Control As System.Windows.Forms.RadioButton
        Dim Chk_Control As System.Windows.Forms.CheckBox
        Dim Cadena As String
        For Each control In groupbox.Controls
            tipo_control = control.GetType
            Cadena = LCase(tipo_control.ToString)
            If Cadena = "system.windows.forms.groupbox" Then
                eventos_groupbox(control)
            ElseIf Cadena = "system.windows.forms.panel" Then
                eventos_paneles(control)
            ElseIf Cadena = "system.windows.forms.textbox" Then
                AddHandler control.TextChanged, AddressOf cambia_algo
            ElseIf Cadena = "system.windows.forms.radiobutton" Then
                Rb_Control = control
                AddHandler Rb_Control.CheckedChanged, AddressOf cambia_algo
            ElseIf Cadena = "system.windows.forms.checkbox" Then
                Chk_Control = control
                AddHandler Chk_Control.CheckedChanged, AddressOf cambia_algo
            End If

        Next
    End Sub
    ''' <summary>
    ''' Shared target of every attached change event; it only raises the flag that Closing checks.
    ''' </summary>
    Private Sub cambia_algo(ByVal sender As Object, ByVal e As System.EventArgs)
        modificado = True
    End Sub
    ''' <summary>
    ''' Records status 1 for this form and language, then tells listeners through evento_estado.
    ''' </summary>
    Private Sub grabar_estado()

        funciones.funciones.grabar_estado(Id_Form, idiomaToInt, 1, oConn_P)
        RaiseEvent evento_estado("memoria")
    End Sub
    ''' <summary>
    ''' Same as grabar_estado, but records status 2.
    ''' </summary>
    Private Sub grabar_estado_finalizar()
        funciones.funciones.grabar_estado(Id_Form, idiomaToInt, 2, oConn_P)
        RaiseEvent evento_estado("memoria")
    End Sub
    Private Sub lb_cierra_form_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb_cierra_form.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Maps the selected combo index to ArrayLocales by position, which holds because the items
    ''' were added in ArrayLocales order; with no selection, id_local becomes -1.
    ''' </summary>
    Private Sub cambio_local(ByVal sender As Object, ByVal e As System.EventArgs)
        If Not sender.tag Is Nothing Then
            Dim pos As Integer = sender.tag
            If sender.selectedindex = -1 Then
                ArrayAparatos(pos).id_local = -1
            Else
                ArrayAparatos(pos).id_local = ArrayLocales(sender.SelectedIndex).id
            End If
        End If
    End Sub
    ''' <summary>
    ''' Marks the row the user entered: it resets every row to the plain font and the light border,
    ''' then bolds the chosen row's text and flow and darkens its combo border.
    ''' </summary>
    Private Sub ActualizaAparatoActual(ByVal sender As Object, ByVal e As System.EventArgs)
        If Not sender.tag Is Nothing Then
            Dim pos As Integer = sender.tag
            aparato_seleccionado = pos
            ' Static locals are created once per form instance and reused on every call, rather
            ' than making new fonts on each Enter.
            Static font_normal As New Font("Tahoma", 9)
            Static font_selec As New Font("Tahoma", 9, FontStyle.Bold)
            Dim n As Integer
            For n = 0 To ArrayAparatos.Length - 1
                ArrayAparatos(n).aparato.Font = font_normal
                ArrayAparatos(n).caudal.Font = font_normal
                ArrayAparatos(n).ubicacion.BorderColor = System.Drawing.Color.FromArgb(226, 236, 242)

            Next
            ArrayAparatos(pos).ubicacion.BorderColor = System.Drawing.Color.FromArgb(92, 120, 143)
            ArrayAparatos(pos).aparato.Font = font_selec
            ArrayAparatos(pos).caudal.Font = font_selec
        End If
    End Sub
    Private Sub dejafoco(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim comboBox As New controles.control_combo_flat
        comboBox.SelectionLength = 0
    End Sub

    ''' <summary>
    ''' Chains Panel1 to Panel4 after Panel0 so that the pages come in order; each call does nothing
    ''' if the panel is already a page.
    ''' </summary>
    Private Sub Radio_01_asistencia_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_01_asistencia.CheckedChanged
        If Me.Radio_01_asistencia.Checked Then
            Me.TPanel.ocultar_des()
            Me.TPanel.Visible = False
            Poner_Panel(Panel1, Panel0)
            Poner_Panel(Panel2, Panel1)
            Poner_Panel(Panel3, Panel2)
            Poner_Panel(Panel4, Panel3)
            modificado = True
        End If
    End Sub
    ''' <summary>
    ''' Removes the extra pages, last first, and shows the free-text area; removing a panel that is
    ''' not a page does nothing. When the button is unchecked, only the progress bar is shown again.
    ''' </summary>
    Private Sub Radio_01_texto_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_01_texto.CheckedChanged
        If Me.Radio_01_texto.Checked Then
            Quitar_Panel(Panel4)
            Quitar_Panel(Panel3)
            Quitar_Panel(Panel2)
            Quitar_Panel(Panel1)
            Me.progressCaracteristicas.Visible = False
            Me.TPanel.mostrar_des()
            Me.TPanel.Visible = True
        Else
            Me.progressCaracteristicas.Visible = True
        End If
        modificado = True
    End Sub
    Private Sub TextControl_011_TextoModificado(ByVal sender As controles.TextControl_01) Handles TextControl_011.TextoModificado
        modificado = True
    End Sub
    ''' <summary>
    ''' Returns False when reading Pro_Nec_Niv_Tab fails or the table has no rows, and True
    ''' otherwise.
    ''' </summary>
    Private Function Existen_locales() As Boolean
        acceso_bd.conexion = oConn_P
        Dim ds_locs As DataSet
        ds_locs = acceso_bd.ejecuta_consulta("SELECT * FROM Pro_Nec_Niv_Tab", error_txt)
        acceso_bd.cerrar_conexion()
        If error_txt = "" Then
            If ds_locs.Tables(0).Rows.Count = 0 Then
                Return False
            End If
        Else
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Auto-save runs only when something was flagged as changed since the last load or save.
    ''' </summary>
    Private Sub frm_instal_aguacalsan_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        If modificado Then
            grabar_datos()
            grabar_estado()
        End If
    End Sub

    ''' <summary>
    ''' Regenerates the report from the current control values, saved or not, closes any previous
    ''' viewer and opens a new one at this form's position, as a child of the same MDI parent.
    ''' </summary>
    Private Sub Buttonvisualizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        generar_rtf()
        If Not form_visualizadorRTF Is Nothing Then
            form_visualizadorRTF.Close()
        End If
        form_visualizadorRTF = New VisualizadorRTF.visualizadorRTF
        ' The same "_gen.rtf" path that text mode moves its output to, so both modes are shown
        ' from one file.
        form_visualizadorRTF.fichero = ruta_proyecto & Global.funciones.funciones.get_directorio_rtf(Me.Id_Form, Me.idiomaToInt, Me.oConn_Cat, "documentos") & System.IO.Path.DirectorySeparatorChar & Global.funciones.funciones.get_fichero_rtf(Me.Id_Form, Me.idiomaToInt, Me.oConn_Cat, "documentos") & "_gen.rtf"
        form_visualizadorRTF.MdiParent = Me.ParentForm
        form_visualizadorRTF.Left = Me.Left
        form_visualizadorRTF.Top = Me.Top
        form_visualizadorRTF.Show()
    End Sub

    Private Sub Lbl_axuda_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The help dialog opens modally with its left edge at the label's screen x, 28 pixels
        ' below the label's top.
        form_axuda_caudales.Left = Lbl_axuda.PointToScreen(New Point(0, 0)).X
        form_axuda_caudales.Top = Lbl_axuda.PointToScreen(New Point(0, 0)).Y + 28
        form_axuda_caudales.ShowDialog()
    End Sub
End Class
