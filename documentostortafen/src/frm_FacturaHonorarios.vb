' Edits and prints a fee invoice for a project. The form loads invoice header fields, a variable
' list of work lines and three agent lists (client, architect, company) from the project database,
' and recalculates VAT, withholding and totals as values change. Saving deletes and reinserts the
' stored rows. Saving or finishing then builds an XML report from the screen values, turns it into
' an RTF file through a generated XSLT, records the document state and raises evento_estado. Work
' lines live in array_texbox, stacked in Panel3. _pos_texbox tracks the selected line and
' _num_elementos its last index, while the modificado flag drives a save when the form closes.
Imports System.Xml
Imports System.Xml.Xsl
Imports funciones.funciones
Public Class frm_FacturaHonorarios

    ''' <summary>
    ''' Main project connection, used for every read and save here, for the agent lists and for the
    ''' state writes; it must be assigned before the form loads.
    ''' </summary>
    Public oConn_P As OleDb.OleDbConnection
    Public oConn_G As OleDb.OleDbConnection
    ''' <summary>
    ''' Used only by Generar_RTF, to look up the file name and directory of this document.
    ''' </summary>
    Public oConn_CAT As OleDb.OleDbConnection

    ''' <summary>
    ''' Receives the error text returned by the data access calls; grabar_datos overwrites it with
    ''' each statement's result, so only the last result is kept.
    ''' </summary>
    Friend error_txt As String

    ''' <summary>
    ''' Set by every edit handler, and cleared at the end of loading and after a save; when it is
    ''' true on closing, the form saves its data and state.
    ''' </summary>
    Friend modificado As Boolean = False
    Friend bool_cambio As Boolean = False

    ''' <summary>
    ''' Both are filled by Generar_RTF. Paths are built as ruta_proyecto &amp; directorio &amp;
    ''' separator &amp; fichero, plus ".xml", ".xslt" or "_gen.rtf", with no separator between
    ''' ruta_proyecto and directorio.
    ''' </summary>
    Friend fichero As String
    Friend directorio As String

    Private ds1_cliente As DataSet
    Private ds2_cliente As DataSet

    Private ds1_arquitecto As DataSet
    Private ds2_arquitecto As DataSet

    Private ds1_sociedad As DataSet
    Private ds2_sociedad As DataSet

    Public id_proyecto As Integer
    Public ruta_proyecto As String

    ''' <summary>
    ''' One control per work line, in screen order; each control's Posicion equals its index. The
    ''' array is Nothing when there are no lines.
    ''' </summary>
    Private array_texbox As controles.Control_fact_honor()

    ''' <summary>
    ''' Declared with two slots (indices 0 and 1), which the Load handler fills with Panel1 and
    ''' Panel2; Poner_Panel and Quitar_Panel resize it.
    ''' </summary>
    Private paneles(1) As Panel
    ''' <summary>
    ''' Zero-based index of the visible panel; the progress control's PosicionActual is this value
    ''' plus one.
    ''' </summary>
    Private panel_actual As Integer

    Private inicio As Boolean = True
    ' inicio declara si é a primera vez que se inicia o formulario, para actualizar a táboa

    Private acceso_bd As New Acceso_datos.Acceso_datos

    Private form_visualizador As VisualizadorRTF.visualizadorRTF
    ''' <summary>
    ''' Month names indexed 0..11. montar_xml may replace the whole array for another language, and
    ''' the replacement stays in place for later calls.
    ''' </summary>
    Private meses() As String = {"Enero", "Febrero", "Marzo", "Abril", "Mayo", "Junio", "Julio", "Agosto", "Septiembre", "Octubre", "Noviembre", "Diciembre"}

    ''' <summary>
    ''' Index of the selected work line, or -1 when none is selected; it enables the delete link and
    ''' is the starting point for arrow-key moves.
    ''' </summary>
    Private _pos_texbox As Integer = -1
    ''' <summary>
    ''' Last valid index of array_texbox, not the count: with three lines it is 2, and with none it
    ''' is -1.
    ''' </summary>
    Private _num_elementos As Integer = -1

    '  event de cambio de estado
    Public Event evento_estado(ByVal menu As String)

    ''' <summary>
    ''' The Closing and preview handlers are attached here instead of with Handles; Closing saves
    ''' pending changes before the form goes away.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitializeComponent()
        AddHandler MyBase.Closing, AddressOf frm_FacturaHonorarios_Closing
        AddHandler Btn_visualizar.Click, AddressOf boton_visualizar_Click
    End Sub

    Private Sub LinkLabel_anterior_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_anterior.LinkClicked
        ' Steps back one panel by hiding every panel and showing the one at panel_actual. On the
        ' first panel nothing moves, but the progress position and the link visibility are still
        ' refreshed.
        If panel_actual > 0 Then
            panel_actual -= 1
            Dim i As Integer
            For i = 0 To paneles.Length - 1
                paneles(i).Visible = False
            Next
            paneles(panel_actual).Visible = True
            paneles(panel_actual).BringToFront()
        End If
        progressCaracteristicas.PosicionActual = (panel_actual + 1)
        comprobar_lb_siguiente_y_anterior()


    End Sub

    Private Sub LinkLabel_siguiente_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_seguinte.LinkClicked
        ' Mirror of the previous handler: it advances only while a later panel exists, then syncs
        ' the progress control and the links.
        If panel_actual < paneles.Length - 1 Then
            panel_actual += 1
            Dim i As Integer
            For i = 0 To paneles.Length - 1
                paneles(i).Visible = False
            Next
            paneles(panel_actual).Visible = True
            paneles(panel_actual).BringToFront()
        End If
        progressCaracteristicas.PosicionActual = (panel_actual + 1)
        comprobar_lb_siguiente_y_anterior()


    End Sub

    ''' <summary>
    ''' Maps a click on the progress control to a panel. Example: width 300 with PasosTotales 2
    ''' gives dif 150, so a click at X=200 gives Floor(1.33)=1 and shows the second panel.
    ''' </summary>
    Private Sub progressCaracteristicas_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles progressCaracteristicas.MouseDown

        Dim ancho_control As Integer
        Dim ancho_por_paso As Integer
        Dim dif As Double
        Dim nivel_cursor As Integer

        ancho_control = sender.size.width
        ancho_por_paso = progressCaracteristicas.PasosTotales
        dif = ancho_control / ancho_por_paso
        nivel_cursor = Math.Floor(e.X / dif)

        ' Clicks beyond the last step, or on the panel already shown, leave the panels unchanged;
        ' the position and links are refreshed anyway.
        If nivel_cursor < progressCaracteristicas.PasosTotales And nivel_cursor >= 0 And nivel_cursor <> panel_actual Then
            panel_actual = nivel_cursor
            Dim i As Integer
            For i = 0 To paneles.Length - 1
                paneles(i).Visible = False
            Next
            paneles(panel_actual).Visible = True
            paneles(panel_actual).BringToFront()
        End If
        progressCaracteristicas.PosicionActual = (panel_actual + 1)
        comprobar_lb_siguiente_y_anterior()
    End Sub
    ''' <summary>
    ''' Hides "next" on the last step and "previous" on the first, and hides the progress control
    ''' entirely when there is one step or none.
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
    ''' Inserts panel p right after p_anterior, and only when p is not listed yet and p_anterior is.
    ''' Example: {A,B} with C after A (j=0) grows to three slots, the loop copies B to slot 2, and C
    ''' goes to slot 1, giving {A,C,B}.
    ''' </summary>
    Private Sub Poner_Panel(ByVal p As Panel, ByVal p_anterior As Panel)
        Dim i As Integer = Array.IndexOf(paneles, p)
        Dim j As Integer = Array.IndexOf(paneles, p_anterior)

        '    If not exists li
        If i = -1 And j > -1 Then
            '   redimensiona o array
            Dim n As Integer = paneles.Length
            ReDim Preserve paneles(n)
            '  move os valores da tabla paneles una posición arreba ata chegar á posición j
            '   aumenta o total de páneis
            Dim k As Integer
            ' Shifts entries up one slot, from the new last slot down to j+2, so that slot j+1 is
            ' free for p.
            For k = n To j + 2 Step -1
                paneles(k) = paneles(k - 1)
            Next
            '   inserta o  panel
            p.SendToBack()
            p.Visible = True
            paneles(j + 1) = p
            progressCaracteristicas.PasosTotales = paneles.Length

            comprobar_lb_siguiente_y_anterior()
        End If
    End Sub
    ''' <summary>
    ''' Removes p if listed, shifting later entries down before shrinking the array. Example:
    ''' {A,C,B}, removing C at i=1, copies B into slot 1, and ReDim to index 1 leaves {A,B}.
    ''' </summary>
    Private Sub Quitar_Panel(ByVal p As Panel)
        Dim i As Integer = Array.IndexOf(paneles, p)
        Dim j As Integer
        ' quita o panel da lista
        If i > -1 Then
            paneles(i).Visible = False
            '    obten o número de paneles
            Dim n As Integer = paneles.Length
            ' move os valores da tabla paneles una posición abaixo desde i ata n 
            ' diminui o total de páneis
            For j = i To n - 2
                paneles(j) = paneles(j + 1)
            Next
            ReDim Preserve paneles(n - 2)
            progressCaracteristicas.PasosTotales = paneles.Length

            comprobar_lb_siguiente_y_anterior()
        End If

    End Sub
    Private Sub frm_FacturaHonorarios_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Called with table factura_honorarios, field data and type DATE before any read, because
        ' cargar_valores reads the data column of that table.
        FTabla_inserta_campo_tabla("factura_honorarios", "data", "DATE", oConn_P)
        '  creamos o primeiro painel e os que vaise utilizando
        paneles(0) = Panel1
        paneles(1) = Panel2

        paneles(0).Visible = True
        paneles(1).Visible = False


        paneles(0).Visible = True
        paneles(0).BringToFront()

        '   primerpanel para visualizar
        panel_actual = 0

        ' Restores the form's control values from the table named after the form plus "_controis";
        ' grabar_datos writes the same table through the matching save call.
        funciones.Clase_paneis_estaticos.Cargar_valores_da_taboa_dun_formulario(Me, oConn_P, Me.Name & "_controis")


        ' damoslle a conexión os Control_lista_axentes
        Me.Control_lista_axentes_arquitecto.ConexionPrincipal = Me.oConn_P
        Me.Control_lista_axentes_cliente.ConexionPrincipal = Me.oConn_P
        Me.Control_lista_axentes_sociedad.ConexionPrincipal = Me.oConn_P


        ' cargamos los Control_lista_axentes
        Me.Control_lista_axentes_cliente.Numero_maximo_de_elementos = 1
        Agentes.Clase_estructuras_axente.Cargar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_arquitecto, Me.Name, oConn_P)
        Agentes.Clase_estructuras_axente.Cargar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_cliente, Me.Name, oConn_P)
        Agentes.Clase_estructuras_axente.Cargar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_sociedad, Me.Name, oConn_P)


        ' cargamos os datos persoais nos campos
        cargar_valores()

        ' Change handlers are attached only after the values are loaded, so filling the fields
        ' does not count as an edit.
        asigna_eventos(Me.Controls)
        comprobar_lb_siguiente_y_anterior()
        ' Cleared last, so that events raised while loading, such as agent list changes, do not
        ' trigger a save on closing.
        Me.modificado = False
    End Sub
    ''' <summary>
    ''' Fills the header fields from the first row of factura_honorarios and builds one work line
    ''' control per row of factura_honorarios_obras. It then computes the totals and closes the
    ''' connection.
    ''' </summary>
    Private Sub cargar_valores()


        Me.acceso_bd.conexion = Me.oConn_P
        Dim ds As DataSet
        ds = acceso_bd.ejecuta_consulta("select * from factura_honorarios", Me.error_txt)
        Dim formato As String = ""
        ' Only the first row is read; with no rows the fields keep their designer values.
        If ds.Tables(0).Rows.Count > 0 Then
            Me.tb_num_factura.Text = ds.Tables(0).Rows(0).Item("num_factura")
            Me.tb_minuta.Text = ds.Tables(0).Rows(0).Item("num_minuta")
            Me.tb_expediente.Text = ds.Tables(0).Rows(0).Item("num_expediente")
            Me.tb_iva.Text = ds.Tables(0).Rows(0).Item("iva")
            Me.tb_retencion.Text = ds.Tables(0).Rows(0).Item("retencion")
            ' FixNull turns a null date into text; an empty result leaves the picker at its
            ' current value.
            formato = FixNull(ds.Tables(0).Rows(0).Item("data"))
            If Not formato = "" Then
                Me.DateTimePicker.Value = CDate(formato)
            End If
        End If
        ds = acceso_bd.ejecuta_consulta("select * from factura_honorarios_obras", Me.error_txt)
        If ds.Tables(0).Rows.Count > 0 Then
            Try
                ' Stores the last index, not the count: 3 rows give 2. With no rows the field
                ' keeps its previous value, -1 on a fresh form.
                _num_elementos = ds.Tables(0).Rows.Count - 1
            Catch ex As Exception
                _num_elementos = -1
            End Try

        End If
        If Me._num_elementos > -1 Then
            Me.array_texbox = New controles.Control_fact_honor(Me._num_elementos) {}
        End If

        Dim i As Integer
        ' Runs zero times when _num_elementos is -1; otherwise row i maps to control i and its
        ' Posicion.
        For i = 0 To Me._num_elementos

            Me.array_texbox(i) = New controles.Control_fact_honor
            Me.Panel3.Controls.Add(Me.array_texbox(i))
            array_texbox(i).Posicion = i
            array_texbox(i).tb_desc.Text = FixNull(ds.Tables(0).Rows(i).Item("concepto"))
            array_texbox(i).tb_valor.Text = ds.Tables(0).Rows(i).Item("valor").ToString
            If i = 0 Then
                array_texbox(i).Location = New System.Drawing.Point(0, 0)
            Else
                ' Each control sits directly below the previous one: with height 25 the Y
                ' positions are 0, 25, 50 and so on.
                array_texbox(i).Location = New System.Drawing.Point(0, array_texbox(i - 1).Location.Y + array_texbox(i).Height)
            End If
            ' Editing any line's amount recalculates the totals through the same handler as the
            ' VAT field.
            AddHandler array_texbox(i).tb_valor.TextChanged, AddressOf Me.tb_iva_TextChanged

            ' Selection and arrow-key events from each line feed _pos_texbox and the keyboard
            ' navigation handlers below.
            AddHandler array_texbox(i).Evento_foi_seleccionado, AddressOf Me.Manexador_Elemento_seleccionado
            AddHandler array_texbox(i).Evento_pulsou_tecla_desc, AddressOf Me.Manexador_Evento_pulsou_tecla_desc
            AddHandler array_texbox(i).Evento_pulsou_tecla_valor, AddressOf Me.Manexador_Evento_pulsou_tecla_valor

        Next
        If Me._num_elementos > -1 Then
            Me.array_texbox(0).tb_desc.Focus()
        End If
        ' Fills lb_iva, lb_retencion and lb_total from the loaded values, since setting text
        ' before the handlers were attached did not trigger a recalculation.
        calcula_total()
        If Me._num_elementos > -1 Then
            Me.array_texbox(0).tb_desc.Focus()
        End If

        ds = Nothing

        ' Errors while closing the connection are swallowed, so loading never fails at this step.
        Try
            Me.acceso_bd.cerrar_conexion()
        Catch ex As Exception
        End Try


    End Sub
    ''' <summary>
    ''' Writes the report XML next to the output RTF. It builds one string with escaped values for
    ''' the invoice numbers, each agent, each described work line, the totals from the labels and a
    ''' place-and-date line, then converts accents and appends the closing tag.
    ''' </summary>
    Private Sub montar_xml()
        Dim i, j, k, l, m, n, o As Integer
        Dim ruta_base As String = IO.Directory.GetCurrentDirectory().ToString
        ' Opened with append set to False, so each call replaces the previous XML file, written as
        ' UTF-8.
        Dim fich As New IO.StreamWriter(ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & ".xml", False, System.Text.Encoding.UTF8)
        Dim xml As String

        Dim precio_float As Double
        Dim ds_proyecto As DataSet

        xml = "<?xml version=""1.0"" encoding=""UTF-8"" ?>"
        xml = xml & "<?xml-stylesheet href=""24-NBE_CT-79KG.xslt"" type=""text/xsl""?><informe>"
        xml = xml & "<num_factura>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(tb_num_factura.Text) & "</num_factura>"
        xml = xml & "<num_minuta>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(tb_minuta.Text) & "</num_minuta>"
        xml = xml & "<num_expediente>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(tb_expediente.Text) & "</num_expediente>"

        '   datos do promotor
        If Me.Control_lista_axentes_cliente.Elementos IsNot Nothing Then
            i = Me.Control_lista_axentes_cliente.Elementos.Length
            For j = 0 To i - 1

                xml = xml & "<cliente_nombre>" & _
                    Global.funciones.clase_xml.pasar_texto_a_texto_xml(Me.Control_lista_axentes_cliente.Elementos(j).axente.nombre & " " & _
                    Me.Control_lista_axentes_cliente.Elementos(j).axente.apellidos) & "</cliente_nombre>"
                xml = xml & "<cliente_domicilio>" & _
                    Global.funciones.clase_xml.pasar_texto_a_texto_xml(Me.Control_lista_axentes_cliente.Elementos(j).axente.direccion) & "</cliente_domicilio>"

                xml = xml & "<cliente_localidad>" & _
                    Global.funciones.clase_xml.pasar_texto_a_texto_xml(Me.Control_lista_axentes_cliente.Elementos(j).axente.municipio) & "</cliente_localidad>"
                xml = xml & "<cliente_cp>" & _
                    Global.funciones.clase_xml.pasar_texto_a_texto_xml(Me.Control_lista_axentes_cliente.Elementos(j).axente.cp) & "</cliente_cp>"
                xml = xml & "<cliente_cif_nif>" & _
                    Global.funciones.clase_xml.pasar_texto_a_texto_xml(Me.Control_lista_axentes_cliente.Elementos(j).axente.dni_nif) & "</cliente_cif_nif>"

            Next
        End If
        '   información dos arquitectos
        If Me.Control_lista_axentes_arquitecto.Elementos IsNot Nothing Then
            k = Me.Control_lista_axentes_arquitecto.Elementos.Length
            For l = 0 To k - 1
                xml = xml & "<arquitecto_nombre>" & _
                        Global.funciones.clase_xml.pasar_texto_a_texto_xml(Me.Control_lista_axentes_arquitecto.Elementos(l).axente.nombre & " " & _
                        Me.Control_lista_axentes_arquitecto.Elementos(l).axente.apellidos) & "</arquitecto_nombre>"

                xml = xml & "<arquitecto_cod>" & _
                    Global.funciones.clase_xml.pasar_texto_a_texto_xml(Me.Control_lista_axentes_arquitecto.Elementos(l).axente.cod_colegiado) & "</arquitecto_cod>"

                xml = xml & "<arquitecto_nif>" & _
                   Global.funciones.clase_xml.pasar_texto_a_texto_xml(Me.Control_lista_axentes_arquitecto.Elementos(l).axente.dni_nif) & "</arquitecto_nif>"
            Next
        End If

        '   información da sociedad
        If Me.Control_lista_axentes_sociedad.Elementos IsNot Nothing Then
            m = Me.Control_lista_axentes_sociedad.Elementos.Length

            For n = 0 To m - 1
                ' The company name uses nombre alone, unlike the person entries that join nombre
                ' and apellidos.
                xml = xml & "<sociedad_nombre>" & _
                Global.funciones.clase_xml.pasar_texto_a_texto_xml(Me.Control_lista_axentes_sociedad.Elementos(n).axente.nombre) & "</sociedad_nombre>"
                xml = xml & "<sociedad_cod>" & _
                    Global.funciones.clase_xml.pasar_texto_a_texto_xml(Me.Control_lista_axentes_sociedad.Elementos(n).axente.cod_colegiado) & "</sociedad_cod>"
                xml = xml & "<sociedad_cif>" & _
                    Global.funciones.clase_xml.pasar_texto_a_texto_xml(Me.Control_lista_axentes_sociedad.Elementos(n).axente.dni_nif) & "</sociedad_cif>"

                xml = xml & "<sociedad_calle>" & _
                   Global.funciones.clase_xml.pasar_texto_a_texto_xml(Me.Control_lista_axentes_sociedad.Elementos(n).axente.direccion) & "</sociedad_calle>"
                xml = xml & "<sociedad_municipio>" & _
                  Global.funciones.clase_xml.pasar_texto_a_texto_xml(Me.Control_lista_axentes_sociedad.Elementos(n).axente.municipio) & "</sociedad_municipio>"

                xml = xml & "<sociedad_cp>" & _
                 Global.funciones.clase_xml.pasar_texto_a_texto_xml(Me.Control_lista_axentes_sociedad.Elementos(n).axente.cp) & "</sociedad_cp>"

            Next
        End If

        'describcion de los trabajos 

        '   a mayores sacase un subtotal coa suma dos trabaxos
        Dim total_honorarios As Double = 0
        ' Amounts are parsed with dots replaced by commas, as in calcula_total. Every line's
        ' amount adds to total_honorarios, whether or not the line is written as a trabajos
        ' element.
        If Me.array_texbox Is Nothing Then
        Else
            For o = 0 To Me.array_texbox.Length - 1
                If Me.array_texbox(o).tb_valor.Text = "" Then
                    precio_float = 0
                Else
                    precio_float = CDbl(Replace(Me.array_texbox(o).tb_valor.Text, ".", ","))
                End If
                ' A line is written only when it has a description; lines without one still count
                ' in the subtotal.
                If Not Me.array_texbox(o).tb_desc.Text = "" And _
                    (Not Me.array_texbox(o).tb_valor.Text = "" Or Not Me.array_texbox(o).tb_valor.Text = "0") Then
                    xml = xml & "<trabajos>"
                    xml = xml & "<trabajo_concepto>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Me.array_texbox(o).tb_desc.Text) & "</trabajo_concepto>"
                    xml = xml & "<trabajo_importe>" & precio_float.ToString & "</trabajo_importe>"
                    xml = xml & "</trabajos>"
                End If
                total_honorarios += precio_float
            Next
        End If
        ' The subtotal is recomputed from the lines, while IVA and withholding are copied from the
        ' labels that calcula_total filled.
        xml = xml & "<total_honorarios>" & total_honorarios.ToString & "</total_honorarios>"
        xml = xml & "<iva>" & Me.lb_iva.Text & "</iva>"
        xml = xml & "<retencion>" & Me.lb_retencion.Text & "</retencion>"


        ' Adds withholding back onto the net total. Example: subtotal 1000 with IVA 21 and
        ' withholding 15 gives a net total of 1000+210-150 = 1060, so total_factura is 1060+150 =
        ' 1210, the amount before withholding.
        xml = xml & "<total_factura>" & (CDbl(Me.lb_total.Text) + CDbl(Me.lb_retencion.Text)).ToString & "</total_factura>"


        xml = xml & "<total_abonado>" & Me.lb_total.Text & "</total_abonado>"

        Dim f As New funciones.funciones
        '   sacamos os datos do proxecto
        Me.acceso_bd.conexion = Me.oConn_P
        ds_proyecto = Me.acceso_bd.ejecuta_consulta("SELECT * FROM Datos_Proyecto", Me.error_txt)
        ' The net total is passed to NumerosEnPalabras with commas turned into dots and "euros" as
        ' the unit, producing the amount in words.
        xml = xml & "<total_abonado_texto>" & f.NumerosEnPalabras(Replace(Me.lb_total.Text, ",", "."), "euros") & "</total_abonado_texto>"

        ' When idiomaToInt returns 1, the month names are swapped for the second list before the
        ' date line is built.
        If idiomaToInt() = 1 Then meses = New String() {"Xaneiro", "Febreiro", "Marzo", "Abril", "Maio", "Xuño", "Xullo", "Agosto", "Setembro", "Outubro", "Novembro", "Decembro"}
        ' Month runs 1..12 while meses is indexed 0..11.
        xml = xml & "<lugar_fecha>" & If(ds_proyecto.Tables(0).Rows.Count > 0, ds_proyecto.Tables(0).Rows(0).Item("municipio"), "") & ", a " & _
                            Me.DateTimePicker.Value.Day.ToString & " de " & Me.meses(Me.DateTimePicker.Value.Month - 1) & _
                            " de " & Me.DateTimePicker.Value.Year.ToString & _
                            "</lugar_fecha>"

        ' The accent conversion runs over the whole document string, tags included; the closing
        ' tag is written separately afterwards.
        xml = funciones.funciones.pasar_texto_a_texto_xml_rtf_acentos(xml)
        fich.WriteLine(xml)
        fich.WriteLine("</informe>")

        ' The file must be closed here, because genera_rtf loads it right after this method
        ' returns.
        fich.Close()
        Try
            Me.acceso_bd.cerrar_conexion()
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Turns the XML from montar_xml into the final "_gen.rtf". It has gen_xslt build the
    ''' stylesheet, loads the XML, applies the stylesheet and post-processes the result. It depends
    ''' on fichero, directorio and ruta_proyecto being set, which Generar_RTF does first.
    ''' </summary>
    Private Sub genera_rtf()

        '  chamamos a XSLTransform para que papoule o archivo rtf

        Dim ruta_base As String = IO.Directory.GetCurrentDirectory().ToString
        Dim f As New funciones.funciones()

        ' creamos o archivo xslt co rtf
        f.gen_xslt(fichero & ".rtf", Me.directorio, Me.fichero, Me.ruta_proyecto, ruta_base)
        Dim xr As System.Xml.XmlTextWriter
        Dim doc As New XmlDocument
        ' With no resolver, loading the document does not fetch any external resource it might
        ' reference.
        doc.XmlResolver = Nothing
        ruta_base = IO.Directory.GetCurrentDirectory().ToString
        Dim xslt As System.Xml.Xsl.XslTransform

        Try
            ' If the XML cannot be loaded, a critical message is shown and no RTF is produced.
            doc.Load(Me.ruta_proyecto & Me.directorio & System.IO.Path.DirectorySeparatorChar & Me.fichero & ".xml")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            Exit Sub
        End Try


        ' transformamola para crear o arquivo xslt correspondente
        xslt = New XslTransform
        ' The output uses Encoding.Default, the system's ANSI code page, instead of the UTF-8 of
        ' the source XML.
        xr = New XmlTextWriter(Me.ruta_proyecto & Me.directorio & System.IO.Path.DirectorySeparatorChar & Me.fichero & "_gen.rtf", System.Text.Encoding.Default)

        Try

            xslt.Load(Me.ruta_proyecto & Me.directorio & System.IO.Path.DirectorySeparatorChar & Me.fichero & ".xslt")
            xslt.Transform(doc, Nothing, xr, Nothing)


            ' The writer is closed before the post-processing step so the file is complete on disk
            ' when Quitar_marcas_en_RTF reads it.
            xr.Close()
            Global.funciones.funciones.Quitar_marcas_en_RTF(Me.ruta_proyecto & Me.directorio & System.IO.Path.DirectorySeparatorChar & Me.fichero & "_gen.rtf")
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try


    End Sub

    ''' <summary>
    ''' Appends one empty work line. For an existing array of length 2, _num_elementos becomes 2 and
    ''' the array grows to indices 0..2, so the new control takes the last slot and sits below the
    ''' previous one.
    ''' </summary>
    Private Sub link_anhadir_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles link_anhadir.LinkClicked

        '  comprobamos que existan Text_box
        If Me.array_texbox Is Nothing Then
            Me._num_elementos = 0
            Me.array_texbox = New controles.Control_fact_honor(0) {}
        Else
            Me._num_elementos = Me.array_texbox.Length
            ReDim Preserve Me.array_texbox(Me._num_elementos)
        End If
        Me.array_texbox(_num_elementos) = New controles.Control_fact_honor
        Me.Panel3.Controls.Add(array_texbox(_num_elementos))
        array_texbox(_num_elementos).Posicion = _num_elementos
        If Me._num_elementos = 0 Then
            array_texbox(_num_elementos).Location = New System.Drawing.Point(0, 0)
        Else
            array_texbox(_num_elementos).Location = New System.Drawing.Point(0, array_texbox(_num_elementos - 1).Location.Y + array_texbox(_num_elementos).Height)
        End If
        ' The new line is wired exactly like those built in cargar_valores, so it takes part in
        ' totals, selection and arrow navigation.
        AddHandler array_texbox(_num_elementos).tb_valor.TextChanged, AddressOf Me.tb_iva_TextChanged

        AddHandler array_texbox(_num_elementos).Evento_foi_seleccionado, AddressOf Me.Manexador_Elemento_seleccionado
        AddHandler array_texbox(_num_elementos).Evento_pulsou_tecla_desc, AddressOf Me.Manexador_Evento_pulsou_tecla_desc
        AddHandler array_texbox(_num_elementos).Evento_pulsou_tecla_valor, AddressOf Me.Manexador_Evento_pulsou_tecla_valor
        Me.array_texbox(_num_elementos).tb_desc.Focus()
        ' Adding a line counts as an edit even before anything is typed.
        Me.modificado = True
    End Sub
    Private Sub Manexador_Elemento_seleccionado(ByVal e As controles.Control_fact_honor)
        ' Posicion is the array index, kept in step by cargar_valores, the add link and the delete
        ' link.
        _pos_texbox = e.Posicion
        Comprobar_LinkLabels()

    End Sub

    ''' <summary>
    ''' Filters keys in the expediente, retencion, IVA and minuta boxes. Digits and Backspace pass,
    ''' Enter moves focus to the next control, and other keys are dropped.
    ''' </summary>
    Private Sub tb_num_factura_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tb_expediente.KeyPress, tb_retencion.KeyPress, tb_iva.KeyPress, tb_minuta.KeyPress
        If Not Char.IsDigit(e.KeyChar) Then
            If Not e.KeyChar = Convert.ToChar(Keys.Back) And Not e.KeyChar = "," _
                    And Not e.KeyChar = "." And Not e.KeyChar = Convert.ToChar(Keys.Enter) Then
                e.Handled = True
            Else
                If e.KeyChar = Convert.ToChar(Keys.Enter) Then
                    e.Handled = True
                    Me.SelectNextControl(sender, True, False, True, True)
                End If
                If e.KeyChar = "." Or e.KeyChar = "," Then

                    ' Only one decimal separator is allowed: a dot or comma is rejected once the
                    ' text holds either.
                    If sender.Text.IndexOf(".") >= 0 Or sender.Text.IndexOf(",") >= 0 Then
                        e.Handled = True
                    End If

                End If
            End If
        End If
    End Sub

    Private Sub tb_iva_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_iva.TextChanged
        calcula_total()
    End Sub
    Private Sub calcula_total()
        Dim total_parcial, total_iva, total_retencion, total As Double
        Dim precio As Double
        Dim i As Integer

        total_parcial = 0
        If Me.array_texbox Is Nothing Then
            total_parcial = 0
        Else
            For i = 0 To Me.array_texbox.Length - 1
                If Me.array_texbox(i).tb_valor.Text = "" Then
                    precio = 0
                Else
                    precio = CDbl(Replace(Me.array_texbox(i).tb_valor.Text, ".", ","))
                End If
                total_parcial += precio
            Next
        End If
        ' obten_doble turns the percentage text into a number; the result of each percentage is
        ' shown unrounded.
        total_iva = obten_doble(Me.tb_iva.Text) * total_parcial / 100
        total_retencion = obten_doble(Me.tb_retencion.Text) * total_parcial / 100
        Me.lb_iva.Text = total_iva.ToString
        Me.lb_retencion.Text = total_retencion.ToString
        Me.lb_total.Text = (total_parcial + total_iva - total_retencion).ToString
    End Sub
    ''' <summary>
    ''' Persists the whole form. It saves the generic control values and the three agent lists, then
    ''' replaces the single factura_honorarios row and every factura_honorarios_obras row by
    ''' deleting first and inserting the current values.
    ''' </summary>
    Private Sub grabar_datos()
        Dim fn As New funciones.funciones
        Dim fich As String
        Dim eliminar, insertar As String
        Dim i As Integer

        Dim precio As String
        funciones.Clase_paneis_estaticos.Gardar_valores_na_taboa_dun_formulario(Me, Me.oConn_P, Me.Name & "_controis")

        Agentes.Clase_estructuras_axente.Gardar_datos_lista_axentes("Agentes_documentos_LOE", Me.Control_lista_axentes_arquitecto.Name, Me.Name, Me.Control_lista_axentes_arquitecto.Elementos, Me.oConn_P)
        Agentes.Clase_estructuras_axente.Gardar_datos_lista_axentes("Agentes_documentos_LOE", Me.Control_lista_axentes_cliente.Name, Me.Name, Me.Control_lista_axentes_cliente.Elementos, Me.oConn_P)
        Agentes.Clase_estructuras_axente.Gardar_datos_lista_axentes("Agentes_documentos_LOE", Me.Control_lista_axentes_sociedad.Name, Me.Name, Me.Control_lista_axentes_sociedad.Elementos, Me.oConn_P)


        Me.acceso_bd.conexion = Me.oConn_P


        '   borramos primeiro toda a informacion
        Me.error_txt = Me.acceso_bd.ejecuta_actualizacion("DELETE FROM factura_honorarios")
        If Me.error_txt = "" Then

            ' Values go into double-quoted literals, and any double quote inside them is doubled
            ' so that it stays part of the value. The date is stored as the picker's short date
            ' string.
            insertar = "INSERT INTO factura_honorarios (num_factura,num_minuta,num_expediente,iva,retencion, data) values (""" & _
                Replace(Me.tb_num_factura.Text, """", """""") & """,""" & Replace(Me.tb_minuta.Text, """", """""") & """,""" & Replace(Me.tb_expediente.Text, """", """""") & """,""" & _
                Replace(Me.tb_iva.Text, """", """""") & """,""" & Replace(Me.tb_retencion.Text, """", """""") & """,""" & Me.DateTimePicker.Value.ToShortDateString & """)"
            Me.error_txt = Me.acceso_bd.ejecuta_actualizacion(insertar)
        End If

        '   borramos primeiro toda a informacion
        Me.error_txt = Me.acceso_bd.ejecuta_actualizacion("DELETE FROM factura_honorarios_obras")
        If Me.array_texbox Is Nothing Then
        Else
            For i = 0 To Me.array_texbox.Length - 1
                If Not Me.array_texbox(i).tb_desc.Text = "" And _
                    (Not Me.array_texbox(i).tb_valor.Text = "" Or Not Me.array_texbox(i).tb_valor.Text = "0") Then
                    ' The description uses double quotes with doubled inner quotes; the amount
                    ' uses single quotes with dots changed to commas and inner single quotes
                    ' doubled.
                    insertar = "INSERT INTO factura_honorarios_obras (concepto,valor) values (""" & _
                     Replace(Me.array_texbox(i).tb_desc.Text, """", """""") & """,'" & Replace(Replace(Me.array_texbox(i).tb_valor.Text, ".", ","), "'", "''") & "')"

                    Me.error_txt = Me.acceso_bd.ejecuta_actualizacion(insertar)
                End If
            Next
            Try
                Me.acceso_bd.cerrar_conexion()
            Catch ex As Exception

            End Try
            Me.modificado = False
        End If

    End Sub
    ''' <summary>
    ''' Saving checks the agent lists (a warning only), stores the data, regenerates the RTF and
    ''' marks the document as in progress, in that order, so the RTF reflects what was just saved.
    ''' </summary>
    Private Sub WinButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_grabar.Click
        comprobar_as_listas_de_axentes()
        grabar_datos()
        Generar_RTF()
        grabar_estado()

    End Sub
    ''' <summary>
    ''' The name and folder are looked up through the catalogue connection by form id and language
    ''' before the XML and RTF are written, because both steps build their paths from them.
    ''' </summary>
    Private Sub Generar_RTF()
        Me.fichero = get_fichero_rtf(Me.Id_Form, Me.idiomaToInt, oConn_CAT, "documentos")
        Me.directorio = get_directorio_rtf(Me.Id_Form, Me.idiomaToInt, oConn_CAT, "documentos")
        montar_xml()
        genera_rtf()
    End Sub
    ''' <summary>
    ''' Attaches the modification handlers to checkboxes, text boxes, date pickers and checked list
    ''' boxes, descending recursively only into Panels. Controls inside other containers get no
    ''' handler here.
    ''' </summary>
    Private Sub asigna_eventos(ByVal coleccion_controles As System.Windows.Forms.Control.ControlCollection)
        Dim i As Integer
        Dim chk As CheckBox
        Dim tb As TextBox
        Dim lbx As CheckedListBox
        Dim str As String

        For i = 0 To coleccion_controles.Count - 1
            ' The lowercased full type name must match exactly, so subclasses of these controls
            ' are not matched.
            str = LCase(coleccion_controles(i).GetType().ToString())
            If str = "system.windows.forms.checkbox" Then
                chk = CType(coleccion_controles.Item(i), CheckBox)
                AddHandler chk.CheckedChanged, AddressOf evento_ckmodificado
            ElseIf str = "system.windows.forms.textbox" Then
                tb = CType(coleccion_controles.Item(i), TextBox)
                AddHandler tb.TextChanged, AddressOf evento_tbmodificado
            ElseIf str = "system.windows.forms.panel" Then
                asigna_eventos(coleccion_controles(i).Controls)
            ElseIf str = "system.windows.forms.datetimepicker" Then
                AddHandler CType(coleccion_controles(i), DateTimePicker).ValueChanged, AddressOf evento_ckmodificado
            ElseIf str = "system.windows.forms.checkedlistbox" Then
                lbx = CType(coleccion_controles(i), CheckedListBox)
                AddHandler lbx.SelectedValueChanged, AddressOf ck_ListBox_modificado
            End If

            '    fin for each coleccion_controles
        Next

    End Sub
    Private Sub evento_ckmodificado(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.modificado = True

    End Sub
    Private Sub evento_tbmodificado(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.modificado = True

    End Sub
    Private Sub ck_ListBox_modificado(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.modificado = True

    End Sub


    Private Sub lb_cierra_form_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb_cierra_form.Click
        ' pechamos o formulario
        Me.Close()
    End Sub

    ' poñemos o estado para que se poña un tic no menu
    Private Sub grabar_estado()
        ' Writes state 1 for this form and language, then raises evento_estado twice so both menu
        ' entries can refresh.
        Dim f As New funciones.funciones
        funciones.funciones.grabar_estado(Me.Id_Form, Me.idiomaToInt, 1, Me.oConn_P)
        RaiseEvent evento_estado("otros documentos")
        RaiseEvent evento_estado("doc")
    End Sub
    Private Sub grabar_estado_finalizar()
        ' Same as grabar_estado but writes state 2, used when the document is finished.
        Dim f As New funciones.funciones
        funciones.funciones.grabar_estado(Me.Id_Form, Me.idiomaToInt, 2, Me.oConn_P)
        RaiseEvent evento_estado("otros documentos")
        RaiseEvent evento_estado("doc")
    End Sub

    ''' <summary>
    ''' Same sequence as Grabar, except that the final step records the finished state.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_rematar.Click
        comprobar_as_listas_de_axentes()
        grabar_datos()
        Generar_RTF()
        grabar_estado_finalizar()

    End Sub

    Private Sub tb_retencion_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_retencion.TextChanged
        calcula_total()
    End Sub

    Private Sub comprobar_as_listas_de_axentes()
        ' Builds a comma-separated list of the message texts for codes 100, 103 and 102, one for
        ' each empty agent list (architect, client, company). The list is shown in one warning,
        ' and saving still goes on afterwards.
        Dim resultado As String = ""

        If Me.Control_lista_axentes_arquitecto.Elementos Is Nothing Then
            resultado += mostrar_mensaje(100, False, MsgBoxStyle.Information, "")
        ElseIf Me.Control_lista_axentes_arquitecto.Elementos.Length <= 0 Then
            resultado += mostrar_mensaje(100, False, MsgBoxStyle.Information, "")
        End If
        If Me.Control_lista_axentes_cliente.Elementos Is Nothing Then
            If resultado = "" Then
                resultado += mostrar_mensaje(103, False, MsgBoxStyle.Information, "")
            Else
                resultado += ", " & mostrar_mensaje(103, False, MsgBoxStyle.Information, "")
            End If
        ElseIf Me.Control_lista_axentes_cliente.Elementos.Length <= 0 Then
            If resultado = "" Then
                resultado += mostrar_mensaje(103, False, MsgBoxStyle.Information, "")
            Else
                resultado += ", " & mostrar_mensaje(103, False, MsgBoxStyle.Information, "")
            End If
        End If

        If Me.Control_lista_axentes_sociedad.Elementos Is Nothing Then
            If resultado = "" Then
                resultado += mostrar_mensaje(102, False, MsgBoxStyle.Information, "")
            Else
                resultado += ", " & mostrar_mensaje(102, False, MsgBoxStyle.Information, "")
            End If
        ElseIf Me.Control_lista_axentes_sociedad.Elementos.Length <= 0 Then
            If resultado = "" Then
                resultado += mostrar_mensaje(102, False, MsgBoxStyle.Information, "")
            Else
                resultado += ", " & mostrar_mensaje(102, False, MsgBoxStyle.Information, "")
            End If
        End If
        If Not resultado = "" Then
            ' Wraps the list between the texts for codes 137 and 138 and shows it as a single
            ' exclamation message.
            Me.mostrar_mensaje(mostrar_mensaje(137, False, MsgBoxStyle.Information, "") & resultado & ". " & vbLf & mostrar_mensaje(138, False, MsgBoxStyle.Information, ""), MsgBoxStyle.Exclamation)
        End If

    End Sub

    Private Sub link_eliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles link_eliminar.Click

        Dim i, j As Integer
        If Me._pos_texbox > -1 Then
            Dim p As Point = Me.array_texbox(Me._pos_texbox).Location
            Me.Panel3.Controls.Remove(Me.array_texbox(Me._pos_texbox))

            If Me.array_texbox.Length > 1 Then
                For i = Me._pos_texbox To Me.array_texbox.Length - 2
                    ' aquí temos que movelos situar os texbox
                    '   movemos ao mesmo punto o Texbox seguinte a borrar

                    Me.array_texbox(i) = Me.array_texbox(i + 1)

                    '   movemolo seu primeiro elemento como punto de partida do seguinte
                    Me.array_texbox(i).Posicion = i
                    ' p starts at the removed control's location and then advances by each moved
                    ' control's height, so the lines stay packed.
                    Me.array_texbox(i).Location = p
                    p = New Drawing.Point(Me.array_texbox(i).Location.X, Me.array_texbox(i).Location.Y + Me.array_texbox(i).Height)

                Next
                ' Drops the last slot, which now holds a duplicate of the previous entry.
                ReDim Preserve Me.array_texbox(Me.array_texbox.Length - 2)
                ' When the removed line was the last one, the selection moves up so it stays
                ' within the shorter array.
                If Me._pos_texbox = Me.array_texbox.Length Then
                    Me._pos_texbox -= 1
                End If
                Me._num_elementos -= 1
                Me.array_texbox(_pos_texbox).tb_desc.Focus()

            Else
                ' Removing the only line empties the list, clears the selection and disables the
                ' delete link.
                Me.array_texbox = Nothing
                Me._pos_texbox = -1
                Me._num_elementos -= 1
                Comprobar_LinkLabels()
            End If
            ' The totals are recalculated because the removed amount no longer counts.
            calcula_total()
        End If

    End Sub
    ' esta función comproba se os links_lables estan en condicións de seren usados 
    Private Sub Comprobar_LinkLabels()
        If Me._pos_texbox > -1 Then
            Me.link_eliminar.Enabled = True
        Else
            Me.link_eliminar.Enabled = False
        End If
    End Sub
    ' función que xestiona as teclas pulsads no textbox array_texbox.tb_desc
    Private Sub Manexador_Evento_pulsou_tecla_desc(ByVal e As controles.Control_fact_honor, ByVal i As Integer)
        ' Arrow keys in a description box: 38 (Up) and 40 (Down) move between lines within
        ' 0.._num_elementos, and 39 (Right) jumps to the amount box on the same line. Nothing
        ' happens until a line has been selected.
        If Me._pos_texbox > -1 Then

            Select Case i
                '    tecla cara a arriba
                Case 38    '   arriba
                    If Me._pos_texbox > 0 Then
                        _pos_texbox -= 1
                        Me.array_texbox(_pos_texbox).tb_desc.Focus()
                    End If
                Case 39   '  dereita
                    Me.array_texbox(_pos_texbox).tb_valor.Focus()
                Case 40    '  abaixo
                    If Me._pos_texbox < Me._num_elementos Then
                        _pos_texbox += 1
                        Me.array_texbox(_pos_texbox).tb_desc.Focus()

                    End If

            End Select
        End If
    End Sub
    ' función que xestiona as teclas pulsads no textbox array_texbox.tb_valor
    Private Sub Manexador_Evento_pulsou_tecla_valor(ByVal e As controles.Control_fact_honor, ByVal i As Integer)
        ' Arrow keys in an amount box: Up and Down move between amount boxes, and 37 (Left)
        ' returns to the description box on the same line.
        If Me._pos_texbox > -1 Then

            Select Case i
                Case 38
                    '    tecla cara a arriba
                    If Me._pos_texbox > 0 Then
                        Me._pos_texbox -= 1
                        Me.array_texbox(_pos_texbox).tb_valor.Focus()
                    End If
                Case 37   '  esquerda
                    Me.array_texbox(_pos_texbox).tb_desc.Focus()
                Case 40    '  abaixo
                    If Me._pos_texbox < Me._num_elementos Then
                        Me._pos_texbox += 1
                        Me.array_texbox(_pos_texbox).tb_valor.Focus()

                    End If

            End Select
        End If
    End Sub

    ''' <summary>
    ''' Any change in one of the three agent lists counts as an edit.
    ''' </summary>
    Private Sub Control_lista_axentes_Evento_modificouse(ByVal c As Agentes.Control_lista_axentes) Handles Control_lista_axentes_sociedad.Evento_modificouse, Control_lista_axentes_cliente.Evento_modificouse, Control_lista_axentes_arquitecto.Evento_modificouse
        Me.modificado = True
    End Sub

    ''' <summary>
    ''' Saves the data and the in-progress state when there are pending edits; the RTF is not
    ''' regenerated and closing is never cancelled.
    ''' </summary>
    Private Sub frm_FacturaHonorarios_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
        If modificado Then
            grabar_datos()
            grabar_estado()
        End If
    End Sub

    Private Sub boton_visualizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Regenerates the RTF from the current screen without saving to the database, so the
        ' preview can differ from the stored data.
        comprobar_as_listas_de_axentes()
        Generar_RTF()
        ' Only one viewer is kept: the previous one is closed before a new one opens on the fresh
        ' "_gen.rtf".
        If Not form_visualizador Is Nothing Then
            form_visualizador.Close()
        End If
        form_visualizador = New VisualizadorRTF.visualizadorRTF
        form_visualizador.fichero = ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & "_gen.rtf"
        ' The viewer opens as a child of this form's MDI parent, at this form's position.
        form_visualizador.MdiParent = Me.ParentForm
        form_visualizador.Left = Me.Left
        form_visualizador.Top = Me.Top
        form_visualizador.Show()
    End Sub
End Class
